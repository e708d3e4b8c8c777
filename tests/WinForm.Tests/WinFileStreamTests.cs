/*
 * Clicks each WinFileStream button and answers the open-file dialog it shows with a temporary
 * file's path. The file's length, or the exception thrown, shows which FileMode and FileAccess
 * each button uses.
 */
using System;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using Xunit;

namespace WinForm.Tests {
  public class WinFileStreamTests {
    static void Pick(WinFileStream window, string button, string path)
    {
      Ui.Answer(() => ((Button)window.Controls.Find(button, true)[0]).PerformClick(), dialog => {
        // Only a plain ComboBox with DropDown style, not a subclass, is taken as the file-name
        // box.
        Ui.All<ComboBox>(dialog).First(c => c.GetType() == typeof(ComboBox) && c.DropDownStyle == ComboBoxStyle.DropDown).Text = path;
        Ui.All<Button>(dialog).First(b => b.Text == "Open").PerformClick();
      });
    }

    [Fact]
    public void EachButtonOpensThePickedFileWithItsModeAndAccess()
    {
      var path = Path.GetTempFileName();
      try {
        File.WriteAllText(path, "hello");
        using (var window = new WinFileStream()) {
          window.Show();
          Pick(window, "button_Append_Write", path);
          Assert.Equal(5, new FileInfo(path).Length);
          // Append leaves the five bytes of hello in place. FileMode.Truncate with read-only
          // access throws ArgumentException, and CreateNew on an existing file throws IOException.
          Assert.Throws<ArgumentException>(() => Pick(window, "button_Truncate_Read", path));
          Assert.Throws<IOException>(() => Pick(window, "button_CreateNew_Write", path));
          Pick(window, "button_Truncate_ReadWrite", path);
          Assert.Equal(0, new FileInfo(path).Length);
        }
      }
      finally {
        File.Delete(path);
      }
    }
  }
}
