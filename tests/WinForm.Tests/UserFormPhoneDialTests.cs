/*
 * Sets UserFormPhoneDial's 16 record fields and eight summary fields, presses OK, and checks that
 * each show flag and width reads back by index, plus one Thai caption.
 */
using System.Windows.Forms;
using Xunit;

namespace WinForm.Tests {
  public class UserFormPhoneDialTests {
    [Fact]
    public void RecordAndSummaryFieldsReadBackOnOk()
    {
      var panel = new UserFormPhoneDial { Language = 0 };
      using (Form form = PanelHost.Show(panel)) {
        for (int i = 0; i < 16; i++) {
          // Every third field from index 2 is shown, so fields 2, 5, 8, 11 and 14 are shown, with
          // widths 70 to 85.
          panel.setShowDetail(i, i % 3 == 2);
          panel.setDrawDetail(i, 70 + i);
        }
        for (int i = 0; i < 8; i++) {
          panel.setShowSummary(i, i % 2 == 1);
          panel.setDrawSummary(i, 80 + i);
        }
        int ok = 0;
        panel.OnEventOK += (s, e) => ok++;
        PanelHost.Get<Button>(panel, "m_ButtonOK").PerformClick();
        Assert.Equal(1, ok);
        for (int i = 0; i < 16; i++) {
          Assert.Equal(i % 3 == 2, panel.getShowDetail(i));
          Assert.Equal(70 + i, panel.getDrawDetail(i));
        }
        for (int i = 0; i < 8; i++) {
          Assert.Equal(i % 2 == 1, panel.getShowSummary(i));
          Assert.Equal(80 + i, panel.getDrawSummary(i));
        }
        // m_Check13 holds the caption of the 14th field, with fields numbered from 1.
        Assert.Equal("14. ปลายทาง", PanelHost.Get<CheckBox>(panel, "m_Check13").Text);
      }
    }
  }
}
