/*
 * Calls RestrictiveWebBrowser's private key-down filter directly with a hand-made event object and
 * reads the returnValue it sets to learn which keys it lets through.
 */
using System.Reflection;
using mshtml;
using Xunit;

namespace WinForm.Tests {
  public class RestrictiveWebBrowserTests {
    /// <summary>
    /// A settable IHTMLEventObj, so the test can choose the Ctrl state and key code without any
    /// loaded page.
    /// </summary>
    class KeyEvent : IHTMLEventObj {
      public bool ctrlKey { get; set; }
      public int keyCode { get; set; }
      public object returnValue { get; set; }
    }

    [Fact]
    public void KeyFilterLetsCopySelectAndScrollKeysThroughOnly()
    {
      using (var browser = new RestrictiveWebBrowser()) {
        // Under Windows the page's key-down reaches this handler; Mono's browser loads no page.
        var filter = typeof(RestrictiveWebBrowser).GetMethod("Document_KeyDown", BindingFlags.NonPublic | BindingFlags.Instance);
        bool Passes(bool ctrl, int key)
        {
          var e = new KeyEvent { ctrlKey = ctrl, keyCode = key };
          filter.Invoke(browser, new object[] { e });
          // returnValue is cast to bool, so the filter has to set it for every key, true or false,
          // or the cast fails.
          return (bool)e.returnValue;
        }
        Assert.True(Passes(true, 67));    // Ctrl+C
        Assert.False(Passes(false, 67));  // C alone
        Assert.True(Passes(false, 65));   // A
        Assert.True(Passes(false, 40));   // Down
        Assert.False(Passes(false, 37));  // Left
        Assert.False(Passes(true, 80));   // Ctrl+P
      }
    }
  }
}
