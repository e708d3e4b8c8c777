/*
 * Checks UserAddDialGroup: sixteen dial numbers, Level and CountryEnglish read back inside the OK
 * handler, an index past 15 reads as empty, labels are Thai for Language 0, and the Level box
 * filters keys and parses its text.
 */
using System.Windows.Forms;
using Xunit;

namespace WinForm.Tests {
  public class UserAddDialGroupTests {
    [Fact]
    public void SixteenDialNumbersAndFieldsReadBackOnOk()
    {
      var panel = new UserAddDialGroup { Language = 0 };
      using (Form form = PanelHost.Show(panel)) {
        for (int i = 0; i < 16; i++) {
          panel.setDialNumber(i, "0" + (20 + i));
        }
        panel.Level = 5;
        panel.CountryEnglish = "Thailand";
        string read = null;
        panel.OnEventOK += (s, e) => {
          read = panel.getDialNumber(0) + panel.getDialNumber(7) + panel.getDialNumber(15)
            + panel.Level + panel.CountryEnglish;
        };
        PanelHost.Get<Button>(panel, "m_ButtonOK").PerformClick();
        // Indexes 0, 7 and 15 hold "020", "027" and "035"; with Level 5 and the country they
        // concatenate to "0200270355Thailand".
        Assert.Equal("0200270355Thailand", read);
        Assert.Equal("", panel.getDialNumber(16));
        Assert.Equal("ประเทศ", PanelHost.Get<Label>(panel, "m_LabelCountry").Text);
      }
    }

    [Fact]
    public void LevelTakesDigitsAndCommasAndReadsWholePart()
    {
      using (var panel = new UserAddDialGroup()) {
        var level = PanelHost.Get<TextBox>(panel, "m_TextLevel");
        Assert.True(PanelHost.Types(level, '9'));
        Assert.True(PanelHost.Types(level, ','));
        Assert.False(PanelHost.Types(level, '.'));
        Assert.False(PanelHost.Types(PanelHost.Get<TextBox>(panel, "m_TextNumber"), 'x'));
        // 12.9.ToString() uses the current culture's decimal separator; Level keeps the whole
        // part, 12, not a rounded 13, and text with no number reads 0.
        level.Text = 12.9.ToString();
        Assert.Equal(12, panel.Level);
        level.Text = "abc";
        Assert.Equal(0, panel.Level);
      }
    }
  }
}
