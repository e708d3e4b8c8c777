/*
 * Hosts UserEditionTrunk in a plain Form with Language 1 and Condition 0x200. Flags set before
 * Show must appear as checked controls, and clicking an incoming radio must rewrite the flag.
 * Names, access codes and the OK event are checked as well.
 */
using System;
using System.Windows.Forms;
using Xunit;

namespace WinForm.Tests {
  public class UserEditionTrunkTests {
    [Fact]
    public void FlagsShowOnLoadClicksUpdateThemAndOkRaisesEvent()
    {
      using (var form = new Form()) {
        var panel = new UserEditionTrunk { Language = 1, Condition = 0x200 };
        panel.setFlag(7, 0x13);
        form.Controls.Add(panel);
        form.Show();
        Func<string, Control> find = name => panel.Controls.Find(name, true)[0];
        Assert.Equal(0x13, panel.getFlag(7));
        Assert.Equal(0x200, panel.Condition);
        // Condition 0x200 shows as the tie-line trunk, and flag 0x13 on slot 7 checks both that
        // slot's tie-line radio and its cut-access box.
        Assert.True(((RadioButton)find("m_TrunkTieLine")).Checked);
        Assert.True(((RadioButton)find("m_RadioTieLinal7")).Checked);
        Assert.True(((CheckBox)find("m_CheckCutAccess7")).Checked);
        ((TabControl)find("m_AccessCode")).SelectedIndex = 7;
        ((RadioButton)find("m_RadioIncoming7")).PerformClick();
        // Page 7 is selected first because PerformClick only clicks a radio that can be selected.
        // The click turns 0x13 into 0x43, replacing bit 0x10 with 0x40 and keeping the low bits
        // 0x03.
        Assert.Equal(0x43, panel.getFlag(7));
        panel.NameThai = "Co.Line 1";
        panel.setAccess(7, "9");
        Assert.Equal("Co.Line 1", panel.NameThai);
        Assert.Equal("9", panel.getAccess(7));
        int ok = 0;
        panel.OnEventOK += (s, e) => ok++;
        ((Button)find("m_ButtonOK")).PerformClick();
        Assert.Equal(1, ok);
      }
    }
  }
}
