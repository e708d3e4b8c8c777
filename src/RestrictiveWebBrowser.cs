/*
 * Hosts pages with drops, context menu and script errors turned off. After each completed document
 * or file download it attaches a keydown handler to the HTML document that cancels most keys. The
 * handler is a DOMEventHandler wrapping Document_KeyDown, which sets the event's returnValue.
 */
using System;
using System.Windows.Forms;
using mshtml;

namespace WinForm
{
    public class RestrictiveWebBrowser : LightWebBrowser
    {
        public RestrictiveWebBrowser()
        {
            AllowNavigation = true;
            ScrollBarsEnabled = true;
            AllowWebBrowserDrop = false;
            ScriptErrorsSuppressed = true;
            WebBrowserShortcutsEnabled = true;
            IsWebBrowserContextMenuEnabled = false;
        }

        /// <summary>
        /// Assigning onkeydown replaces any handler the page set, and repeating it after each load
        /// puts the hook on the new document.
        /// </summary>
        private void HookEvent()
        {
            // Only an HTML document takes the key hook.
            if (null != Document && Document.DomDocument is DispHTMLDocument)
            {
                var ihtmlDocument = Document.DomDocument as DispHTMLDocument;

                ihtmlDocument.onkeydown = new DOMEventHandler
                                          {
                                              Document = ihtmlDocument,
                                              Handler = Document_KeyDown
                                          };
            }
        }

        protected override void OnDocumentCompleted(WebBrowserDocumentCompletedEventArgs e)
        {
            base.OnDocumentCompleted(e);
            HookEvent();
        }

        protected override void OnFileDownload(EventArgs e)
        {
            base.OnFileDownload(e);
            HookEvent();
        }

        /// <summary>
        /// Because &amp;&amp; binds tighter than ||, only the 67 and 99 codes need Ctrl; the other
        /// listed codes are allowed with or without modifiers, and a false returnValue cancels the
        /// key's default action.
        /// </summary>
        private void Document_KeyDown(IHTMLEventObj e)
        {
            // disable keyboard shortcuts for IE, eg. page settings, back/forward, etc, except copy/select all/arrow keys..
            // ref. http://msdn.microsoft.com/en-us/library/aa741316(v=VS.71).aspx, http://msdn.microsoft.com/en-us/library/ms535750(VS.85).aspx
            e.returnValue = e.ctrlKey && (67 == e.keyCode || 99 == e.keyCode) ||
                          65 == e.keyCode || 97 == e.keyCode ||
                          35 == e.keyCode || 36 == e.keyCode ||
                          33 == e.keyCode || 34 == e.keyCode ||
                          38 == e.keyCode || 40 == e.keyCode;
        }
    }
}
