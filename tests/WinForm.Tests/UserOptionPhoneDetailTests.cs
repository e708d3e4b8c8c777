/*
 * Tests UserOptionPhoneDetail's sort keys. Values set before Show are normalized on load and shown
 * as checked radios, clicks on the form, min/max and sort radios rewrite them, and OK reads them
 * back. A second test checks the time pickers in seconds and the money box's key filter.
 */
using System.Windows.Forms;
using Xunit;

namespace WinForm.Tests {
  public class UserOptionPhoneDetailTests {
    [Fact]
    public void SortKeysShowOnLoadAndClicksReadBackOnOk()
    {
      var panel = new UserOptionPhoneDetail { Language = 0, ModeFORM = 7 };
      panel.setPhoneFLAG(0, 5);
      panel.setPhoneFLAG(1, 1);
      panel.setPhoneSORT(0, 12);
      panel.setPhoneSORT(2, 9);
      using (Form form = PanelHost.Show(panel)) {
        // On load, ModeFORM 7 reads as 0, flag 0 set to 5 reads as 0, and sort key 0 set to 12
        // reads as 1. Flag 1 and sort key 2 keep their values 1 and 9.
        Assert.Equal(new[] { 0, 0, 1, 1, 9 }, new[] { panel.ModeFORM, panel.getPhoneFLAG(0),
          panel.getPhoneFLAG(1), panel.getPhoneSORT(0), panel.getPhoneSORT(2) });
        // Radio names end in the key and then the value, so m_RadioSort29 is sort key 2 at value
        // 9. A Min or Max radio with a digit shows flag 0 or 1 for that key.
        foreach (string name in new[] { "m_RadioForm0", "m_RadioMin0", "m_RadioMax1", "m_RadioSort01",
                                        "m_RadioSort10", "m_RadioSort29" }) {
          Assert.True(PanelHost.Get<RadioButton>(panel, name).Checked, name);
        }
        PanelHost.Get<RadioButton>(panel, "m_RadioForm3").PerformClick();
        PanelHost.Get<RadioButton>(panel, "m_RadioMax2").PerformClick();
        PanelHost.Get<RadioButton>(panel, "m_RadioMin1").PerformClick();
        PanelHost.Get<RadioButton>(panel, "m_RadioSort14").PerformClick();
        PanelHost.Get<RadioButton>(panel, "m_RadioSort07").PerformClick();
        panel.setRelation(2, true);
        panel.MaxTime = 3723;
        int ok = 0;
        panel.OnEventOK += (s, e) => ok++;
        PanelHost.Get<Button>(panel, "m_ButtonOK").PerformClick();
        Assert.Equal(1, ok);
        // Clicking Max2 set flag 2 to 1 and Min1 set flag 1 to 0. Sort14 and Sort07 gave keys 1
        // and 0 the values 4 and 7.
        Assert.Equal(new[] { 3, 0, 0, 1, 7, 4, 9 }, new[] { panel.ModeFORM, panel.getPhoneFLAG(0),
          panel.getPhoneFLAG(1), panel.getPhoneFLAG(2), panel.getPhoneSORT(0), panel.getPhoneSORT(1),
          panel.getPhoneSORT(2) });
        Assert.True(panel.getRelation(2));
        // MaxTime keeps 3723, which is 01:02:03.
        Assert.Equal(3723, panel.MaxTime);
        Assert.Equal("เวลาที่ใช้โทร", PanelHost.Get<RadioButton>(panel, "m_RadioSort13").Text);
      }
    }

    [Fact]
    public void PickersReadSecondsOfTheDayAndMoneyTakesOnePoint()
    {
      using (var panel = new UserOptionPhoneDetail()) {
        Assert.Equal(36610, panel.MaxTime);
        panel.StartTime = 90000;
        panel.EndedTime = 0;
        // 90000 wraps past one day to 3600. The money box refuses both a second point and letters.
        Assert.Equal(3600, panel.StartTime);
        Assert.Equal(0, panel.EndedTime);
        var money = PanelHost.Get<TextBox>(panel, "m_TextMaxMoney");
        money.Text = "3.5";
        Assert.False(PanelHost.Types(money, '.'));
        Assert.False(PanelHost.Types(money, 'k'));
      }
    }
  }
}
