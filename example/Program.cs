// The short example: a host window with a department panel whose OK prints the entered fields,
// and a line graph of a few points.
using System;
using System.Drawing;
using System.Windows.Forms;
using WinForm;

/// <summary>
/// Builds a window with a department panel docked left and a line graph filling the rest, then runs
/// it. OK prints the panel's fields to the console, and Cancel closes the window. The graph is set
/// up and drawn only once the window is shown.
/// </summary>
static class Program {
  [STAThread]
  static void Main()
  {
    var form = new Form { Text = "WinForm example", ClientSize = new Size(1100, 420) };
    var panel = new UserAddDepartment { Language = 1, Dock = DockStyle.Left, Width = 680 };
    panel.OnEventOK += (s, e) => Console.WriteLine("OK: {0} / {1} / {2} / {3} / level {4} / {5}",
      panel.Code, panel.NameEnglish, panel.NameThai, panel.Department, panel.Level, panel.Number);
    panel.OnEventCancel += (s, e) => form.Close();
    panel.OnEventDepartment += (s, e) => Console.WriteLine("Department button");
    var graph = new LineGraph { Dock = DockStyle.Fill, Title = "Calls per hour",
      XScaleMin = 8, XScaleMax = 18, XScaleUnits = 1, YScaleMin = 0, YScaleMax = 50, YScaleUnits = 10 };
    // Added before the panel so the Fill graph is laid out last and gets only the space the panel
    // leaves.
    form.Controls.Add(graph);
    form.Controls.Add(panel);
    form.Shown += (s, e) => {
      graph.InitializeGraphSheet();
      var points = new LineGraph.PointType[6];
      // X runs 8, 10 … 18, matching the 8 to 18 scale.
      for (int i = 0; i < points.Length; i++)
        points[i].point = new PointF(8 + 2 * i, new[] { 5, 22, 41, 30, 18, 9 }[i]);
      graph.DrawGraph(points, LineGraph.PlotType.LineGraph, Color.Blue, 2, 6, Color.Red);
    };
    Application.Run(form);
  }
}
