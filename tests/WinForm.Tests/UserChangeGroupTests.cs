/*
 * Builds a two-level group tree in UserChangeGroup and checks that selecting a node updates both
 * the selected group value and the m_LabelGroup caption. Selection is tried through
 * setSelectedNode and through the TreeView itself, and the OK button must raise OnEventOK exactly
 * once.
 */
using System.Windows.Forms;
using Xunit;

namespace WinForm.Tests {
  public class UserChangeGroupTests {
    [Fact]
    public void SelectedNodeGivesItsGroupValueAndLabel()
    {
      var panel = new UserChangeGroup { Language = 0 };
      panel.BeginNode();
      TreeNode root = panel.AddNode(new TagReference("PABX", 1));
      TreeNode sales = panel.AddNode(root, new TagReference("Sales", 7));
      panel.UpdateNode();
      // Before any node is selected, getSelectedGroup reports -1.
      Assert.Equal(-1, panel.getSelectedGroup());
      using (Form form = PanelHost.Show(panel)) {
        int ok = 0;
        panel.OnEventOK += (s, e) => ok++;
        var label = PanelHost.Get<Label>(panel, "m_LabelGroup");
        var tree = PanelHost.Get<TreeView>(panel, "m_TreeView");

        panel.setSelectedNode(sales);
        Assert.Equal(7, panel.getSelectedGroup());
        Assert.Equal("Sales", label.Text);
        // A user's pick goes through AfterSelect.
        tree.SelectedNode = root;
        Assert.Equal(1, panel.getSelectedGroup());
        Assert.Equal("PABX", label.Text);
        // With Language 0 the change label shows its fixed Thai caption, trailing spaces included.
        Assert.Equal("เปลี่ยนเป็น   :", PanelHost.Get<Label>(panel, "m_LabelChange").Text);
        PanelHost.Get<Button>(panel, "m_ButtonOK").PerformClick();
        Assert.Equal(1, ok);
      }
    }
  }
}
