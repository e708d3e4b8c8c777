/*
 * Drives UserEditionDepartment through its eight indexed call-type rows. Phone flags, formulas,
 * discounts and the Service amount set before OK must read back unchanged, and the key filters
 * must let numeric boxes take digits with at most one decimal point.
 */
using System.Windows.Forms;
using Xunit;

namespace WinForm.Tests {
  public class UserEditionDepartmentTests {
    [Fact]
    public void EightCallTypeRowsAndAmountsReadBackOnOk()
    {
      var panel = new UserEditionDepartment { Language = 0 };
      using (Form form = PanelHost.Show(panel)) {
        // Odd rows get phone true and formulas run from 8 down to 1, so for row 3 the test expects
        // true, 5 and 1003.25.
        for (int i = 0; i < 8; i++) {
          panel.setPhone(i, i % 2 == 1);
          panel.setFormula(i, 8 - i);
          panel.setDiscount(i, 1000.25 + i);
        }
        panel.Service = 1234.5;
        int ok = 0;
        panel.OnEventOK += (s, e) => ok++;
        PanelHost.Get<Button>(panel, "m_ButtonOK").PerformClick();
        Assert.Equal(1, ok);
        for (int i = 0; i < 8; i++) {
          Assert.Equal(i % 2 == 1, panel.getPhone(i));
          Assert.Equal(8 - i, panel.getFormula(i));
          Assert.Equal(1000.25 + i, panel.getDiscount(i));
        }
        Assert.Equal(1234.5, panel.Service);
        Assert.Equal("ต่างประเทศ", PanelHost.Get<CheckBox>(panel, "m_CheckPhone5").Text);
      }
    }

    [Fact]
    public void KeyFiltersTakeNumbersAndOnePoint()
    {
      using (var panel = new UserEditionDepartment()) {
        var discount = PanelHost.Get<TextBox>(panel, "m_Discount3");
        // An empty discount box accepts a point. Once it holds 12.5 a second point is refused,
        // while a comma is still taken and a minus sign is not.
        Assert.True(PanelHost.Types(discount, '.'));
        discount.Text = "12.5";
        Assert.False(PanelHost.Types(discount, '.'));
        Assert.True(PanelHost.Types(discount, ','));
        Assert.False(PanelHost.Types(discount, '-'));
        var level = PanelHost.Get<TextBox>(panel, "m_TextLevel");
        Assert.True(PanelHost.Types(level, '4'));
        // The level box refuses a point even when it is empty.
        Assert.False(PanelHost.Types(level, '.'));
      }
    }
  }
}
