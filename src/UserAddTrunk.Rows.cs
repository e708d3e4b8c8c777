/*
 * Holds eight numbered rows of text boxes (0 to 7), each with operator, location, promotion and
 * replacement boxes, and gives callers index-based get and set methods that switch on the row
 * number to pick the box. Language and Condition are stored values that OnLoaded applies when
 * the panel loads. Button clicks are passed on unchanged to three public events. A shared key-press
 * handler drops any typed character that is neither a digit nor a control key.
 */
using System;
using System.Windows.Forms;

namespace WinForm {
    public partial class UserAddTrunk : UserControl {
        /// <summary>
        /// Stored in m_Language and returned unchanged; OnLoaded reads it, and 0 gives the Thai
        /// captions.
        /// </summary>
        public int Language {
            set {
                m_Language = value;
            }
            get {
                return m_Language;
            }
        }

        /// <summary>
        /// Same pattern as Language, holding a 64-bit value in m_Condition with no checks or side
        /// effects.
        /// </summary>
        public long Condition {
            set {
                m_Condition = value;
            }
            get {
                return m_Condition;
            }
        }

        /// <summary>
        /// Writes the replacement box of the given row; an index outside 0 to 7 matches no case, so
        /// the call changes nothing.
        /// </summary>
        public void setMapping(int index, String p_message) {
            switch (index) {
                case 0: m_TextReplace0.Text = p_message; break;
                case 1: m_TextReplace1.Text = p_message; break;
                case 2: m_TextReplace2.Text = p_message; break;
                case 3: m_TextReplace3.Text = p_message; break;
                case 4: m_TextReplace4.Text = p_message; break;
                case 5: m_TextReplace5.Text = p_message; break;
                case 6: m_TextReplace6.Text = p_message; break;
                case 7: m_TextReplace7.Text = p_message; break;
            }
        }

        /// <summary>
        /// Picks the operator box by row, so index 3 returns m_TextOperator3.Text.
        /// </summary>
        public String getOperator(int index) {
            switch (index) {
                case 0: return m_TextOperator0.Text;
                case 1: return m_TextOperator1.Text;
                case 2: return m_TextOperator2.Text;
                case 3: return m_TextOperator3.Text;
                case 4: return m_TextOperator4.Text;
                case 5: return m_TextOperator5.Text;
                case 6: return m_TextOperator6.Text;
                case 7: return m_TextOperator7.Text;
            }

            // Reached only when index is outside 0 to 7, so callers get an empty string rather
            // than an exception and cannot tell a bad index from a blank row.
            return "";
        }

        /// <summary>
        /// An out-of-range index falls through every case and leaves all boxes as they were.
        /// </summary>
        public void setOperator(int index, String p_message) {
            switch (index) {
                case 0: m_TextOperator0.Text = p_message; break;
                case 1: m_TextOperator1.Text = p_message; break;
                case 2: m_TextOperator2.Text = p_message; break;
                case 3: m_TextOperator3.Text = p_message; break;
                case 4: m_TextOperator4.Text = p_message; break;
                case 5: m_TextOperator5.Text = p_message; break;
                case 6: m_TextOperator6.Text = p_message; break;
                case 7: m_TextOperator7.Text = p_message; break;
            }
        }

        /// <summary>
        /// Same lookup as getOperator but over the location boxes, with the same empty-string
        /// result for a bad index.
        /// </summary>
        public String getLocation(int index) {
            switch (index) {
                case 0: return m_TextLocation0.Text;
                case 1: return m_TextLocation1.Text;
                case 2: return m_TextLocation2.Text;
                case 3: return m_TextLocation3.Text;
                case 4: return m_TextLocation4.Text;
                case 5: return m_TextLocation5.Text;
                case 6: return m_TextLocation6.Text;
                case 7: return m_TextLocation7.Text;
            }

            return "";
        }

        public void setLocation(int index, String p_message) {
            switch (index) {
                case 0: m_TextLocation0.Text = p_message; break;
                case 1: m_TextLocation1.Text = p_message; break;
                case 2: m_TextLocation2.Text = p_message; break;
                case 3: m_TextLocation3.Text = p_message; break;
                case 4: m_TextLocation4.Text = p_message; break;
                case 5: m_TextLocation5.Text = p_message; break;
                case 6: m_TextLocation6.Text = p_message; break;
                case 7: m_TextLocation7.Text = p_message; break;
            }
        }

        /// <summary>
        /// Same lookup over the promotion boxes; index 7 returns m_TextPromotion7.Text and index 8
        /// returns an empty string.
        /// </summary>
        public String getPromotion(int index) {
            switch (index) {
                case 0: return m_TextPromotion0.Text;
                case 1: return m_TextPromotion1.Text;
                case 2: return m_TextPromotion2.Text;
                case 3: return m_TextPromotion3.Text;
                case 4: return m_TextPromotion4.Text;
                case 5: return m_TextPromotion5.Text;
                case 6: return m_TextPromotion6.Text;
                case 7: return m_TextPromotion7.Text;
            }

            return "";
        }

        public void setPromotion(int index, String p_message) {
            switch (index) {
                case 0: m_TextPromotion0.Text = p_message; break;
                case 1: m_TextPromotion1.Text = p_message; break;
                case 2: m_TextPromotion2.Text = p_message; break;
                case 3: m_TextPromotion3.Text = p_message; break;
                case 4: m_TextPromotion4.Text = p_message; break;
                case 5: m_TextPromotion5.Text = p_message; break;
                case 6: m_TextPromotion6.Text = p_message; break;
                case 7: m_TextPromotion7.Text = p_message; break;
            }
        }

        /// <summary>
        /// disposing is true for an explicit Dispose call, and only then is the components
        /// container released; base.Dispose runs in both cases.
        /// </summary>
        protected override void Dispose(bool disposing) {
            if (disposing && (components != null)) {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        public event EventHandler OnEventOK;
        public event EventHandler OnEventCancel;
        public event EventHandler OnEventDepartment;

        /// <summary>
        /// Hands on the clicked button as sender and the original event args, so subscribers see
        /// the button rather than this control.
        /// </summary>
        private void ButtonOK_Click(object sender, EventArgs e) {
            OnEventOK(sender, e);
        }

        private void ButtonCancel_Click(object sender, EventArgs e) {
            OnEventCancel(sender, e);
        }

        private void ButtonDepartment_Click(object sender, EventArgs e) {
            OnEventDepartment(sender, e);
        }

        /// <summary>
        /// Setting Handled stops the character from reaching the text box, so '7' is kept while 'a'
        /// or '-' is dropped. Control characters such as Backspace are let through so editing still
        /// works.
        /// </summary>
        private void TextInteger_KeyPress(object sender, KeyPressEventArgs e) {
            if ((char.IsControl(e.KeyChar) == false) && 
                 !char.IsDigit(e.KeyChar)) {
                e.Handled = true;
            }
        }
   }
}
