/*
 * Covers UserOptionPhoneCompare. Modes given before Show are checked against the radios after
 * load, clicks and setters change the report filters, and after OK every value must still be
 * readable. The other tests read the time pickers as seconds of the day and check which keys the
 * count and money boxes accept.
 */
using System.Windows.Forms;
using Xunit;

namespace WinForm.Tests {
  public class UserOptionPhoneCompareTests {
    [Fact]
    public void ModesShowOnLoadAndClicksAndFiltersReadBackOnOk()
    {
      var panel = new UserOptionPhoneCompare { Language = 0, ModeMain = 7, ModeSort = 2, ModeGroup = 1 };
      using (Form form = PanelHost.Show(panel)) {
        // ModeMain 7 lies outside the radio range and reads back as 3 after load, while sort 2 and
        // group 1 keep their radios.
        Assert.Equal(3, panel.ModeMain);
        Assert.True(PanelHost.Get<RadioButton>(panel, "m_RadioMain3").Checked);
        Assert.True(PanelHost.Get<RadioButton>(panel, "m_RadioSort2").Checked);
        Assert.True(PanelHost.Get<RadioButton>(panel, "m_RadioGroup1").Checked);
        // Clicking a radio sets the ModeMain property, whereas setModeMain with an index sets a
        // separate per-index flag that getModeMain reads.
        PanelHost.Get<RadioButton>(panel, "m_RadioMain1").PerformClick();
        panel.setModeMain(2, true);
        panel.setModeView(3, true);
        panel.setAuthorize(1, true);
        panel.setRelation(0, false);
        panel.setDialNumber(7, "66");
        panel.MinError = 1234;
        panel.MaxMoney = 1234.5;
        int ok = 0;
        panel.OnEventOK += (s, e) => ok++;
        PanelHost.Get<Button>(panel, "m_ButtonOK").PerformClick();
        Assert.Equal(1, ok);
        Assert.Equal(1, panel.ModeMain);
        Assert.True(panel.getModeMain(2) && panel.getModeView(3) && panel.getAuthorize(1));
        Assert.False(panel.getModeMain(1) || panel.getModeView(2) || panel.getAuthorize(0));
        Assert.True(panel.getRelation(0));
        Assert.Equal("66", panel.getDialNumber(7));
        Assert.Equal(1234, panel.MinError);
        Assert.Equal(1234.5, panel.MaxMoney);
        Assert.Equal("สรุปจำนวนครั้งที่โทรไม่ติด", PanelHost.Get<RadioButton>(panel, "m_RadioMain0").Text);
      }
    }

    [Fact]
    public void PickersReadSecondsOfTheDay()
    {
      using (var panel = new UserOptionPhoneCompare()) {
        // The default pickers read 36610, which is 10:10:10 (10×3600 + 10×60 + 10), and 86399,
        // which is 23:59:59.
        Assert.Equal(36610, panel.MaxTime);
        Assert.Equal(86399, panel.EndedTime);
        panel.MinSecond = 3725;
        panel.MinTime = 90000;
        panel.StartTime = 0;
        Assert.Equal(3725, panel.MinSecond);
        // 90000 seconds wraps past one day to 3600, which is 01:00:00, while 3725 (01:02:05) is
        // kept as given.
        Assert.Equal(3600, panel.MinTime);
        Assert.Equal(0, panel.StartTime);
      }
    }

    [Fact]
    public void CountBoxesTakeDigitsAndMoneyBoxesOnePoint()
    {
      using (var panel = new UserOptionPhoneCompare()) {
        var busy = PanelHost.Get<TextBox>(panel, "m_MinBusy");
        // The busy count box takes a comma but refuses a point. The money box refuses a second
        // point once it holds 1.5 but still takes digits.
        Assert.True(PanelHost.Types(busy, ','));
        Assert.False(PanelHost.Types(busy, '.'));
        var money = PanelHost.Get<TextBox>(panel, "m_TextMinMoney");
        money.Text = "1.5";
        Assert.False(PanelHost.Types(money, '.'));
        Assert.True(PanelHost.Types(money, '0'));
      }
    }
  }
}
