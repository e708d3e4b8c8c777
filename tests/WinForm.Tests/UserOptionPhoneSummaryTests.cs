/*
 * Tests UserOptionPhoneSummary. Modes given before Show are checked against the radios after load
 * and then changed by clicks. Eight allocation amounts and the domestic rate must read back after
 * OK, the time pickers hold seconds of the day, and the allocation boxes accept at most one
 * decimal point.
 */
using System.Windows.Forms;
using Xunit;

namespace WinForm.Tests {
  public class UserOptionPhoneSummaryTests {
    [Fact]
    public void ModesShowOnLoadAndClicksAndAllocationReadBackOnOk()
    {
      var panel = new UserOptionPhoneSummary { Language = 0, ModeMain = 2, ModeSort = 5, ModeGroup = 9 };
      using (Form form = PanelHost.Show(panel)) {
        Assert.True(PanelHost.Get<RadioButton>(panel, "m_RadioMain2").Checked);
        // After load ModeSort 5 reads back as 0 and ModeGroup 9 as 3, each with its matching radio
        // checked, while ModeMain 2 stays as given.
        Assert.Equal(0, panel.ModeSort);
        Assert.True(PanelHost.Get<RadioButton>(panel, "m_RadioSort0").Checked);
        Assert.Equal(3, panel.ModeGroup);
        Assert.True(PanelHost.Get<RadioButton>(panel, "m_RadioGroup3").Checked);
        PanelHost.Get<RadioButton>(panel, "m_RadioMain0").PerformClick();
        PanelHost.Get<RadioButton>(panel, "m_RadioSort1").PerformClick();
        PanelHost.Get<RadioButton>(panel, "m_RadioGroup2").PerformClick();
        for (int i = 0; i < 8; i++) {
          panel.setAllocation(i, 1000.5 + i);
        }
        panel.Domestic = 12.5;
        panel.ModeAssume = true;
        int ok = 0;
        panel.OnEventOK += (s, e) => ok++;
        PanelHost.Get<Button>(panel, "m_ButtonOK").PerformClick();
        Assert.Equal(1, ok);
        Assert.Equal(new[] { 0, 1, 2 }, new[] { panel.ModeMain, panel.ModeSort, panel.ModeGroup });
        for (int i = 0; i < 8; i++) {
          Assert.Equal(1000.5 + i, panel.getAllocation(i));
        }
        // Only eight allocation slots are set, and index 8 is expected to read 0.
        Assert.Equal(0, panel.getAllocation(8));
        Assert.Equal(12.5, panel.Domestic);
        Assert.Equal("เฉลี่ยค่าโทรศัพท์", PanelHost.Get<CheckBox>(panel, "m_CheckAllocation").Text);
      }
    }

    [Fact]
    public void PickersReadSecondsOfTheDay()
    {
      using (var panel = new UserOptionPhoneSummary()) {
        // The defaults read 36600, which is 10:10:00, and 36610, which is 10:10:10.
        Assert.Equal(36600, panel.MinSecond);
        Assert.Equal(36610, panel.MaxTime);
        panel.MinSecond = 0;
        panel.EndedTime = 90061;
        panel.StartTime = 3723;
        Assert.Equal(0, panel.MinSecond);
        // 90061 is one day plus 3661, so EndedTime reads 01:01:01 as 3661. 3723 is kept as
        // 01:02:03.
        Assert.Equal(3661, panel.EndedTime);
        Assert.Equal(3723, panel.StartTime);
      }
    }

    [Fact]
    public void AllocationBoxesTakeOnePoint()
    {
      using (var panel = new UserOptionPhoneSummary()) {
        var box = PanelHost.Get<TextBox>(panel, "m_TextAllocate6");
        // An empty allocation box takes a point, one holding 2.5 refuses another, and the count
        // box m_MinNumber refuses a point altogether.
        Assert.True(PanelHost.Types(box, '.'));
        box.Text = "2.5";
        Assert.False(PanelHost.Types(box, '.'));
        Assert.False(PanelHost.Types(PanelHost.Get<TextBox>(panel, "m_MinNumber"), '.'));
      }
    }
  }
}
