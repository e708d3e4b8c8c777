/*
 * Callback receiving the event object of a hosted HTML document's event.
 */
namespace WinForm
{
    public delegate void DOMEvent(mshtml.IHTMLEventObj e);
}
