/*
 * Checks SearchAdvance: both OK and Apply raise OnEventOK, Apply marks itself through the Apply
 * property, and SizeLimit is clamped to 100–1000.
 */
using System.Collections.Generic;
using System.Windows.Forms;
using Xunit;

namespace WinForm.Tests {
  public class SearchAdvanceTests {
    [Fact]
    public void OkAndApplyBothRaiseOkAndApplyMarksItself()
    {
      using (var form = new Form()) {
        var panel = new SearchAdvance { SizeLimit = 300, Active = true };
        form.Controls.Add(panel);
        form.Show();
        var applied = new List<bool>();
        // Apply is read while the event runs: false after OK and true after Apply, which is how a
        // handler tells the two clicks apart.
        panel.OnEventOK += (s, e) => applied.Add(panel.Apply);
        ((Button)panel.Controls.Find("buttonOK", true)[0]).PerformClick();
        ((Button)panel.Controls.Find("buttonApply", true)[0]).PerformClick();
        Assert.Equal(new[] { false, true }, applied);
        Assert.Equal(300, panel.SizeLimit);
        Assert.True(panel.Active);
      }
    }

    [Fact]
    public void SizeLimitIsClampedTo100Through1000()
    {
      using (var panel = new SearchAdvance()) {
        panel.SizeLimit = 50;
        Assert.Equal(100, panel.SizeLimit);
        panel.SizeLimit = 5000;
        Assert.Equal(1000, panel.SizeLimit);
        // Text that is not a number reads back as the lower bound, 100.
        panel.Controls.Find("textLimit", true)[0].Text = "many";
        Assert.Equal(100, panel.SizeLimit);
      }
    }
  }
}
