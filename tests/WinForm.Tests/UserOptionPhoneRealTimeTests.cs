/*
 * Checks UserOptionPhoneRealTime in two ways. A display-style list is filled between BeginMessage
 * and UpdateMessage, picked by its text and read back as the stored item, and the two message
 * boxes count as entered as soon as they hold any text.
 */
using System.Windows.Forms;
using Xunit;

namespace WinForm.Tests {
  public class UserOptionPhoneRealTimeTests {
    [Fact]
    public void DisplayStyleIsPickedByTextFromTheList()
    {
      var panel = new UserOptionPhoneRealTime { Language = 0, DebugMode = true };
      panel.BeginMessage();
      panel.AddMessage(new TagReference("ASCII", 1));
      panel.AddMessage(new TagReference("Hexadecimal", 2));
      panel.AddMessage(new TagReference("Both", 3));
      panel.UpdateMessage();
      using (Form form = PanelHost.Show(panel)) {
        // Selection is made by the item's text, and Hexadecimal maps to value 2.
        panel.setMessageSelected("Hexadecimal");
        int ok = 0;
        panel.OnEventOK += (s, e) => ok++;
        PanelHost.Get<Button>(panel, "m_ButtonOK").PerformClick();
        Assert.Equal(1, ok);
        Assert.Equal(2, panel.getMessageSelected().Value);
        Assert.Equal("Hexadecimal", PanelHost.Get<ComboBox>(panel, "m_OptionDisplay").Text);
        Assert.True(panel.DebugMode);
        // Text that matches no item leaves nothing selected, so getMessageSelected returns null.
        panel.setMessageSelected("none");
        Assert.Null(panel.getMessageSelected());
        Assert.Equal(" กรุณาเลือกลักษณะการแสดงผล ", PanelHost.Get<GroupBox>(panel, "m_GroupDisplay").Text);
      }
    }

    [Fact]
    public void MessageCountsAsEnteredOnlyWhenTyped()
    {
      using (var panel = new UserOptionPhoneRealTime()) {
        Assert.False(panel.isString || panel.isNumber);
        // A single space is enough for isString to be true, and the number box keeps 1B exactly as
        // typed.
        PanelHost.Get<TextBox>(panel, "m_TextString").Text = " ";
        PanelHost.Get<TextBox>(panel, "m_TextNumber").Text = "1B";
        Assert.True(panel.isString && panel.isNumber);
        Assert.Equal("1B", panel.TextNumber);
      }
    }
  }
}
