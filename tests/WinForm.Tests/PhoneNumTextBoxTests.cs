/*
 * PhoneNumTextBox keeps +, digits, #, * and the letters w, t and p (lowered), drops spaces,
 * brackets and x, and backspace erases the last key.
 */
using System.Windows.Forms;
using Xunit;

namespace WinForm.Tests {
  public class PhoneNumTextBoxTests {
    [Fact]
    public void OnlyDialSymbolsAreTypedAndLettersLowered()
    {
      using (var form = new Form()) {
        var box = new NumericTextBox.PhoneNumTextBox();
        form.Controls.Add(box);
        form.Show();
        Ui.Type(box, "+66 (2) W123#x*T9P\b");
        Assert.Equal("+662w123#*t9", box.Text);
      }
    }
  }
}
