/*
 * Browser control that can be placed in and removed from a parent at run time; Attach puts it
 * first in the parent's control order, and Detach removes it only if present.
 */
using System;
using System.Windows.Forms;

namespace WinForm
{
    public class LightWebBrowser : WebBrowser
    {
        public void Attach(Control parent)
        {
            if (null != parent)
            {
                Parent = parent;
                Parent.Controls.Add(this);
                Parent.Controls.SetChildIndex(this, 0);
            }
        }

        public void Detach()
        {
            if (null != Parent && Parent.Controls.Contains(this))
            {
                Parent.Controls.Remove(this);
            }
        }
    }
}
