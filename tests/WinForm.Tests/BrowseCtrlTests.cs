/*
 * Checks what BrowseCtrl does with folders that don't exist: setting SelectedDir to one falls back
 * to the desktop directory, and leaving the path box with one typed in shows a message box with
 * the localized invalid-path text.
 */
using System;
using System.IO;
using System.Reflection;
using System.Resources;
using System.Windows.Forms;
using Xunit;

namespace WinForm.Tests {
  public class BrowseCtrlTests {
    [Fact]
    public void MissingFolderFallsBackToTheDesktop()
    {
      using (var form = new Form()) {
        var browse = new BrowseCtrl();
        form.Controls.Add(browse);
        form.Show();
        browse.SelectedDir = Path.GetTempPath();
        Assert.Equal(Path.GetTempPath(), browse.SelectedDir);
        // A new GUID under the temp folder names a folder that cannot already exist, so the getter
        // has to return the desktop directory instead.
        browse.SelectedDir = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString());
        Assert.Equal(Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory), browse.SelectedDir);
      }
    }

    [Fact]
    public void LeavingATypedMissingFolderSaysSo()
    {
      using (var form = new Form()) {
        var browse = new BrowseCtrl();
        form.Controls.Add(browse);
        form.Show();
        browse.Controls.Find("_PathTextBox", true)[0].Text = "/no/such/folder";
        var leave = typeof(BrowseCtrl).GetMethod("DefBackupDirTextBox_Leave", BindingFlags.NonPublic | BindingFlags.Instance);
        string said = null;
        Ui.Answer(() => leave.Invoke(browse, new object[] { browse, EventArgs.Empty }), box => { said = Ui.MessageText(box); box.Close(); });
        var strings = new ResourceManager("Localization.Properties.Resources", typeof(BrowseCtrl).Assembly);
        Assert.Equal(strings.GetString("g_strInvalidDirPath"), said);
        // If the resource were missing, GetString and said would both be null and the Equal above
        // would still pass; NotEmpty rules that out.
        Assert.NotEmpty(said);
      }
    }
  }
}
