/*
 * Loads an HTML file into a browser control and, once the page has finished loading, opens either
 * the print dialog or the print preview, chosen by whichever of Print or PrintPreview was called
 * last. A missing or null file loads nothing, so no dialog appears.
 */
using System.IO;
using System.Windows.Forms;
using IEPageSetup;

namespace WinForm
{
    public class PrintWebBrowser : LightWebBrowser
    {
        private enum ePrint
        {
            PrintPreview,
            Print,
        }

        /// <summary>
        /// Starts as PrintPreview, the enum's first value, and is not reset after a dialog.
        /// </summary>
        private ePrint PrintState;

        public PrintWebBrowser()
        {
            AllowNavigation = true;
            AllowWebBrowserDrop = false;
            ScriptErrorsSuppressed = true;
            WebBrowserShortcutsEnabled = false;
            IsWebBrowserContextMenuEnabled = false;
        }

        public void Print(FileInfo fiHtml)
        {
            PrintState = ePrint.Print;
            ProcessDocument(fiHtml);
        }

        public void PrintPreview(FileInfo fiHtml)
        {
            PrintState = ePrint.PrintPreview;
            ProcessDocument(fiHtml);
        }

        private void ProcessDocument(FileInfo fiHtml)
        {
            if (null == fiHtml || !fiHtml.Exists) 
                return;

            Navigate(fiHtml.FullName);
        }

        /// <summary>
        /// Each dialog is shown inside a PageSetup scope, which is disposed right after the dialog
        /// call returns.
        /// </summary>
        protected override void OnDocumentCompleted(WebBrowserDocumentCompletedEventArgs e)
        {
            if (ePrint.PrintPreview == PrintState)
            {
                using (new PageSetup())
                {
                    ShowPrintPreviewDialog();
                }
            }
            else if (ePrint.Print == PrintState)
            {
                using (new PageSetup())
                {
                    ShowPrintDialog();
                }
            }
        }
    }
}
