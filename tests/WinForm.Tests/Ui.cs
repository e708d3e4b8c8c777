using System;
using System.Collections.Generic;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;

namespace WinForm.Tests {
  /// <summary>What a user does that the controls' public members don't offer.</summary>
  static class Ui {
    /// <summary>
    /// Answers the modal window (message box, file dialog) that `open` shows: a timer on the UI
    /// thread hands it to `answer`, which closes it as a user would.
    /// </summary>
    public static void Answer(Action open, Action<Form> answer)
    {
      using (var timer = new Timer { Interval = 100 }) {
        timer.Tick += (s, e) => {
          var dialog = Application.OpenForms.Cast<Form>().FirstOrDefault(f => f.Modal && f.Visible);
          if (dialog == null) return;
          timer.Stop();
          answer(dialog);
        };
        timer.Start();
        open();
      }
    }

    /// <summary>The text of a message box (Mono's MessageBoxForm draws it, no label holds it).</summary>
    public static string MessageText(Form box)
    {
      return (string)box.GetType().GetField("msgbox_text", BindingFlags.NonPublic | BindingFlags.Instance).GetValue(box);
    }

    public static IEnumerable<T> All<T>(Control parent) where T : Control
    {
      foreach (Control child in parent.Controls) {
        if (child is T) yield return (T)child;
        foreach (var inner in All<T>(child)) yield return inner;
      }
    }

    /// <summary>Types the keys into the control as WM_CHAR messages, the way keyboard input arrives.</summary>
    public static void Type(Control box, string keys)
    {
      var wndProc = typeof(Control).GetMethod("WndProc", BindingFlags.NonPublic | BindingFlags.Instance);
      foreach (char key in keys)
        wndProc.Invoke(box, new object[] { Message.Create(box.Handle, 0x0102, (IntPtr)key, IntPtr.Zero) });
    }
  }
}
