using System;
using System.IO;
using System.Text.RegularExpressions;
using System.Windows.Forms;
using Utilities.Extensions;

namespace WinForm
{
    public class SimpleSaveFileDialog
    {
        private SaveFileDialog SaveFileDlg { get; set; }
        public string MsgBoxMessage { get; set; }
        public string MsgBoxTitle { get; set; }
        public string Title { get { return SaveFileDlg.Title; } set { SaveFileDlg.Title = value; } }
        public string Filter { get { return SaveFileDlg.Filter; } set { SaveFileDlg.Filter = value; } }

        // get returned file name with file extension automatically, if file name without extension
        public string FileName
        {
            get
            {
                var strFileName = SaveFileDlg.FileName;
                var strExtension = Path.GetExtension(strFileName);
                var strDefExt = Extension;

                // check if returned file name has extension or not..
                if (String.IsNullOrEmpty(strExtension) || !strExtension.Equals(strDefExt, StringComparison.OrdinalIgnoreCase))
                    strFileName += strDefExt;

                return strFileName;
            }

            set { SaveFileDlg.FileName = value; }
        }

        public int FilterIndex { get { return SaveFileDlg.FilterIndex; } set { SaveFileDlg.FilterIndex = value; } }

        public SimpleSaveFileDialog()
        {
            SaveFileDlg = new SaveFileDialog();
            // Restores the working directory after the dialog closes.
            SaveFileDlg.RestoreDirectory = true; // reset dir after show dlg
            SaveFileDlg.AddExtension = true;
            SaveFileDlg.FileOk +=SaveFileDialog_FileOk;
        }

        /// <summary>
        /// Matches each "|*.ext" pattern ending at "|" or the end of the string; patterns like
        /// "*.*" or digits in the extension do not match, which shifts the index.
        /// </summary>
        private static readonly Regex ExtRegex = new Regex(@"(?<=(\|\*))(\.[a-zA-Z]+?)(?=(\||$))");
        private string Extension
        {
            get
            {
                var mc = ExtRegex.Matches(Filter);
                int iIndex = SaveFileDlg.FilterIndex - 1; // filter index one based
                // FilterIndex is one-based; an index beyond the matches falls back to DefaultExt.
                return iIndex >= mc.Count || !mc[iIndex].Success ? SaveFileDlg.DefaultExt : mc[iIndex].Groups[0].Value;
            }
        }

        private void SaveFileDialog_FileOk(object sender, System.ComponentModel.CancelEventArgs e)
        {
            // Rejects an existing locked file and keeps the dialog open so another name can be
            // chosen.
            if (File.Exists(SaveFileDlg.FileName) && SaveFileDlg.FileName.IsFileLocked())
            {
                MessageBox.Show(MsgBoxMessage, MsgBoxTitle, MessageBoxButtons.OK, MessageBoxIcon.Hand);
                e.Cancel = true;
            }
        }

        public DialogResult ShowDialog()
        {
            return SaveFileDlg.ShowDialog();
        }
    }
}
