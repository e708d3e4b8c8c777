/*
 * Fills the ten width slots of UserFormFrontDetail with 10 to 19, presses OK and checks that each
 * slot reads back by position, along with the numeric box and the Thai OK caption.
 */
using System.Windows.Forms;
using Xunit;

namespace WinForm.Tests {
  public class UserFormFrontDetailTests {
    [Fact]
    public void TenWidthsReadBackByPositionOnOk()
    {
      var panel = new UserFormFrontDetail { Language = 0 };
      using (Form form = PanelHost.Show(panel)) {
        for (int i = 0; i < 10; i++) {
          panel.setSpace(i, 10 + i);
        }
        int ok = 0;
        panel.OnEventOK += (s, e) => ok++;
        PanelHost.Get<Button>(panel, "m_ButtonOK").PerformClick();
        Assert.Equal(1, ok);
        for (int i = 0; i < 10; i++) {
          Assert.Equal(10 + i, panel.getSpace(i));
        }
        // m_NumGroup shows the value of slot 3, which is 10 + 3 = 13.
        Assert.Equal(13, (int)PanelHost.Get<NumericUpDown>(panel, "m_NumGroup").Value);
        Assert.Equal("ตกลง", PanelHost.Get<Button>(panel, "m_ButtonOK").Text);
      }
    }
  }
}
