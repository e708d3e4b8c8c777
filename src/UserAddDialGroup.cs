/*
 * A Windows Forms user control for entering one dial group: two names, two country names, number,
 * symbol, level, account, department and sixteen dial numbers. Each public property and the
 * get/set dial-number pair read and write the designer's text boxes directly, so the control holds
 * no copy of the data apart from m_Language. The host sets Language before the control loads,
 * fills the fields, subscribes to the three events and reads the fields back when OK is raised.
 * The Level and Number boxes share one keystroke filter.
 */
using System;
using System.Windows.Forms;

namespace WinForm
{
    /// <summary>
    /// ฟังก์ชั่นการเพิ่มหรือแก้ไขข้อมูล Dial Group
    /// </summary>
    public partial class UserAddDialGroup : UserControl
    {
        /// <summary>
        /// Constructor
        /// </summary>
        public UserAddDialGroup()
        {
            // Creates and lays out every child control; any property access before this would
            // dereference null fields.
            InitializeComponent();  // Initial Component
        }

        /// <summary>
        /// Occurs when load.
        /// </summary>
        private void OnLoaded( Object sender, EventArgs e )
        {
            // Runs once, on the Load event, so Language must be set before the control is first
            // shown; changing it later does not relabel. Only the value 0 swaps these seven texts
            // to Thai, and any other value keeps the designer's English text.
            if( Language == 0 )
            {
                m_GroupBox.Text = " กลุ่มเบอร์ปลายทาง ";
                m_FullName.Text = "ชื่อ";
                m_LabelLevel.Text = "ระดับ";
                m_LabelNumber.Text = "รหัส";
                m_LabelCountry.Text = "ประเทศ";
                m_LabelDepartment.Text = "หน่วยงาน";
                m_ButtonDepartment.Text = "เปลี่ยน";
            }
        }

        /// <summary>
        /// จัดเก็บ ชื่อ ภาษาไทย.
        /// </summary>
        public String NameThai
        {
            get { return m_NameThai.Text; }
            set { m_NameThai.Text = value; }
        }

        /// <summary>
        /// จัดเก็บ ชื่อ ภาษาอังกฤษ.
        /// </summary>
        public String NameEnglish
        {
            get { return m_NameEnglish.Text; }
            set { m_NameEnglish.Text = value; }
        }

        /// <summary>
        /// จัดเก็บ ประเทศ ภาษาไทย.
        /// </summary>
        public String CountryThai
        {
            get { return m_CountryThai.Text; }
            set { m_CountryThai.Text = value; }
        }

        /// <summary>
        /// จัดเก็บ ประเทศ ภาษาอังกฤษ.
        /// </summary>
        public String CountryEnglish
        {
            get { return m_CountryEnglish.Text; }
            set { m_CountryEnglish.Text = value; }
        }

        /// <summary>
        /// จัดเก็บ สัญลักษณ์.
        /// </summary>
        public String Symbol
        {
            get { return m_TextSymbol.Text; }
            set { m_TextSymbol.Text = value; }
        }

        /// <summary>
        /// จัดเก็บ รหัส.
        /// </summary>
        public String Account
        {
            get { return m_TextAccount.Text; }
            set { m_TextAccount.Text = value; }
        }

        /// <summary>
        /// จัดเก็บ หน่วยงาน.
        /// </summary>
        public String Department
        {
            get { return m_TextDepartment.Text; }
            set { m_TextDepartment.Text = value; }
        }

        /// <summary>
        /// จัดเก็บ ระดับ.
        /// </summary>
        public Int32 Level
        {
            get
            {
                Double n;

                // Parses with the current culture's number format and truncates toward zero, so
                // "12.9" gives 12; empty or unparsable text gives 0. Pasted text skips the
                // keystroke filter, so this parse is what guards the value.
                if( Double.TryParse( m_TextLevel.Text, out n ) )
                {
                    return (Int32)Math.Truncate( n );
                }
                return 0;
            }
            // The "{0:0}" format writes a whole number with no decimals, so 5 shows as "5" and -3
            // as "-3".
            set { m_TextLevel.Text = String.Format( "{0:0}", value ); }
        }

        /// <summary>
        /// จัดเก็บ ต้นเลข.
        /// </summary>
        public String Number
        {
            get { return m_TextNumber.Text; }
            set { m_TextNumber.Text = value; }
        }

        /// <summary>
        /// get Dial Number.
        /// </summary>
        public String getDialNumber( Int32 index )
        {
            // Indexes 0 to 15 map to m_DialNumber00 to m_DialNumber15, laid out four per row, so
            // index 0 to 3 is the top row and 12 to 15 the bottom row.
            switch( index )
            {
                case 0: return m_DialNumber00.Text;
                case 1: return m_DialNumber01.Text;
                case 2: return m_DialNumber02.Text;
                case 3: return m_DialNumber03.Text;
                case 4: return m_DialNumber04.Text;
                case 5: return m_DialNumber05.Text;
                case 6: return m_DialNumber06.Text;
                case 7: return m_DialNumber07.Text;
                case 8: return m_DialNumber08.Text;
                case 9: return m_DialNumber09.Text;
                case 10: return m_DialNumber10.Text;
                case 11: return m_DialNumber11.Text;
                case 12: return m_DialNumber12.Text;
                case 13: return m_DialNumber13.Text;
                case 14: return m_DialNumber14.Text;
                case 15: return m_DialNumber15.Text;
            }

            // Any index outside 0 to 15 returns an empty string rather than throwing, so callers
            // cannot tell an unused slot from a bad index.
            return "";
        }

        /// <summary>
        /// set Dial Number.
        /// </summary>
        public void setDialNumber( Int32 index, String value )
        {
            // Same mapping as getDialNumber; an index outside 0 to 15 matches no case and the
            // value is silently dropped.
            switch( index )
            {
                case 0: m_DialNumber00.Text = value; break;
                case 1: m_DialNumber01.Text = value; break;
                case 2: m_DialNumber02.Text = value; break;
                case 3: m_DialNumber03.Text = value; break;
                case 4: m_DialNumber04.Text = value; break;
                case 5: m_DialNumber05.Text = value; break;
                case 6: m_DialNumber06.Text = value; break;
                case 7: m_DialNumber07.Text = value; break;
                case 8: m_DialNumber08.Text = value; break;
                case 9: m_DialNumber09.Text = value; break;
                case 10: m_DialNumber10.Text = value; break;
                case 11: m_DialNumber11.Text = value; break;
                case 12: m_DialNumber12.Text = value; break;
                case 13: m_DialNumber13.Text = value; break;
                case 14: m_DialNumber14.Text = value; break;
                case 15: m_DialNumber15.Text = value; break;
            }
        }

        /// <summary>
        /// Clean up any resources being used.
        /// </summary>
        protected override void Dispose( Boolean disposing )
        {
            // The designer never assigns components, so the null check keeps this from throwing;
            // the base call disposes the child controls.
            if( disposing && ( components != null ) ) components.Dispose();

            base.Dispose( disposing );
        }

        /// <summary>
        /// Language ( 0:Thai, 1:English ).
        /// </summary>
        public Int32 Language
        {
            // Backs the Language property; it is read only in OnLoaded.
            get { return m_Language; }
            set { m_Language = value; }
        }

        /// <summary>
        /// Event OK.
        /// </summary>
        public event EventHandler OnEventOK;
        /// <summary>
        /// Event Cancel.
        /// </summary>
        public event EventHandler OnEventCancel;
        /// <summary>
        /// Event Department.
        /// </summary>
        public event EventHandler OnEventDepartment;

        /// <summary>
        /// ปุ่ม OK.
        /// </summary>
        private void ButtonOK_Click( Object sender, EventArgs e )
        {
            // Invoke is called with no null check, so the host must subscribe to OnEventOK before
            // the button can be clicked. The sender passed on is the button, not this control.
            OnEventOK.Invoke( sender, e );
        }

        /// <summary>
        /// ปุ่ม Cancel.
        /// </summary>
        private void ButtonCancel_Click( Object sender, EventArgs e )
        {
            // Same rule as OK: the host must subscribe to OnEventCancel first, and the sender is
            // the Cancel button.
            OnEventCancel.Invoke( sender, e );
        }

        /// <summary>
        /// ปุ่ม Department.
        /// </summary>
        private void ButtonDepartment_Click( Object sender, EventArgs e )
        {
            // The host must subscribe to OnEventDepartment first; this control does not change
            // m_TextDepartment itself, so the host sets Department after its own selection.
            OnEventDepartment.Invoke( sender, e );
        }

        /// <summary>
        /// ข้อความ Integer.
        /// </summary>
        private void TextInteger_KeyPress( Object sender, KeyPressEventArgs e )
        {
            // Shared by the Level and Number boxes. Control characters such as backspace, digits
            // and the character code 0x2C pass through. Any other key is marked handled, so it
            // never reaches the text box.
            if( !( char.IsControl( e.KeyChar ) || char.IsDigit( e.KeyChar ) || ( e.KeyChar == 0x2C ) ) )
            {
                e.Handled = true;
            }
        }
    }
}
