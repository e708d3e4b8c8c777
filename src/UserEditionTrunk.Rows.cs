/*
 * Puts an editing panel for eight numbered rows of text fields behind index-based get and set
 * methods, so other screens can load and read one row at a time without touching the individual
 * TextBox fields. Each method maps an index from 0 to 7 onto the matching numbered field through a
 * switch; any other index writes nothing and reads back an empty string. The button click handlers
 * forward to three public events, and a shared KeyPress handler limits typed input to digits and
 * control keys. Language and Condition are stored values that the host sets and reads; OnLoaded
 * applies them when the panel loads.
 */
using System;
using System.Windows.Forms;

namespace WinForm
{
    public partial class UserEditionTrunk : UserControl
    {
        /// <summary>
        /// Writes p_message into the access field of row index, so setAccess(2, "9") fills
        /// m_TextAccess2 and leaves the other seven rows untouched.
        /// </summary>
        public void setAccess(int index, string p_message)
        {
            switch (index)
            {
                case 0: // 0
                   this.m_TextAccess0.Text = p_message;
                    break;
                case 1: // 1
                    this.m_TextAccess1.Text = p_message;
                    break;
                case 2: // 2
                    this.m_TextAccess2.Text = p_message;
                    break;
                case 3: // 3
                    this.m_TextAccess3.Text = p_message;
                    break;
                case 4: // 4
                    this.m_TextAccess4.Text = p_message;
                    break;
                case 5: // 5
                    this.m_TextAccess5.Text = p_message;
                    break;
                case 6: // 6
                    this.m_TextAccess6.Text = p_message;
                    break;
                case 7: // 7
                    this.m_TextAccess7.Text = p_message;
                    break;
                // An index outside 0 to 7, including a negative one, matches no case, so the call
                // does nothing and raises no error.
                default:
                    break;
            }
        }
        /// <summary>
        /// Returns the current text of the replacement field for row index, read live from the
        /// control rather than from any cached copy.
        /// </summary>
        public string getMapping(int index)
        {
            // Starts as an empty string so that an index outside 0 to 7 returns "" instead of
            // null. A caller cannot tell an unknown row from a row whose field is blank.
            string mapping = "";
            switch (index)
            {
                case 0: // 0
                    mapping = this.m_TextReplace0.Text;
                    break;
                case 1: // 1
                    mapping = this.m_TextReplace1.Text;
                    break;
                case 2: // 2
                    mapping = this.m_TextReplace2.Text;
                    break;
                case 3: // 3
                    mapping = this.m_TextReplace3.Text;
                    break;
                case 4: // 4
                    mapping = this.m_TextReplace4.Text;
                    break;
                case 5: // 5
                    mapping = this.m_TextReplace5.Text;
                    break;
                case 6: // 6
                    mapping = this.m_TextReplace6.Text;
                    break;
                case 7: // 7
                    mapping = this.m_TextReplace7.Text;
                    break;
                default:
                    break;
            }
            return mapping;
        }
        /// <summary>
        /// Pairs with getMapping on the same numbered fields, so setMapping(3, "0033") followed by
        /// getMapping(3) returns "0033" unless the user edits the field in between.
        /// </summary>
        public void setMapping(int index, string p_message)
        {
            switch (index)
            {
                case 0: // 0
                    this.m_TextReplace0.Text = p_message;
                    break;
                case 1: // 1
                    this.m_TextReplace1.Text = p_message;
                    break;
                case 2: // 2
                    this.m_TextReplace2.Text = p_message;
                    break;
                case 3: // 3
                    this.m_TextReplace3.Text = p_message;
                    break;
                case 4: // 4
                    this.m_TextReplace4.Text = p_message;
                    break;
                case 5: // 5
                    this.m_TextReplace5.Text = p_message;
                    break;
                case 6: // 6
                    this.m_TextReplace6.Text = p_message;
                    break;
                case 7: // 7
                    this.m_TextReplace7.Text = p_message;
                    break;
                default:
                    break;
            }
        }
        /// <summary>
        /// Reads the operator field of row index. It follows the same pattern as getMapping, with
        /// "" for any index outside 0 to 7.
        /// </summary>
        public string getOperator(int index)
        {
            string val = "";
            switch (index)
            {
                case 0: // 0
                    val = this.m_TextOperator0.Text;
                    break;
                case 1: // 1
                    val = this.m_TextOperator1.Text;
                    break;
                case 2: // 2
                    val = this.m_TextOperator2.Text;
                    break;
                case 3: // 3
                    val = this.m_TextOperator3.Text;
                    break;
                case 4: // 4
                    val = this.m_TextOperator4.Text;
                    break;
                case 5: // 5
                    val = this.m_TextOperator5.Text;
                    break;
                case 6: // 6
                    val = this.m_TextOperator6.Text;
                    break;
                case 7: // 7
                    val = this.m_TextOperator7.Text;
                    break;
                default:
                    break;
            }
            return val;
        }
        /// <summary>
        /// Writes the operator field of row index. Assigning Text replaces the whole content, and
        /// out-of-range indexes are ignored.
        /// </summary>
        public void setOperator(int index, string p_message)
        {
            switch (index)
            {
                case 0: // 0
                    this.m_TextOperator0.Text = p_message;
                    break;
                case 1: // 1
                    this.m_TextOperator1.Text = p_message;
                    break;
                case 2: // 2
                    this.m_TextOperator2.Text = p_message;
                    break;
                case 3: // 3
                    this.m_TextOperator3.Text = p_message;
                    break;
                case 4: // 4
                    this.m_TextOperator4.Text = p_message;
                    break;
                case 5: // 5
                    this.m_TextOperator5.Text = p_message;
                    break;
                case 6: // 6
                    this.m_TextOperator6.Text = p_message;
                    break;
                case 7: // 7
                    this.m_TextOperator7.Text = p_message;
                    break;
                default:
                    break;
            }
        }
        /// <summary>
        /// Reads the location field of row index, returning "" when the index matches no row.
        /// </summary>
        public string getLocation(int index)
        {
            string val = "";
            switch (index)
            {
                case 0: // 0
                    val = this.m_TextLocation0.Text;
                    break;
                case 1: // 1
                    val = this.m_TextLocation1.Text;
                    break;
                case 2: // 2
                    val = this.m_TextLocation2.Text;
                    break;
                case 3: // 3
                    val = this.m_TextLocation3.Text;
                    break;
                case 4: // 4
                    val = this.m_TextLocation4.Text;
                    break;
                case 5: // 5
                    val = this.m_TextLocation5.Text;
                    break;
                case 6: // 6
                    val = this.m_TextLocation6.Text;
                    break;
                case 7: // 7
                    val = this.m_TextLocation7.Text;
                    break;
                default:
                    break;
            }
            return val;
        }
        /// <summary>
        /// Writes the location field of row index. Loading a full configuration takes eight calls,
        /// one per row, for each column.
        /// </summary>
        public void setLocation(int index, string p_message)
        {
            switch (index)
            {
                case 0: // 0
                    this.m_TextLocation0.Text = p_message;
                    break;
                case 1: // 1
                    this.m_TextLocation1.Text = p_message;
                    break;
                case 2: // 2
                    this.m_TextLocation2.Text = p_message;
                    break;
                case 3: // 3
                    this.m_TextLocation3.Text = p_message;
                    break;
                case 4: // 4
                    this.m_TextLocation4.Text = p_message;
                    break;
                case 5: // 5
                    this.m_TextLocation5.Text = p_message;
                    break;
                case 6: // 6
                    this.m_TextLocation6.Text = p_message;
                    break;
                case 7: // 7
                    this.m_TextLocation7.Text = p_message;
                    break;
                default:
                    break;
            }
        }
        /// <summary>
        /// Reads the promotion field of row index. As with the other getters, the empty default
        /// covers every index outside 0 to 7.
        /// </summary>
        public string getPromotion(int index)
        {
            string promotion = "";
            switch (index)
            {
                case 0: // 0
                    promotion = this.m_TextPromotion0.Text;
                    break;
                case 1: // 1
                    promotion = this.m_TextPromotion1.Text;
                    break;
                case 2: // 2
                    promotion = this.m_TextPromotion2.Text;
                    break;
                case 3: // 3
                    promotion = this.m_TextPromotion3.Text;
                    break;
                case 4: // 4
                    promotion = this.m_TextPromotion4.Text;
                    break;
                case 5: // 5
                    promotion = this.m_TextPromotion5.Text;
                    break;
                case 6: // 6
                    promotion = this.m_TextPromotion6.Text;
                    break;
                case 7: // 7
                    promotion = this.m_TextPromotion7.Text;
                    break;
                default:
                    break;
            }
            return promotion;
        }
        /// <summary>
        /// Writes the promotion field of row index. Indexes that match no case leave every row
        /// unchanged.
        /// </summary>
        public void setPromotion(int index, string p_message)
        {
            switch (index)
            {
                case 0: // 0
                    this.m_TextPromotion0.Text = p_message;
                    break;
                case 1: // 1
                    this.m_TextPromotion1.Text = p_message;
                    break;
                case 2: // 2
                    this.m_TextPromotion2.Text = p_message;
                    break;
                case 3: // 3
                    this.m_TextPromotion3.Text = p_message;
                    break;
                case 4: // 4
                    this.m_TextPromotion4.Text = p_message;
                    break;
                case 5: // 5
                    this.m_TextPromotion5.Text = p_message;
                    break;
                case 6: // 6
                    this.m_TextPromotion6.Text = p_message;
                    break;
                case 7: // 7
                    this.m_TextPromotion7.Text = p_message;
                    break;
                default:
                    break;
            }
        }

        /// <summary> 
        /// Nettoyage des ressources utilisées.
        /// </summary>
        /// <param name="disposing">true si les ressources managées doivent être supprimées ; sinon, false.</param>
        protected override void Dispose(bool disposing)
        {
            // The components container is only disposed when disposing is true, which is the path
            // taken from Dispose(). The finalizer path passes false and must not touch other
            // managed objects.
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            // Always runs, so the base control releases its window handle and child controls even
            // when components is null.
            base.Dispose(disposing);
        }


        /// <summary>
        /// Stores and returns the value unchanged, with no range check; OnLoaded reads it, and 0
        /// gives the Thai captions.
        /// </summary>
        public int Language
        {
            get { return m_Language; }
            set { m_Language = value; }
        }
        /// <summary>
        /// A 64-bit value kept for the host. Setting it changes nothing at once; OnLoaded shows it on
        /// the mode buttons.
        /// </summary>
        public long Condition
        {
            get { return m_Condition; }
            set { m_Condition = value; }
        }

        /// <summary>
        /// The host subscribes to these three events to learn which button was pressed, because the
        /// panel does not close itself or apply any values.
        /// </summary>
        public event EventHandler OnEventOK;
        public event EventHandler OnEventCancel;
        public event EventHandler OnEventDepartment;

        /// <summary>
        /// Passes on the original sender and arguments, so a handler receives the clicked button as
        /// sender rather than this panel.
        /// </summary>
        private void ButtonOK_Click(object sender, EventArgs e)
        {
            this.OnEventOK(sender, e);
        }

        /// <summary>
        /// Forwards the cancel click with the original sender and arguments. Any decision about
        /// discarding edits is left to the subscriber.
        /// </summary>
        private void ButtonCancel_Click(object sender, EventArgs e)
        {
            this.OnEventCancel(sender, e);
        }

        /// <summary>
        /// Forwards the department click to subscribers, again passing the button itself as sender.
        /// </summary>
        private void ButtonDepartment_Click(object sender, EventArgs e)
        {
            this.OnEventDepartment(sender, e);
        }

        /// <summary>
        /// Meant to be attached to the numeric TextBoxes' KeyPress events. Setting Handled stops
        /// the character from being inserted, while leaving the event itself in place.
        /// </summary>
        private void TextInteger_KeyPress(object sender, KeyPressEventArgs e)
        {
            // Control characters pass so that Backspace and similar editing keys still work. For
            // example, '7' is a digit and '\b' is a control character, so both are kept, while 'a'
            // or '-' sets Handled and is dropped. char.IsDigit also accepts Unicode decimal digits
            // from other scripts, not only '0' to '9'.
            if (!(char.IsControl(e.KeyChar) || char.IsDigit(e.KeyChar)))
                e.Handled = true;
        }
    }
}
