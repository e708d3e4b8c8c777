/*
 * Builds a form of eighteen buttons, one for each pairing of six FileMode values with three
 * FileAccess values, and wires each button's Click to its own handler. Every handler follows the
 * same path. It creates a fresh OpenFileDialog that starts in C:\ and shows it modally. It reads
 * back FileName and returns early when that name is empty; otherwise it constructs a FileStream on
 * the path with that handler's fixed mode and access. The using block is empty, so the only effect
 * on disk is whatever opening and then disposing the stream does under that mode. Handlers share
 * no state beyond the form, and each click stands alone.
 */
using System;
using System.Linq;
using System.Windows.Forms;
using System.IO;

namespace WinForm
{
    public partial class WinFileStream : Form
    {
        /// <summary>
        /// InitializeComponent has to run here because it creates the buttons and subscribes each
        /// Click event to the matching handler below; without it none of these handlers would ever
        /// be called.
        /// </summary>
        public WinFileStream()
        {
            InitializeComponent();
        }

        /// <summary>
        /// Handler for the Truncate/Read button; it repeats the same dialog-then-open sequence as
        /// every other handler and differs only in the mode and access passed to the FileStream
        /// constructor.
        /// </summary>
        private void button_Truncate_Read_Click(object sender, EventArgs e)
        {
            OpenFileDialog openFileDialog = new OpenFileDialog();
            openFileDialog.Title = "请选择要打开的文件";
            // Several files may be picked, but only FileName is read below, and it holds just the
            // first selected path.
            openFileDialog.Multiselect = true;
            openFileDialog.InitialDirectory = "C:\\";
            // The text before the bar is the label shown in the dialog's type list, and the
            // pattern after it limits the listed files to .txt names.
            openFileDialog.Filter = "文本文件 | *.txt";
            // ShowDialog blocks until the dialog closes; its DialogResult is not checked, so the
            // empty-name test below is what decides whether to go on.
            openFileDialog.ShowDialog();
            string strFileName = openFileDialog.FileName;
            // When the dialog is cancelled or nothing is chosen, this returns before any
            // FileStream is built, so no file is touched.
            if (strFileName == "")
                return;
            // The using statement disposes the stream at the closing brace, which releases the
            // operating-system handle even though the body does nothing.
            using (FileStream fs = new FileStream(strFileName, FileMode.Truncate, FileAccess.Read))
            {

            }
           
        }

        /// <summary>
        /// FileMode.Truncate needs an existing file and cuts its length to zero when it is opened.
        /// With ReadWrite access, picking a 2 KB file here leaves a 0-byte file once the block
        /// ends.
        /// </summary>
        private void button_Truncate_ReadWrite_Click(object sender, EventArgs e)
        {
            OpenFileDialog openFileDialog = new OpenFileDialog();
            openFileDialog.Title = "请选择要打开的文件";
            openFileDialog.Multiselect = true;
            openFileDialog.InitialDirectory = "C:\\";
            openFileDialog.Filter = "文本文件 | *.txt";
            openFileDialog.ShowDialog();
            string strFileName = openFileDialog.FileName;
            if (strFileName == "")
                return;
            using (FileStream fs = new FileStream(strFileName, FileMode.Truncate, FileAccess.ReadWrite))
            {

            }
        }

        private void button_Truncate_Write_Click(object sender, EventArgs e)
        {
            OpenFileDialog openFileDialog = new OpenFileDialog();
            openFileDialog.Title = "请选择要打开的文件";
            openFileDialog.Multiselect = true;
            openFileDialog.InitialDirectory = "C:\\";
            openFileDialog.Filter = "文本文件 | *.txt";
            openFileDialog.ShowDialog();
            string strFileName = openFileDialog.FileName;
            if (strFileName == "")
                return;
            // Same truncation as the ReadWrite handler, but with write-only access: the chosen
            // file is emptied as soon as the stream opens.
            using (FileStream fs = new FileStream(strFileName, FileMode.Truncate, FileAccess.Write))
            {

            }
        }

        /// <summary>
        /// Unlike the other handlers, this one sets no Filter, so the dialog lists files of every
        /// type.
        /// </summary>
        private void button_OpenOrCreate_Read_Click(object sender, EventArgs e)
        {
            OpenFileDialog openFileDialog = new OpenFileDialog();
            openFileDialog.Title = "请选择要打开的文件";
            openFileDialog.Multiselect = true;
            openFileDialog.InitialDirectory = "C:\\";
            openFileDialog.ShowDialog();
            string strFileName = openFileDialog.FileName;
            if (strFileName == "")
                return;
            // OpenOrCreate opens the file if it exists or creates an empty one if it does not;
            // with read-only access nothing is written, so an existing file keeps its contents.
            using (FileStream fs = new FileStream(strFileName, FileMode.OpenOrCreate, FileAccess.Read))
            {

            }
        }

        private void button_OpenOrCreate_ReadWrite_Click(object sender, EventArgs e)
        {
            OpenFileDialog openFileDialog = new OpenFileDialog();
            openFileDialog.Title = "请选择要打开的文件";
            openFileDialog.Multiselect = true;
            openFileDialog.InitialDirectory = "C:\\";
            openFileDialog.Filter = "文本文件 | *.txt";
            openFileDialog.ShowDialog();
            string strFileName = openFileDialog.FileName;
            if (strFileName == "")
                return;
            // Opens the existing file, or creates it, with its contents kept and the position at
            // 0; because nothing is written before disposal, the file is unchanged.
            using (FileStream fs = new FileStream(strFileName, FileMode.OpenOrCreate, FileAccess.ReadWrite))
            {

            }
        }

        private void button_OpenOrCreate_Write_Click(object sender, EventArgs e)
        {
            OpenFileDialog openFileDialog = new OpenFileDialog();
            openFileDialog.Title = "请选择要打开的文件";
            openFileDialog.Multiselect = true;
            openFileDialog.InitialDirectory = "C:\\";
            openFileDialog.Filter = "文本文件 | *.txt";
            openFileDialog.ShowDialog();
            string strFileName = openFileDialog.FileName;
            if (strFileName == "")
                return;
            // Same OpenOrCreate behaviour with write-only access; the file's length and contents
            // are left as they were.
            using (FileStream fs = new FileStream(strFileName, FileMode.OpenOrCreate, FileAccess.Write))
            {

            }
        }

        private void button_Open_Read_Click(object sender, EventArgs e)
        {
            OpenFileDialog openFileDialog = new OpenFileDialog();
            openFileDialog.Title = "请选择要打开的文件";
            openFileDialog.Multiselect = true;
            openFileDialog.InitialDirectory = "C:\\";
            openFileDialog.Filter = "文本文件 | *.txt";
            openFileDialog.ShowDialog();
            string strFileName = openFileDialog.FileName;
            if (strFileName == "")
                return;
            // FileMode.Open throws FileNotFoundException when the path is missing. The dialog's
            // default CheckFileExists setting normally returns only existing files, so the file
            // opens read-only and is left unchanged.
            using (FileStream fs = new FileStream(strFileName, FileMode.Open, FileAccess.Read))
            {

            }
        }

        private void button_Open_ReadWrite_Click(object sender, EventArgs e)
        {
            OpenFileDialog openFileDialog = new OpenFileDialog();
            openFileDialog.Title = "请选择要打开的文件";
            openFileDialog.Multiselect = true;
            openFileDialog.InitialDirectory = "C:\\";
            openFileDialog.Filter = "文本文件 | *.txt";
            openFileDialog.ShowDialog();
            string strFileName = openFileDialog.FileName;
            if (strFileName == "")
                return;
            // Opens the existing file without creating or truncating it; since no bytes are
            // written, a 300-byte file is still 300 bytes afterwards.
            using (FileStream fs = new FileStream(strFileName, FileMode.Open, FileAccess.ReadWrite))
            {

            }
        }

        private void button_Open_Write_Click(object sender, EventArgs e)
        {
            OpenFileDialog openFileDialog = new OpenFileDialog();
            openFileDialog.Title = "请选择要打开的文件";
            openFileDialog.Multiselect = true;
            openFileDialog.InitialDirectory = "C:\\";
            openFileDialog.Filter = "文本文件 | *.txt";
            openFileDialog.ShowDialog();
            string strFileName = openFileDialog.FileName;
            if (strFileName == "")
                return;
            // Same as the ReadWrite case with write-only access: Open never alters the length by
            // itself, so the file stays as it was.
            using (FileStream fs = new FileStream(strFileName, FileMode.Open, FileAccess.Write))
            {

            }
        }

        /// <summary>
        /// Handler for the CreateNew/Read button; it follows the shared dialog sequence with
        /// FileMode.CreateNew and read-only access.
        /// </summary>
        private void button_CreateNew_Read_Click(object sender, EventArgs e)
        {
            OpenFileDialog openFileDialog = new OpenFileDialog();
            openFileDialog.Title = "请选择要打开的文件";
            openFileDialog.Multiselect = true;
            openFileDialog.InitialDirectory = "C:\\";
            openFileDialog.Filter = "文本文件 | *.txt";
            openFileDialog.ShowDialog();
            string strFileName = openFileDialog.FileName;
            if (strFileName == "")
                return;
            using (FileStream fs = new FileStream(strFileName, FileMode.CreateNew, FileAccess.Read))
            {

            }
        }

        private void button_CreateNew_ReadWrite_Click(object sender, EventArgs e)
        {
            OpenFileDialog openFileDialog = new OpenFileDialog();
            openFileDialog.Title = "请选择要打开的文件";
            openFileDialog.Multiselect = true;
            openFileDialog.InitialDirectory = "C:\\";
            openFileDialog.Filter = "文本文件 | *.txt";
            openFileDialog.ShowDialog();
            string strFileName = openFileDialog.FileName;
            if (strFileName == "")
                return;
            // FileMode.CreateNew requires that the path not exist yet and throws IOException if a
            // file is already there; otherwise it creates an empty file.
            using (FileStream fs = new FileStream(strFileName, FileMode.CreateNew, FileAccess.ReadWrite))
            {

            }
        }

        private void button_CreateNew_Write_Click(object sender, EventArgs e)
        {
            OpenFileDialog openFileDialog = new OpenFileDialog();
            openFileDialog.Title = "请选择要打开的文件";
            openFileDialog.Multiselect = true;
            openFileDialog.InitialDirectory = "C:\\";
            openFileDialog.Filter = "文本文件 | *.txt";
            openFileDialog.ShowDialog();
            string strFileName = openFileDialog.FileName;
            if (strFileName == "")
                return;
            // Same CreateNew rule with write-only access: only a path that does not yet exist
            // produces a new, empty file.
            using (FileStream fs = new FileStream(strFileName, FileMode.CreateNew, FileAccess.Write))
            {

            }
        }

        /// <summary>
        /// Handler for the Create/Read button; it uses the shared dialog sequence with
        /// FileMode.Create and read-only access.
        /// </summary>
        private void button_Create_Read_Click(object sender, EventArgs e)
        {
            OpenFileDialog openFileDialog = new OpenFileDialog();
            openFileDialog.Title = "请选择要打开的文件";
            openFileDialog.Multiselect = true;
            openFileDialog.InitialDirectory = "C:\\";
            openFileDialog.Filter = "文本文件 | *.txt";
            openFileDialog.ShowDialog();
            string strFileName = openFileDialog.FileName;
            if (strFileName == "")
                return;
            using (FileStream fs = new FileStream(strFileName, FileMode.Create, FileAccess.Read))
            {

            }
        }

        private void button_Create_ReadWrite_Click(object sender, EventArgs e)
        {
            OpenFileDialog openFileDialog = new OpenFileDialog();
            openFileDialog.Title = "请选择要打开的文件";
            openFileDialog.Multiselect = true;
            openFileDialog.InitialDirectory = "C:\\";
            openFileDialog.Filter = "文本文件 | *.txt";
            openFileDialog.ShowDialog();
            string strFileName = openFileDialog.FileName;
            if (strFileName == "")
                return;
            // FileMode.Create makes a new file, or overwrites an existing one to zero length; a
            // 500-byte file chosen here is 0 bytes after the click.
            using (FileStream fs = new FileStream(strFileName, FileMode.Create, FileAccess.ReadWrite))
            {

            }
        }

        private void button_Create_Write_Click(object sender, EventArgs e)
        {
            OpenFileDialog openFileDialog = new OpenFileDialog();
            openFileDialog.Title = "请选择要打开的文件";
            openFileDialog.Multiselect = true;
            openFileDialog.InitialDirectory = "C:\\";
            openFileDialog.Filter = "文本文件 | *.txt";
            openFileDialog.ShowDialog();
            string strFileName = openFileDialog.FileName;
            if (strFileName == "")
                return;
            // Same overwrite behaviour with write-only access: the chosen file ends up empty, or
            // is created empty if it was missing.
            using (FileStream fs = new FileStream(strFileName, FileMode.Create, FileAccess.Write))
            {

            }
        }

        /// <summary>
        /// Handler for the Append/Read button; it follows the same dialog sequence with
        /// FileMode.Append and read-only access.
        /// </summary>
        private void button_Append_Read_Click(object sender, EventArgs e)
        {
            OpenFileDialog openFileDialog = new OpenFileDialog();
            openFileDialog.Title = "请选择要打开的文件";
            openFileDialog.Multiselect = true;
            openFileDialog.InitialDirectory = "C:\\";
            openFileDialog.Filter = "文本文件 | *.txt";
            openFileDialog.ShowDialog();
            string strFileName = openFileDialog.FileName;
            if (strFileName == "")
                return;
            using (FileStream fs = new FileStream(strFileName, FileMode.Append, FileAccess.Read))
            {

            }
        }

        /// <summary>
        /// Handler for the Append/ReadWrite button; only the access value differs from its
        /// neighbours.
        /// </summary>
        private void button_Append_ReadWrite_Click(object sender, EventArgs e)
        {
            OpenFileDialog openFileDialog = new OpenFileDialog();
            openFileDialog.Title = "请选择要打开的文件";
            openFileDialog.Multiselect = true;
            openFileDialog.InitialDirectory = "C:\\";
            openFileDialog.Filter = "文本文件 | *.txt";
            openFileDialog.ShowDialog();
            string strFileName = openFileDialog.FileName;
            if (strFileName == "")
                return;
            using (FileStream fs = new FileStream(strFileName, FileMode.Append, FileAccess.ReadWrite))
            {

            }
        }

        private void button_Append_Write_Click(object sender, EventArgs e)
        {
            OpenFileDialog openFileDialog = new OpenFileDialog();
            openFileDialog.Title = "请选择要打开的文件";
            openFileDialog.Multiselect = true;
            openFileDialog.InitialDirectory = "C:\\";
            openFileDialog.Filter = "文本文件 | *.txt";
            openFileDialog.ShowDialog();
            string strFileName = openFileDialog.FileName;
            if (strFileName == "")
                return;
            // FileMode.Append opens the file, or creates it if missing, and seeks to its end;
            // since nothing is written, an existing file keeps its length.
            using (FileStream fs = new FileStream(strFileName, FileMode.Append, FileAccess.Write))
            {

            }
        }
    }
}
