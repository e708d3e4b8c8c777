/*
 * Clicks each WinFormMessage button and reads the message box it raises, checking the caption, the
 * message and the button captions for every style shown.
 */
using System.Linq;
using System.Windows.Forms;
using Xunit;

namespace WinForm.Tests {
  public class WinFormMessageTests {
    [Fact]
    public void EachButtonShowsItsMessageBox()
    {
      using (var window = new WinFormMessage()) {
        window.Show();
        var rows = new[] {
          ("button_YesNoCancel_Question", "Yes No Cancel"), ("button_YesNo_Stop", "Yes No"), ("button_OKCancel_Information", "OK Cancel"),
          ("button_RetryCancel_Warning", "Retry Cancel"), ("button_AbortRetryIgnore_None", "Abort Retry Ignore"), ("button_OK_Error", "OK") };
        foreach (var (button, choices) in rows) {
          string shown = null;
          Ui.Answer(() => ((Button)window.Controls.Find(button, true)[0]).PerformClick(), box => {
            // Buttons are ordered by their Left edge so that their captions read from left to
            // right.
            shown = box.Text + " " + Ui.MessageText(box) + " " + string.Join(" ", Ui.All<Button>(box).OrderBy(b => b.Left).Select(b => b.Text));
            box.Close();
          });
          // Every box is expected to share one fixed caption and message and to differ only in its
          // buttons.
          Assert.Equal("标题 内容 " + choices, shown);
        }
      }
    }
  }
}
