/*
 * Pairs a path text box with a button that opens a folder browser seeded with the current path and
 * writes the chosen folder back. Leaving the box with a path that does not exist shows an error
 * and puts focus back in the box.
 */
using System;
using System.IO;
using System.Windows.Forms;

namespace WinForm
{
    public partial class BrowseCtrl : UserControl
    {
        public string SelectedDir
        {
            get { return _PathTextBox.Text; }
            set
            {
                // A value naming no existing folder, including null or empty, is replaced by the
                // desktop folder, so the box starts from a real directory.
                if(Directory.Exists(value))
                    _PathTextBox.Text = value;
                else
                    _PathTextBox.Text = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory);
            }
        }

        public bool ShowNewFolderButton { get; set; }
        public string BrowseDirTitle { get; set; }

        public BrowseCtrl()
        {
            InitializeComponent();
        }

        private void BrowseButton_Click(object sender, EventArgs e)
        {
            var dlg = new FolderBrowserDialog();

            dlg.Description = BrowseDirTitle;
            dlg.SelectedPath = _PathTextBox.Text;
            dlg.ShowNewFolderButton = ShowNewFolderButton;
            if (DialogResult.OK == dlg.ShowDialog())
                _PathTextBox.Text = dlg.SelectedPath;
        }

        private void DefBackupDirTextBox_Leave(object sender, EventArgs e)
        {
            if(!Directory.Exists(_PathTextBox.Text))
            {
                MessageBox.Show(Localization.Properties.Resources.g_strInvalidDirPath, "", MessageBoxButtons.OK, MessageBoxIcon.Hand);
                _PathTextBox.Focus();
            }
        }
    }
}
