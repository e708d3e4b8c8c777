/*
 * Sets UserFormPhoneTraffic's three traffic widths to 30, 31 and 32, presses OK, and checks that
 * they read back by index and that m_LabelNum1 shows its Thai caption for Language 0.
 */
using System.Windows.Forms;
using Xunit;

namespace WinForm.Tests {
  public class UserFormPhoneTrafficTests {
    [Fact]
    public void ThreeWidthsReadBackOnOk()
    {
      var panel = new UserFormPhoneTraffic { Language = 0 };
      using (Form form = PanelHost.Show(panel)) {
        for (int i = 0; i < 3; i++) {
          panel.setDrawTraffic(i, 30 + i);
        }
        int ok = 0;
        panel.OnEventOK += (s, e) => ok++;
        PanelHost.Get<Button>(panel, "m_ButtonOK").PerformClick();
        Assert.Equal(1, ok);
        for (int i = 0; i < 3; i++) {
          Assert.Equal(30 + i, panel.getDrawTraffic(i));
        }
        Assert.Equal("เปรียบเทียบ", PanelHost.Get<Label>(panel, "m_LabelNum1").Text);
      }
    }
  }
}
