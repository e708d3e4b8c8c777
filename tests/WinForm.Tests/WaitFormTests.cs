/*
 * Shows a WaitForm, calls the static WaitForm.CloseIt on a new thread, and checks that the form
 * ends up hidden.
 */
using System;
using System.Diagnostics;
using System.Threading;
using System.Windows.Forms;
using Xunit;

namespace WinForm.Tests {
  public class WaitFormTests {
    [Fact]
    public void CloseItFromAnotherThreadClosesTheForm()
    {
      using (var wait = new WaitForm { Message = "Loading" }) {
        wait.Show();
        Assert.Equal("Loading", wait.Message);
        new Thread(WaitForm.CloseIt).Start();
        var clock = Stopwatch.StartNew();
        // Pumps this thread's messages every 20 ms until the form hides. It gives up after 5000 ms
        // so that a failure cannot hang the test.
        while (wait.Visible && clock.ElapsedMilliseconds < 5000) {
          Application.DoEvents();
          Thread.Sleep(20);
        }
        Assert.False(wait.Visible);
      }
    }
  }
}
