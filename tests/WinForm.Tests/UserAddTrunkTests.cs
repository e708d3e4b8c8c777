/*
 * Checks UserAddTrunk: the Condition and per-row flags set before loading show in its radio
 * buttons and check boxes, clicks write them back, the level box takes digits only, and each of
 * the eight access rows keeps its own text fields and flags.
 */
using System.Windows.Forms;
using Xunit;

namespace WinForm.Tests {
  public class UserAddTrunkTests {
    [Fact]
    public void LoadShowsConditionAndFlags()
    {
      var panel = new UserAddTrunk { Language = 0, Condition = 0x0200 };
      panel.setFlag(0, 0x41);   // cut access code, incoming
      panel.setFlag(3, 0x22);   // always confirm, no known direction
      using (Form form = PanelHost.Show(panel)) {
        Assert.True(PanelHost.Get<RadioButton>(panel, "m_TrunkTieLine").Checked);
        Assert.True(PanelHost.Get<CheckBox>(panel, "m_CheckCutAccess0").Checked);
        Assert.False(PanelHost.Get<CheckBox>(panel, "m_CheckCallAlway0").Checked);
        Assert.True(PanelHost.Get<RadioButton>(panel, "m_RadioIncoming0").Checked);
        Assert.True(PanelHost.Get<CheckBox>(panel, "m_CheckCallAlway3").Checked);
        Assert.True(PanelHost.Get<RadioButton>(panel, "m_RadioOutgoing3").Checked);
        // On load row 3's unknown direction bit 0x20 is shown as outgoing, so its flag reads back
        // as 0x02 | 0x08 = 0x0A, while row 0's 0x41 comes back unchanged.
        Assert.Equal(0x0A, panel.getFlag(3));
        Assert.Equal(0x41, panel.getFlag(0));
        Assert.Equal("เบอร์โทรเข้า", PanelHost.Get<Label>(panel, "m_LabelName").Text);
      }
    }

    [Fact]
    public void LevelBoxTakesDigitsOnly()
    {
      using (var panel = new UserAddTrunk()) {
        var level = PanelHost.Get<TextBox>(panel, "m_TextLevel");
        Assert.True(PanelHost.Types(level, '7'));
        Assert.True(PanelHost.Types(level, '\b'));
        // Unlike the dial group's level box, this one rejects commas.
        Assert.False(PanelHost.Types(level, ','));
        Assert.False(PanelHost.Types(level, 'a'));
      }
    }

    [Fact]
    public void UnknownConditionLoadsAsNotConfirmedAndClicksSetIt()
    {
      var panel = new UserAddTrunk { Language = 1, Condition = 0x0300 };
      using (Form form = PanelHost.Show(panel)) {
        // 0x0300 is none of the known conditions, so loading resets Condition to 0 and selects the
        // no-confirm choice.
        Assert.Equal(0, panel.Condition);
        Assert.True(PanelHost.Get<RadioButton>(panel, "m_TrunkNoConfirm").Checked);
        PanelHost.Get<RadioButton>(panel, "m_TrunkIsConfirm").PerformClick();
        Assert.Equal(0x0100, panel.Condition);
        PanelHost.Get<RadioButton>(panel, "m_TrunkTelNet").PerformClick();
        Assert.Equal(0x0400, panel.Condition);
        PanelHost.Get<RadioButton>(panel, "m_TrunkNoConfirm").PerformClick();
        Assert.Equal(0, panel.Condition);
      }
    }

    [Fact]
    public void EachAccessRowKeepsItsOwnFieldsAndFlags()
    {
      var panel = new UserAddTrunk { Language = 1 };
      using (Form form = PanelHost.Show(panel)) {
        int ok = 0;
        panel.OnEventOK += (s, e) => ok++;
        for (int i = 0; i < 8; i++) {
          panel.setAccess(i, "A" + i);
          panel.setMapping(i, "M" + i);
          panel.setOperator(i, "O" + i);
          panel.setLocation(i, "L" + i);
          panel.setPromotion(i, "P" + i);
          PanelHost.Click(PanelHost.Get<CheckBox>(panel, "m_CheckCutAccess" + i));
          PanelHost.Click(PanelHost.Get<CheckBox>(panel, "m_CheckCallAlway" + i));
          PanelHost.Get<RadioButton>(panel, "m_RadioInternal" + i).PerformClick();
          Assert.Equal(0x07, panel.getFlag(i));
          PanelHost.Get<RadioButton>(panel, "m_RadioTieLinal" + i).PerformClick();
          Assert.Equal(0x13, panel.getFlag(i));
          PanelHost.Get<RadioButton>(panel, "m_RadioIncoming" + i).PerformClick();
          // A second click on a check box clears its bit: incoming 0x40 plus always confirm 0x02
          // leaves 0x42, then outgoing with always cleared leaves 0x08.
          PanelHost.Click(PanelHost.Get<CheckBox>(panel, "m_CheckCutAccess" + i));
          Assert.Equal(0x42, panel.getFlag(i));
          PanelHost.Get<RadioButton>(panel, "m_RadioOutgoing" + i).PerformClick();
          PanelHost.Click(PanelHost.Get<CheckBox>(panel, "m_CheckCallAlway" + i));
          Assert.Equal(0x08, panel.getFlag(i));
        }
        PanelHost.Get<Button>(panel, "m_ButtonOK").PerformClick();
        Assert.Equal(1, ok);
        for (int i = 0; i < 8; i++) {
          // Each row's five fields are read back after OK, showing that setters and getters
          // address the same row and that no row overwrites another.
          Assert.Equal("A" + i + "M" + i + "O" + i + "L" + i + "P" + i,
            panel.getAccess(i) + panel.getMapping(i) + panel.getOperator(i) + panel.getLocation(i)
            + panel.getPromotion(i));
        }
      }
    }
  }
}
