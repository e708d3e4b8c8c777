/*
 * Holds the options for a call-cost report and exposes them to the owning form as properties and
 * indexed get/set methods. Three int fields mirror the report, sort and department radio groups.
 * Each radio button's Click handler writes its field, and OnLoaded reads the fields back to check
 * the matching button, first replacing out-of-range values with defaults. Numeric text boxes are
 * parsed with double.TryParse and give 0 when the text does not parse. Time pickers are read and
 * written as a count of seconds measured from a fixed midnight pivot. Set Language and the three
 * modes before the control loads, and attach the OK and Cancel event handlers before a user can
 * click those buttons.
 */
using System;
using System.ComponentModel;
using System.Windows.Forms;

namespace WinForm
{
    public partial class UserOptionPhoneSummary : UserControl
    {
        /// <summary>
        /// Index of the selected department radio button: 0 Spread, 1 Element, 2 Member, 3 Amount.
        /// OnLoaded changes any other value to 3.
        /// </summary>
        private int m_ModeDEPT;
        /// <summary>
        /// Index of the selected report type, 0 to 3 in the order of the m_RadioMain buttons.
        /// OnLoaded changes any other value to 3.
        /// </summary>
        private int m_ModeMAIN;
        /// <summary>
        /// Index of the selected sort order: 0 normal, 1 largest first, 2 smallest first. OnLoaded
        /// changes any other value to 0.
        /// </summary>
        private int m_ModeSORT;
        /// <summary>
        /// Only released in Dispose, and only when it is not null.
        /// </summary>
        private IContainer components;
        /// <summary>
        /// A value of 0 makes OnLoaded swap many captions for Thai text; any other value keeps the
        /// English captions set in the designer.
        /// </summary>
        private int m_Language;

        /// <summary>
        /// InitializeComponent creates every child control and wires its events, so all control
        /// fields are non-null as soon as the constructor returns. The property setters can
        /// therefore be called before the control is shown.
        /// </summary>
        public UserOptionPhoneSummary()
            : base()
        {
            InitializeComponent();
        }

        /// <summary>
        /// Runs once, on the Load event. Language and the three mode fields are only read here, so
        /// setting them after load does not change the captions or the checked radio buttons.
        /// </summary>
        private void OnLoaded(object sender, EventArgs e)
        {
            // Only part of the captions are replaced. Controls such as m_CheckItem1 to
            // m_CheckItem3, m_Authorize1 and the zoom, time and dial-number group titles keep
            // their English designer text.
            if (Language == 0)
            {
                m_GroupMain.Text = " แสดงข้อมูล ";
                m_RadioMain0.Text = "สรุปจำนวนครั้งที่โทรไม่ติด";
                m_RadioMain1.Text = "สรุปจำนวนครั้งที่โทรมีการติด";
                m_RadioMain2.Text = "สรุประยะเวลาการใช้โทรศัพท์";
                m_RadioMain3.Text = "สรุปค่าบริการการใช้โทรศัพท์";
                // A chained assignment gives all four Display check boxes the same caption.
                m_CheckMain3.Text = m_CheckMain2.Text = m_CheckMain1.Text = m_CheckMain0.Text = "แสดง";
                m_LabelMain3.Text = m_LabelMain2.Text = m_LabelMain1.Text = m_LabelMain0.Text = "ขั้นต่ำ";
                m_GroupItem.Text = " รายการ ";
                m_CheckItem0.Text = "ปกติ";
                m_GroupDepartment.Text = " กลุ่ม/หน่วยงาน";
                m_RadioGroup0.Text = "กระจาย";
                m_RadioGroup1.Text = "หน่วยย่อย";
                m_RadioGroup2.Text = "เฉพาะสมาชิก";
                m_RadioGroup3.Text = "ยอดรวมทั้งหมด";
                m_GroupSort.Text = " เรียงตาม ";
                m_RadioSort0.Text = "ปกติ";
                m_RadioSort1.Text = "มาก -> น้อย";
                m_RadioSort2.Text = "น้อย -> มาก";
                m_GroupAllocation.Text = " การเฉลี่ยค่าโทรศัพท์ ";
                m_CheckAllocation.Text = "เฉลี่ยค่าโทรศัพท์";
                m_LabelTaxation.Text = "ภาษีมูลค่าเพิ่ม";
                m_LabelRestore.Text = "ขอคืน";
                m_LableDomestic.Text = "รวมทั้งหมด ของ ภายในประเทศ";
                m_LableAllocate0.Text = "โทรภายใน";
                m_LableAllocate1.Text = "โทรเข้า";
                m_LableAllocate2.Text = "ในจังหวัด";
                m_LableAllocate4.Text = "ต่างจังหวัด";
                m_LableAllocate5.Text = "ต่างประเทศ";
                m_GroupTransfer.Text = " การโอนสาย ";
                m_Transfer0.Text = "การโทรปกติ";
                m_Transfer1.Text = "เริ่มโอนสาย";
                m_Transfer2.Text = "รับสายโอน";
                m_Transfer3.Text = "รวมการโอน";
                m_GroupPrivate.Text = " ส่วนตัว / ทำงาน";
                m_Private0.Text = "การโทรปกติ";
                m_Private1.Text = "โทรส่วนตัว";
                m_Private2.Text = "โทรเพื่องาน";
                m_Authorize0.Text = "การโทรปกติ";
                m_Authorize2.Text = "ตนเองเป็นคนโทร";
                m_Authorize3.Text = "คนอื่นเป็นคนโทร";
                m_GroupRelation.Text = " สัมพันธ์กับ ";
                m_Relation1.Text = "เลขหมายภายใน";
                m_Relation2.Text = "สายนอก";
                m_Relation3.Text = "กลุ่มเบอร์ปลายทาง";
            }

            // A mode set before load is shown by checking its radio button. For example, ModeMain
            // = 7 falls to the default case: the field becomes 3, the monetary report button is
            // checked, and ModeMain reads 3 from then on.
            switch (m_ModeMAIN)
            {
                case 0:
                    m_RadioMain0.Checked = true;
                    break;
                case 1:
                    m_RadioMain1.Checked = true;
                    break;
                case 2:
                    m_RadioMain2.Checked = true;
                    break;
                case 3:
                    m_RadioMain3.Checked = true;
                    break;
                default:
                    m_ModeMAIN = 3;
                    m_RadioMain3.Checked = true;
                    break;
            }

            // Same scheme for the sort group, except that an unknown value falls back to 0 (normal
            // order).
            switch (m_ModeSORT)
            {
                case 0:
                    m_RadioSort0.Checked = true;
                    break;
                case 1:
                    m_RadioSort1.Checked = true;
                    break;
                case 2:
                    m_RadioSort2.Checked = true;
                    break;
                default:
                    m_ModeSORT = 0;
                    m_RadioSort0.Checked = true;
                    break;
            }

            // Same scheme for the department group; an unknown value falls back to 3.
            switch (m_ModeDEPT)
            {
                case 0:
                    m_RadioGroup0.Checked = true;
                    break;
                case 1:
                    m_RadioGroup1.Checked = true;
                    break;
                case 2:
                    m_RadioGroup2.Checked = true;
                    break;
                case 3:
                    m_RadioGroup3.Checked = true;
                    break;
                default:
                    m_ModeDEPT = 3;
                    m_RadioGroup3.Checked = true;
                    break;
            }
        }

        /// <summary>
        /// Reads and writes the raw field. The setter does no range check and does not update the
        /// radio buttons; values are clamped only in OnLoaded, and after load only the radio Click
        /// handlers change the field.
        /// </summary>
        public int ModeMain
        {
            get
            {
                return m_ModeMAIN;
            }
            set
            {
                m_ModeMAIN = value;
            }
        }

        /// <summary>
        /// Raw sort mode. The range check happens only in OnLoaded.
        /// </summary>
        public int ModeSort
        {
            get
            {
                return m_ModeSORT;
            }
            set
            {
                m_ModeSORT = value;
            }
        }

        /// <summary>
        /// Raw department mode. The range check happens only in OnLoaded.
        /// </summary>
        public int ModeGroup
        {
            get
            {
                return m_ModeDEPT;
            }
            set
            {
                m_ModeDEPT = value;
            }
        }

        /// <summary>
        /// Exposes the full-name check box as 1 or 0. When setting, any nonzero value checks the
        /// box.
        /// </summary>
        public int FullName
        {
            get
            {
                return m_ChecFullName.Checked ? 1 : 0;
            }
            set
            {
                m_ChecFullName.Checked = value != 0 ? true : false;
            }
        }

        /// <summary>
        /// The getter parses m_MinBusy and drops any fraction, so "12.9" gives 12; empty or
        /// unparseable text gives 0. The "0,0" format in the setter shows at least two digits with
        /// grouping: 5 becomes "05" and 1234 becomes "1,234". Both forms parse back to the same
        /// number.
        /// </summary>
        public long MinError
        {
            get
            {
                double num;
                // double.TryParse without a culture uses the current culture and accepts thousands
                // separators, so the commas this box allows do not make parsing fail.
                if (double.TryParse(m_MinBusy.Text, out num))
                    return (long)Math.Truncate(num);
                else
                    return 0;
            }
            set
            {
                m_MinBusy.Text = String.Format("{0:0,0}", value);
            }
        }

        /// <summary>
        /// Same parse, truncate and format scheme as MinError, applied to m_MinNumber.
        /// </summary>
        public long MinNumber
        {
            get
            {
                double num;
                if (double.TryParse(m_MinNumber.Text, out num))
                    return (long)Math.Truncate(num);
                else
                    return 0;
            }
            set
            {
                m_MinNumber.Text = String.Format("{0:0,0}", value);
            }
        }

        /// <summary>
        /// Converts the picker's time of day to seconds and back. Only the hour, minute and second
        /// parts of the difference are used, so the picker's calendar day never counts. A picker at
        /// or before the pivot reads as 0.
        /// </summary>
        public long MinSecond
        {
            get
            {
                DateTime pivot = new DateTime(2023, 1, 1, 0, 0, 0, 0);
                if (m_MinSecond.Value > pivot)
                {
                    TimeSpan ts = m_MinSecond.Value - pivot;
                    // Example: a picker showing 01:02:03 gives (1*60 + 2)*60 + 3 = 3723 seconds.
                    return (ts.Hours * 60 + ts.Minutes) * 60 + ts.Seconds;
                }
                else
                    return 0;
            }
            set
            {
                // Example: 90061 gives second 1; value becomes 1501, giving minute 1; value
                // becomes 25, and 25 % 24 gives hour 1, so the picker shows 01:01:01. Durations of
                // a day or more therefore wrap around. A negative value gives negative parts,
                // which the DateTime constructor rejects with an exception.
                int second = (int)(value % 60);
                value /= 60;
                int minute = (int)(value % 60);
                value /= 60;
                int hour = (int)(value % 24);
                m_MinSecond.Value = new DateTime(2023, 1, 1, hour, minute, second, 0);
            }
        }

        /// <summary>
        /// Parsed without truncation. The "0,0.00" format gives 1234.5 as "1,234.50" and 5 as
        /// "05.00".
        /// </summary>
        public double MinAmount
        {
            get
            {
                double num;
                if (double.TryParse(m_MinAmount.Text, out num))
                    return num;
                else
                    return 0;
            }
            set
            {
                m_MinAmount.Text = String.Format("{0:0,0.00}", value);
            }
        }

        /// <summary>
        /// Indexes 0 to 3 match the Display check boxes beside the four report-type rows. Any other
        /// index returns false.
        /// </summary>
        public bool getModeMain(int index)
        {
            switch (index)
            {
                case 0:
                    return m_CheckMain0.Checked;
                case 1:
                    return m_CheckMain1.Checked;
                case 2:
                    return m_CheckMain2.Checked;
                case 3:
                    return m_CheckMain3.Checked;
                default:
                    return false;
            }
        }

        /// <summary>
        /// An index outside 0 to 3 is ignored silently.
        /// </summary>
        public void setModeMain(int index, bool value)
        {
            switch (index)
            {
                case 0:
                    m_CheckMain0.Checked = value;
                    break;
                case 1:
                    m_CheckMain1.Checked = value;
                    break;
                case 2:
                    m_CheckMain2.Checked = value;
                    break;
                case 3:
                    m_CheckMain3.Checked = value;
                    break;
            }
        }

        /// <summary>
        /// Indexes 0 to 3 match the check boxes in the Item group, from top to bottom. Any other
        /// index returns false.
        /// </summary>
        public bool getModeView(int index)
        {
            switch (index)
            {
                case 0:
                    return m_CheckItem0.Checked;
                case 1:
                    return m_CheckItem1.Checked;
                case 2:
                    return m_CheckItem2.Checked;
                case 3:
                    return m_CheckItem3.Checked;
                default:
                    return false;
            }
        }

        /// <summary>
        /// An index outside 0 to 3 is ignored silently.
        /// </summary>
        public void setModeView(int index, bool value)
        {
            switch (index)
            {
                case 0:
                    m_CheckItem0.Checked = value;
                    break;
                case 1:
                    m_CheckItem1.Checked = value;
                    break;
                case 2:
                    m_CheckItem2.Checked = value;
                    break;
                case 3:
                    m_CheckItem3.Checked = value;
                    break;
            }
        }

        /// <summary>
        /// The Click handlers are the only route from user clicks to the mode fields. Setting
        /// Checked in code does not raise Click, so OnLoaded does not trigger them.
        /// </summary>
        private void RadioMain0_Clicked(object sender, EventArgs e)
        {
            m_ModeMAIN = 0;
        }

        private void RadioMain1_Clicked(object sender, EventArgs e)
        {
            m_ModeMAIN = 1;
        }

        private void RadioMain2_Clicked(object sender, EventArgs e)
        {
            m_ModeMAIN = 2;
        }

        private void RadioMain3_Clicked(object sender, EventArgs e)
        {
            m_ModeMAIN = 3;
        }

        private void RadioSort0_Clicked(object sender, EventArgs e)
        {
            m_ModeSORT = 0;
        }

        private void RadioSort1_Clicked(object sender, EventArgs e)
        {
            m_ModeSORT = 1;
        }

        private void RadioSort2_Clicked(object sender, EventArgs e)
        {
            m_ModeSORT = 2;
        }

        private void RadioGroup0_Clicked(object sender, EventArgs e)
        {
            m_ModeDEPT = 0;
        }

        private void RadioGroup1_Clicked(object sender, EventArgs e)
        {
            m_ModeDEPT = 1;
        }

        private void RadioGroup2_Clicked(object sender, EventArgs e)
        {
            m_ModeDEPT = 2;
        }

        private void RadioGroup3_Clicked(object sender, EventArgs e)
        {
            m_ModeDEPT = 3;
        }

        /// <summary>
        /// Mirrors the Allocation check box directly, with no conversion.
        /// </summary>
        public bool ModeAssume
        {
            get
            {
                return m_CheckAllocation.Checked;
            }
            set
            {
                m_CheckAllocation.Checked = value;
            }
        }

        /// <summary>
        /// Passes the header text through as entered, without parsing or trimming.
        /// </summary>
        public string HeadString
        {
            get
            {
                return m_HeadString.Text;
            }
            set
            {
                m_HeadString.Text = value;
            }

        }

        /// <summary>
        /// Percentage text for the restore field. Unparseable text gives 0, and the setter writes
        /// two decimals with grouping.
        /// </summary>
        public double Restore
        {
            get
            {
                double num;
                if (double.TryParse(m_TextRestore.Text, out num))
                    return num;
                else
                    return 0;
            }
            set
            {
                m_TextRestore.Text = String.Format("{0:0,0.00}", value);
            }
        }

        /// <summary>
        /// Percentage text for VAT, using the same parse-or-0 and "0,0.00" scheme as Restore.
        /// </summary>
        public double Taxation
        {
            get
            {
                double num;
                if (double.TryParse(m_TextTaxation.Text, out num))
                    return num;
                else
                    return 0;
            }
            set
            {
                m_TextTaxation.Text = String.Format("{0:0,0.00}", value);
            }
        }

        /// <summary>
        /// The Domestic total box is not part of the indexed allocation boxes, so it is read and
        /// written only through this property.
        /// </summary>
        public double Domestic
        {
            get
            {
                double num;
                if (double.TryParse(m_TextDomestic.Text, out num))
                    return num;
                else
                    return 0;
            }
            set
            {
                m_TextDomestic.Text = String.Format("{0:0,0.00}", value);
            }
        }

        /// <summary>
        /// Index order: 0 Internal, 1 Incoming, 2 Local, 3 Mobile, 4 Long Dx, 5 Overseas, 6 Tie
        /// Line, 7 Tel Net. An index outside 0 to 7 leaves input null, and the method returns 0.
        /// </summary>
        public double getAllocation(int index)
        {
            string input = null;
            switch (index)
            {
                case 0:
                    input = m_TextAllocate0.Text;
                    break;
                case 1:
                    input = m_TextAllocate1.Text;
                    break;
                case 2:
                    input = m_TextAllocate2.Text;
                    break;
                case 3:
                    input = m_TextAllocate3.Text;
                    break;
                case 4:
                    input = m_TextAllocate4.Text;
                    break;
                case 5:
                    input = m_TextAllocate5.Text;
                    break;
                case 6:
                    input = m_TextAllocate6.Text;
                    break;
                case 7:
                    input = m_TextAllocate7.Text;
                    break;
            }
            double num;
            // The null check covers an out-of-range index, before TryParse is called.
            if (input != null && double.TryParse(input, out num))
                return num;
            else
                return 0;
        }

        /// <summary>
        /// Uses the same index order as getAllocation; an index outside 0 to 7 is ignored.
        /// </summary>
        public void setAllocation(int index, double value)
        {
            switch (index)
            {
                case 0:
                    m_TextAllocate0.Text = String.Format("{0:0,0.00}", value);
                    break;
                case 1:
                    m_TextAllocate1.Text = String.Format("{0:0,0.00}", value);
                    break;
                case 2:
                    m_TextAllocate2.Text = String.Format("{0:0,0.00}", value);
                    break;
                case 3:
                    m_TextAllocate3.Text = String.Format("{0:0,0.00}", value);
                    break;
                case 4:
                    m_TextAllocate4.Text = String.Format("{0:0,0.00}", value);
                    break;
                case 5:
                    m_TextAllocate5.Text = String.Format("{0:0,0.00}", value);
                    break;
                case 6:
                    m_TextAllocate6.Text = String.Format("{0:0,0.00}", value);
                    break;
                case 7:
                    m_TextAllocate7.Text = String.Format("{0:0,0.00}", value);
                    break;
            }
        }

        /// <summary>
        /// Releases components when it exists, then lets the base class dispose the child controls.
        /// </summary>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        /// <summary>
        /// Indexes 0 to 3 match the Authorize / Account check boxes, from top to bottom. Any other
        /// index returns false.
        /// </summary>
        public bool getAuthorize(int index)
        {
            switch (index)
            {
                case 0:
                    return m_Authorize0.Checked;
                case 1:
                    return m_Authorize1.Checked;
                case 2:
                    return m_Authorize2.Checked;
                case 3:
                    return m_Authorize3.Checked;
                default:
                    return false;
            }
        }

        public void setAuthorize(int index, bool value)
        {
            switch (index)
            {
                case 0:
                    m_Authorize0.Checked = value;
                    break;
                case 1:
                    m_Authorize1.Checked = value;
                    break;
                case 2:
                    m_Authorize2.Checked = value;
                    break;
                case 3:
                    m_Authorize3.Checked = value;
                    break;
            }
        }

        /// <summary>
        /// Only three boxes here: 0 normal, 1 private, 2 work. Any other index returns false.
        /// </summary>
        public bool getPrivate(int index)
        {
            switch (index)
            {
                case 0:
                    return m_Private0.Checked;
                case 1:
                    return m_Private1.Checked;
                case 2:
                    return m_Private2.Checked;
                default:
                    return false;
            }
        }

        public void setPrivate(int index, bool value)
        {
            switch (index)
            {
                case 0:
                    m_Private0.Checked = value;
                    break;
                case 1:
                    m_Private1.Checked = value;
                    break;
                case 2:
                    m_Private2.Checked = value;
                    break;
            }
        }

        /// <summary>
        /// There is no check box for index 0, so it always returns true. Indexes 1 to 3 are
        /// extension, trunk/port and dial group.
        /// </summary>
        public bool getRelation(int index)
        {
            switch (index)
            {
                case 0:
                    return true;
                case 1:
                    return m_Relation1.Checked;
                case 2:
                    return m_Relation2.Checked;
                case 3:
                    return m_Relation3.Checked;
                default:
                    return false;
            }
        }

        /// <summary>
        /// Index 0 has no check box, so it is ignored along with any index outside 1 to 3.
        /// </summary>
        public void setRelation(int index, bool value)
        {
            switch (index)
            {
                case 1:
                    m_Relation1.Checked = value;
                    break;
                case 2:
                    m_Relation2.Checked = value;
                    break;
                case 3:
                    m_Relation3.Checked = value;
                    break;
            }
        }

        /// <summary>
        /// Indexes 0 to 3 match the Transfer check boxes: normal, first, next and total.
        /// </summary>
        public bool getTransfer(int index)
        {
            switch (index)
            {
                case 0:
                    return m_Transfer0.Checked;
                case 1:
                    return m_Transfer1.Checked;
                case 2:
                    return m_Transfer2.Checked;
                case 3:
                    return m_Transfer3.Checked;
                default:
                    return false;
            }
        }

        public void setTransfer(int index, bool value)
        {
            switch (index)
            {
                case 0:
                    m_Transfer0.Checked = value;
                    break;
                case 1:
                    m_Transfer1.Checked = value;
                    break;
                case 2:
                    m_Transfer2.Checked = value;
                    break;
                case 3:
                    m_Transfer3.Checked = value;
                    break;
            }
        }

        /// <summary>
        /// Returns the raw text of one of the eight dial-number boxes, with the left column first.
        /// No key filter is attached to these boxes, so the text can hold any characters. An index
        /// outside 0 to 7 returns an empty string.
        /// </summary>
        public string getDialNumber(int index)
        {
            switch (index)
            {
                case 0:
                    return m_TextDialNum0.Text;
                case 1:
                    return m_TextDialNum1.Text;
                case 2:
                    return m_TextDialNum2.Text;
                case 3:
                    return m_TextDialNum3.Text;
                case 4:
                    return m_TextDialNum4.Text;
                case 5:
                    return m_TextDialNum5.Text;
                case 6:
                    return m_TextDialNum6.Text;
                case 7:
                    return m_TextDialNum7.Text;
                default:
                    return "";
            }
        }

        /// <summary>
        /// Stores the string unchanged; an index outside 0 to 7 is ignored.
        /// </summary>
        public void setDialNumber(int index, string p_number)
        {
            switch (index)
            {
                case 0:
                    m_TextDialNum0.Text = p_number;
                    break;
                case 1:
                    m_TextDialNum1.Text = p_number;
                    break;
                case 2:
                    m_TextDialNum2.Text = p_number;
                    break;
                case 3:
                    m_TextDialNum3.Text = p_number;
                    break;
                case 4:
                    m_TextDialNum4.Text = p_number;
                    break;
                case 5:
                    m_TextDialNum5.Text = p_number;
                    break;
                case 6:
                    m_TextDialNum6.Text = p_number;
                    break;
                case 7:
                    m_TextDialNum7.Text = p_number;
                    break;
            }
        }

        /// <summary>
        /// Lower cost bound for each record. Unparseable text gives 0.
        /// </summary>
        public double MinMoney
        {
            get
            {
                double num;
                if (double.TryParse(m_TextMinMoney.Text, out num))
                    return num;
                else
                    return 0;
            }
            set
            {
                m_TextMinMoney.Text = String.Format("{0:0,0.00}", value);
            }
        }

        /// <summary>
        /// Upper cost bound, parsed the same way as MinMoney. Empty or unparseable text also gives
        /// 0.
        /// </summary>
        public double MaxMoney
        {
            get
            {
                try
                {
                    double num;
                    if (double.TryParse(m_TextMaxMoney.Text, out num))
                        return num;
                    else
                        return 0;
                }
                catch
                {
                    return 0;
                }
            }
            set
            {
                m_TextMaxMoney.Text = String.Format("{0:0,0.00}", value);
            }
        }

        /// <summary>
        /// Seconds scheme of MinSecond applied to m_PickerMinLong, the shortest call duration.
        /// </summary>
        public long MinTime
        {
            get
            {
                DateTime pivot = new DateTime(2023, 1, 1, 0, 0, 0, 0);
                if (m_PickerMinLong.Value > pivot)
                {
                    TimeSpan ts = m_PickerMinLong.Value - pivot;
                    return (ts.Hours * 60 + ts.Minutes) * 60 + ts.Seconds;
                }
                else
                    return 0;
            }
            set
            {
                int second = (int)(value % 60);
                value /= 60;
                int minute = (int)(value % 60);
                value /= 60;
                int hour = (int)(value % 24);
                m_PickerMinLong.Value = new DateTime(2023, 1, 1, hour, minute, second, 0);
            }
        }

        /// <summary>
        /// Seconds scheme of MinSecond applied to m_PickerMaxLong, the longest call duration.
        /// </summary>
        public long MaxTime
        {
            get
            {
                DateTime pivot = new DateTime(2023, 1, 1, 0, 0, 0, 0);
                if (m_PickerMaxLong.Value > pivot)
                {
                    TimeSpan ts = m_PickerMaxLong.Value - pivot;
                    return (ts.Hours * 60 + ts.Minutes) * 60 + ts.Seconds;
                }
                else
                    return 0;
            }
            set
            {
                int second = (int)(value % 60);
                value /= 60;
                int minute = (int)(value % 60);
                value /= 60;
                int hour = (int)(value % 24);
                m_PickerMaxLong.Value = new DateTime(2023, 1, 1, hour, minute, second, 0);
            }
        }

        /// <summary>
        /// Start of the daily time window, in seconds after midnight.
        /// </summary>
        public long StartTime
        {
            get
            {
                DateTime pivot = new DateTime(2023, 1, 1, 0, 0, 0, 0);
                if (m_PickerStart.Value > pivot)
                {
                    TimeSpan ts = m_PickerStart.Value - pivot;
                    return (ts.Hours * 60 + ts.Minutes) * 60 + ts.Seconds;
                }
                else
                    return 0;
            }
            set
            {
                int second = (int)(value % 60);
                value /= 60;
                int minute = (int)(value % 60);
                value /= 60;
                int hour = (int)(value % 24);
                m_PickerStart.Value = new DateTime(2023, 1, 1, hour, minute, second, 0);
            }
        }

        /// <summary>
        /// End of the daily time window. The designer default of 23:59:59 reads as 86399.
        /// </summary>
        public long EndedTime
        {
            get
            {
                DateTime pivot = new DateTime(2023, 1, 1, 0, 0, 0, 0);
                if (m_PickerEnded.Value > pivot)
                {
                    TimeSpan ts = m_PickerEnded.Value - pivot;
                    return (ts.Hours * 60 + ts.Minutes) * 60 + ts.Seconds;
                }
                else
                    return 0;
            }
            set
            {
                int second = (int)(value % 60);
                value /= 60;
                int minute = (int)(value % 60);
                value /= 60;
                int hour = (int)(value % 24);
                m_PickerEnded.Value = new DateTime(2023, 1, 1, hour, minute, second, 0);
            }
        }

        /// <summary>
        /// Read only in OnLoaded, so it must be set before the control loads.
        /// </summary>
        public int Language
        {
            set
            {
                m_Language = value;
            }

            get
            {
                return m_Language;
            }
        }

        /// <summary>
        /// Raised when OK is clicked, with the button as sender.
        /// </summary>
        public event EventHandler OnEventOK;

        public event EventHandler OnEventCancel;

        /// <summary>
        /// The event is invoked without a null check, so a handler must be attached before OK can
        /// be clicked.
        /// </summary>
        private void ButtonOK_Click(object sender, EventArgs e)
        {
            OnEventOK(sender, e);
        }

        /// <summary>
        /// As with OK, OnEventCancel must have a subscriber before this runs.
        /// </summary>
        private void ButtonCancel_Click(object sender, EventArgs e)
        {
            OnEventCancel(sender, e);
        }

        /// <summary>
        /// Used by the minimum count boxes. It lets through digits, commas and control keys such as
        /// Backspace, and marks any other key handled so it never reaches the box. Text pasted with
        /// Ctrl+V is not filtered here.
        /// </summary>
        private void TextInteger_KeyPress(object sender, KeyPressEventArgs e)
        {
            if (!Char.IsControl(e.KeyChar) && !Char.IsDigit(e.KeyChar) && e.KeyChar != ',')
            {
                e.Handled = true;
            }
        }

        /// <summary>
        /// Used by the money, percentage and allocation boxes. It also lets through '.'.
        /// </summary>
        private void TextNumber_KeyPress(object sender, KeyPressEventArgs e)
        {
            if (!Char.IsControl(e.KeyChar) && !Char.IsDigit(e.KeyChar) && e.KeyChar != '.' && e.KeyChar != ',')
            {
                e.Handled = true;
            }

            // allow one decimal point
            TextBox textBox = sender as TextBox;
            // The handler is only attached to TextBox controls, so the cast succeeds. A second '.'
            // is blocked when the text already contains one, so "12.5" cannot become "12.5.1".
            if (e.KeyChar == '.' && textBox.Text.IndexOf('.') > -1)
            {
                e.Handled = true;
            }
        }
    }
}
