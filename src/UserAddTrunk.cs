/*
 * Edits one incoming trunk line through a user control: text boxes hold the dial number, provider,
 * area code, promotion, department, station and level, and eight tabs each describe one access
 * code. Properties and indexed get/set methods read and write those text boxes directly, so the
 * controls themselves hold that state. The confirmation mode and the per-code options are kept
 * instead in m_Condition and the eight-entry m_MultiFlag bit masks. OnLoaded turns the mode and
 * any masks stored with setFlag into checked boxes and radio buttons. The click handlers then keep
 * the bits in step with the user's later choices, so getFlag can read them back.
 */
using System;
using System.Windows.Forms;
using System.ComponentModel;

namespace WinForm
{
    public partial class UserAddTrunk : System.Windows.Forms.UserControl
    {
        private IContainer components;
        private int m_Language;
        /// <summary>
        /// Confirmation mode code: 0 for no confirmation, or 0x0100, 0x0200 or 0x0400 for the other
        /// three radio buttons. The four mode handlers write it, and OnLoaded maps it back to a
        /// radio button, treating any other value as 0.
        /// </summary>
        private long m_Condition;
        /// <summary>
        /// One bit mask per access code tab, indexed 0 to 7. Bits 0x1 and 0x2 follow the CutAccess
        /// and CallAlway check boxes independently. Bits 0x4, 0x8, 0x10 and 0x40 record the call
        /// direction, and a direction click clears the others, so exactly one is set after it. For
        /// example, 0x0A means CallAlway on with the outgoing direction.
        /// </summary>
        private int[] m_MultiFlag;
        private GroupBox m_GroupProperty;
        private TextBox m_DialNumber;
        private TextBox m_TextOperator;
        private TextBox m_TextLevel;
        private TextBox m_TextStation;
        private TextBox m_TextPromotion;
        private TextBox m_TextLocation;
        private Label m_LabelName;
        private Label m_LabelStation;
        private Label m_LabelLevel;
        private Label m_LabelLocation;
        private Label m_LabelPromotion;
        private Label m_LabelOperator;
        private GroupBox m_GroupStatement;
        private RadioButton m_TrunkNoConfirm;
        private RadioButton m_TrunkIsConfirm;
        private RadioButton m_TrunkTieLine;
        private RadioButton m_TrunkTelNet;
        private TabControl m_AccessCode;
        private TabPage m_TabAccess0;
        private TabPage m_TabAccess1;
        private GroupBox m_GroupDepartment;
        private TextBox m_TextDepartment;
        private Label m_LabelDepartment;
        private Label m_LabelPromotion0;
        private Label m_LabelBilling0;
        private Label m_LabelOperator0;
        private Label m_LabelLocation0;
        private Label m_LabelReplace0;
        private Label m_LabelConfirm0;
        private Label m_LabelAccess0;
        private Label m_LabelDelete0;
        private TextBox m_TextPromotion0;
        private CheckBox m_CheckCutAccess0;
        private TextBox m_TextOperator0;
        private RadioButton m_RadioTieLinal0;
        private TextBox m_TextLocation0;
        private CheckBox m_CheckCallAlway0;
        private TextBox m_TextReplace0;
        private RadioButton m_RadioOutgoing0;
        private TextBox m_TextAccess0;
        private RadioButton m_RadioInternal0;
        private RadioButton m_RadioIncoming0;
        private Button m_ButtonDepartment;
        private Button m_ButtonCancel;
        private Button m_ButtonOK;
        private Label m_LabelPromotion1;
        private Label m_LabelBilling1;
        private Label m_LabelOperator1;
        private Label m_LabelLocation1;
        private Label m_LabelReplace1;
        private Label m_LabelConfirm1;
        private Label m_LabelAccess1;
        private Label m_LabelDelete1;
        private TextBox m_TextPromotion1;
        private CheckBox m_CheckCutAccess1;
        private TextBox m_TextOperator1;
        private RadioButton m_RadioTieLinal1;
        private TextBox m_TextLocation1;
        private CheckBox m_CheckCallAlway1;
        private TextBox m_TextReplace1;
        private RadioButton m_RadioOutgoing1;
        private TextBox m_TextAccess1;
        private RadioButton m_RadioInternal1;
        private RadioButton m_RadioIncoming1;
        private TabPage m_TabAccess2;
        private Label m_LabelPromotion2;
        private Label m_LabelBilling2;
        private Label m_LabelOperator2;
        private Label m_LabelLocation2;
        private Label m_LabelReplace2;
        private Label m_LabelConfirm2;
        private Label m_LabelAccess2;
        private Label m_LabelDelete2;
        private TextBox m_TextPromotion2;
        private CheckBox m_CheckCutAccess2;
        private TextBox m_TextOperator2;
        private RadioButton m_RadioTieLinal2;
        private TextBox m_TextLocation2;
        private CheckBox m_CheckCallAlway2;
        private TextBox m_TextReplace2;
        private RadioButton m_RadioOutgoing2;
        private TextBox m_TextAccess2;
        private RadioButton m_RadioInternal2;
        private RadioButton m_RadioIncoming2;
        private TabPage m_TabAccess3;
        private Label m_LabelPromotion3;
        private Label m_LabelBilling3;
        private Label m_LabelOperator3;
        private Label m_LabelLocation3;
        private Label m_LabelReplace3;
        private Label m_LabelConfirm3;
        private Label m_LabelAccess3;
        private Label m_LabelDelete3;
        private TextBox m_TextPromotion3;
        private CheckBox m_CheckCutAccess3;
        private TextBox m_TextOperator3;
        private RadioButton m_RadioTieLinal3;
        private TextBox m_TextLocation3;
        private CheckBox m_CheckCallAlway3;
        private TextBox m_TextReplace3;
        private RadioButton m_RadioOutgoing3;
        private TextBox m_TextAccess3;
        private RadioButton m_RadioInternal3;
        private RadioButton m_RadioIncoming3;
        private TabPage m_TabAccess4;
        private Label m_LabelPromotion4;
        private Label m_LabelBilling4;
        private Label m_LabelOperator4;
        private Label m_LabelLocation4;
        private Label m_LabelReplace4;
        private Label m_LabelConfirm4;
        private Label m_LabelAccess4;
        private Label m_LabelDelete4;
        private TextBox m_TextPromotion4;
        private CheckBox m_CheckCutAccess4;
        private TextBox m_TextOperator4;
        private RadioButton m_RadioTieLinal4;
        private TextBox m_TextLocation4;
        private CheckBox m_CheckCallAlway4;
        private TextBox m_TextReplace4;
        private RadioButton m_RadioOutgoing4;
        private TextBox m_TextAccess4;
        private RadioButton m_RadioInternal4;
        private RadioButton m_RadioIncoming4;
        private TabPage m_TabAccess5;
        private Label m_LabelPromotion5;
        private Label m_LabelBilling5;
        private Label m_LabelOperator5;
        private Label m_LabelLocation5;
        private Label m_LabelReplace5;
        private Label m_LabelConfirm5;
        private Label m_LabelAccess5;
        private Label m_LabelDelete5;
        private TextBox m_TextPromotion5;
        private CheckBox m_CheckCutAccess5;
        private TextBox m_TextOperator5;
        private RadioButton m_RadioTieLinal5;
        private TextBox m_TextLocation5;
        private CheckBox m_CheckCallAlway5;
        private TextBox m_TextReplace5;
        private RadioButton m_RadioOutgoing5;
        private TextBox m_TextAccess5;
        private RadioButton m_RadioInternal5;
        private RadioButton m_RadioIncoming5;
        private TabPage m_TabAccess6;
        private Label m_LabelPromotion6;
        private Label m_LabelBilling6;
        private Label m_LabelOperator6;
        private Label m_LabelLocation6;
        private Label m_LabelReplace6;
        private Label m_LabelConfirm6;
        private Label m_LabelAccess6;
        private Label m_LabelDelete6;
        private TextBox m_TextPromotion6;
        private CheckBox m_CheckCutAccess6;
        private TextBox m_TextOperator6;
        private RadioButton m_RadioTieLinal6;
        private TextBox m_TextLocation6;
        private CheckBox m_CheckCallAlway6;
        private TextBox m_TextReplace6;
        private RadioButton m_RadioOutgoing6;
        private TextBox m_TextAccess6;
        private RadioButton m_RadioInternal6;
        private RadioButton m_RadioIncoming6;
        private TabPage m_TabAccess7;
        private Label m_LabelPromotion7;
        private Label m_LabelBilling7;
        private Label m_LabelOperator7;
        private Label m_LabelLocation7;
        private Label m_LabelReplace7;
        private Label m_LabelConfirm7;
        private Label m_LabelAccess7;
        private Label m_LabelDelete7;
        private TextBox m_TextPromotion7;
        private CheckBox m_CheckCutAccess7;
        private TextBox m_TextOperator7;
        private RadioButton m_RadioTieLinal7;
        private TextBox m_TextLocation7;
        private CheckBox m_CheckCallAlway7;
        private TextBox m_TextReplace7;
        private RadioButton m_RadioOutgoing7;
        private TextBox m_TextAccess7;
        private RadioButton m_RadioInternal7;
        private RadioButton m_RadioIncoming7;

        /// <summary>
        /// InitializeComponent must run first so that every control exists before any property or
        /// handler touches it. The flag array then starts as eight zeros, which OnLoaded shows as
        /// both boxes cleared and outgoing selected.
        /// </summary>
        public UserAddTrunk()
        {
            InitializeComponent();
            m_MultiFlag = new int[8];
        }

        /// <summary>
        /// Returns the bit mask of one access code. An index outside 0 to 7 yields 0 instead of
        /// throwing, which looks the same as a code with no bits set. After OnLoaded has run, a
        /// mask that had no direction bit comes back with 0x8 added.
        /// </summary>
        public int getFlag(int index)
        {
            if (0 <= index && index < 8)
            {
                return m_MultiFlag[index];
            }
            return 0;
        }

        /// <summary>
        /// Stores a mask for one access code and returns the stored value; an index outside 0 to 7
        /// changes nothing and returns 0. Storing a mask does not touch any control: only OnLoaded
        /// copies the masks onto the check boxes and radio buttons.
        /// </summary>
        public int setFlag(int index, int value)
        {
            if (0 <= index && index < 8)
            {
                return m_MultiFlag[index] = value;
            }
            return 0;
        }

        /// <summary>
        /// These string properties read and write their text boxes directly, with no trimming or
        /// validation, so an empty box reads back as an empty string.
        /// </summary>
        public string DialNumber
        {
            get { return m_DialNumber.Text; }
            set { m_DialNumber.Text = value; }
        }

        public string Operator
        {
            get { return m_TextOperator.Text; }
            set { m_TextOperator.Text = value; }
        }

        public string Locality
        {
            get { return m_TextLocation.Text; }
            set { m_TextLocation.Text = value; }
        }

        public string Promotion
        {
            get { return m_TextPromotion.Text; }
            set { m_TextPromotion.Text = value; }
        }

        public string Department
        {
            get { return m_TextDepartment.Text; }
            set { m_TextDepartment.Text = value; }
        }

        /// <summary>
        /// Parses the level box as a double in the current culture and truncates toward zero, so
        /// "12.9" gives 12 and "-3.7" gives -3. Empty or non-numeric text gives 0.
        /// </summary>
        public int Level
        {
            get
            {
                Double value;
                if (Double.TryParse(this.m_TextLevel.Text, out value))
                {
                    return (int)Math.Truncate(value);
                }
                else
                {
                    return 0;
                }
            }
            // The "{0:0}" format writes the integer with no decimals, so 7 is shown as "7" and the
            // getter reads it back unchanged.
            set { m_TextLevel.Text = string.Format("{0:0}", value); }
        }

        public string Number
        {
            get { return m_TextStation.Text; }
            set { m_TextStation.Text = value; }
        }

        /// <summary>
        /// Maps tab index 0 to 7 onto that tab's access code box. Any other index returns an empty
        /// string, the same as a blank box.
        /// </summary>
        public string getAccess(int index)
        {
            switch (index)
            {
                case 0: return m_TextAccess0.Text;
                case 1: return m_TextAccess1.Text;
                case 2: return m_TextAccess2.Text;
                case 3: return m_TextAccess3.Text;
                case 4: return m_TextAccess4.Text;
                case 5: return m_TextAccess5.Text;
                case 6: return m_TextAccess6.Text;
                case 7: return m_TextAccess7.Text;
                default: break;
            }
            return "";
        }

        /// <summary>
        /// Writes the access code box of tab 0 to 7. Any other index is ignored without an error,
        /// so a bad index goes unnoticed by the caller.
        /// </summary>
        public void setAccess(int index, string p_message)
        {
            switch (index)
            {
                case 0: m_TextAccess0.Text = p_message; break;
                case 1: m_TextAccess1.Text = p_message; break;
                case 2: m_TextAccess2.Text = p_message; break;
                case 3: m_TextAccess3.Text = p_message; break;
                case 4: m_TextAccess4.Text = p_message; break;
                case 5: m_TextAccess5.Text = p_message; break;
                case 6: m_TextAccess6.Text = p_message; break;
                case 7: m_TextAccess7.Text = p_message; break;
                default: break;
            }
        }

        /// <summary>
        /// Returns the digit replacement box of tab 0 to 7, or an empty string for any other index,
        /// mirroring getAccess.
        /// </summary>
        public string getMapping(int index)
        {
            switch (index)
            {
                case 0: return this.m_TextReplace0.Text;
                case 1: return this.m_TextReplace1.Text;
                case 2: return this.m_TextReplace2.Text;
                case 3: return this.m_TextReplace3.Text;
                case 4: return this.m_TextReplace4.Text;
                case 5: return this.m_TextReplace5.Text;
                case 6: return this.m_TextReplace6.Text;
                case 7: return this.m_TextReplace7.Text;
                default: break;
            }
            return "";
        }

        /// <summary>
        /// Applies the language, then pushes m_Condition and the eight masks onto the controls. It
        /// also normalizes state: an unknown mode becomes 0, and a mask with no recognized
        /// direction bit is rewritten as outgoing. Because of that rewrite, getFlag afterwards can
        /// differ from what setFlag stored.
        /// </summary>
        private void OnLoaded(object sender, EventArgs e)
        {
            // Only Language 0 relabels controls, using the Thai texts below. Any other value keeps
            // the texts the controls were created with.
            if (Language == 0)
            { //0:Thai,1:English
                m_LabelName.Text = ("เบอร์โทรเข้า"); 
                m_LabelLevel.Text = ("ระดับสิทธิ์");
                
                m_LabelLocation.Text = ("รหัสพื้นที่");
                m_LabelOperator.Text = ("ผู้ให้บริการ");

                m_TrunkNoConfirm.Text = ("ไม่มีสัญญายืนยัน");
                this.m_TrunkIsConfirm.Text = ("มีสัญญายืนยัน");
                m_LabelDepartment.Text = ("หน่วยงาน"); 
                m_ButtonDepartment.Text = ("เปลี่ยน");
            }

            // Each of the three nonzero mode values selects its own radio button. Anything else,
            // such as a combined 0x0300, is reset to 0 and selects the no-confirmation button, so
            // m_Condition and the buttons agree afterwards.
            switch (m_Condition)
            {
                case 0x0100: m_TrunkIsConfirm.Checked = true; break; //REVERSE
                case 0x0200: m_TrunkTieLine.Checked = true; break; //TIELIN
                case 0x0400: m_TrunkTelNet.Checked = true; break; //TELNET
                default: m_Condition = 0; m_TrunkNoConfirm.Checked = true; break;
            }

            // Bit 0x1 of each mask checks the CutAccess box of the matching tab. These lines only
            // set boxes and never clear them, so a box that is already checked stays checked when
            // its bit is 0.
            if ((m_MultiFlag[0] & 0x1) != 0) { m_CheckCutAccess0.Checked = true; }
            if ((m_MultiFlag[1] & 0x1) != 0) { m_CheckCutAccess1.Checked = true; }
            if ((m_MultiFlag[2] & 0x1) != 0) { m_CheckCutAccess2.Checked = true; }
            if ((m_MultiFlag[3] & 0x1) != 0) { m_CheckCutAccess3.Checked = true; }
            if ((m_MultiFlag[4] & 0x1) != 0) { m_CheckCutAccess4.Checked = true; }
            if ((m_MultiFlag[5] & 0x1) != 0) { m_CheckCutAccess5.Checked = true; }
            if ((m_MultiFlag[6] & 0x1) != 0) { m_CheckCutAccess6.Checked = true; }
            if ((m_MultiFlag[7] & 0x1) != 0) { m_CheckCutAccess7.Checked = true; }

            // Bit 0x2 likewise checks each tab's CallAlway box, independently of bit 0x1.
            if ((m_MultiFlag[0] & 0x2) != 0) { m_CheckCallAlway0.Checked = true; }
            if ((m_MultiFlag[1] & 0x2) != 0) { m_CheckCallAlway1.Checked = true; }
            if ((m_MultiFlag[2] & 0x2) != 0) { m_CheckCallAlway2.Checked = true; }
            if ((m_MultiFlag[3] & 0x2) != 0) { m_CheckCallAlway3.Checked = true; }
            if ((m_MultiFlag[4] & 0x2) != 0) { m_CheckCallAlway4.Checked = true; }
            if ((m_MultiFlag[5] & 0x2) != 0) { m_CheckCallAlway5.Checked = true; }
            if ((m_MultiFlag[6] & 0x2) != 0) { m_CheckCallAlway6.Checked = true; }
            if ((m_MultiFlag[7] & 0x2) != 0) { m_CheckCallAlway7.Checked = true; }

            // The direction is chosen in a fixed order: 0x4 internal wins over 0x40 incoming,
            // which wins over 0x10 tie line. With none of these, the mask is rebuilt as outgoing.
            // For 0x22 that gives 0x22 & 3 = 2, then 2 | 8 = 0x0A, dropping the unknown 0x20 bit.
            // A mask of 0x8 alone also lands here and stays 0x8.
            if ((m_MultiFlag[0] & 0x4) != 0) { m_RadioInternal0.Checked = true; }
            else if ((m_MultiFlag[0] & 0x40) != 0) { m_RadioIncoming0.Checked = true; }
            else if ((m_MultiFlag[0] & 0x10) != 0) { m_RadioTieLinal0.Checked = true; }
            else { m_MultiFlag[0] &= 3; m_MultiFlag[0] |= 8; m_RadioOutgoing0.Checked = true; }

            // Tab 1 uses the same order and default. For a mask of 0x54, internal is chosen
            // because 0x4 is tested first, and the 0x40 and 0x10 bits remain in the stored mask.
            if ((m_MultiFlag[1] & 0x4) != 0) { m_RadioInternal1.Checked = true; }
            else if ((m_MultiFlag[1] & 0x40) != 0) { m_RadioIncoming1.Checked = true; }
            else if ((m_MultiFlag[1] & 0x10) != 0) { m_RadioTieLinal1.Checked = true; }
            else { m_MultiFlag[1] &= 3; m_MultiFlag[1] |= 8; m_RadioOutgoing1.Checked = true; }

            if ((m_MultiFlag[2] & 0x4) != 0) { m_RadioInternal2.Checked = true; }
            else if ((m_MultiFlag[2] & 0x40) != 0) { m_RadioIncoming2.Checked = true; }
            else if ((m_MultiFlag[2] & 0x10) != 0) { m_RadioTieLinal2.Checked = true; }
            else { m_MultiFlag[2] &= 3; m_MultiFlag[2] |= 8; m_RadioOutgoing2.Checked = true; }

            if ((m_MultiFlag[3] & 0x4) != 0) { m_RadioInternal3.Checked = true; }
            else if ((m_MultiFlag[3] & 0x40) != 0) { m_RadioIncoming3.Checked = true; }
            else if ((m_MultiFlag[3] & 0x10) != 0) { m_RadioTieLinal3.Checked = true; }
            else { m_MultiFlag[3] &= 3; m_MultiFlag[3] |= 8; m_RadioOutgoing3.Checked = true; }

            if ((m_MultiFlag[4] & 0x4) != 0) { m_RadioInternal4.Checked = true; }
            else if ((m_MultiFlag[4] & 0x40) != 0) { m_RadioIncoming4.Checked = true; }
            else if ((m_MultiFlag[4] & 0x10) != 0) { m_RadioTieLinal4.Checked = true; }
            else { m_MultiFlag[4] &= 3; m_MultiFlag[4] |= 8; m_RadioOutgoing4.Checked = true; }

            if ((m_MultiFlag[5] & 0x4) != 0) { m_RadioInternal5.Checked = true; }
            else if ((m_MultiFlag[5] & 0x40) != 0) { m_RadioIncoming5.Checked = true; }
            else if ((m_MultiFlag[5] & 0x10) != 0) { m_RadioTieLinal5.Checked = true; }
            else { m_MultiFlag[5] &= 3; m_MultiFlag[5] |= 8; m_RadioOutgoing5.Checked = true; }

            if ((m_MultiFlag[6] & 0x4) != 0) { m_RadioInternal6.Checked = true; }
            else if ((m_MultiFlag[6] & 0x40) != 0) { m_RadioIncoming6.Checked = true; }
            else if ((m_MultiFlag[6] & 0x10) != 0) { m_RadioTieLinal6.Checked = true; }
            else { m_MultiFlag[6] &= 3; m_MultiFlag[6] |= 8; m_RadioOutgoing6.Checked = true; }

            // Tab 7 follows the same rule. After this block, every mask whose direction defaulted
            // holds 0x8 plus, at most, its two option bits.
            if ((m_MultiFlag[7] & 0x4) != 0) { m_RadioInternal7.Checked = true; }
            else if ((m_MultiFlag[7] & 0x40) != 0) { m_RadioIncoming7.Checked = true; }
            else if ((m_MultiFlag[7] & 0x10) != 0) { m_RadioTieLinal7.Checked = true; }
            else { m_MultiFlag[7] &= 3; m_MultiFlag[7] |= 8; m_RadioOutgoing7.Checked = true; }
        }

        /// <summary>
        /// Each of the four mode handlers overwrites m_Condition with one code, so the last button
        /// clicked decides the mode. This one stores 0, which OnLoaded maps back to the
        /// no-confirmation button.
        /// </summary>
        private void NoRevers_Clicked(object sender, EventArgs e)
        {
            m_Condition = 0;
        }

        /// <summary>
        /// 0x0100 is the value OnLoaded maps to m_TrunkIsConfirm.
        /// </summary>
        private void OnRevers_Clicked(object sender, EventArgs e)
        {
            m_Condition = 0x0100;
        }

        /// <summary>
        /// 0x0200 is the value OnLoaded maps to m_TrunkTieLine.
        /// </summary>
        private void OnTieLin_Clicked(object sender, EventArgs e)
        {
            m_Condition = 0x0200;
        }

        /// <summary>
        /// 0x0400 is the value OnLoaded maps to m_TrunkTelNet.
        /// </summary>
        private void OnTelNet_Clicked(object sender, EventArgs e)
        {
            m_Condition = 0x0400;
        }

        /// <summary>
        /// Toggles bit 0x1 of mask 0 on each click instead of reading the check box, so bit and box
        /// stay matched only if they matched before the click. Clearing uses ~1, which leaves the
        /// direction and 0x2 bits untouched: from 0x09 a click gives 0x08, and another click gives
        /// 0x09 again.
        /// </summary>
        private void DeleteAccess0_Clicked(object sender, EventArgs e)
        {
            if ((m_MultiFlag[0] & 0x1) == 0) { m_MultiFlag[0] |= 1; }
            else { m_MultiFlag[0] &= ~1; }
        }

        /// <summary>
        /// Tabs 1 to 7 repeat the same toggle on their own mask; only the index differs.
        /// </summary>
        private void DeleteAccess1_Clicked(object sender, EventArgs e)
        {
            if ((m_MultiFlag[1] & 0x1) == 0) { m_MultiFlag[1] |= 1; }
            else { m_MultiFlag[1] &= ~1; }
        }

        private void DeleteAccess2_Clicked(object sender, EventArgs e)
        {
            if ((m_MultiFlag[2] & 0x1) == 0) { m_MultiFlag[2] |= 1; }
            else { m_MultiFlag[2] &= ~1; }
        }

        private void DeleteAccess3_Clicked(object sender, EventArgs e)
        {
            if ((m_MultiFlag[3] & 0x1) == 0) { m_MultiFlag[3] |= 1; }
            else { m_MultiFlag[3] &= ~1; }
        }

        private void DeleteAccess4_Clicked(object sender, EventArgs e)
        {
            if ((m_MultiFlag[4] & 0x1) == 0) { m_MultiFlag[4] |= 1; }
            else { m_MultiFlag[4] &= ~1; }
        }

        private void DeleteAccess5_Clicked(object sender, EventArgs e)
        {
            if ((m_MultiFlag[5] & 0x1) == 0) { m_MultiFlag[5] |= 1; }
            else { m_MultiFlag[5] &= ~1; }
        }

        private void DeleteAccess6_Clicked(object sender, EventArgs e)
        {
            if ((m_MultiFlag[6] & 0x1) == 0) { m_MultiFlag[6] |= 1; }
            else { m_MultiFlag[6] &= ~1; }
        }

        /// <summary>
        /// This is tab 7's toggle. Like the others it never touches the direction bits, so it
        /// cannot change the radio selection that OnLoaded would show.
        /// </summary>
        private void DeleteAccess7_Clicked(object sender, EventArgs e)
        {
            if ((m_MultiFlag[7] & 0x1) == 0) { m_MultiFlag[7] |= 1; }
            else { m_MultiFlag[7] &= ~1; }
        }

        /// <summary>
        /// Toggles bit 0x2 of mask 0 the same way, independently of bit 0x1. From 0x41 a click
        /// gives 0x43, and a second click returns 0x41.
        /// </summary>
        private void ConfirmAlway0_Clicked(object sender, EventArgs e)
        {
            if ((m_MultiFlag[0] & 0x2) == 0) { m_MultiFlag[0] |= 2; }
            else { m_MultiFlag[0] &= ~2; }
        }

        private void ConfirmAlway1_Clicked(object sender, EventArgs e)
        {
            if ((m_MultiFlag[1] & 0x2) == 0) { m_MultiFlag[1] |= 2; }
            else { m_MultiFlag[1] &= ~2; }
        }

        private void ConfirmAlway2_Clicked(object sender, EventArgs e)
        {
            if ((m_MultiFlag[2] & 0x2) == 0) { m_MultiFlag[2] |= 2; }
            else { m_MultiFlag[2] &= ~2; }
        }

        private void ConfirmAlway3_Clicked(object sender, EventArgs e)
        {
            if ((m_MultiFlag[3] & 0x2) == 0) { m_MultiFlag[3] |= 2; }
            else { m_MultiFlag[3] &= ~2; }
        }

        private void ConfirmAlway4_Clicked(object sender, EventArgs e)
        {
            if ((m_MultiFlag[4] & 0x2) == 0) { m_MultiFlag[4] |= 2; }
            else { m_MultiFlag[4] &= ~2; }
        }

        private void ConfirmAlway5_Clicked(object sender, EventArgs e)
        {
            if ((m_MultiFlag[5] & 0x2) == 0) { m_MultiFlag[5] |= 2; }
            else { m_MultiFlag[5] &= ~2; }
        }

        private void ConfirmAlway6_Clicked(object sender, EventArgs e)
        {
            if ((m_MultiFlag[6] & 0x2) == 0) { m_MultiFlag[6] |= 2; }
            else { m_MultiFlag[6] &= ~2; }
        }

        /// <summary>
        /// This is the last of the 0x2 toggles. Together with the 0x1 toggles, these are the only
        /// bits that survive a direction change.
        /// </summary>
        private void ConfirmAlway7_Clicked(object sender, EventArgs e)
        {
            if ((m_MultiFlag[7] & 0x2) == 0) { m_MultiFlag[7] |= 2; }
            else { m_MultiFlag[7] &= ~2; }
        }

        /// <summary>
        /// Each direction handler first masks with 3, which clears every bit except the two option
        /// bits, then sets one direction bit, so a click records exactly one direction. From 0x43
        /// this gives 0x43 &amp; 3 = 3, then 3 | 4 = 0x07.
        /// </summary>
        private void Internal0_Clicked(object sender, EventArgs e)
        {
            m_MultiFlag[0] &= 3;
            m_MultiFlag[0] |= 4;
        }

        private void Internal1_Clicked(object sender, EventArgs e)
        {
            m_MultiFlag[1] &= 3;
            m_MultiFlag[1] |= 4;
        }

        private void Internal2_Clicked(object sender, EventArgs e)
        {
            m_MultiFlag[2] &= 3;
            m_MultiFlag[2] |= 4;
        }

        private void Internal3_Clicked(object sender, EventArgs e)
        {
            m_MultiFlag[3] &= 3;
            m_MultiFlag[3] |= 4;
        }

        private void Internal4_Clicked(object sender, EventArgs e)
        {
            m_MultiFlag[4] &= 3;
            m_MultiFlag[4] |= 4;
        }

        private void Internal5_Clicked(object sender, EventArgs e)
        {
            m_MultiFlag[5] &= 3;
            m_MultiFlag[5] |= 4;
        }

        private void Internal6_Clicked(object sender, EventArgs e)
        {
            m_MultiFlag[6] &= 3;
            m_MultiFlag[6] |= 4;
        }

        private void Internal7_Clicked(object sender, EventArgs e)
        {
            m_MultiFlag[7] &= 3;
            m_MultiFlag[7] |= 4;
        }

        /// <summary>
        /// Sets 0x40 as the direction. Clearing the old direction first matters here: OnLoaded
        /// tests 0x4 before 0x40, so a leftover internal bit would otherwise win when the mask is
        /// shown again. From 0x06 the result is 0x02 | 0x40 = 0x42.
        /// </summary>
        private void Incoming0_Clicked(object sender, EventArgs e)
        {
            m_MultiFlag[0] &= 3;
            m_MultiFlag[0] |= 0x40;
        }

        private void Incoming1_Clicked(object sender, EventArgs e)
        {
            m_MultiFlag[1] &= 3;
            m_MultiFlag[1] |= 0x40;
        }

        private void Incoming2_Clicked(object sender, EventArgs e)
        {
            m_MultiFlag[2] &= 3;
            m_MultiFlag[2] |= 0x40;
        }

        private void Incoming3_Clicked(object sender, EventArgs e)
        {
            m_MultiFlag[3] &= 3;
            m_MultiFlag[3] |= 0x40;
        }

        private void Incoming4_Clicked(object sender, EventArgs e)
        {
            m_MultiFlag[4] &= 3;
            m_MultiFlag[4] |= 0x40;
        }

        private void Incoming5_Clicked(object sender, EventArgs e)
        {
            m_MultiFlag[5] &= 3;
            m_MultiFlag[5] |= 0x40;
        }

        private void Incoming6_Clicked(object sender, EventArgs e)
        {
            m_MultiFlag[6] &= 3;
            m_MultiFlag[6] |= 0x40;
        }

        private void Incoming7_Clicked(object sender, EventArgs e)
        {
            m_MultiFlag[7] &= 3;
            m_MultiFlag[7] |= 0x40;
        }

        /// <summary>
        /// Sets 0x8, the same value OnLoaded falls back to, so 0x8 is stored whether outgoing was
        /// chosen here or by default. From 0x11 it gives 0x01 | 0x08 = 0x09.
        /// </summary>
        private void Outgoing0_Clicked(object sender, EventArgs e)
        {
            m_MultiFlag[0] &= 3;
            m_MultiFlag[0] |= 8;
        }

        private void Outgoing1_Clicked(object sender, EventArgs e)
        {
            m_MultiFlag[1] &= 3;
            m_MultiFlag[1] |= 8;
        }

        private void Outgoing2_Clicked(object sender, EventArgs e)
        {
            m_MultiFlag[2] &= 3;
            m_MultiFlag[2] |= 8;
        }

        private void Outgoing3_Clicked(object sender, EventArgs e)
        {
            m_MultiFlag[3] &= 3;
            m_MultiFlag[3] |= 8;
        }

        private void Outgoing4_Clicked(object sender, EventArgs e)
        {
            m_MultiFlag[4] &= 3;
            m_MultiFlag[4] |= 8;
        }

        private void Outgoing5_Clicked(object sender, EventArgs e)
        {
            m_MultiFlag[5] &= 3;
            m_MultiFlag[5] |= 8;
        }

        private void Outgoing6_Clicked(object sender, EventArgs e)
        {
            m_MultiFlag[6] &= 3;
            m_MultiFlag[6] |= 8;
        }

        private void Outgoing7_Clicked(object sender, EventArgs e)
        {
            m_MultiFlag[7] &= 3;
            m_MultiFlag[7] |= 8;
        }

        /// <summary>
        /// Sets 0x10, which OnLoaded tests last of the explicit directions. It is shown only when
        /// neither 0x4 nor 0x40 is present, and the &amp; 3 step ensures that. From 0x0A it gives
        /// 0x12.
        /// </summary>
        private void TieLinal0_Clicked(object sender, EventArgs e)
        {
            m_MultiFlag[0] &= 3;
            m_MultiFlag[0] |= 0x10;
        }

        private void TieLinal1_Clicked(object sender, EventArgs e)
        {
            m_MultiFlag[1] &= 3;
            m_MultiFlag[1] |= 0x10;
        }

        private void TieLinal2_Clicked(object sender, EventArgs e)
        {
            m_MultiFlag[2] &= 3;
            m_MultiFlag[2] |= 0x10;
        }

        private void TieLinal3_Clicked(object sender, EventArgs e)
        {
            m_MultiFlag[3] &= 3;
            m_MultiFlag[3] |= 0x10;
        }

        private void TieLinal4_Clicked(object sender, EventArgs e)
        {
            m_MultiFlag[4] &= 3;
            m_MultiFlag[4] |= 0x10;
        }

        private void TieLinal5_Clicked(object sender, EventArgs e)
        {
            m_MultiFlag[5] &= 3;
            m_MultiFlag[5] |= 0x10;
        }

        private void TieLinal6_Clicked(object sender, EventArgs e)
        {
            m_MultiFlag[6] &= 3;
            m_MultiFlag[6] |= 0x10;
        }

        /// <summary>
        /// Same as the tab 0 tie-line handler, but for mask 7. The index is the only difference
        /// among the eight copies of each handler, so a changed bit value must be edited in all
        /// eight copies and in OnLoaded.
        /// </summary>
        private void TieLinal7_Clicked(object sender, EventArgs e)
        {
            m_MultiFlag[7] &= 3;
            m_MultiFlag[7] |= 0x10;
        }
    }
}
