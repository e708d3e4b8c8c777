/*
 * Checks NumericTextBox's rules: typed letters and spaces are dropped unless AllowSpace is set,
 * backspace erases, and text set in code is clamped to MaxLength digits with its sign kept,
 * non-digits reading as 0.
 */
using System.Windows.Forms;
using Xunit;

namespace WinForm.Tests {
  public class NumericTextBoxTests {
    [Fact]
    public void OnlyDigitsBackspaceAndAllowedSpacesAreTyped()
    {
      using (var form = new Form()) {
        var box = new NumericTextBox();
        form.Controls.Add(box);
        form.Show();
        Ui.Type(box, "1a 2\b3");
        Assert.Equal("13", box.Text);
        Assert.Equal(13, box.IntValue);
        box.AllowSpace = true;
        Ui.Type(box, " 4");
        Assert.Equal("13 4", box.Text);
      }
    }

    [Fact]
    public void TextIsClampedToMaxLengthDigits()
    {
      using (var box = new NumericTextBox { MaxLength = 3 }) {
        box.Text = "-12345";
        Assert.Equal("-999", box.Text);
        box.Text = "abc";
        Assert.Equal(0, box.IntValue);
      }
    }
  }
}
