/*
 * Stands in for the mshtml interop types (Microsoft.mshtml) that the IE browser controls use:
 * only the members DOMEvent, DOMEventHandler and RestrictiveWebBrowser call. They are plain
 * interfaces, not COM imports: on Windows, with IE's documents, the build must reference the real
 * interop assembly (Microsoft.mshtml) instead of this file.
 */
namespace mshtml
{
    /// <summary>The event being handled: its key, the Ctrl state and whether it goes on.</summary>
    public interface IHTMLEventObj
    {
        bool ctrlKey { get; }
        int keyCode { get; set; }
        /// <summary>Set to false to cancel the event's default action.</summary>
        object returnValue { get; set; }
    }

    /// <summary>The document's window, which holds the event being dispatched.</summary>
    public interface IHTMLWindow2
    {
        IHTMLEventObj @event { get; }
    }

    /// <summary>An HTML document: its key-down handler and its window.</summary>
    public interface DispHTMLDocument
    {
        /// <summary>An object whose default (DispId 0) member is called on each key down.</summary>
        object onkeydown { get; set; }
        IHTMLWindow2 parentWindow { get; }
    }
}
