using System;
using System.Reflection;
using System.Windows.Forms;

namespace WinForm.Tests {
  /// <summary>
  /// Shows a panel in a Form the way its host does, and reaches its private controls by name.
  /// </summary>
  internal static class PanelHost {
    public static Form Show(Control panel)
    {
      var form = new Form { Width = panel.Width + 40, Height = panel.Height + 60 };
      form.Controls.Add(panel);
      form.Show();
      return form;
    }

    public static T Get<T>(Control panel, string name) where T : Control
    {
      return (T)panel.Controls.Find(name, true)[0];
    }

    /// <summary>
    /// A user's click on a control that has no PerformClick, such as a check box: it toggles the
    /// box and raises Click.
    /// </summary>
    public static void Click(Control control)
    {
      Invoke(control, "OnClick", EventArgs.Empty);
    }

    /// <summary>
    /// Types one key into a box and tells whether its key filter let it through.
    /// </summary>
    public static bool Types(Control box, char key)
    {
      var e = new KeyPressEventArgs(key);
      Invoke(box, "OnKeyPress", e);
      return !e.Handled;
    }

    private static void Invoke(Control control, string method, EventArgs e)
    {
      typeof(Control).GetMethod(method, BindingFlags.NonPublic | BindingFlags.Instance)
        .Invoke(control, new object[] { e });
    }
  }
}
