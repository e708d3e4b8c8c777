/*
 * Checks UserAddDepartment: Level and NameEnglish read back what was set, the OK button raises
 * OnEventOK once, labels load in Thai when Language is left unset, and its number boxes filter
 * keys.
 */
using System;
using System.Windows.Forms;
using Xunit;

namespace WinForm.Tests {
  public class UserAddDepartmentTests {
    [Fact]
    public void LevelRoundTripsAndOkRaisesEvent()
    {
      using (var form = new Form()) {
        var panel = new UserAddDepartment { Language = 1 };
        form.Controls.Add(panel);
        form.Show();
        panel.Level = 42;
        panel.NameEnglish = "Sales";
        int ok = 0;
        panel.OnEventOK += (s, e) => ok++;
        ((Button)panel.Controls.Find("m_ButtonOK", true)[0]).PerformClick();
        Assert.Equal(42, panel.Level);
        Assert.Equal("Sales", panel.NameEnglish);
        Assert.Equal(1, ok);
      }
    }

    [Fact]
    public void ThaiLabelsOnLoadAndNumberBoxesTakeDigitsAndCommas()
    {
      var panel = new UserAddDepartment();
      // The label is checked only after PanelHost shows the panel, once it has loaded.
      using (Form form = PanelHost.Show(panel)) {
        Assert.Equal("หน่วยงาน", PanelHost.Get<Label>(panel, "m_LabelDepartment").Text);
        var number = PanelHost.Get<TextBox>(panel, "m_TextNumber");
        Assert.True(PanelHost.Types(number, '3'));
        Assert.True(PanelHost.Types(number, ','));
        // The number box takes digits and commas but not a period, and the level box turns letters
        // away.
        Assert.False(PanelHost.Types(number, '.'));
        Assert.False(PanelHost.Types(PanelHost.Get<TextBox>(panel, "m_TextLevel"), 'q'));
      }
    }
  }
}
