/*
 * Checks that Attach makes the browser a child of the panel at index 0, in front of the label
 * already there, and that Detach removes it, with a second Detach and Attach(null) then leaving it
 * with no parent.
 */
using System.Windows.Forms;
using Xunit;

namespace WinForm.Tests {
  public class LightWebBrowserTests {
    [Fact]
    public void AttachPutsItInFrontAndDetachTakesItOut()
    {
      using (var form = new Form())
      using (var browser = new LightWebBrowser()) {
        var panel = new Panel();
        panel.Controls.Add(new Label());
        form.Controls.Add(panel);
        form.Show();
        browser.Attach(panel);
        Assert.Same(panel, browser.Parent);
        Assert.Equal(0, panel.Controls.GetChildIndex(browser));
        browser.Detach();
        Assert.False(panel.Controls.Contains(browser));
        browser.Detach();
        browser.Attach(null);
        Assert.Null(browser.Parent);
      }
    }
  }
}
