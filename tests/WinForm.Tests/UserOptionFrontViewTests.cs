/*
 * Loads UserOptionFrontView with ModeSEARCH 5 and ModeOPTION 2 and checks which boxes and radio
 * are shown. It then clicks controls, follows how each click changes the modes, and checks that OK
 * raises OnEventOK.
 */
using System.Windows.Forms;
using Xunit;

namespace WinForm.Tests {
  public class UserOptionFrontViewTests {
    [Fact]
    public void LoadShowsTheModesAndClicksSetAndClearThem()
    {
      using (var form = new Form()) {
        var panel = new UserOptionFrontView { Language = 0, ModeSEARCH = 5, ModeOPTION = 2 };
        form.Controls.Add(panel);
        form.Show();
        // ModeSEARCH acts as bit flags, where 5 is Arrange (1) plus Parent (4).
        Assert.True(((CheckBox)panel.Controls.Find("m_CheckArrange", true)[0]).Checked);
        Assert.True(((CheckBox)panel.Controls.Find("m_CheckParent", true)[0]).Checked);
        Assert.True(((RadioButton)panel.Controls.Find("m_RadioExtension", true)[0]).Checked);
        Assert.Equal("ตกลง", panel.Controls.Find("m_ButtonOK", true)[0].Text);
        PanelHost.Click(panel.Controls.Find("m_CheckDepart", true)[0]);    // ticks Depart
        // Depart adds 2, giving 7, and removing Arrange then takes away 1, giving 6.
        Assert.Equal(7, panel.ModeSEARCH);
        PanelHost.Click(panel.Controls.Find("m_CheckArrange", true)[0]);   // unticks Arrange
        Assert.Equal(6, panel.ModeSEARCH);
        PanelHost.Click(panel.Controls.Find("m_RadioNumber", true)[0]);
        // ModeOPTION 2 shows as the Extension radio, and the Number radio stands for 1.
        Assert.Equal(1, panel.ModeOPTION);
        int ok = 0;
        panel.OnEventOK += (s, e) => ok++;
        ((Button)panel.Controls.Find("m_ButtonOK", true)[0]).PerformClick();
        Assert.Equal(1, ok);
      }
    }
  }
}
