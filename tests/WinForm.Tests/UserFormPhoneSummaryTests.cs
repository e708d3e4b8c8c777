/*
 * Sets UserFormPhoneSummary's six summary widths to 20 through 25, presses OK, and checks that
 * each reads back by index and that m_LabelNum3 shows its Thai caption for Language 0.
 */
using System.Windows.Forms;
using Xunit;

namespace WinForm.Tests {
  public class UserFormPhoneSummaryTests {
    [Fact]
    public void SixWidthsReadBackOnOk()
    {
      var panel = new UserFormPhoneSummary { Language = 0 };
      using (Form form = PanelHost.Show(panel)) {
        for (int i = 0; i < 6; i++) {
          panel.setDrawSummary(i, 20 + i);
        }
        int ok = 0;
        panel.OnEventOK += (s, e) => ok++;
        PanelHost.Get<Button>(panel, "m_ButtonOK").PerformClick();
        Assert.Equal(1, ok);
        for (int i = 0; i < 6; i++) {
          Assert.Equal(20 + i, panel.getDrawSummary(i));
        }
        Assert.Equal("ค่าบริการหลัก", PanelHost.Get<Label>(panel, "m_LabelNum3").Text);
      }
    }
  }
}
