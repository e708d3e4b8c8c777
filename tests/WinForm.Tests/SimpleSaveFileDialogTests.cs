/*
 * Checks SimpleSaveFileDialog: FileName gets the extension of the chosen filter entry appended,
 * and the FileOk handler cancels the save and shows a message box with the set title and message
 * while the file is held open with no sharing.
 */
using System.ComponentModel;
using System.IO;
using System.Reflection;
using Xunit;

namespace WinForm.Tests {
  public class SimpleSaveFileDialogTests {
    [Fact]
    public void FileNameTakesTheChosenFiltersExtension()
    {
      // FilterIndex counts from 1, so 2 picks "*.csv" and "report" reads back as "report.csv".
      var dialog = new SimpleSaveFileDialog { Filter = "Text|*.txt|Comma separated|*.csv", FilterIndex = 2, FileName = "report" };
      Assert.Equal("report.csv", dialog.FileName);
      dialog.FileName = "report.txt";
      // The chosen extension is appended even when the name already ends in a different one.
      Assert.Equal("report.txt.csv", dialog.FileName);
      dialog.FilterIndex = 1;
      Assert.Equal("report.txt", dialog.FileName);
      // An entry with no single extension adds none, and the entries after it keep their own.
      dialog.Filter = "All files|*.*|Text|*.txt";
      dialog.FileName = "report";
      Assert.Equal("report", dialog.FileName);
      dialog.FilterIndex = 2;
      Assert.Equal("report.txt", dialog.FileName);
    }

    [Fact]
    public void ALockedFileIsRefusedWithTheMessage()
    {
      var path = Path.GetTempFileName();
      try {
        var dialog = new SimpleSaveFileDialog { MsgBoxTitle = "Save", MsgBoxMessage = "The file is in use.", Filter = "Any|*.tmp", FileName = path };
        // What the dialog's Save button runs (the dialog itself is modal).
        var fileOk = typeof(SimpleSaveFileDialog).GetMethod("SaveFileDialog_FileOk", BindingFlags.NonPublic | BindingFlags.Instance);
        var free = new CancelEventArgs();
        fileOk.Invoke(dialog, new object[] { null, free });
        Assert.False(free.Cancel);
        // FileShare.None keeps any other open of the file from succeeding until this block ends.
        using (File.Open(path, FileMode.Open, FileAccess.ReadWrite, FileShare.None)) {
          var locked = new CancelEventArgs();
          string said = null;
          Ui.Answer(() => fileOk.Invoke(dialog, new object[] { null, locked }), box => { said = box.Text + ": " + Ui.MessageText(box); box.Close(); });
          Assert.True(locked.Cancel);
          Assert.Equal("Save: The file is in use.", said);
        }
      }
      finally {
        // Runs even when an assertion fails, so the file made by GetTempFileName is not left
        // behind.
        File.Delete(path);
      }
    }
  }
}
