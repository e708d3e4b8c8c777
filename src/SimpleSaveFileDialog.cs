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
        /// Matches a "|*.ext" pattern ending at "|" or the end of the string; patterns like "*.*"
        /// or digits in the extension do not match.
        /// </summary>
        private static readonly Regex ExtRegex = new Regex(@"(?<=(\|\*))(\.[a-zA-Z]+?)(?=(\||$))");
        private string Extension
        {
            get
            {
                var patterns = Filter.Split('|');
                int iIndex = SaveFileDlg.FilterIndex * 2 - 1; // the pattern of the one-based FilterIndex entry
                // An entry with no single extension, or an index beyond the entries, falls back to DefaultExt.
                var m = iIndex < patterns.Length ? ExtRegex.Match("|" + patterns[iIndex]) : Match.Empty;
                return m.Success ? m.Value : SaveFileDlg.DefaultExt;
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
