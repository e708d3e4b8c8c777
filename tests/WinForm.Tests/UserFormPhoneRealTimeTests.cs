/*
 * Sets UserFormPhoneRealTime's 24 fields and four field-order forms, presses OK, and checks that
 * every show flag, width and form position comes back through the getters.
 */
using System.Windows.Forms;
using Xunit;

namespace WinForm.Tests {
  public class UserFormPhoneRealTimeTests {
    [Fact]
    public void FieldsWidthsAndFormOrdersReadBackOnOk()
    {
      var panel = new UserFormPhoneRealTime { Language = 0 };
      using (Form form = PanelHost.Show(panel)) {
        // Untouched, form 2 places field 8 at position 7, one above the index.
        Assert.Equal(8, panel.getFormula(2, 7));
        for (int i = 0; i < 24; i++) {
          panel.setShowDetail(i, i % 3 == 1);
          panel.setDrawDetail(i, 60 + i);
          for (int f = 0; f < 4; f++) {
            // Orders shift by 7 per form and wrap at 25, so field 20 of form 3 gets 41 % 25 = 16.
            panel.setFormula(f, i, (i + 7 * f) % 25);
          }
        }
        int ok = 0;
        panel.OnEventOK += (s, e) => ok++;
        PanelHost.Get<Button>(panel, "m_ButtonOK").PerformClick();
        Assert.Equal(1, ok);
        for (int i = 0; i < 24; i++) {
          Assert.Equal(i % 3 == 1, panel.getShowDetail(i));
          Assert.Equal(60 + i, panel.getDrawDetail(i));
          for (int f = 0; f < 4; f++) {
            Assert.Equal((i + 7 * f) % 25, panel.getFormula(f, i));
          }
        }
        // Form 4 is never set and is expected to read 0.
        Assert.Equal(0, panel.getFormula(4, 0));
        Assert.Equal("12. สายนอก", PanelHost.Get<CheckBox>(panel, "m_Check11").Text);
      }
    }
  }
}
