using System.Runtime.InteropServices;

namespace WinForm
{
    /// <summary>
    /// This class is exposed to the IDispatch when it is requested
    /// 
    /// eg. document.onkeydown = this;
    /// </summary>
    [ComVisible(true)]
    public class DOMEventHandler
    {
        /// <summary>
        /// Called with the window's current event object whenever the DOM event fires.
        /// </summary>
        public DOMEvent Handler
        {
            get;
            set;
        }

        public mshtml.DispHTMLDocument Document
        {
            get;
            set;
        }

        [DispId(0)]
        public void Call()
        {
            // DispId 0 makes this the default member, so MSHTML calls it when the event fires;
            // Handler and Document must both be set first or this throws.
            Handler(Document.parentWindow.@event);
        }
    }
}
