/*
 * Tests UserOptionPhoneTraffic. Analyze and Traffic modes given before Show are checked against
 * the radios after load. Clicks and setters then change the modes, the transfer and private flags,
 * a dial number and the money limit, and OK reads them back. A second test covers the time pickers
 * and the money box's keys.
 */
using System.Windows.Forms;
using Xunit;

namespace WinForm.Tests {
  public class UserOptionPhoneTrafficTests {
    [Fact]
    public void ModesShowOnLoadAndClicksAndFiltersReadBackOnOk()
    {
      var panel = new UserOptionPhoneTraffic { Language = 0, Analyze = 9, Traffic = 3 };
      using (Form form = PanelHost.Show(panel)) {
        // Analyze 9 reads back as 1 after load, while Traffic 3 keeps its radio.
        Assert.Equal(1, panel.Analyze);
        Assert.True(PanelHost.Get<RadioButton>(panel, "m_RadioAnalyze1").Checked);
        Assert.True(PanelHost.Get<RadioButton>(panel, "m_RadioTraffic3").Checked);
        PanelHost.Get<RadioButton>(panel, "m_RadioAnalyze2").PerformClick();
        PanelHost.Get<RadioButton>(panel, "m_RadioTraffic0").PerformClick();
        panel.setTransfer(3, true);
        panel.setPrivate(1, true);
        panel.setDialNumber(4, "02");
        panel.MinMoney = 2000;
        int ok = 0;
        panel.OnEventOK += (s, e) => ok++;
        PanelHost.Get<Button>(panel, "m_ButtonOK").PerformClick();
        Assert.Equal(1, ok);
        Assert.Equal(2, panel.Analyze);
        Assert.Equal(0, panel.Traffic);
        Assert.True(panel.getTransfer(3) && panel.getPrivate(1));
        // Only the indexes the test sets are true, and neighbouring ones stay false.
        Assert.False(panel.getTransfer(2) || panel.getPrivate(2));
        Assert.Equal("02", panel.getDialNumber(4));
        Assert.Equal(2000, panel.MinMoney);
        Assert.Equal("รอบวันของสัปดาห์", PanelHost.Get<RadioButton>(panel, "m_RadioAnalyze2").Text);
      }
    }

    [Fact]
    public void PickersReadSecondsOfTheDayAndMoneyTakesOnePoint()
    {
      using (var panel = new UserOptionPhoneTraffic()) {
        Assert.Equal(36610, panel.MaxTime);
        Assert.Equal(86399, panel.EndedTime);
        panel.MinTime = 90061;
        panel.StartTime = 59;
        // 90061 wraps past one day to 3661 (01:01:01), while 59 stays as 00:00:59.
        Assert.Equal(3661, panel.MinTime);
        Assert.Equal(59, panel.StartTime);
        var money = PanelHost.Get<TextBox>(panel, "m_TextMinMoney");
        money.Text = "9.5";
        // With 9.5 in the money box a second point is refused, while a comma is still taken.
        Assert.False(PanelHost.Types(money, '.'));
        Assert.True(PanelHost.Types(money, ','));
      }
    }
  }
}
