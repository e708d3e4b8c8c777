/*
 * Tests UserOptionPhoneDial. Sort keys and flags set before Show are normalized and shown as
 * radios, clicks and limit properties change them, and OK reads them all back. A second test reads
 * the time pickers as seconds of the day and checks which keys the number and amount boxes take.
 */
using System.Windows.Forms;
using Xunit;

namespace WinForm.Tests {
  public class UserOptionPhoneDialTests {
    [Fact]
    public void SortKeysShowOnLoadAndClicksAndLimitsReadBackOnOk()
    {
      var panel = new UserOptionPhoneDial { Language = 0 };
      panel.setPhoneFLAG(2, 1);
      panel.setPhoneSORT(0, 8);
      panel.setPhoneSORT(1, 7);
      using (Form form = PanelHost.Show(panel)) {
        // Sort key 0 set to 8 reads back as 1 after load. Key 1 keeps 7, and key 2, never set
        // here, shows 0.
        Assert.Equal(1, panel.getPhoneSORT(0));
        foreach (string name in new[] { "m_RadioMin0", "m_RadioMax2", "m_RadioSort01", "m_RadioSort17",
                                        "m_RadioSort20" }) {
          Assert.True(PanelHost.Get<RadioButton>(panel, name).Checked, name);
        }
        PanelHost.Get<RadioButton>(panel, "m_RadioMax0").PerformClick();
        PanelHost.Get<RadioButton>(panel, "m_RadioSort25").PerformClick();
        panel.MaxNumber = 1234567;
        panel.MinAmount = 1234.5;
        panel.MinDuration = 3723;
        int ok = 0;
        panel.OnEventOK += (s, e) => ok++;
        PanelHost.Get<Button>(panel, "m_ButtonOK").PerformClick();
        Assert.Equal(1, ok);
        // Clicking m_RadioMax0 set flag 0 to 1, and clicking m_RadioSort25 gave sort key 2 the
        // value 5.
        Assert.Equal(1, panel.getPhoneFLAG(0));
        Assert.Equal(5, panel.getPhoneSORT(2));
        Assert.Equal(1234567, panel.MaxNumber);
        Assert.Equal(1234.5, panel.MinAmount);
        Assert.Equal(3723, panel.MinDuration);
        Assert.Equal("เบอร์โทรออก", PanelHost.Get<RadioButton>(panel, "m_RadioSort27").Text);
      }
    }

    [Fact]
    public void PickersReadSecondsOfTheDayAndBoxesFilterKeys()
    {
      using (var panel = new UserOptionPhoneDial()) {
        Assert.Equal(36610, panel.MaxDuration);
        Assert.Equal(86399, panel.EndedTime);
        panel.MaxDuration = 90061;
        panel.MinTime = 0;
        // 90061 seconds is one day plus 3661, so the picker shows 01:01:01 and reads back 3661.
        Assert.Equal(3661, panel.MaxDuration);
        Assert.Equal(0, panel.MinTime);
        // The number box refuses a point. The amount box takes a point only while it does not
        // already hold one.
        Assert.False(PanelHost.Types(PanelHost.Get<TextBox>(panel, "m_TextMinNumber"), '.'));
        var amount = PanelHost.Get<TextBox>(panel, "m_TextMaxAmount");
        Assert.True(PanelHost.Types(amount, '.'));
        amount.Text = "0.5";
        Assert.False(PanelHost.Types(amount, '.'));
      }
    }
  }
}
