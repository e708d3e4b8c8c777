/*
 * Lets a host screen fill and read a panel of phone-monitor options without touching its controls
 * directly. The host loads TagReference items into the display list between BeginMessage and
 * UpdateMessage, preselects one by text, and sets DebugMode, LastOnTop and Language. The
 * properties read the controls' live state, so they return whatever the user last entered. OK and
 * Cancel clicks go straight to the host's handlers, with the button as sender.
 */
using System;
using System.Windows.Forms;

namespace WinForm
{
    public partial class UserOptionPhoneRealTime : UserControl
    {
        /// <summary>
        /// Zero, the default, selects the Thai caption when the control loads.
        /// </summary>
        private int m_Language = 0;

        public UserOptionPhoneRealTime()
        {
            InitializeComponent();
        }

        /// <summary>
        /// Runs only on the Load event, so Language must be set before the control is first shown
        /// to keep the English designer caption.
        /// </summary>
        private void OnLoaded(object sender, EventArgs e)
        {
            if (Language == 0)
            {
                m_GroupDisplay.Text = " กรุณาเลือกลักษณะการแสดงผล ";
            }
        }

        /// <summary>
        /// Suspends list redraw, so every call must be paired with UpdateMessage or the list stays
        /// frozen.
        /// </summary>
        public void BeginMessage()
        {
            m_OptionDisplay.BeginUpdate();
        }

        public void AddMessage(TagReference p_message)
        {
            m_OptionDisplay.Items.Add(p_message);
        }

        public void UpdateMessage()
        {
            m_OptionDisplay.EndUpdate();
        }

        public TagReference getMessageSelected()
        {
            // Null when nothing is selected or the item is not a TagReference.
            return m_OptionDisplay.SelectedItem as TagReference;
        }
        public void setMessageSelected(string p_message)
        {
            // Case-insensitive prefix match on item text; no match gives -1, which clears the
            // selection.
            m_OptionDisplay.SelectedIndex = m_OptionDisplay.FindString(p_message);
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null)) {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        // Accessors
        public string TextString {
            get { return m_TextString.Text; }
        }
        public bool isString {
            get {
                // Whitespace-only text still counts as entered.
                string value = m_TextString.Text;
                if (value != null && value.Length > 0)
                {
                    return true;
                }
                else
                {
                    return false;
                }
            }
        }
        public string TextNumber
        {
            get { return m_TextNumber.Text; }
        }

        public bool isNumber
        {
            get
            {
                string value = m_TextNumber.Text;
                if (value != null && value.Length > 0)
                {
                    return true;
                }
                else
                {
                    return false;
                }
            }
        }

        public bool DebugMode {
            set { m_CheckDebug.Checked = value; }
            get { return m_CheckDebug.Checked; }
        }

        public bool LastOnTop
        {
            set { m_CheckOnTop.Checked = value; }
            get { return m_CheckOnTop.Checked; }
        }

        public int Language
        {
            get { return m_Language; }
            set { m_Language = value; }
        }

        // Event Handling
        public event EventHandler OnEventOK;
        public event EventHandler OnEventCancel;
  
        /// <summary>
        /// Raised without a null check, so the host must subscribe before OK can be clicked.
        /// </summary>
        private void ButtonOK_Click(object sender, EventArgs e) {
            OnEventOK(sender, e);
        }

        private void ButtonCancel_Click(object sender, EventArgs e) {
            OnEventCancel(sender, e);
        }
    }
}
