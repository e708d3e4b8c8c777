/*
 * Backs a panel that edits one trunk line: text properties pass straight through to their text
 * boxes, and two kinds of state are kept in fields. One field is a single line-condition code. The
 * other is an array of eight bit sets, one for each access-code tab, holding the delete and
 * always-confirm options and one call direction. The Load handler moves both kinds of state into
 * the check boxes and radio buttons, and may normalize them on the way. After that, click handlers
 * change only the fields. The fields must therefore be filled through setFlag before the panel
 * loads if the controls are to show them, and read back through getFlag after editing.
 */
using System;
using System.ComponentModel;
using System.Windows.Forms;


namespace WinForm
{
    public partial class UserEditionTrunk : System.Windows.Forms.UserControl
    {
        private System.ComponentModel.IContainer components;
        private int m_Language;                         // Language Resource
        /// <summary>
        /// After the Load handler has run this is always 0x0000, 0x0100, 0x0200 or 0x0400, one
        /// value for each of the four line-type radio buttons; each click handler below writes one
        /// of those values.
        /// </summary>
        private long m_Condition;                       // Condition of Line
        /// <summary>
        /// Eight entries, one per access-code tab (index 0 to 7). Bit 1 is the delete option, bit 2
        /// is always-confirm, and exactly one of 4 (internal), 8 (outgoing), 16 (tie line) or 64
        /// (incoming) is meant to name the call direction. For example, 75 = 64 + 8 + 2 + 1.
        /// </summary>
        private int[] m_MultiFlag;                      // Access & Duration Flags
        private GroupBox m_GroupProperty;
        private Label m_LabelPromotion;
        private Label m_LabelOperator;
        private Label m_LabelLocation;
        private Label m_LabelLevel;
        private Label m_LabelStation;
        private Label m_LabelName;
        private TextBox m_TextPromotion;
        private TextBox m_TextLocation;
        private TextBox m_TextOperator;
        private TextBox m_TextLevel;
        private TextBox m_TextStation;
        private TextBox m_DialNumber;
        private Label m_LabelConfirm4;
        private Label m_LabelAccess4;
        private Label m_LabelLocation5;
        private Label m_LabelReplace5;
        private Label m_LabelConfirm5;
        private Label m_LabelDelete4;
        private Label m_LabelPromotion5;
        private Label m_LabelOperator5;
        private Label m_LabelBilling5;
        private TextBox m_TextPromotion4;
        private Label m_LabelAccess5;
        private CheckBox m_CheckCutAccess4;
        private TextBox m_TextOperator4;
        private Label m_LabelPromotion4;
        private Label m_LabelBilling4;
        private Label m_LabelOperator4;
        private Label m_LabelDelete5;
        private Label m_LabelLocation4;
        private Label m_LabelReplace4;
        private TextBox m_TextPromotion5;
        private CheckBox m_CheckCutAccess5;
        private TextBox m_TextOperator5;
        private RadioButton m_RadioTieLinal5;
        private TabPage m_TabAccess5;
        private TextBox m_TextLocation5;
        private CheckBox m_CheckCallAlway5;
        private TextBox m_TextReplace5;
        private RadioButton m_RadioOutgoing5;
        private TextBox m_TextAccess5;
        private RadioButton m_RadioInternal5;
        private RadioButton m_RadioIncoming5;
        private RadioButton m_RadioTieLinal4;
        private RadioButton m_RadioOutgoing4;
        private Label m_LabelPromotion3;
        private Label m_LabelBilling3;
        private Label m_LabelOperator3;
        private TextBox m_TextLocation4;
        private Label m_LabelLocation3;
        private CheckBox m_CheckCallAlway4;
        private Label m_LabelReplace3;
        private Label m_LabelConfirm3;
        private TextBox m_TextAccess4;
        private RadioButton m_RadioInternal4;
        private Label m_LabelAccess3;
        private Label m_LabelDelete3;
        private TextBox m_TextReplace4;
        private TextBox m_TextPromotion3;
        private CheckBox m_CheckCutAccess3;
        private RadioButton m_RadioIncoming4;
        private TextBox m_TextOperator3;
        private RadioButton m_RadioTieLinal3;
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
        private Button m_ButtonCancel;
        private Button m_ButtonDepartment;
        private TextBox m_TextDepartment;
        private Label m_LabelDepartment;
        private GroupBox m_GroupDepartment;
        private TextBox m_TextLocation6;
        private RadioButton m_RadioTieLinal6;
        private TextBox m_TextOperator6;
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
        private TabPage m_TabAccess4;
        private RadioButton m_TrunkTelNet;
        private RadioButton m_RadioIncoming3;
        private RadioButton m_TrunkTieLine;
        private RadioButton m_TrunkIsConfirm;
        private RadioButton m_TrunkNoConfirm;
        private TabControl m_AccessCode;
        private TabPage m_TabAccess0;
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
        private TabPage m_TabAccess1;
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
        private TextBox m_TextLocation3;
        private CheckBox m_CheckCallAlway3;
        private TextBox m_TextReplace3;
        private RadioButton m_RadioOutgoing3;
        private TextBox m_TextAccess3;
        private RadioButton m_RadioInternal3;
        private GroupBox m_GroupStatement;
        private Button m_ButtonOK;
        private Label m_LabelThai;
        private TextBox m_NameThai;
        private Label m_LabelUser;
        private TextBox m_TextAuthorize;
        private Label m_LabelEnglish;
        private TextBox m_NameEnglish;
        private TextBox m_TextNumber;
        private Label m_LabelNumber;
        /// <summary>
        /// Builds the controls first, then allocates the flag array. Every entry starts at zero, so
        /// a tab whose flag is not set through setFlag before Load is shown as outgoing with both
        /// options clear.
        /// </summary>
        public UserEditionTrunk()
        {
            // This call is required by the Windows.Forms Designer.
            InitializeComponent();
            // Must stay after InitializeComponent and before any getFlag or setFlag call. Every
            // method that indexes m_MultiFlag would throw on a null array.
            m_MultiFlag = new int[8];
        }

        /// <summary>Event.OnForm has loaded</summary>
        private void OnLoaded(object sender, EventArgs e)
        {
            // Only these eight captions are replaced, and only when Language is zero. With any
            // other value, every caption keeps the text it already has.
            if (Language == 0)
            {
                m_LabelName.Text        = "เบอร์โทรเข้า";
                m_LabelLevel.Text       = "ระดับสิทธิ์";
                m_LabelLocation.Text    = "รหัสพื้นที่";
                m_LabelOperator.Text    = "ผู้ให้บริการ";
                m_TrunkNoConfirm.Text   = "ไม่มีสัญญายืนยัน";
                m_TrunkIsConfirm.Text   = "มีสัญญายืนยัน";
                m_LabelDepartment.Text  = "หน่วยงาน";
                m_ButtonDepartment.Text = "เปลี่ยน";
            }
            // Maps the stored condition to a radio button. The values 0x0100, 0x0200 and 0x0400
            // each select their own button. Anything else, including a combination such as 0x0300,
            // is rewritten to 0x0000 and shown as the no-confirm choice. This way m_Condition
            // always matches one checked button from here on.
            switch (m_Condition)
            {
                case 0x0100:
                    m_TrunkIsConfirm.Checked = true;
                    break;
                case 0x0200:
                    m_TrunkTieLine.Checked = true;
                    break;
                case 0x0400:
                    m_TrunkTelNet.Checked = true;
                    break;
                default:
                    m_Condition = 0x0000;
                    m_TrunkNoConfirm.Checked = true;
                    break;
            }
            // Copies bit 1 of each tab into its delete check box. A box is only ever set to
            // checked here, never cleared, so a clear bit leaves the box as it was.
            if ((m_MultiFlag[0x00] & 1) != 0)
                m_CheckCutAccess0.Checked = true;
            if ((m_MultiFlag[0x01] & 1) != 0)
                m_CheckCutAccess1.Checked = true;
            if ((m_MultiFlag[0x02] & 1) != 0)
                m_CheckCutAccess2.Checked = true;
            if ((m_MultiFlag[0x03] & 1) != 0)
                m_CheckCutAccess3.Checked = true;
            if ((m_MultiFlag[0x04] & 1) != 0)
                m_CheckCutAccess4.Checked = true;
            if ((m_MultiFlag[0x05] & 1) != 0)
                m_CheckCutAccess5.Checked = true;
            if ((m_MultiFlag[0x06] & 1) != 0)
                m_CheckCutAccess6.Checked = true;
            if ((m_MultiFlag[0x07] & 1) != 0)
                m_CheckCutAccess7.Checked = true;
            // Copies bit 2 of each tab into its always-confirm check box, in the same checked-only
            // way as the delete boxes above.
            if ((m_MultiFlag[0x00] & 2) != 0)
                m_CheckCallAlway0.Checked = true;
            if ((m_MultiFlag[0x01] & 2) != 0)
                m_CheckCallAlway1.Checked = true;
            if ((m_MultiFlag[0x02] & 2) != 0)
                m_CheckCallAlway2.Checked = true;
            if ((m_MultiFlag[0x03] & 2) != 0)
                m_CheckCallAlway3.Checked = true;
            if ((m_MultiFlag[0x04] & 2) != 0)
                m_CheckCallAlway4.Checked = true;
            if ((m_MultiFlag[0x05] & 2) != 0)
                m_CheckCallAlway5.Checked = true;
            if ((m_MultiFlag[0x06] & 2) != 0)
                m_CheckCallAlway6.Checked = true;
            if ((m_MultiFlag[0x07] & 2) != 0)
                m_CheckCallAlway7.Checked = true;
            // Picks the direction button for tab 0. Bits are tested in the order 4, 64, 16, so a
            // value that carries several direction bits shows the first one found. For example, 20
            // (16 + 4) shows internal. Those branches leave the stored value as it is, extra bits
            // included.
            if ((m_MultiFlag[0x00] & 4) != 0)
                m_RadioInternal0.Checked = true;
            else
            if ((m_MultiFlag[0x00] & 64) != 0)
                m_RadioIncoming0.Checked = true;
            else
            if ((m_MultiFlag[0x00] & 16) != 0)
                m_RadioTieLinal0.Checked = true;
            else
            {
                // Fallback when no direction bit is set, or only 8 is: the options are kept, every
                // other bit is dropped and 8 is set. For example, 3 becomes 3 & 3 = 3, then 3 | 8
                // = 11, and a starting value of 0 becomes 8.
                m_MultiFlag[0x00] &= (1 + 2);
                m_MultiFlag[0x00] |= 8;
                m_RadioOutgoing0.Checked = true;
            }
            // Same precedence and fallback as tab 0, applied to the flags of tab 1.
            if ((m_MultiFlag[0x01] & 4) != 0)
                m_RadioInternal1.Checked = true;
            else
            if ((m_MultiFlag[0x01] & 64) != 0)
                m_RadioIncoming1.Checked = true;
            else
            if ((m_MultiFlag[0x01] & 16) != 0)
                m_RadioTieLinal1.Checked = true;
            else
            {
                // Normalizes tab 1 to outgoing while keeping bits 1 and 2; for example, 2 becomes
                // 10.
                m_MultiFlag[0x01] &= (1 + 2);
                m_MultiFlag[0x01] |= 8;
                m_RadioOutgoing1.Checked = true;
            }
            // Tab 2 uses the same order of tests: internal, then incoming, then tie line, then
            // outgoing as the fallback.
            if ((m_MultiFlag[0x02] & 4) != 0)
                m_RadioInternal2.Checked = true;
            else
            if ((m_MultiFlag[0x02] & 64) != 0)
                m_RadioIncoming2.Checked = true;
            else
            if ((m_MultiFlag[0x02] & 16) != 0)
                m_RadioTieLinal2.Checked = true;
            else
            {
                m_MultiFlag[0x02] &= (1 + 2);
                m_MultiFlag[0x02] |= 8;
                m_RadioOutgoing2.Checked = true;
            }
            // Tab 3 follows the same rules as tab 0.
            if ((m_MultiFlag[0x03] & 4) != 0)
                m_RadioInternal3.Checked = true;
            else
            if ((m_MultiFlag[0x03] & 64) != 0)
                m_RadioIncoming3.Checked = true;
            else
            if ((m_MultiFlag[0x03] & 16) != 0)
                m_RadioTieLinal3.Checked = true;
            else
            {
                m_MultiFlag[0x03] &= (1 + 2);
                m_MultiFlag[0x03] |= 8;
                m_RadioOutgoing3.Checked = true;
            }
            // Tab 4 follows the same rules as tab 0.
            if ((m_MultiFlag[0x04] & 4) != 0)
                m_RadioInternal4.Checked = true;
            else
            if ((m_MultiFlag[0x04] & 64) != 0)
                m_RadioIncoming4.Checked = true;
            else
            if ((m_MultiFlag[0x04] & 16) != 0)
                m_RadioTieLinal4.Checked = true;
            else
            {
                m_MultiFlag[0x04] &= (1 + 2);
                m_MultiFlag[0x04] |= 8;
                m_RadioOutgoing4.Checked = true;
            }
            // Tab 5 follows the same rules as tab 0.
            if ((m_MultiFlag[0x05] & 4) != 0)
                m_RadioInternal5.Checked = true;
            else
            if ((m_MultiFlag[0x05] & 64) != 0)
                m_RadioIncoming5.Checked = true;
            else
            if ((m_MultiFlag[0x05] & 16) != 0)
                m_RadioTieLinal5.Checked = true;
            else
            {
                m_MultiFlag[0x05] &= (1 + 2);
                m_MultiFlag[0x05] |= 8;
                m_RadioOutgoing5.Checked = true;
            }
            // Tab 6 follows the same rules as tab 0.
            if ((m_MultiFlag[0x06] & 4) != 0)
                m_RadioInternal6.Checked = true;
            else
            if ((m_MultiFlag[0x06] & 64) != 0)
                m_RadioIncoming6.Checked = true;
            else
            if ((m_MultiFlag[0x06] & 16) != 0)
                m_RadioTieLinal6.Checked = true;
            else
            {
                m_MultiFlag[0x06] &= (1 + 2);
                m_MultiFlag[0x06] |= 8;
                m_RadioOutgoing6.Checked = true;
            }
            // Tab 7 follows the same rules as tab 0. After this block every tab whose value had no
            // 4, 64 or 16 bit carries exactly the outgoing bit.
            if ((m_MultiFlag[0x07] & 4) != 0)
                m_RadioInternal7.Checked = true;
            else
            if ((m_MultiFlag[0x07] & 64) != 0)
                m_RadioIncoming7.Checked = true;
            else
            if ((m_MultiFlag[0x07] & 16) != 0)
                m_RadioTieLinal7.Checked = true;
            else
            {
                m_MultiFlag[0x07] &= (1 + 2);
                m_MultiFlag[0x07] |= 8;
                m_RadioOutgoing7.Checked = true;
            }
        }

        /// <summary>Event.OnCondition has changed</summary>
        private void NoRevers_Clicked(object sender, EventArgs e)
        {
            // The no-confirm choice is stored as zero, the same value the Load handler falls back
            // to for any unknown condition.
            m_Condition = 0x0000;
        }
        /// <summary>Event.OnCondition has changed</summary>
        private void OnRevers_Clicked(object sender, EventArgs e)
        {
            // Selects the confirm choice; 0x0100 is the value the Load handler maps back to
            // m_TrunkIsConfirm.
            m_Condition = 0x0100;
        }
        /// <summary>Event.OnCondition has changed</summary>
        private void OnTieLin_Clicked(object sender, EventArgs e)
        {
            // Selects the tie-line line type; 0x0200 maps back to m_TrunkTieLine on load.
            m_Condition = 0x0200;
        }
        /// <summary>Event.OnCondition has changed</summary>
        private void OnTelNet_Clicked(object sender, EventArgs e)
        {
            // Selects the telephone-network line type; 0x0400 maps back to m_TrunkTelNet on load.
            m_Condition = 0x0400;
        }

        /// <summary>Event.OnMultiFlag has changed</summary>
        private void DeleteAccess0_Clicked(object sender, EventArgs e)
        {
            // Flips bit 1 of tab 0 on each call, without reading the check box. The bit matches
            // the box only while it matched at load and every call pairs with one change of the
            // box. For example, 9 becomes 8, and 8 becomes 9.
            if ((m_MultiFlag[0x00] & 1) != 0)
                m_MultiFlag[0x00] &= ~1;
            else
                m_MultiFlag[0x00] |= 1;
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void DeleteAccess1_Clicked(object sender, EventArgs e)
        {
            // Flips the delete bit of tab 1; the other bits are left alone, so 11 becomes 10.
            if ((m_MultiFlag[0x01] & 1) != 0)
                m_MultiFlag[0x01] &= ~1;
            else
                m_MultiFlag[0x01] |= 1;
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void DeleteAccess2_Clicked(object sender, EventArgs e)
        {
            // Flips the delete bit of tab 2 in the same way as tab 0.
            if ((m_MultiFlag[0x02] & 1) != 0)
                m_MultiFlag[0x02] &= ~1;
            else
                m_MultiFlag[0x02] |= 1;
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void DeleteAccess3_Clicked(object sender, EventArgs e)
        {
            // Flips the delete bit of tab 3 in the same way as tab 0.
            if ((m_MultiFlag[0x03] & 1) != 0)
                m_MultiFlag[0x03] &= ~1;
            else
                m_MultiFlag[0x03] |= 1;
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void DeleteAccess4_Clicked(object sender, EventArgs e)
        {
            // Flips the delete bit of tab 4 in the same way as tab 0.
            if ((m_MultiFlag[0x04] & 1) != 0)
                m_MultiFlag[0x04] &= ~1;
            else
                m_MultiFlag[0x04] |= 1;
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void DeleteAccess5_Clicked(object sender, EventArgs e)
        {
            // Flips the delete bit of tab 5 in the same way as tab 0.
            if ((m_MultiFlag[0x05] & 1) != 0)
                m_MultiFlag[0x05] &= ~1;
            else
                m_MultiFlag[0x05] |= 1;
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void DeleteAccess6_Clicked(object sender, EventArgs e)
        {
            // Flips the delete bit of tab 6 in the same way as tab 0.
            if ((m_MultiFlag[0x06] & 1) != 0)
                m_MultiFlag[0x06] &= ~1;
            else
                m_MultiFlag[0x06] |= 1;
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void DeleteAccess7_Clicked(object sender, EventArgs e)
        {
            // Flips the delete bit of tab 7 in the same way as tab 0.
            if ((m_MultiFlag[0x07] & 1) != 0)
                m_MultiFlag[0x07] &= ~1;
            else
                m_MultiFlag[0x07] |= 1;
        }

        /// <summary>Event.OnMultiFlag has changed</summary>
        private void ConfirmAlway0_Clicked(object sender, EventArgs e)
        {
            // Flips bit 2 (always confirm) of tab 0 by toggling rather than reading the box. For
            // example, 8 becomes 10 and 10 becomes 8; the direction and delete bits are untouched.
            if ((m_MultiFlag[0x00] & 2) != 0)
                m_MultiFlag[0x00] &= ~2;
            else
                m_MultiFlag[0x00] |= 2;
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void ConfirmAlway1_Clicked(object sender, EventArgs e)
        {
            // Flips the always-confirm bit of tab 1; for example, 65 becomes 67.
            if ((m_MultiFlag[0x01] & 2) != 0)
                m_MultiFlag[0x01] &= ~2;
            else
                m_MultiFlag[0x01] |= 2;
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void ConfirmAlway2_Clicked(object sender, EventArgs e)
        {
            // Flips the always-confirm bit of tab 2 in the same way as tab 0.
            if ((m_MultiFlag[0x02] & 2) != 0)
                m_MultiFlag[0x02] &= ~2;
            else
                m_MultiFlag[0x02] |= 2;
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void ConfirmAlway3_Clicked(object sender, EventArgs e)
        {
            // Flips the always-confirm bit of tab 3 in the same way as tab 0.
            if ((m_MultiFlag[0x03] & 2) != 0)
                m_MultiFlag[0x03] &= ~2;
            else
                m_MultiFlag[0x03] |= 2;
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void ConfirmAlway4_Clicked(object sender, EventArgs e)
        {
            // Flips the always-confirm bit of tab 4 in the same way as tab 0.
            if ((m_MultiFlag[0x04] & 2) != 0)
                m_MultiFlag[0x04] &= ~2;
            else
                m_MultiFlag[0x04] |= 2;
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void ConfirmAlway5_Clicked(object sender, EventArgs e)
        {
            // Flips the always-confirm bit of tab 5 in the same way as tab 0.
            if ((m_MultiFlag[0x05] & 2) != 0)
                m_MultiFlag[0x05] &= ~2;
            else
                m_MultiFlag[0x05] |= 2;
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void ConfirmAlway6_Clicked(object sender, EventArgs e)
        {
            // Flips the always-confirm bit of tab 6 in the same way as tab 0.
            if ((m_MultiFlag[0x06] & 2) != 0)
                m_MultiFlag[0x06] &= ~2;
            else
                m_MultiFlag[0x06] |= 2;
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void ConfirmAlway7_Clicked(object sender, EventArgs e)
        {
            // Flips the always-confirm bit of tab 7 in the same way as tab 0.
            if ((m_MultiFlag[0x07] & 2) != 0)
                m_MultiFlag[0x07] &= ~2;
            else
                m_MultiFlag[0x07] |= 2;
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void Internal0_Clicked(object sender, EventArgs e)
        {
            // Masking with 3 first keeps only the delete and confirm bits, so the old direction
            // and any other bit are cleared before internal is set. For example, 75 & 3 = 3, then
            // 3 | 4 = 7. Swapping the two lines would wipe the new bit.
            m_MultiFlag[0x00] &=  (1 + 2);
            m_MultiFlag[0x00] |=  (    4);
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void Internal1_Clicked(object sender, EventArgs e)
        {
            // Same clear-then-set for tab 1; a fresh 8 becomes 0, then 4.
            m_MultiFlag[0x01] &=  (1 + 2);
            m_MultiFlag[0x01] |=  (    4);
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void Internal2_Clicked(object sender, EventArgs e)
        {
            // Sets internal for tab 2 after keeping only bits 1 and 2.
            m_MultiFlag[0x02] &=  (1 + 2);
            m_MultiFlag[0x02] |=  (    4);
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void Internal3_Clicked(object sender, EventArgs e)
        {
            // Sets internal for tab 3 after keeping only bits 1 and 2.
            m_MultiFlag[0x03] &=  (1 + 2);
            m_MultiFlag[0x03] |=  (    4);
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void Internal4_Clicked(object sender, EventArgs e)
        {
            // Sets internal for tab 4 after keeping only bits 1 and 2.
            m_MultiFlag[0x04] &=  (1 + 2);
            m_MultiFlag[0x04] |=  (    4);
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void Internal5_Clicked(object sender, EventArgs e)
        {
            // Sets internal for tab 5 after keeping only bits 1 and 2.
            m_MultiFlag[0x05] &=  (1 + 2);
            m_MultiFlag[0x05] |=  (    4);
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void Internal6_Clicked(object sender, EventArgs e)
        {
            // Sets internal for tab 6 after keeping only bits 1 and 2.
            m_MultiFlag[0x06] &=  (1 + 2);
            m_MultiFlag[0x06] |=  (    4);
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void Internal7_Clicked(object sender, EventArgs e)
        {
            // Sets internal for tab 7 after keeping only bits 1 and 2.
            m_MultiFlag[0x07] &=  (1 + 2);
            m_MultiFlag[0x07] |=  (    4);
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void Incoming0_Clicked(object sender, EventArgs e)
        {
            // Switches tab 0 to incoming, keeping the two options. For example, 11 & 3 = 3, then 3
            // | 64 = 67.
            m_MultiFlag[0x00] &=  (1 + 2);
            m_MultiFlag[0x00] |=  (    64);
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void Incoming1_Clicked(object sender, EventArgs e)
        {
            // Switches tab 1 to incoming with the same mask-then-set order.
            m_MultiFlag[0x01] &=  (1 + 2);
            m_MultiFlag[0x01] |=  (    64);
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void Incoming2_Clicked(object sender, EventArgs e)
        {
            // Switches tab 2 to incoming with the same mask-then-set order.
            m_MultiFlag[0x02] &=  (1 + 2);
            m_MultiFlag[0x02] |=  (    64);
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void Incoming3_Clicked(object sender, EventArgs e)
        {
            // Switches tab 3 to incoming with the same mask-then-set order.
            m_MultiFlag[0x03] &=  (1 + 2);
            m_MultiFlag[0x03] |=  (    64);
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void Incoming4_Clicked(object sender, EventArgs e)
        {
            // Switches tab 4 to incoming with the same mask-then-set order.
            m_MultiFlag[0x04] &=  (1 + 2);
            m_MultiFlag[0x04] |=  (    64);
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void Incoming5_Clicked(object sender, EventArgs e)
        {
            // Switches tab 5 to incoming with the same mask-then-set order.
            m_MultiFlag[0x05] &=  (1 + 2);
            m_MultiFlag[0x05] |=  (    64);
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void Incoming6_Clicked(object sender, EventArgs e)
        {
            // Switches tab 6 to incoming with the same mask-then-set order.
            m_MultiFlag[0x06] &=  (1 + 2);
            m_MultiFlag[0x06] |=  (    64);
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void Incoming7_Clicked(object sender, EventArgs e)
        {
            // Switches tab 7 to incoming with the same mask-then-set order.
            m_MultiFlag[0x07] &=  (1 + 2);
            m_MultiFlag[0x07] |=  (    64);
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void Outgoing0_Clicked(object sender, EventArgs e)
        {
            // Switches tab 0 to outgoing. This gives the value the Load handler would produce for
            // a tab with no direction: for example, 6 & 3 = 2, then 2 | 8 = 10.
            m_MultiFlag[0x00] &=  (1 + 2);
            m_MultiFlag[0x00] |=  (         8);
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void Outgoing1_Clicked(object sender, EventArgs e)
        {
            // Switches tab 1 to outgoing, keeping the delete and confirm bits.
            m_MultiFlag[0x01] &=  (1 + 2);
            m_MultiFlag[0x01] |=  (         8);
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void Outgoing2_Clicked(object sender, EventArgs e)
        {
            // Switches tab 2 to outgoing, keeping the delete and confirm bits.
            m_MultiFlag[0x02] &=  (1 + 2);
            m_MultiFlag[0x02] |=  (         8);
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void Outgoing3_Clicked(object sender, EventArgs e)
        {
            // Switches tab 3 to outgoing, keeping the delete and confirm bits.
            m_MultiFlag[0x03] &=  (1 + 2);
            m_MultiFlag[0x03] |=  (         8);
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void Outgoing4_Clicked(object sender, EventArgs e)
        {
            // Switches tab 4 to outgoing, keeping the delete and confirm bits.
            m_MultiFlag[0x04] &=  (1 + 2);
            m_MultiFlag[0x04] |=  (         8);
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void Outgoing5_Clicked(object sender, EventArgs e)
        {
            // Switches tab 5 to outgoing, keeping the delete and confirm bits.
            m_MultiFlag[0x05] &=  (1 + 2);
            m_MultiFlag[0x05] |=  (         8);
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void Outgoing6_Clicked(object sender, EventArgs e)
        {
            // Switches tab 6 to outgoing, keeping the delete and confirm bits.
            m_MultiFlag[0x06] &=  (1 + 2);
            m_MultiFlag[0x06] |=  (         8);
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void Outgoing7_Clicked(object sender, EventArgs e)
        {
            // Switches tab 7 to outgoing, keeping the delete and confirm bits.
            m_MultiFlag[0x07] &=  (1 + 2);
            m_MultiFlag[0x07] |=  (         8);
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void TieLinal0_Clicked(object sender, EventArgs e)
        {
            // Switches tab 0 to tie line. For example, 9 & 3 = 1, then 1 | 16 = 17.
            m_MultiFlag[0x00] &=  (1 + 2);
            m_MultiFlag[0x00] |=  (        16);
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void TieLinal1_Clicked(object sender, EventArgs e)
        {
            // Switches tab 1 to tie line with the same mask-then-set order.
            m_MultiFlag[0x01] &=  (1 + 2);
            m_MultiFlag[0x01] |=  (        16);
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void TieLinal2_Clicked(object sender, EventArgs e)
        {
            // Switches tab 2 to tie line with the same mask-then-set order.
            m_MultiFlag[0x02] &=  (1 + 2);
            m_MultiFlag[0x02] |=  (        16);
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void TieLinal3_Clicked(object sender, EventArgs e)
        {
            // Switches tab 3 to tie line with the same mask-then-set order.
            m_MultiFlag[0x03] &=  (1 + 2);
            m_MultiFlag[0x03] |=  (        16);
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void TieLinal4_Clicked(object sender, EventArgs e)
        {
            // Switches tab 4 to tie line with the same mask-then-set order.
            m_MultiFlag[0x04] &=  (1 + 2);
            m_MultiFlag[0x04] |=  (        16);
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void TieLinal5_Clicked(object sender, EventArgs e)
        {
            // Switches tab 5 to tie line with the same mask-then-set order.
            m_MultiFlag[0x05] &=  (1 + 2);
            m_MultiFlag[0x05] |=  (        16);
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void TieLinal6_Clicked(object sender, EventArgs e)
        {
            // Switches tab 6 to tie line with the same mask-then-set order.
            m_MultiFlag[0x06] &=  (1 + 2);
            m_MultiFlag[0x06] |=  (        16);
        }
        /// <summary>Event.OnMultiFlag has changed</summary>
        private void TieLinal7_Clicked(object sender, EventArgs e)
        {
            // Switches tab 7 to tie line with the same mask-then-set order.
            m_MultiFlag[0x07] &=  (1 + 2);
            m_MultiFlag[0x07] |=  (        16);
        }

        /// <summary>Get MultiFlag of Access index</summary>
        public int getFlag(int index)
        {
            // An index outside 0 to 7 returns 0 instead of throwing, which looks the same as a tab
            // with no bits set.
            if (0 <= index && index < 8)
            {
                // Returns the value as last written by setFlag, the Load handler's normalization
                // or a click handler. Read it after editing to get the user's choices.
                return m_MultiFlag[index];
            }   return (0);
        }
        /// <summary>Set MultiFlag of Access index</summary>
        public int setFlag(int index, int value)
        {
            // Out-of-range indexes are ignored and the method returns 0. A caller cannot tell that
            // case apart from storing 0 at a valid index.
            if (0 <= index && index < 8)
            {
                // Returns the stored value. Only the field changes here; the check boxes and radio
                // buttons take the new bits only when the Load handler runs afterwards.
                return m_MultiFlag[index] = value;
            }
            else
            return (0);
        }

        /// <summary>Field.OnDialNumber</summary>
        public string DialNumber
        {
            // Reads and writes the dial-number text box directly; no trimming or validation is
            // done.
            get { return m_DialNumber.Text; }
            set { m_DialNumber.Text = value; }
        }
        /// <summary>Field.OnThaiName</summary>
        public string NameThai
        {
            // Passes straight through to the m_NameThai text box.
            get { return m_NameThai.Text; }
            set { m_NameThai.Text = value; }
        }
        /// <summary>Field.OnEngName</summary>
        public string NameEnglish
        {
            // Passes straight through to the m_NameEnglish text box.
            get { return m_NameEnglish.Text; }
            set { m_NameEnglish.Text = value; }
        }
        /// <summary>Field.OnLevel</summary>
        public string Authorize
        {
            // Backed by m_TextAuthorize, a different text box from the one behind Level.
            get { return m_TextAuthorize.Text; }
            set { m_TextAuthorize.Text = value; }
        }
        /// <summary>Field.OnOperator</summary>
        public string Operator
        {
            // Backed by m_TextOperator.
            get { return m_TextOperator.Text; }
            set { m_TextOperator.Text = value; }
        }
        /// <summary>Field.OnLocation</summary>
        public string Locality
        {
            // Backed by m_TextLocation, the box next to the location caption.
            get { return m_TextLocation.Text; }
            set { m_TextLocation.Text = value; }
        }
        /// <summary>Field.OnPromotion</summary>
        public string Promotion
        {
            // Backed by m_TextPromotion.
            get { return m_TextPromotion.Text; }
            set { m_TextPromotion.Text = value; }
        }
        /// <summary>Field.OnDepartment</summary>
        public string Department
        {
            // Backed by m_TextDepartment.
            get { return m_TextDepartment.Text; }
            set { m_TextDepartment.Text = value; }
        }

        /// <summary>Field.onAccessLevel</summary>
        public int Level
        {
            get
            {
                // Parses the level box as a floating-point number using the current culture, then
                // drops the fraction. A box holding text that does not parse returns 0.
                double value;
                if (Double.TryParse(m_TextLevel.Text, out value))
                {
                    // Math.Truncate rounds toward zero: "12.9" gives 12 and "-3.7" gives -3. An
                    // empty or non-numeric box yields 0 through the fallback.
                    return ((int)Math.Truncate(value));
                }   return (0);
            }
            set
            {
                // Concatenating with an empty string writes the plain decimal form, so 42 becomes
                // "42". A value written here reads back unchanged through the getter.
                m_TextLevel.Text = "" + value;
            }
        }
        /// <summary>Field.onOutletPost</summary>
        public string Station
        {
            // Backed by m_TextStation.
            get { return m_TextStation.Text; }
            set { m_TextStation.Text = value; }
        }
        /// <summary>Field.OnOutletPost</summary>
        public string Number
        {
            // Backed by m_TextNumber, which is separate from the m_DialNumber box behind
            // DialNumber.
            get { return m_TextNumber.Text; }
            set { m_TextNumber.Text = value; }
        }
        /// <summary>Field.OnAccess[index]</summary>
        public string getAccess(int index)
        {
            // Maps an index from 0 to 7 to the access-code box on the matching tab, using the same
            // numbering as getFlag and setFlag.
            switch (index)
            {
                case 0x00: return(m_TextAccess0.Text);
                case 0x01: return (m_TextAccess1.Text);
                case 0x02: return (m_TextAccess2.Text);
                case 0x03: return (m_TextAccess3.Text);
                case 0x04: return (m_TextAccess4.Text);
                case 0x05: return (m_TextAccess5.Text);
                case 0x06: return (m_TextAccess6.Text);
                case 0x07: return (m_TextAccess7.Text);
            }
            // Any index outside 0 to 7 returns an empty string, which looks the same as a tab
            // whose code box is empty.
            return (""); // <<== Default
        }
    }
}
