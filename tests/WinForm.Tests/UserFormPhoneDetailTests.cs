/*
 * Exercises UserFormPhoneDetail's 24 detail fields, eight summary fields and four field-order
 * forms. Every show flag, width and form position is set through the setters, then OK is pressed,
 * and each value must come back unchanged through the matching getter.
 */
using System.Windows.Forms;
using Xunit;

namespace WinForm.Tests {
  public class UserFormPhoneDetailTests {
    [Fact]
    public void FieldsWidthsAndFormOrdersReadBackOnOk()
    {
      var panel = new UserFormPhoneDetail { Language = 0 };
      using (Form form = PanelHost.Show(panel)) {
        // Untouched, each form numbers its fields 1 to 24 in order.
        Assert.Equal(6, panel.getFormula(2, 5));
        for (int i = 0; i < 24; i++) {
          panel.setShowDetail(i, i % 3 == 0);
          panel.setDrawDetail(i, 50 + i);
          for (int f = 0; f < 4; f++) {
            // Each form gets a shifted order within 0 to 24. For field 3 of form 2 that is (3 +
            // 10) % 25 = 13.
            panel.setFormula(f, i, (i + 5 * f) % 25);
          }
        }
        for (int i = 0; i < 8; i++) {
          panel.setShowSummary(i, i % 2 == 0);
          panel.setDrawSummary(i, 40 + i);
        }
        int ok = 0;
        panel.OnEventOK += (s, e) => ok++;
        PanelHost.Get<Button>(panel, "m_ButtonOK").PerformClick();
        Assert.Equal(1, ok);
        for (int i = 0; i < 24; i++) {
          Assert.Equal(i % 3 == 0, panel.getShowDetail(i));
          Assert.Equal(50 + i, panel.getDrawDetail(i));
          for (int f = 0; f < 4; f++) {
            Assert.Equal((i + 5 * f) % 25, panel.getFormula(f, i));
          }
        }
        // Form index 4 is never set here, and the test expects it to read 0.
        Assert.Equal(0, panel.getFormula(4, 0));
        for (int i = 0; i < 8; i++) {
          Assert.Equal(i % 2 == 0, panel.getShowSummary(i));
          Assert.Equal(40 + i, panel.getDrawSummary(i));
        }
        // Check box m_Check09 carries the tenth field's Thai caption, with fields numbered from 1.
        Assert.Equal("10. โทรเครื่อง", PanelHost.Get<CheckBox>(panel, "m_Check09").Text);
      }
    }
  }
}
