/*
 * Collects report sort and filter settings in a Windows Forms user control and exposes them
 * through properties and indexed get/set methods. The host should set Language and fill the two
 * sort arrays before the control loads. The Load handler then applies Thai captions when Language
 * is 0 and checks the radio buttons that match m_PhoneFLAG and m_PhoneSORT, replacing out-of-range
 * entries with defaults. From then on, radio Click handlers write the user's choices back into
 * those arrays. Checkboxes, text boxes and time pickers keep their own state, and the accessors
 * read them directly, converting time pickers to and from seconds since midnight. The OK and
 * Cancel buttons only forward their clicks through two public events.
 */
namespace WinForm {
    using System;
    using System.ComponentModel;
    using System.Drawing;
    using System.Windows.Forms;

    #region UserOptionCallDial
    /// <summary>
    /// Holds no data model of its own beyond two small int arrays and the language code; every
    /// other setting lives in the child controls, so values survive only as long as this control
    /// instance does.
    /// </summary>
    public class UserOptionPhoneDial : UserControl {
        #region Private Members
        private IContainer components;
        /// <summary>
        /// Backing field for Language; OnLoaded compares it with 0 once, at load time, so changing
        /// it later does not re-caption the controls.
        /// </summary>
        private int m_Language;

        /// <summary>
        /// Two pages: the first holds the three sort columns plus call, duration and amount limits,
        /// the second holds the per-record filters.
        /// </summary>
        private TabControl m_TabControl;
        private TabPage m_TabSort;
        private TabPage m_TabZoom;
        /// <summary>
        /// Sort column n is the pair m_GroupMinMaxn and m_GroupSortn; because each set of radio
        /// buttons sits in its own group box, Windows Forms keeps them mutually exclusive only
        /// inside that box, so the three columns never affect one another.
        /// </summary>
        private GroupBox m_GroupMinMax0;
        private RadioButton m_RadioMin0;
        private RadioButton m_RadioMax0;
        private GroupBox m_GroupSort0;
        /// <summary>
        /// In m_RadioSortXY, X is the column (0 to 2) and Y is the key code written into
        /// m_PhoneSORT[X] by the matching Click handler, which is also its vertical position in the
        /// group box.
        /// </summary>
        private RadioButton m_RadioSort01;
        private RadioButton m_RadioSort00;
        private RadioButton m_RadioSort03;
        private RadioButton m_RadioSort02;
        private RadioButton m_RadioSort04;
        private RadioButton m_RadioSort07;
        private RadioButton m_RadioSort06;
        private RadioButton m_RadioSort05;
        private GroupBox m_GroupMinMax1;
        private RadioButton m_RadioMax1;
        private RadioButton m_RadioMin1;
        private GroupBox m_GroupMinMax2;
        private RadioButton m_RadioMax2;
        private RadioButton m_RadioMin2;
        private GroupBox m_GroupSort1;
        private RadioButton m_RadioSort17;
        private RadioButton m_RadioSort16;
        private RadioButton m_RadioSort15;
        private RadioButton m_RadioSort14;
        private RadioButton m_RadioSort13;
        private RadioButton m_RadioSort12;
        private RadioButton m_RadioSort11;
        private RadioButton m_RadioSort10;
        private GroupBox m_GroupSort2;
        private RadioButton m_RadioSort27;
        private RadioButton m_RadioSort26;
        private RadioButton m_RadioSort25;
        private RadioButton m_RadioSort24;
        private RadioButton m_RadioSort23;
        private RadioButton m_RadioSort22;
        private RadioButton m_RadioSort21;
        private RadioButton m_RadioSort20;
        private GroupBox m_GroupTransfer;
        /// <summary>
        /// Indexed 0 to 3 by getTransfer and setTransfer; the digit in each name is that index.
        /// </summary>
        private CheckBox m_Transfer0;
        private CheckBox m_Transfer1;
        private CheckBox m_Transfer2;
        private CheckBox m_Transfer3;
        private GroupBox m_GroupPrivate;
        private CheckBox m_Private2;
        private CheckBox m_Private1;
        private CheckBox m_Private0;
        private GroupBox m_GroupAuthorize;
        private CheckBox m_Authorize3;
        private CheckBox m_Authorize2;
        private CheckBox m_Authorize1;
        private CheckBox m_Authorize0;
        private GroupBox m_GroupTime;
        private Label m_LabelStart;
        private DateTimePicker m_PickerEnded;
        private Label m_LabelEnded;
        private DateTimePicker m_PickerStart;
        private GroupBox m_GroupZoom;
        private Label m_LabelMinLong;
        private Label m_LabelMinMoney;
        private DateTimePicker m_PickerMaxLong;
        private Label m_LabelMaxLong;
        private DateTimePicker m_PickerMinLong;
        private TextBox m_TextMaxMoney;
        private Label m_LabelMaxMoney;
        private TextBox m_TextMinMoney;
        private GroupBox m_GroupDialNumber;
        /// <summary>
        /// Indexed 0 to 7 by getDialNumber and setDialNumber; indexes 0 to 3 form the left column
        /// of the group box and 4 to 7 the right column.
        /// </summary>
        private TextBox m_TextDialNum0;
        private TextBox m_TextDialNum7;
        private TextBox m_TextDialNum6;
        private TextBox m_TextDialNum5;
        private TextBox m_TextDialNum4;
        private TextBox m_TextDialNum3;
        private TextBox m_TextDialNum2;
        private TextBox m_TextDialNum1;
        private Button m_ButtonCancel;
        private Button m_ButtonOK;
        private GroupBox m_GroupRelation;
        /// <summary>
        /// There is no m_Relation0: getRelation answers true for index 0 and setRelation ignores
        /// it.
        /// </summary>
        private CheckBox m_Relation3;
        private CheckBox m_Relation2;
        private CheckBox m_Relation1;
        private GroupBox m_GroupCall;
        private GroupBox m_GroupDuration;
        private TextBox m_TextMaxNumber;
        private TextBox m_TextMinNumber;
        private Label m_LabelMaxCall;
        private Label m_LabelMinCall;
        private GroupBox m_GroupAmount;
        /// <summary>
        /// Duration and money-per-record pickers all use Time format with up/down arrows, so their
        /// date part stays at the fixed reference day that the duration properties subtract.
        /// </summary>
        private DateTimePicker m_PickerMaxDuration;
        private DateTimePicker m_PickerMinDuration;
        private Label m_LabelMaxDuration;
        private Label m_LabelMinDuration;
        private TextBox m_TextMaxAmount;
        private TextBox m_TextMinAmount;
        private Label m_LabelMaxAmount;
        private Label m_LabelMinAmount;

        /// <summary>
        /// Sort direction for each column: 0 is minimum first, 1 is maximum first. The accessors
        /// and handlers use only indexes 0 to 2; other values are reset to 0 when the control
        /// loads.
        /// </summary>
        private int[] m_PhoneFLAG = new int[4];
        /// <summary>
        /// Sort key for each column, 0 to 7, in the same order as the radio buttons. Values outside
        /// that range are replaced by 1 when the control loads.
        /// </summary>
        private int[] m_PhoneSORT = new int[4];
        #endregion

        #region UserOptionPhoneDial()
        /// <summary>
        /// Builds every child control; the radio buttons show the array values only after the Load
        /// event, so callers must set them before the control is first shown.
        /// </summary>
        public UserOptionPhoneDial() {
            InitializeComponent();
        }
        #endregion

        #region OnLoaded()
        // ##################################################
        // When Form Loaded
        // ##################################################
        private void OnLoaded(object sender, EventArgs e) {
            // #####################################
            // Text Literal depend of Language
            // #####################################
            if (Language == 0) {
                // Set Thai Language
                m_GroupMinMax0.Text = "จัดเรียง  ลำดับที่ 1";
                // The Thai captions apply only when Language is 0; any other value keeps the
                // English captions assigned in InitializeComponent.
                m_GroupMinMax1.Text = "จัดเรียง  ลำดับที่ 2";
                m_GroupMinMax2.Text = "จัดเรียง  ลำดับที่ 3";

                // Chained assignment gives all three columns identical captions so that the same
                // key code reads the same in every column.
                m_RadioMin0.Text = m_RadioMin1.Text = m_RadioMin2.Text = "น้อย -> มาก";
                m_RadioMax0.Text = m_RadioMax1.Text = m_RadioMax2.Text = "มาก -> น้อย";

                m_GroupSort0.Text = m_GroupSort1.Text = m_GroupSort2.Text = " เรียงตาม ";

                m_RadioSort00.Text = m_RadioSort10.Text = m_RadioSort20.Text = "โทรไม่ติด";
                m_RadioSort01.Text = m_RadioSort11.Text = m_RadioSort21.Text = "จำนวนครั้ง";
                m_RadioSort02.Text = m_RadioSort12.Text = m_RadioSort22.Text = "จำนวนเวลา";
                m_RadioSort03.Text = m_RadioSort13.Text = m_RadioSort23.Text = "จำนวนเงิน";
                m_RadioSort04.Text = m_RadioSort14.Text = m_RadioSort24.Text = "เริ่มจาก วัน/เวลา";
                m_RadioSort05.Text = m_RadioSort15.Text = m_RadioSort25.Text = "ถึง วัน/เวลา";
                m_RadioSort06.Text = m_RadioSort16.Text = m_RadioSort26.Text = "กลุ่มเบอร์ปลายทาง";
                m_RadioSort07.Text = m_RadioSort17.Text = m_RadioSort27.Text = "เบอร์โทรออก";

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

            // ################################
            // Set Radiobutton Min/Max order
            // ################################
            switch (m_PhoneFLAG[0]) {
                // Checking a radio button in code raises CheckedChanged but not Click, so this
                // block does not call the Click handlers; the array keeps whatever the host stored
                // unless the default branch rewrites it.
                case 0:
                    m_RadioMin0.Checked = true;
                    break;
                case 1:
                    m_RadioMax0.Checked = true;
                    break;
                // Any direction other than 0 or 1 falls back to minimum-first and is written back,
                // so a later getPhoneFLAG returns the corrected 0 instead of the bad value.
                default:
                    m_PhoneFLAG[0] = 0;
                    m_RadioMin0.Checked = true;
                    break;
            }
            switch (m_PhoneFLAG[1]) {
                case 0:
                    m_RadioMin1.Checked = true;
                    break;
                case 1:
                    m_RadioMax1.Checked = true;
                    break;
                default:
                    m_PhoneFLAG[1] = 0;
                    m_RadioMin1.Checked = true;
                    break;
            }
            switch (m_PhoneFLAG[2]) {
                case 0:
                    m_RadioMin2.Checked = true;
                    break;
                case 1:
                    m_RadioMax2.Checked = true;
                    break;
                default:
                    m_PhoneFLAG[2] = 0;
                    m_RadioMin2.Checked = true;
                    break;
            }

            // ################################
            // Set Radiobutton Sort order
            // ################################
            switch (m_PhoneSORT[0]) {
                // Key codes 0 to 7 map one to one onto the eight radio buttons of column 0; the
                // switches for columns 1 and 2 follow the same pattern.
                case 0:
                    m_RadioSort00.Checked = true;
                    break;
                case 1:
                    m_RadioSort01.Checked = true;
                    break;
                case 2:
                    m_RadioSort02.Checked = true;
                    break;
                case 3:
                    m_RadioSort03.Checked = true;
                    break;
                case 4:
                    m_RadioSort04.Checked = true;
                    break;
                case 5:
                    m_RadioSort05.Checked = true;
                    break;
                case 6:
                    m_RadioSort06.Checked = true;
                    break;
                case 7:
                    m_RadioSort07.Checked = true;
                    break;
                // An unknown key code, such as 9, is replaced by 1 in the array and the second
                // radio button is checked, matching the value getPhoneSORT returns for a bad
                // index.
                default:
                    m_PhoneSORT[0] = 1;
                    m_RadioSort01.Checked = true;
                    break;
            }
            switch (m_PhoneSORT[1]) {
                case 0:
                    m_RadioSort10.Checked = true;
                    break;
                case 1:
                    m_RadioSort11.Checked = true;
                    break;
                case 2:
                    m_RadioSort12.Checked = true;
                    break;
                case 3:
                    m_RadioSort13.Checked = true;
                    break;
                case 4:
                    m_RadioSort14.Checked = true;
                    break;
                case 5:
                    m_RadioSort15.Checked = true;
                    break;
                case 6:
                    m_RadioSort16.Checked = true;
                    break;
                case 7:
                    m_RadioSort17.Checked = true;
                    break;
                default:
                    m_PhoneSORT[1] = 1;
                    m_RadioSort11.Checked = true;
                    break;
            }
            switch (m_PhoneSORT[2]) {
                case 0:
                    m_RadioSort20.Checked = true;
                    break;
                case 1:
                    m_RadioSort21.Checked = true;
                    break;
                case 2:
                    m_RadioSort22.Checked = true;
                    break;
                case 3:
                    m_RadioSort23.Checked = true;
                    break;
                case 4:
                    m_RadioSort24.Checked = true;
                    break;
                case 5:
                    m_RadioSort25.Checked = true;
                    break;
                case 6:
                    m_RadioSort26.Checked = true;
                    break;
                case 7:
                    m_RadioSort27.Checked = true;
                    break;
                default:
                    m_PhoneSORT[2] = 1;
                    m_RadioSort21.Checked = true;
                    break;
            }
        }
        #endregion

        #region Min/Max Property
        /// <summary>
        /// Returns the call-count lower limit as a whole number; an empty or unparsable box yields
        /// 0.
        /// </summary>
        public Int64 MinNumber {
            get {
                double ret;

                // double.TryParse with default styles accepts thousands separators, so text
                // written by the setter, such as 1,234, parses back to 1234; the fraction is then
                // dropped, so 12.9 gives 12.
                if (double.TryParse(m_TextMinNumber.Text, out ret))
                    return (Int64)Math.Truncate(ret);

                return 0;
            }
            set {
                // The custom format 0,0 groups thousands and forces at least two digits, so
                // 1234567 shows as 1,234,567 and 5 shows as 05, which still parses back to 5.
                m_TextMinNumber.Text = string.Format("{0:0,0}", value);
            }
        }
        /// <summary>
        /// Same parsing and formatting rules as MinNumber, applied to the upper-limit box.
        /// </summary>
        public Int64 MaxNumber {
            get {
                try {
                    double ret;

                    if (double.TryParse(m_TextMaxNumber.Text, out ret))
                        return (Int64)Math.Truncate(ret);

                    return 0;
                }
                catch { return 0; }
            }
            set {
                m_TextMaxNumber.Text = string.Format("{0:0,0}", value);
            }
        }

        /// <summary>
        /// Reads the picker as seconds after midnight of the fixed reference day; any value at or
        /// before that midnight gives 0.
        /// </summary>
        public Int64 MinDuration {
            get {
                System.DateTime zero = new System.DateTime(2023, 1, 1, 0, 0, 0, 0);

                if (m_PickerMinDuration.Value > zero) {
                    System.TimeSpan interval = (m_PickerMinDuration.Value - zero);

                    // Only the hours, minutes and seconds of the span are used, so a picker
                    // showing 01:02:03 gives (1*60+2)*60+3 = 3723.
                    return ((interval.Hours * 60 + interval.Minutes) * 60 + interval.Seconds);
                }

                return 0;
            }
            // Splits total seconds into a time of day: 3723 gives s=3, then 62 gives m=2, then 1
            // gives h=1, so 01:02:03. Hours are taken modulo 24, so 90061 seconds also shows as
            // 01:01:01. The value must be non-negative, because negative remainders would make the
            // DateTime constructor throw.
            set {
                int s = (int)(value % 60);
                value /= 60;

                int m = (int)(value % 60);
                value /= 60;

                int h = (int)(value % 24);

                m_PickerMinDuration.Value = new System.DateTime(2023, 1, 1, h, m, s, 0);
            }
        }
        /// <summary>
        /// Same conversion as MinDuration, applied to the upper-limit picker, whose designer value
        /// is 10:10:10, which reads as 36610 seconds until changed.
        /// </summary>
        public Int64 MaxDuration {
            get {
                System.DateTime zero = new System.DateTime(2023, 1, 1, 0, 0, 0, 0);

                if (m_PickerMaxDuration.Value > zero) {
                    System.TimeSpan interval = (m_PickerMaxDuration.Value - zero);

                    return ((interval.Hours * 60 + interval.Minutes) * 60 + interval.Seconds);
                }

                return 0;
            }
            set {
                int s = (int)(value % 60);
                value /= 60;

                int m = (int)(value % 60);
                value /= 60;

                int h = (int)(value % 24);

                m_PickerMaxDuration.Value = new System.DateTime(2023, 1, 1, h, m, s, 0);
            }
        }

        /// <summary>
        /// Returns the amount lower limit as entered, keeping fractions; an empty or unparsable box
        /// yields 0.
        /// </summary>
        public double MinAmount {
            get {
                double ret;

                if (double.TryParse(m_TextMinAmount.Text, out ret))
                    return ret;

                return 0;
            }
            set {
                // The 0,0.00 format groups thousands and keeps two decimals, so 1234.5 shows as
                // 1,234.50 and 0 as 00.00; both parse back to the same numbers.
                m_TextMinAmount.Text = string.Format("{0:0,0.00}", value);
            }
        }
        /// <summary>
        /// Same parsing and formatting rules as MinAmount, applied to the upper-limit box.
        /// </summary>
        public double MaxAmount {
            get {
                try {
                    double ret;

                    if (double.TryParse(m_TextMaxAmount.Text, out ret))
                        return ret;

                    return 0;
                }
                catch { return 0; }
            }
            set {
                m_TextMaxAmount.Text = string.Format("{0:0,0.00}", value);
            }
        }
        #endregion

        #region PhoneFLAG index,value
        /// <summary>
        /// Index 0 to 2 selects a sort column; any other index returns 0, which is the
        /// minimum-first direction.
        /// </summary>
        public int getPhoneFLAG(int i)
        {
            if (0 <= i && i < 3)
                return m_PhoneFLAG[i];

            return 0;
        }
        /// <summary>
        /// Stores the value unchecked, and out-of-range indexes are ignored. The radio buttons pick
        /// it up only at the next Load, so a call made after the control is shown changes the array
        /// without changing the display.
        /// </summary>
        public void setPhoneFLAG(int i, int value)
        {
            if (0 <= i && i < 3)
                m_PhoneFLAG[i] = value;
        }
        #endregion

        #region PhoneSORT index,value
        /// <summary>
        /// Any index outside 0 to 2 returns 1, the same fallback key that OnLoaded uses for an
        /// unknown code.
        /// </summary>
        public int getPhoneSORT(int i)
        {
            if (0 <= i && i < 3)
                return m_PhoneSORT[i];

            return 1;
        }
        /// <summary>
        /// Like setPhoneFLAG, it neither validates the key code nor updates the radio buttons;
        /// OnLoaded does the validation when the control loads.
        /// </summary>
        public void setPhoneSORT(int i, int value)
        {
            if (0 <= i && i < 3)
                m_PhoneSORT[i] = value;
        }
        #endregion

        #region Radiobutton CheckedChanged
        // #####################################################
        // Min/Max
        // #####################################################
        private void RadioMin0_Clicked(object sender, EventArgs e) {
            // Radio Click handlers keep the arrays in step with the user's choice; each one writes
            // a constant, so clicking an already-checked button rewrites the same value.
            m_PhoneFLAG[0] = 0;
        }
        private void RadioMax0_Clicked(object sender, EventArgs e) {
            m_PhoneFLAG[0] = 1;
        }

        private void RadioMin1_Clicked(object sender, EventArgs e) {
            m_PhoneFLAG[1] = 0;
        }
        private void RadioMax1_Clicked(object sender, EventArgs e) {
            m_PhoneFLAG[1] = 1;
        }

        private void RadioMin2_Clicked(object sender, EventArgs e) {
            m_PhoneFLAG[2] = 0;
        }
        private void RadioMax2_Clicked(object sender, EventArgs e) {
            m_PhoneFLAG[2] = 1;
        }

        // #####################################################
        // SORT0
        // #####################################################
        private void RadioSort00_Clicked(object sender, EventArgs e) {
            m_PhoneSORT[0] = 0;
        }
        private void RadioSort01_Clicked(object sender, EventArgs e) {
            m_PhoneSORT[0] = 1;
        }
        private void RadioSort02_Clicked(object sender, EventArgs e) {
            m_PhoneSORT[0] = 2;
        }
        private void RadioSort03_Clicked(object sender, EventArgs e) {
            m_PhoneSORT[0] = 3;
        }
        private void RadioSort04_Clicked(object sender, EventArgs e) {
            m_PhoneSORT[0] = 4;
        }
        private void RadioSort05_Clicked(object sender, EventArgs e) {
            m_PhoneSORT[0] = 5;
        }
        private void RadioSort06_Clicked(object sender, EventArgs e) {
            m_PhoneSORT[0] = 6;
        }
        private void RadioSort07_Clicked(object sender, EventArgs e) {
            m_PhoneSORT[0] = 7;
        }
        private void RadioSort08_Clicked(object sender, EventArgs e) {
            m_PhoneSORT[0] = 8;
        }
        private void RadioSort09_Clicked(object sender, EventArgs e) {
            m_PhoneSORT[0] = 9;
        }

        // #####################################################
        // SORT1
        // #####################################################
        private void RadioSort10_Clicked(object sender, EventArgs e) {
            m_PhoneSORT[1] = 0;
        }
        private void RadioSort11_Clicked(object sender, EventArgs e) {
            m_PhoneSORT[1] = 1;
        }
        private void RadioSort12_Clicked(object sender, EventArgs e) {
            m_PhoneSORT[1] = 2;
        }
        private void RadioSort13_Clicked(object sender, EventArgs e) {
            m_PhoneSORT[1] = 3;
        }
        private void RadioSort14_Clicked(object sender, EventArgs e) {
            m_PhoneSORT[1] = 4;
        }
        private void RadioSort15_Clicked(object sender, EventArgs e) {
            m_PhoneSORT[1] = 5;
        }
        private void RadioSort16_Clicked(object sender, EventArgs e) {
            m_PhoneSORT[1] = 6;
        }
        private void RadioSort17_Clicked(object sender, EventArgs e) {
            m_PhoneSORT[1] = 7;
        }
        private void RadioSort18_Clicked(object sender, EventArgs e) {
            m_PhoneSORT[1] = 8;
        }
        private void RadioSort19_Clicked(object sender, EventArgs e) {
            m_PhoneSORT[1] = 9;
        }

        // #####################################################
        // SORT2
        // #####################################################
        private void RadioSort20_Clicked(object sender, EventArgs e) {
            m_PhoneSORT[2] = 0;
        }
        private void RadioSort21_Clicked(object sender, EventArgs e) {
            m_PhoneSORT[2] = 1;
        }
        private void RadioSort22_Clicked(object sender, EventArgs e) {
            m_PhoneSORT[2] = 2;
        }
        private void RadioSort23_Clicked(object sender, EventArgs e) {
            m_PhoneSORT[2] = 3;
        }
        private void RadioSort24_Clicked(object sender, EventArgs e) {
            m_PhoneSORT[2] = 4;
        }
        private void RadioSort25_Clicked(object sender, EventArgs e) {
            m_PhoneSORT[2] = 5;
        }
        private void RadioSort26_Clicked(object sender, EventArgs e) {
            m_PhoneSORT[2] = 6;
        }
        private void RadioSort27_Clicked(object sender, EventArgs e) {
            m_PhoneSORT[2] = 7;
        }
        private void RadioSort28_Clicked(object sender, EventArgs e) {
            m_PhoneSORT[2] = 8;
        }
        private void RadioSort29_Clicked(object sender, EventArgs e) {
            m_PhoneSORT[2] = 9;
        }

        #endregion

        #region Dispose()
        /// <summary>
        /// Disposes the component container when present, then lets the base class dispose the
        /// child controls.
        /// </summary>
        protected override void Dispose(bool disposing) {
            if (disposing && (components != null)) {
                components.Dispose();
            }
            base.Dispose(disposing);
        }
        #endregion

        #region bool getAutherize(int)
        /// <summary>
        /// Maps index 0 to 3 onto the four authorize checkboxes; any other index reports false.
        /// </summary>
        public bool getAuthorize(int index) {
            switch (index) {
                case 0:
                    return m_Authorize0.Checked;
                case 1:
                    return m_Authorize1.Checked;
                case 2:
                    return m_Authorize2.Checked;
                case 3:
                    return m_Authorize3.Checked;
            }

            return false;
        }

        /// <summary>
        /// Out-of-range indexes are ignored silently.
        /// </summary>
        public void setAuthorize(int index, bool value) {
            switch (index) {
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
        #endregion

        #region bool getPrivate(int)
        /// <summary>
        /// Maps index 0 to 2 onto the private/work checkboxes; any other index reports false.
        /// </summary>
        public bool getPrivate(int index) {
            switch (index) {
                case 0:
                    return m_Private0.Checked;
                case 1:
                    return m_Private1.Checked;
                case 2:
                    return m_Private2.Checked;
            }

            return false;
        }
        /// <summary>
        /// Out-of-range indexes are ignored silently.
        /// </summary>
        public void setPrivate(int index, bool value) {
            switch (index) {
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
        #endregion

        #region bool getRelation(int)
        /// <summary>
        /// Index 0 has no checkbox and is always reported as selected; indexes 1 to 3 read the
        /// relation checkboxes, and anything else gives false.
        /// </summary>
        public bool getRelation(int index) {
            switch (index) {
                case 0:
                    return true;
                case 1:
                    return m_Relation1.Checked;
                case 2:
                    return m_Relation2.Checked;
                case 3:
                    return m_Relation3.Checked;
            }

            return false;
        }
        /// <summary>
        /// Only indexes 1 to 3 have a target, so setting index 0 has no effect and getRelation(0)
        /// stays true.
        /// </summary>
        public void setRelation(int index, bool value) {
            switch (index) {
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
        #endregion

        #region bool getTransfer(int)
        /// <summary>
        /// Maps index 0 to 3 onto the transfer checkboxes; any other index reports false.
        /// </summary>
        public bool getTransfer(int index) {
            switch (index) {
                case 0:
                    return m_Transfer0.Checked;
                case 1:
                    return m_Transfer1.Checked;
                case 2:
                    return m_Transfer2.Checked;
                case 3:
                    return m_Transfer3.Checked;
            }

            return false;
        }
        public void setTransfer(int index, bool value) {
            switch (index) {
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
        #endregion

        #region String getDialNumber(int) , setDialNumber(int,string)
        /// <summary>
        /// Returns the raw text of one of the eight dial-number boxes, with no trimming or
        /// validation; an out-of-range index gives an empty string.
        /// </summary>
        public String getDialNumber(int index) {
            switch (index) {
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
            }

            return "";
        }
        /// <summary>
        /// Assigns the text as given to the box at index 0 to 7; other indexes are ignored.
        /// </summary>
        public void setDialNumber(int index, String p_number) {
            switch (index) {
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
        #endregion

        #region Min/Max Property
        /// <summary>
        /// Per-record money lower limit, with the same parse fallback and 0,0.00 format as
        /// MinAmount but backed by the filter-page box.
        /// </summary>
        public double MinMoney {
            get {
                double ret;

                if (double.TryParse(m_TextMinMoney.Text, out ret))
                    return ret;

                return 0;
            }
            set {
                m_TextMinMoney.Text = String.Format("{0:0,0.00}", value);
            }
        }
        /// <summary>
        /// Per-record money upper limit, read and written like MinMoney.
        /// </summary>
        public double MaxMoney {
            get {
                try {
                    double ret;

                    if (double.TryParse(m_TextMaxMoney.Text, out ret))
                        return ret;

                    return 0;
                }
                catch { return 0; }
            }
            set {
                m_TextMaxMoney.Text = String.Format("{0:0,0.00}", value);
            }
        }

        /// <summary>
        /// Per-record length limits use the same seconds-since-midnight conversion as MinDuration,
        /// modulo 24 hours included.
        /// </summary>
        public Int64 MinTime {
            get {
                System.DateTime zero = new System.DateTime(2023, 1, 1, 0, 0, 0, 0);

                if (m_PickerMinLong.Value > zero) {
                    System.TimeSpan interval = (m_PickerMinLong.Value - zero);

                    return ((interval.Hours * 60 + interval.Minutes) * 60 + interval.Seconds);
                }

                return 0;
            }
            set {
                int s = (int)(value % 60);
                value /= 60;

                int m = (int)(value % 60);
                value /= 60;

                int h = (int)(value % 24);

                m_PickerMinLong.Value = new System.DateTime(2023, 1, 1, h, m, s, 0);
            }
        }
        /// <summary>
        /// The designer value 10:10:10 makes this read as 36610 seconds until it is set.
        /// </summary>
        public Int64 MaxTime {
            get {
                System.DateTime zero = new System.DateTime(2023, 1, 1, 0, 0, 0, 0);

                if (m_PickerMaxLong.Value > zero) {
                    System.TimeSpan interval = (m_PickerMaxLong.Value - zero);

                    return ((interval.Hours * 60 + interval.Minutes) * 60 + interval.Seconds);
                }

                return 0;
            }
            set {
                int s = (int)(value % 60);
                value /= 60;

                int m = (int)(value % 60);
                value /= 60;

                int h = (int)(value % 24);

                m_PickerMaxLong.Value = new System.DateTime(2023, 1, 1, h, m, s, 0);
            }
        }

        /// <summary>
        /// Start of the daily time window, as seconds after midnight; the designer default 00:00:00
        /// reads as 0.
        /// </summary>
        public Int64 StartTime {
            get {
                System.DateTime zero = new System.DateTime(2023, 1, 1, 0, 0, 0, 0);

                if (m_PickerStart.Value > zero) {
                    System.TimeSpan interval = (m_PickerStart.Value - zero);

                    return ((interval.Hours * 60 + interval.Minutes) * 60 + interval.Seconds);
                }

                return 0;
            }
            set {
                int s = (int)(value % 60);
                value /= 60;

                int m = (int)(value % 60);
                value /= 60;

                int h = (int)(value % 24);

                m_PickerStart.Value = new System.DateTime(2023, 1, 1, h, m, s, 0);
            }
        }
        /// <summary>
        /// End of the daily time window; the designer default 23:59:59 reads as (23*60+59)*60+59 =
        /// 86399, the last second of the day.
        /// </summary>
        public Int64 EndedTime {
            get {
                System.DateTime zero = new System.DateTime(2023, 1, 1, 0, 0, 0, 0);

                if (m_PickerEnded.Value > zero) {
                    System.TimeSpan interval = (m_PickerEnded.Value - zero);

                    return ((interval.Hours * 60 + interval.Minutes) * 60 + interval.Seconds);
                }

                return 0;
            }
            set {
                int s = (int)(value % 60);
                value /= 60;

                int m = (int)(value % 60);
                value /= 60;

                int h = (int)(value % 24);

                m_PickerEnded.Value = new System.DateTime(2023, 1, 1, h, m, s, 0);
            }
        }
        #endregion

        #region Language Property
        /// <summary>
        /// Must be set before the control loads, because OnLoaded reads it only once.
        /// </summary>
        public int Language {
            get {
                return m_Language;
            }
            set {
                m_Language = value;
            }
        }
        #endregion

        #region Event , Handler
        /// <summary>
        /// Raised from the button handlers below; the sender passed on is the clicked button, not
        /// this control.
        /// </summary>
        public event EventHandler OnEventOK;
        public event EventHandler OnEventCancel;

        // ##################################################
        // Button OK Clicked
        // ##################################################
        private void ButtonOK_Click(object sender, System.EventArgs e) {
            // Forwards the OK click unchanged; reading the chosen settings back through the
            // accessors is left to the subscriber.
            OnEventOK(sender, e);
        }

        // ##################################################
        // Button Cancel Clicked
        // ##################################################
        private void ButtonCancel_Click(object sender, System.EventArgs e) {
            OnEventCancel(sender, e);
        }

        // #####################################################
        // TextBox : Integer , Double
        // #####################################################
        private void TextInteger_KeyPress(object sender, KeyPressEventArgs e) {
            // Keeps control keys such as Backspace and accepts only digits and commas in count
            // boxes; setting Handled drops the keystroke. Pasted text is not filtered here, which
            // is why the getters fall back to 0 on unparsable text.
            if (!char.IsControl(e.KeyChar) && !char.IsDigit(e.KeyChar) && e.KeyChar != ',') {
                e.Handled = true;
            }
        }
        private void TextNumber_KeyPress(object sender, KeyPressEventArgs e) {
            // Money and amount boxes also accept a decimal point.
            if (!char.IsControl(e.KeyChar) && !char.IsDigit(e.KeyChar) && e.KeyChar != '.' && e.KeyChar != ',') {
                e.Handled = true;
            }

            // A second point is rejected whenever the current text already contains one, so 12.5
            // cannot become 12.5.3.
            if (e.KeyChar == '.' && (sender as TextBox).Text.IndexOf('.') > -1) {
                e.Handled = true;
            }
        }
        #endregion

        #region InitializeComponent()
        /// <summary>
        /// Creates the controls, suspends layout while it sets captions, positions and tab order,
        /// wires the KeyPress, Click and Load handlers, then resumes layout. The Load hookup here
        /// is what runs OnLoaded.
        /// </summary>
        private void InitializeComponent() {
            m_TabControl = new TabControl();
            m_TabSort = new TabPage();
            m_GroupAmount = new GroupBox();
            m_TextMaxAmount = new TextBox();
            m_TextMinAmount = new TextBox();
            m_LabelMaxAmount = new Label();
            m_LabelMinAmount = new Label();
            m_GroupDuration = new GroupBox();
            m_PickerMaxDuration = new DateTimePicker();
            m_PickerMinDuration = new DateTimePicker();
            m_LabelMaxDuration = new Label();
            m_LabelMinDuration = new Label();
            m_GroupCall = new GroupBox();
            m_TextMaxNumber = new TextBox();
            m_TextMinNumber = new TextBox();
            m_LabelMaxCall = new Label();
            m_LabelMinCall = new Label();
            m_GroupSort2 = new GroupBox();
            m_RadioSort27 = new RadioButton();
            m_RadioSort26 = new RadioButton();
            m_RadioSort25 = new RadioButton();
            m_RadioSort24 = new RadioButton();
            m_RadioSort23 = new RadioButton();
            m_RadioSort22 = new RadioButton();
            m_RadioSort21 = new RadioButton();
            m_RadioSort20 = new RadioButton();
            m_GroupMinMax2 = new GroupBox();
            m_RadioMax2 = new RadioButton();
            m_RadioMin2 = new RadioButton();
            m_GroupSort1 = new GroupBox();
            m_RadioSort17 = new RadioButton();
            m_RadioSort16 = new RadioButton();
            m_RadioSort15 = new RadioButton();
            m_RadioSort14 = new RadioButton();
            m_RadioSort13 = new RadioButton();
            m_RadioSort12 = new RadioButton();
            m_RadioSort11 = new RadioButton();
            m_RadioSort10 = new RadioButton();
            m_GroupMinMax1 = new GroupBox();
            m_RadioMax1 = new RadioButton();
            m_RadioMin1 = new RadioButton();
            m_GroupSort0 = new GroupBox();
            m_RadioSort07 = new RadioButton();
            m_RadioSort06 = new RadioButton();
            m_RadioSort05 = new RadioButton();
            m_RadioSort04 = new RadioButton();
            m_RadioSort03 = new RadioButton();
            m_RadioSort02 = new RadioButton();
            m_RadioSort01 = new RadioButton();
            m_RadioSort00 = new RadioButton();
            m_GroupMinMax0 = new GroupBox();
            m_RadioMax0 = new RadioButton();
            m_RadioMin0 = new RadioButton();
            m_TabZoom = new TabPage();
            m_GroupRelation = new GroupBox();
            m_Relation3 = new CheckBox();
            m_Relation2 = new CheckBox();
            m_Relation1 = new CheckBox();
            m_GroupDialNumber = new GroupBox();
            m_TextDialNum7 = new TextBox();
            m_TextDialNum6 = new TextBox();
            m_TextDialNum5 = new TextBox();
            m_TextDialNum4 = new TextBox();
            m_TextDialNum3 = new TextBox();
            m_TextDialNum2 = new TextBox();
            m_TextDialNum1 = new TextBox();
            m_TextDialNum0 = new TextBox();
            m_GroupZoom = new GroupBox();
            m_TextMaxMoney = new TextBox();
            m_LabelMaxMoney = new Label();
            m_TextMinMoney = new TextBox();
            m_LabelMinMoney = new Label();
            m_PickerMaxLong = new DateTimePicker();
            m_LabelMaxLong = new Label();
            m_PickerMinLong = new DateTimePicker();
            m_LabelMinLong = new Label();
            m_GroupTime = new GroupBox();
            m_PickerEnded = new DateTimePicker();
            m_LabelEnded = new Label();
            m_PickerStart = new DateTimePicker();
            m_LabelStart = new Label();
            m_GroupAuthorize = new GroupBox();
            m_Authorize3 = new CheckBox();
            m_Authorize2 = new CheckBox();
            m_Authorize1 = new CheckBox();
            m_Authorize0 = new CheckBox();
            m_GroupPrivate = new GroupBox();
            m_Private2 = new CheckBox();
            m_Private1 = new CheckBox();
            m_Private0 = new CheckBox();
            m_GroupTransfer = new GroupBox();
            m_Transfer3 = new CheckBox();
            m_Transfer2 = new CheckBox();
            m_Transfer1 = new CheckBox();
            m_Transfer0 = new CheckBox();
            m_ButtonCancel = new Button();
            m_ButtonOK = new Button();
            m_TabControl.SuspendLayout();
            m_TabSort.SuspendLayout();
            m_GroupAmount.SuspendLayout();
            m_GroupDuration.SuspendLayout();
            m_GroupCall.SuspendLayout();
            m_GroupSort2.SuspendLayout();
            m_GroupMinMax2.SuspendLayout();
            m_GroupSort1.SuspendLayout();
            m_GroupMinMax1.SuspendLayout();
            m_GroupSort0.SuspendLayout();
            m_GroupMinMax0.SuspendLayout();
            m_TabZoom.SuspendLayout();
            m_GroupRelation.SuspendLayout();
            m_GroupDialNumber.SuspendLayout();
            m_GroupZoom.SuspendLayout();
            m_GroupTime.SuspendLayout();
            m_GroupAuthorize.SuspendLayout();
            m_GroupPrivate.SuspendLayout();
            m_GroupTransfer.SuspendLayout();
            SuspendLayout();
            //
            // m_TabControl
            //
            m_TabControl.Controls.Add(m_TabSort);
            m_TabControl.Controls.Add(m_TabZoom);
            m_TabControl.Font = new Font("Microsoft Sans Serif", 9F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(222)));
            m_TabControl.Location = new Point(30, 30);
            m_TabControl.Name = "m_TabControl";
            m_TabControl.SelectedIndex = 0;
            m_TabControl.Size = new Size(680, 600);
            m_TabControl.TabIndex = 0;
            //
            // m_TabSort
            //
            m_TabSort.Controls.Add(m_GroupAmount);
            m_TabSort.Controls.Add(m_GroupDuration);
            m_TabSort.Controls.Add(m_GroupCall);
            m_TabSort.Controls.Add(m_GroupSort2);
            m_TabSort.Controls.Add(m_GroupMinMax2);
            m_TabSort.Controls.Add(m_GroupSort1);
            m_TabSort.Controls.Add(m_GroupMinMax1);
            m_TabSort.Controls.Add(m_GroupSort0);
            m_TabSort.Controls.Add(m_GroupMinMax0);
            m_TabSort.Location = new Point(4, 24);
            m_TabSort.Name = "m_TabSort";
            m_TabSort.Padding = new Padding(3);
            m_TabSort.Size = new Size(672, 572);
            m_TabSort.TabIndex = 0;
            m_TabSort.Text = "Sort Conditions";
            m_TabSort.UseVisualStyleBackColor = true;
            //
            // m_GroupAmount
            //
            m_GroupAmount.Controls.Add(m_TextMaxAmount);
            m_GroupAmount.Controls.Add(m_TextMinAmount);
            m_GroupAmount.Controls.Add(m_LabelMaxAmount);
            m_GroupAmount.Controls.Add(m_LabelMinAmount);
            m_GroupAmount.Location = new Point(450, 440);
            m_GroupAmount.Name = "m_GroupAmount";
            m_GroupAmount.Size = new Size(190, 100);
            m_GroupAmount.TabIndex = 8;
            m_GroupAmount.TabStop = false;
            m_GroupAmount.Text = " Amount ";
            //
            // m_TextMaxAmount
            //
            m_TextMaxAmount.Location = new Point(60, 60);
            m_TextMaxAmount.Name = "m_TextMaxAmount";
            m_TextMaxAmount.Size = new Size(110, 21);
            m_TextMaxAmount.TabIndex = 7;
            m_TextMaxAmount.KeyPress += new KeyPressEventHandler(TextNumber_KeyPress);
            //
            // m_TextMinAmount
            //
            m_TextMinAmount.Location = new Point(60, 30);
            m_TextMinAmount.Name = "m_TextMinAmount";
            m_TextMinAmount.Size = new Size(110, 21);
            m_TextMinAmount.TabIndex = 6;
            m_TextMinAmount.KeyPress += new KeyPressEventHandler(TextNumber_KeyPress);
            //
            // m_LabelMaxAmount
            //
            m_LabelMaxAmount.AutoSize = true;
            m_LabelMaxAmount.Location = new Point(20, 63);
            m_LabelMaxAmount.MinimumSize = new Size(30, 14);
            m_LabelMaxAmount.Name = "m_LabelMaxAmount";
            m_LabelMaxAmount.Size = new Size(31, 15);
            m_LabelMaxAmount.TabIndex = 5;
            m_LabelMaxAmount.Text = "Max";
            //
            // m_LabelMinAmount
            //
            m_LabelMinAmount.AutoSize = true;
            m_LabelMinAmount.Location = new Point(20, 33);
            m_LabelMinAmount.MinimumSize = new Size(30, 14);
            m_LabelMinAmount.Name = "m_LabelMinAmount";
            m_LabelMinAmount.Size = new Size(30, 15);
            m_LabelMinAmount.TabIndex = 4;
            m_LabelMinAmount.Text = "Min";
            //
            // m_GroupDuration
            //
            m_GroupDuration.Controls.Add(m_PickerMaxDuration);
            m_GroupDuration.Controls.Add(m_PickerMinDuration);
            m_GroupDuration.Controls.Add(m_LabelMaxDuration);
            m_GroupDuration.Controls.Add(m_LabelMinDuration);
            m_GroupDuration.Location = new Point(240, 440);
            m_GroupDuration.Name = "m_GroupDuration";
            m_GroupDuration.Size = new Size(190, 100);
            m_GroupDuration.TabIndex = 7;
            m_GroupDuration.TabStop = false;
            m_GroupDuration.Text = " Duration ";
            //
            // m_PickerMaxDuration
            //
            m_PickerMaxDuration.Format = DateTimePickerFormat.Time;
            m_PickerMaxDuration.Location = new Point(60, 60);
            m_PickerMaxDuration.Name = "m_PickerMaxDuration";
            m_PickerMaxDuration.ShowUpDown = true;
            m_PickerMaxDuration.Size = new Size(110, 21);
            m_PickerMaxDuration.TabIndex = 5;
            m_PickerMaxDuration.Value = new DateTime(2023, 1, 1, 10, 10, 10, 0);
            //
            // m_PickerMinDuration
            //
            m_PickerMinDuration.Format = DateTimePickerFormat.Time;
            m_PickerMinDuration.Location = new Point(60, 30);
            m_PickerMinDuration.Name = "m_PickerMinDuration";
            m_PickerMinDuration.ShowUpDown = true;
            m_PickerMinDuration.Size = new Size(110, 21);
            m_PickerMinDuration.TabIndex = 4;
            m_PickerMinDuration.Value = new DateTime(2023, 1, 1, 0, 0, 0, 0);
            //
            // m_LabelMaxDuration
            //
            m_LabelMaxDuration.AutoSize = true;
            m_LabelMaxDuration.Location = new Point(20, 63);
            m_LabelMaxDuration.MinimumSize = new Size(30, 14);
            m_LabelMaxDuration.Name = "m_LabelMaxDuration";
            m_LabelMaxDuration.Size = new Size(31, 15);
            m_LabelMaxDuration.TabIndex = 3;
            m_LabelMaxDuration.Text = "Max";
            //
            // m_LabelMinDuration
            //
            m_LabelMinDuration.AutoSize = true;
            m_LabelMinDuration.Location = new Point(20, 33);
            m_LabelMinDuration.MinimumSize = new Size(30, 14);
            m_LabelMinDuration.Name = "m_LabelMinDuration";
            m_LabelMinDuration.Size = new Size(30, 15);
            m_LabelMinDuration.TabIndex = 2;
            m_LabelMinDuration.Text = "Min";
            //
            // m_GroupCall
            //
            m_GroupCall.Controls.Add(m_TextMaxNumber);
            m_GroupCall.Controls.Add(m_TextMinNumber);
            m_GroupCall.Controls.Add(m_LabelMaxCall);
            m_GroupCall.Controls.Add(m_LabelMinCall);
            m_GroupCall.Location = new Point(30, 440);
            m_GroupCall.Name = "m_GroupCall";
            m_GroupCall.Size = new Size(190, 100);
            m_GroupCall.TabIndex = 6;
            m_GroupCall.TabStop = false;
            m_GroupCall.Text = " Call ";
            //
            // m_TextMaxNumber
            //
            m_TextMaxNumber.Location = new Point(60, 60);
            m_TextMaxNumber.Name = "m_TextMaxNumber";
            m_TextMaxNumber.Size = new Size(110, 21);
            m_TextMaxNumber.TabIndex = 3;
            m_TextMaxNumber.KeyPress += new KeyPressEventHandler(TextInteger_KeyPress);
            //
            // m_TextMinNumber
            //
            m_TextMinNumber.Location = new Point(60, 30);
            m_TextMinNumber.Name = "m_TextMinNumber";
            m_TextMinNumber.Size = new Size(110, 21);
            m_TextMinNumber.TabIndex = 2;
            m_TextMinNumber.KeyPress += new KeyPressEventHandler(TextInteger_KeyPress);
            //
            // m_LabelMaxCall
            //
            m_LabelMaxCall.AutoSize = true;
            m_LabelMaxCall.Location = new Point(20, 63);
            m_LabelMaxCall.MinimumSize = new Size(30, 14);
            m_LabelMaxCall.Name = "m_LabelMaxCall";
            m_LabelMaxCall.Size = new Size(31, 15);
            m_LabelMaxCall.TabIndex = 1;
            m_LabelMaxCall.Text = "Max";
            //
            // m_LabelMinCall
            //
            m_LabelMinCall.AutoSize = true;
            m_LabelMinCall.Location = new Point(20, 33);
            m_LabelMinCall.MinimumSize = new Size(30, 14);
            m_LabelMinCall.Name = "m_LabelMinCall";
            m_LabelMinCall.Size = new Size(30, 15);
            m_LabelMinCall.TabIndex = 0;
            m_LabelMinCall.Text = "Min";
            //
            // m_GroupSort2
            //
            m_GroupSort2.Controls.Add(m_RadioSort27);
            m_GroupSort2.Controls.Add(m_RadioSort26);
            m_GroupSort2.Controls.Add(m_RadioSort25);
            m_GroupSort2.Controls.Add(m_RadioSort24);
            m_GroupSort2.Controls.Add(m_RadioSort23);
            m_GroupSort2.Controls.Add(m_RadioSort22);
            m_GroupSort2.Controls.Add(m_RadioSort21);
            m_GroupSort2.Controls.Add(m_RadioSort20);
            m_GroupSort2.Location = new Point(450, 140);
            m_GroupSort2.Name = "m_GroupSort2";
            m_GroupSort2.Size = new Size(190, 290);
            m_GroupSort2.TabIndex = 5;
            m_GroupSort2.TabStop = false;
            m_GroupSort2.Text = " Sort 3 ";
            //
            // m_RadioSort27
            //
            m_RadioSort27.AutoSize = true;
            m_RadioSort27.Location = new Point(30, 240);
            m_RadioSort27.MinimumSize = new Size(120, 20);
            m_RadioSort27.Name = "m_RadioSort27";
            m_RadioSort27.Size = new Size(120, 20);
            m_RadioSort27.TabIndex = 7;
            m_RadioSort27.TabStop = true;
            m_RadioSort27.Text = "Dial Number";
            m_RadioSort27.UseVisualStyleBackColor = true;
            m_RadioSort27.Click += new EventHandler(RadioSort27_Clicked);
            //
            // m_RadioSort26
            //
            m_RadioSort26.AutoSize = true;
            m_RadioSort26.Location = new Point(30, 210);
            m_RadioSort26.MinimumSize = new Size(120, 20);
            m_RadioSort26.Name = "m_RadioSort26";
            m_RadioSort26.Size = new Size(120, 20);
            m_RadioSort26.TabIndex = 6;
            m_RadioSort26.TabStop = true;
            m_RadioSort26.Text = "Dial Group";
            m_RadioSort26.UseVisualStyleBackColor = true;
            m_RadioSort26.Click += new EventHandler(RadioSort26_Clicked);
            //
            // m_RadioSort25
            //
            m_RadioSort25.AutoSize = true;
            m_RadioSort25.Location = new Point(30, 180);
            m_RadioSort25.MinimumSize = new Size(120, 20);
            m_RadioSort25.Name = "m_RadioSort25";
            m_RadioSort25.Size = new Size(120, 20);
            m_RadioSort25.TabIndex = 5;
            m_RadioSort25.TabStop = true;
            m_RadioSort25.Text = "To Date/Time";
            m_RadioSort25.UseVisualStyleBackColor = true;
            m_RadioSort25.Click += new EventHandler(RadioSort25_Clicked);
            //
            // m_RadioSort24
            //
            m_RadioSort24.AutoSize = true;
            m_RadioSort24.Location = new Point(30, 150);
            m_RadioSort24.MinimumSize = new Size(120, 20);
            m_RadioSort24.Name = "m_RadioSort24";
            m_RadioSort24.Size = new Size(120, 20);
            m_RadioSort24.TabIndex = 4;
            m_RadioSort24.TabStop = true;
            m_RadioSort24.Text = "From Date/Time";
            m_RadioSort24.UseVisualStyleBackColor = true;
            m_RadioSort24.Click += new EventHandler(RadioSort24_Clicked);
            //
            // m_RadioSort23
            //
            m_RadioSort23.AutoSize = true;
            m_RadioSort23.Location = new Point(30, 120);
            m_RadioSort23.MinimumSize = new Size(120, 20);
            m_RadioSort23.Name = "m_RadioSort23";
            m_RadioSort23.Size = new Size(120, 20);
            m_RadioSort23.TabIndex = 3;
            m_RadioSort23.TabStop = true;
            m_RadioSort23.Text = "Amount";
            m_RadioSort23.UseVisualStyleBackColor = true;
            m_RadioSort23.Click += new EventHandler(RadioSort23_Clicked);
            //
            // m_RadioSort22
            //
            m_RadioSort22.AutoSize = true;
            m_RadioSort22.Location = new Point(30, 90);
            m_RadioSort22.MinimumSize = new Size(120, 20);
            m_RadioSort22.Name = "m_RadioSort22";
            m_RadioSort22.Size = new Size(120, 20);
            m_RadioSort22.TabIndex = 2;
            m_RadioSort22.TabStop = true;
            m_RadioSort22.Text = "Duration";
            m_RadioSort22.UseVisualStyleBackColor = true;
            m_RadioSort22.Click += new EventHandler(RadioSort22_Clicked);
            //
            // m_RadioSort21
            //
            m_RadioSort21.AutoSize = true;
            m_RadioSort21.Location = new Point(30, 60);
            m_RadioSort21.MinimumSize = new Size(120, 20);
            m_RadioSort21.Name = "m_RadioSort21";
            m_RadioSort21.Size = new Size(120, 20);
            m_RadioSort21.TabIndex = 1;
            m_RadioSort21.TabStop = true;
            m_RadioSort21.Text = "Call";
            m_RadioSort21.UseVisualStyleBackColor = true;
            m_RadioSort21.Click += new EventHandler(RadioSort21_Clicked);
            //
            // m_RadioSort20
            //
            m_RadioSort20.AutoSize = true;
            m_RadioSort20.Location = new Point(30, 30);
            m_RadioSort20.MinimumSize = new Size(120, 20);
            m_RadioSort20.Name = "m_RadioSort20";
            m_RadioSort20.Size = new Size(120, 20);
            m_RadioSort20.TabIndex = 0;
            m_RadioSort20.TabStop = true;
            m_RadioSort20.Text = "Busy";
            m_RadioSort20.UseVisualStyleBackColor = true;
            m_RadioSort20.Click += new EventHandler(RadioSort20_Clicked);
            //
            // m_GroupMinMax2
            //
            m_GroupMinMax2.Controls.Add(m_RadioMax2);
            m_GroupMinMax2.Controls.Add(m_RadioMin2);
            m_GroupMinMax2.Location = new Point(450, 30);
            m_GroupMinMax2.Name = "m_GroupMinMax2";
            m_GroupMinMax2.Size = new Size(190, 100);
            m_GroupMinMax2.TabIndex = 4;
            m_GroupMinMax2.TabStop = false;
            m_GroupMinMax2.Text = " Min / Max ";
            //
            // m_RadioMax2
            //
            m_RadioMax2.AutoSize = true;
            m_RadioMax2.Location = new Point(30, 60);
            m_RadioMax2.MinimumSize = new Size(120, 20);
            m_RadioMax2.Name = "m_RadioMax2";
            m_RadioMax2.Size = new Size(120, 20);
            m_RadioMax2.TabIndex = 1;
            m_RadioMax2.TabStop = true;
            m_RadioMax2.Text = "Maximum";
            m_RadioMax2.UseVisualStyleBackColor = true;
            m_RadioMax2.Click += new EventHandler(RadioMax2_Clicked);
            //
            // m_RadioMin2
            //
            m_RadioMin2.AutoSize = true;
            m_RadioMin2.Location = new Point(30, 30);
            m_RadioMin2.MinimumSize = new Size(120, 20);
            m_RadioMin2.Name = "m_RadioMin2";
            m_RadioMin2.Size = new Size(120, 20);
            m_RadioMin2.TabIndex = 0;
            m_RadioMin2.TabStop = true;
            m_RadioMin2.Text = "Minimum";
            m_RadioMin2.UseVisualStyleBackColor = true;
            m_RadioMin2.Click += new EventHandler(RadioMin2_Clicked);
            //
            // m_GroupSort1
            //
            m_GroupSort1.Controls.Add(m_RadioSort17);
            m_GroupSort1.Controls.Add(m_RadioSort16);
            m_GroupSort1.Controls.Add(m_RadioSort15);
            m_GroupSort1.Controls.Add(m_RadioSort14);
            m_GroupSort1.Controls.Add(m_RadioSort13);
            m_GroupSort1.Controls.Add(m_RadioSort12);
            m_GroupSort1.Controls.Add(m_RadioSort11);
            m_GroupSort1.Controls.Add(m_RadioSort10);
            m_GroupSort1.Location = new Point(240, 140);
            m_GroupSort1.Name = "m_GroupSort1";
            m_GroupSort1.Size = new Size(190, 290);
            m_GroupSort1.TabIndex = 3;
            m_GroupSort1.TabStop = false;
            m_GroupSort1.Text = " Sort 2 ";
            //
            // m_RadioSort17
            //
            m_RadioSort17.AutoSize = true;
            m_RadioSort17.Location = new Point(30, 240);
            m_RadioSort17.MinimumSize = new Size(120, 20);
            m_RadioSort17.Name = "m_RadioSort17";
            m_RadioSort17.Size = new Size(120, 20);
            m_RadioSort17.TabIndex = 7;
            m_RadioSort17.TabStop = true;
            m_RadioSort17.Text = "Dial Number";
            m_RadioSort17.UseVisualStyleBackColor = true;
            m_RadioSort17.Click += new EventHandler(RadioSort17_Clicked);
            //
            // m_RadioSort16
            //
            m_RadioSort16.AutoSize = true;
            m_RadioSort16.Location = new Point(30, 210);
            m_RadioSort16.MinimumSize = new Size(120, 20);
            m_RadioSort16.Name = "m_RadioSort16";
            m_RadioSort16.Size = new Size(120, 20);
            m_RadioSort16.TabIndex = 6;
            m_RadioSort16.TabStop = true;
            m_RadioSort16.Text = "Dial Group";
            m_RadioSort16.UseVisualStyleBackColor = true;
            m_RadioSort16.Click += new EventHandler(RadioSort16_Clicked);
            //
            // m_RadioSort15
            //
            m_RadioSort15.AutoSize = true;
            m_RadioSort15.Location = new Point(30, 180);
            m_RadioSort15.MinimumSize = new Size(120, 20);
            m_RadioSort15.Name = "m_RadioSort15";
            m_RadioSort15.Size = new Size(120, 20);
            m_RadioSort15.TabIndex = 5;
            m_RadioSort15.TabStop = true;
            m_RadioSort15.Text = "To Date/Time";
            m_RadioSort15.UseVisualStyleBackColor = true;
            m_RadioSort15.Click += new EventHandler(RadioSort15_Clicked);
            //
            // m_RadioSort14
            //
            m_RadioSort14.AutoSize = true;
            m_RadioSort14.Location = new Point(30, 150);
            m_RadioSort14.MinimumSize = new Size(120, 20);
            m_RadioSort14.Name = "m_RadioSort14";
            m_RadioSort14.Size = new Size(120, 20);
            m_RadioSort14.TabIndex = 4;
            m_RadioSort14.TabStop = true;
            m_RadioSort14.Text = "From Date/Time";
            m_RadioSort14.UseVisualStyleBackColor = true;
            m_RadioSort14.Click += new EventHandler(RadioSort14_Clicked);
            //
            // m_RadioSort13
            //
            m_RadioSort13.AutoSize = true;
            m_RadioSort13.Location = new Point(30, 120);
            m_RadioSort13.MinimumSize = new Size(120, 20);
            m_RadioSort13.Name = "m_RadioSort13";
            m_RadioSort13.Size = new Size(120, 20);
            m_RadioSort13.TabIndex = 3;
            m_RadioSort13.TabStop = true;
            m_RadioSort13.Text = "Amount";
            m_RadioSort13.UseVisualStyleBackColor = true;
            m_RadioSort13.Click += new EventHandler(RadioSort13_Clicked);
            //
            // m_RadioSort12
            //
            m_RadioSort12.AutoSize = true;
            m_RadioSort12.Location = new Point(30, 90);
            m_RadioSort12.MinimumSize = new Size(120, 20);
            m_RadioSort12.Name = "m_RadioSort12";
            m_RadioSort12.Size = new Size(120, 20);
            m_RadioSort12.TabIndex = 2;
            m_RadioSort12.TabStop = true;
            m_RadioSort12.Text = "Duration";
            m_RadioSort12.UseVisualStyleBackColor = true;
            m_RadioSort12.Click += new EventHandler(RadioSort12_Clicked);
            //
            // m_RadioSort11
            //
            m_RadioSort11.AutoSize = true;
            m_RadioSort11.Location = new Point(30, 60);
            m_RadioSort11.MinimumSize = new Size(120, 20);
            m_RadioSort11.Name = "m_RadioSort11";
            m_RadioSort11.Size = new Size(120, 20);
            m_RadioSort11.TabIndex = 1;
            m_RadioSort11.TabStop = true;
            m_RadioSort11.Text = "Call";
            m_RadioSort11.UseVisualStyleBackColor = true;
            m_RadioSort11.Click += new EventHandler(RadioSort11_Clicked);
            //
            // m_RadioSort10
            //
            m_RadioSort10.AutoSize = true;
            m_RadioSort10.Location = new Point(30, 30);
            m_RadioSort10.MinimumSize = new Size(120, 20);
            m_RadioSort10.Name = "m_RadioSort10";
            m_RadioSort10.Size = new Size(120, 20);
            m_RadioSort10.TabIndex = 0;
            m_RadioSort10.TabStop = true;
            m_RadioSort10.Text = "Busy";
            m_RadioSort10.UseVisualStyleBackColor = true;
            m_RadioSort10.Click += new EventHandler(RadioSort10_Clicked);
            //
            // m_GroupMinMax1
            //
            m_GroupMinMax1.Controls.Add(m_RadioMax1);
            m_GroupMinMax1.Controls.Add(m_RadioMin1);
            m_GroupMinMax1.Location = new Point(240, 30);
            m_GroupMinMax1.Name = "m_GroupMinMax1";
            m_GroupMinMax1.Size = new Size(190, 100);
            m_GroupMinMax1.TabIndex = 2;
            m_GroupMinMax1.TabStop = false;
            m_GroupMinMax1.Text = " Min / Max ";
            //
            // m_RadioMax1
            //
            m_RadioMax1.AutoSize = true;
            m_RadioMax1.Location = new Point(30, 60);
            m_RadioMax1.MinimumSize = new Size(120, 20);
            m_RadioMax1.Name = "m_RadioMax1";
            m_RadioMax1.Size = new Size(120, 20);
            m_RadioMax1.TabIndex = 1;
            m_RadioMax1.TabStop = true;
            m_RadioMax1.Text = "Maximum";
            m_RadioMax1.UseVisualStyleBackColor = true;
            m_RadioMax1.Click += new EventHandler(RadioMax1_Clicked);
            //
            // m_RadioMin1
            //
            m_RadioMin1.AutoSize = true;
            m_RadioMin1.Location = new Point(30, 30);
            m_RadioMin1.MinimumSize = new Size(120, 20);
            m_RadioMin1.Name = "m_RadioMin1";
            m_RadioMin1.Size = new Size(120, 20);
            m_RadioMin1.TabIndex = 0;
            m_RadioMin1.TabStop = true;
            m_RadioMin1.Text = "Minimum";
            m_RadioMin1.UseVisualStyleBackColor = true;
            m_RadioMin1.Click += new EventHandler(RadioMin1_Clicked);
            //
            // m_GroupSort0
            //
            m_GroupSort0.Controls.Add(m_RadioSort07);
            m_GroupSort0.Controls.Add(m_RadioSort06);
            m_GroupSort0.Controls.Add(m_RadioSort05);
            m_GroupSort0.Controls.Add(m_RadioSort04);
            m_GroupSort0.Controls.Add(m_RadioSort03);
            m_GroupSort0.Controls.Add(m_RadioSort02);
            m_GroupSort0.Controls.Add(m_RadioSort01);
            m_GroupSort0.Controls.Add(m_RadioSort00);
            m_GroupSort0.Location = new Point(30, 140);
            m_GroupSort0.Name = "m_GroupSort0";
            m_GroupSort0.Size = new Size(190, 290);
            m_GroupSort0.TabIndex = 1;
            m_GroupSort0.TabStop = false;
            m_GroupSort0.Text = " Sort 1 ";
            //
            // m_RadioSort07
            //
            m_RadioSort07.AutoSize = true;
            m_RadioSort07.Location = new Point(30, 240);
            m_RadioSort07.MinimumSize = new Size(120, 20);
            m_RadioSort07.Name = "m_RadioSort07";
            m_RadioSort07.Size = new Size(120, 20);
            m_RadioSort07.TabIndex = 7;
            m_RadioSort07.TabStop = true;
            m_RadioSort07.Text = "Dial Number";
            m_RadioSort07.UseVisualStyleBackColor = true;
            m_RadioSort07.Click += new EventHandler(RadioSort07_Clicked);
            //
            // m_RadioSort06
            //
            m_RadioSort06.AutoSize = true;
            m_RadioSort06.Location = new Point(30, 210);
            m_RadioSort06.MinimumSize = new Size(120, 20);
            m_RadioSort06.Name = "m_RadioSort06";
            m_RadioSort06.Size = new Size(120, 20);
            m_RadioSort06.TabIndex = 6;
            m_RadioSort06.TabStop = true;
            m_RadioSort06.Text = "Dial Group";
            m_RadioSort06.UseVisualStyleBackColor = true;
            m_RadioSort06.Click += new EventHandler(RadioSort06_Clicked);
            //
            // m_RadioSort05
            //
            m_RadioSort05.AutoSize = true;
            m_RadioSort05.Location = new Point(30, 180);
            m_RadioSort05.MinimumSize = new Size(120, 20);
            m_RadioSort05.Name = "m_RadioSort05";
            m_RadioSort05.Size = new Size(120, 20);
            m_RadioSort05.TabIndex = 5;
            m_RadioSort05.TabStop = true;
            m_RadioSort05.Text = "To Date/Time";
            m_RadioSort05.UseVisualStyleBackColor = true;
            m_RadioSort05.Click += new EventHandler(RadioSort05_Clicked);
            //
            // m_RadioSort04
            //
            m_RadioSort04.AutoSize = true;
            m_RadioSort04.Location = new Point(30, 150);
            m_RadioSort04.MinimumSize = new Size(120, 20);
            m_RadioSort04.Name = "m_RadioSort04";
            m_RadioSort04.Size = new Size(120, 20);
            m_RadioSort04.TabIndex = 4;
            m_RadioSort04.TabStop = true;
            m_RadioSort04.Text = "From Date/Time";
            m_RadioSort04.UseVisualStyleBackColor = true;
            m_RadioSort04.Click += new EventHandler(RadioSort04_Clicked);
            //
            // m_RadioSort03
            //
            m_RadioSort03.AutoSize = true;
            m_RadioSort03.Location = new Point(30, 120);
            m_RadioSort03.MinimumSize = new Size(120, 20);
            m_RadioSort03.Name = "m_RadioSort03";
            m_RadioSort03.Size = new Size(120, 20);
            m_RadioSort03.TabIndex = 3;
            m_RadioSort03.TabStop = true;
            m_RadioSort03.Text = "Amount";
            m_RadioSort03.UseVisualStyleBackColor = true;
            m_RadioSort03.Click += new EventHandler(RadioSort03_Clicked);
            //
            // m_RadioSort02
            //
            m_RadioSort02.AutoSize = true;
            m_RadioSort02.Location = new Point(30, 90);
            m_RadioSort02.MinimumSize = new Size(120, 20);
            m_RadioSort02.Name = "m_RadioSort02";
            m_RadioSort02.Size = new Size(120, 20);
            m_RadioSort02.TabIndex = 2;
            m_RadioSort02.TabStop = true;
            m_RadioSort02.Text = "Duration";
            m_RadioSort02.UseVisualStyleBackColor = true;
            m_RadioSort02.Click += new EventHandler(RadioSort02_Clicked);
            //
            // m_RadioSort01
            //
            m_RadioSort01.AutoSize = true;
            m_RadioSort01.Location = new Point(30, 60);
            m_RadioSort01.MinimumSize = new Size(120, 20);
            m_RadioSort01.Name = "m_RadioSort01";
            m_RadioSort01.Size = new Size(120, 20);
            m_RadioSort01.TabIndex = 1;
            m_RadioSort01.TabStop = true;
            m_RadioSort01.Text = "Call";
            m_RadioSort01.UseVisualStyleBackColor = true;
            m_RadioSort01.Click += new EventHandler(RadioSort01_Clicked);
            //
            // m_RadioSort00
            //
            m_RadioSort00.AutoSize = true;
            m_RadioSort00.Location = new Point(30, 30);
            m_RadioSort00.MinimumSize = new Size(120, 20);
            m_RadioSort00.Name = "m_RadioSort00";
            m_RadioSort00.Size = new Size(120, 20);
            m_RadioSort00.TabIndex = 0;
            m_RadioSort00.TabStop = true;
            m_RadioSort00.Text = "Busy";
            m_RadioSort00.UseVisualStyleBackColor = true;
            m_RadioSort00.Click += new EventHandler(RadioSort00_Clicked);
            //
            // m_GroupMinMax0
            //
            m_GroupMinMax0.Controls.Add(m_RadioMax0);
            m_GroupMinMax0.Controls.Add(m_RadioMin0);
            m_GroupMinMax0.Location = new Point(30, 30);
            m_GroupMinMax0.Name = "m_GroupMinMax0";
            m_GroupMinMax0.Size = new Size(190, 100);
            m_GroupMinMax0.TabIndex = 0;
            m_GroupMinMax0.TabStop = false;
            m_GroupMinMax0.Text = " Min / Max ";
            //
            // m_RadioMax0
            //
            m_RadioMax0.AutoSize = true;
            m_RadioMax0.Location = new Point(30, 60);
            m_RadioMax0.MinimumSize = new Size(120, 20);
            m_RadioMax0.Name = "m_RadioMax0";
            m_RadioMax0.Size = new Size(120, 20);
            m_RadioMax0.TabIndex = 1;
            m_RadioMax0.TabStop = true;
            m_RadioMax0.Text = "Maximum";
            m_RadioMax0.UseVisualStyleBackColor = true;
            m_RadioMax0.Click += new EventHandler(RadioMax0_Clicked);
            //
            // m_RadioMin0
            //
            m_RadioMin0.AutoSize = true;
            m_RadioMin0.Location = new Point(30, 30);
            m_RadioMin0.MinimumSize = new Size(120, 20);
            m_RadioMin0.Name = "m_RadioMin0";
            m_RadioMin0.Size = new Size(120, 20);
            m_RadioMin0.TabIndex = 0;
            m_RadioMin0.TabStop = true;
            m_RadioMin0.Text = "Minimum";
            m_RadioMin0.UseVisualStyleBackColor = true;
            m_RadioMin0.Click += new EventHandler(RadioMin0_Clicked);
            //
            // m_TabZoom
            //
            m_TabZoom.Controls.Add(m_GroupRelation);
            m_TabZoom.Controls.Add(m_GroupDialNumber);
            m_TabZoom.Controls.Add(m_GroupZoom);
            m_TabZoom.Controls.Add(m_GroupTime);
            m_TabZoom.Controls.Add(m_GroupAuthorize);
            m_TabZoom.Controls.Add(m_GroupPrivate);
            m_TabZoom.Controls.Add(m_GroupTransfer);
            m_TabZoom.Location = new Point(4, 24);
            m_TabZoom.Name = "m_TabZoom";
            m_TabZoom.Padding = new Padding(3);
            m_TabZoom.Size = new Size(672, 572);
            m_TabZoom.TabIndex = 1;
            m_TabZoom.Text = "Zoom Conditions";
            m_TabZoom.UseVisualStyleBackColor = true;
            //
            // m_GroupRelation
            //
            m_GroupRelation.Controls.Add(m_Relation3);
            m_GroupRelation.Controls.Add(m_Relation2);
            m_GroupRelation.Controls.Add(m_Relation1);
            m_GroupRelation.Location = new Point(30, 490);
            m_GroupRelation.Name = "m_GroupRelation";
            m_GroupRelation.Size = new Size(610, 60);
            m_GroupRelation.TabIndex = 6;
            m_GroupRelation.TabStop = false;
            //
            // m_Relation3
            //
            m_Relation3.AutoSize = true;
            m_Relation3.Location = new Point(460, 25);
            m_Relation3.MinimumSize = new Size(120, 20);
            m_Relation3.Name = "m_Relation3";
            m_Relation3.Size = new Size(120, 20);
            m_Relation3.TabIndex = 2;
            m_Relation3.Text = "Dial Group";
            m_Relation3.UseVisualStyleBackColor = true;
            //
            // m_Relation2
            //
            m_Relation2.AutoSize = true;
            m_Relation2.Location = new Point(245, 25);
            m_Relation2.MinimumSize = new Size(120, 20);
            m_Relation2.Name = "m_Relation2";
            m_Relation2.Size = new Size(120, 20);
            m_Relation2.TabIndex = 1;
            m_Relation2.Text = "Trunk / Port";
            m_Relation2.UseVisualStyleBackColor = true;
            //
            // m_Relation1
            //
            m_Relation1.AutoSize = true;
            m_Relation1.Location = new Point(30, 25);
            m_Relation1.MinimumSize = new Size(120, 20);
            m_Relation1.Name = "m_Relation1";
            m_Relation1.Size = new Size(120, 20);
            m_Relation1.TabIndex = 0;
            m_Relation1.Text = "Extension";
            m_Relation1.UseVisualStyleBackColor = true;
            //
            // m_GroupDialNumber
            //
            m_GroupDialNumber.Controls.Add(m_TextDialNum7);
            m_GroupDialNumber.Controls.Add(m_TextDialNum6);
            m_GroupDialNumber.Controls.Add(m_TextDialNum5);
            m_GroupDialNumber.Controls.Add(m_TextDialNum4);
            m_GroupDialNumber.Controls.Add(m_TextDialNum3);
            m_GroupDialNumber.Controls.Add(m_TextDialNum2);
            m_GroupDialNumber.Controls.Add(m_TextDialNum1);
            m_GroupDialNumber.Controls.Add(m_TextDialNum0);
            m_GroupDialNumber.Location = new Point(230, 265);
            m_GroupDialNumber.Name = "m_GroupDialNumber";
            m_GroupDialNumber.Size = new Size(410, 215);
            m_GroupDialNumber.TabIndex = 5;
            m_GroupDialNumber.TabStop = false;
            m_GroupDialNumber.Text = " Find the Dial Number ";
            //
            // m_TextDialNum7
            //
            m_TextDialNum7.Location = new Point(220, 160);
            m_TextDialNum7.MinimumSize = new Size(160, 20);
            m_TextDialNum7.Name = "m_TextDialNum7";
            m_TextDialNum7.Size = new Size(160, 21);
            m_TextDialNum7.TabIndex = 7;
            //
            // m_TextDialNum6
            //
            m_TextDialNum6.Location = new Point(220, 120);
            m_TextDialNum6.MinimumSize = new Size(160, 20);
            m_TextDialNum6.Name = "m_TextDialNum6";
            m_TextDialNum6.Size = new Size(160, 21);
            m_TextDialNum6.TabIndex = 6;
            //
            // m_TextDialNum5
            //
            m_TextDialNum5.Location = new Point(220, 80);
            m_TextDialNum5.MinimumSize = new Size(160, 20);
            m_TextDialNum5.Name = "m_TextDialNum5";
            m_TextDialNum5.Size = new Size(160, 21);
            m_TextDialNum5.TabIndex = 5;
            //
            // m_TextDialNum4
            //
            m_TextDialNum4.Location = new Point(220, 40);
            m_TextDialNum4.MinimumSize = new Size(160, 20);
            m_TextDialNum4.Name = "m_TextDialNum4";
            m_TextDialNum4.Size = new Size(160, 21);
            m_TextDialNum4.TabIndex = 4;
            //
            // m_TextDialNum3
            //
            m_TextDialNum3.Location = new Point(30, 160);
            m_TextDialNum3.MinimumSize = new Size(160, 20);
            m_TextDialNum3.Name = "m_TextDialNum3";
            m_TextDialNum3.Size = new Size(160, 21);
            m_TextDialNum3.TabIndex = 3;
            //
            // m_TextDialNum2
            //
            m_TextDialNum2.Location = new Point(30, 120);
            m_TextDialNum2.MinimumSize = new Size(160, 20);
            m_TextDialNum2.Name = "m_TextDialNum2";
            m_TextDialNum2.Size = new Size(160, 21);
            m_TextDialNum2.TabIndex = 2;
            //
            // m_TextDialNum1
            //
            m_TextDialNum1.Location = new Point(30, 80);
            m_TextDialNum1.MinimumSize = new Size(160, 20);
            m_TextDialNum1.Name = "m_TextDialNum1";
            m_TextDialNum1.Size = new Size(160, 21);
            m_TextDialNum1.TabIndex = 1;
            //
            // m_TextDialNum0
            //
            m_TextDialNum0.Location = new Point(30, 40);
            m_TextDialNum0.MinimumSize = new Size(160, 20);
            m_TextDialNum0.Name = "m_TextDialNum0";
            m_TextDialNum0.Size = new Size(160, 21);
            m_TextDialNum0.TabIndex = 0;
            //
            // m_GroupZoom
            //
            m_GroupZoom.Controls.Add(m_TextMaxMoney);
            m_GroupZoom.Controls.Add(m_LabelMaxMoney);
            m_GroupZoom.Controls.Add(m_TextMinMoney);
            m_GroupZoom.Controls.Add(m_LabelMinMoney);
            m_GroupZoom.Controls.Add(m_PickerMaxLong);
            m_GroupZoom.Controls.Add(m_LabelMaxLong);
            m_GroupZoom.Controls.Add(m_PickerMinLong);
            m_GroupZoom.Controls.Add(m_LabelMinLong);
            m_GroupZoom.Location = new Point(230, 130);
            m_GroupZoom.Name = "m_GroupZoom";
            m_GroupZoom.Size = new Size(410, 120);
            m_GroupZoom.TabIndex = 4;
            m_GroupZoom.TabStop = false;
            m_GroupZoom.Text = " Min / Max ( of each record ) ";
            //
            // m_TextMaxMoney
            //
            m_TextMaxMoney.Location = new Point(300, 70);
            m_TextMaxMoney.MinimumSize = new Size(80, 20);
            m_TextMaxMoney.Name = "m_TextMaxMoney";
            m_TextMaxMoney.Size = new Size(80, 21);
            m_TextMaxMoney.TabIndex = 7;
            m_TextMaxMoney.KeyPress += new KeyPressEventHandler(TextNumber_KeyPress);
            //
            // m_LabelMaxMoney
            //
            m_LabelMaxMoney.AutoSize = true;
            m_LabelMaxMoney.Location = new Point(220, 73);
            m_LabelMaxMoney.MinimumSize = new Size(75, 14);
            m_LabelMaxMoney.Name = "m_LabelMaxMoney";
            m_LabelMaxMoney.Size = new Size(75, 15);
            m_LabelMaxMoney.TabIndex = 6;
            m_LabelMaxMoney.Text = "Max. Money";
            //
            // m_TextMinMoney
            //
            m_TextMinMoney.Location = new Point(300, 39);
            m_TextMinMoney.MinimumSize = new Size(80, 20);
            m_TextMinMoney.Name = "m_TextMinMoney";
            m_TextMinMoney.Size = new Size(80, 21);
            m_TextMinMoney.TabIndex = 5;
            m_TextMinMoney.KeyPress += new KeyPressEventHandler(TextNumber_KeyPress);
            //
            // m_LabelMinMoney
            //
            m_LabelMinMoney.AutoSize = true;
            m_LabelMinMoney.Location = new Point(220, 43);
            m_LabelMinMoney.MinimumSize = new Size(75, 14);
            m_LabelMinMoney.Name = "m_LabelMinMoney";
            m_LabelMinMoney.Size = new Size(75, 15);
            m_LabelMinMoney.TabIndex = 4;
            m_LabelMinMoney.Text = "Min. Money";
            //
            // m_PickerMaxLong
            //
            m_PickerMaxLong.Format = DateTimePickerFormat.Time;
            m_PickerMaxLong.Location = new Point(110, 70);
            m_PickerMaxLong.Name = "m_PickerMaxLong";
            m_PickerMaxLong.ShowUpDown = true;
            m_PickerMaxLong.Size = new Size(80, 21);
            m_PickerMaxLong.TabIndex = 3;
            m_PickerMaxLong.Value = new DateTime(2023, 1, 1, 10, 10, 10, 0);
            //
            // m_LabelMaxLong
            //
            m_LabelMaxLong.AutoSize = true;
            m_LabelMaxLong.Location = new Point(30, 73);
            m_LabelMaxLong.MinimumSize = new Size(75, 14);
            m_LabelMaxLong.Name = "m_LabelMaxLong";
            m_LabelMaxLong.Size = new Size(75, 15);
            m_LabelMaxLong.TabIndex = 2;
            m_LabelMaxLong.Text = "Max. Long";
            //
            // m_PickerMinLong
            //
            m_PickerMinLong.Format = DateTimePickerFormat.Time;
            m_PickerMinLong.Location = new Point(110, 40);
            m_PickerMinLong.Name = "m_PickerMinLong";
            m_PickerMinLong.ShowUpDown = true;
            m_PickerMinLong.Size = new Size(80, 21);
            m_PickerMinLong.TabIndex = 1;
            m_PickerMinLong.Value = new DateTime(2023, 1, 1, 0, 0, 0, 0);
            //
            // m_LabelMinLong
            //
            m_LabelMinLong.AutoSize = true;
            m_LabelMinLong.Location = new Point(30, 43);
            m_LabelMinLong.MinimumSize = new Size(75, 14);
            m_LabelMinLong.Name = "m_LabelMinLong";
            m_LabelMinLong.Size = new Size(75, 15);
            m_LabelMinLong.TabIndex = 0;
            m_LabelMinLong.Text = "Min. Long";
            //
            // m_GroupTime
            //
            m_GroupTime.Controls.Add(m_PickerEnded);
            m_GroupTime.Controls.Add(m_LabelEnded);
            m_GroupTime.Controls.Add(m_PickerStart);
            m_GroupTime.Controls.Add(m_LabelStart);
            m_GroupTime.Location = new Point(230, 30);
            m_GroupTime.Name = "m_GroupTime";
            m_GroupTime.Size = new Size(410, 90);
            m_GroupTime.TabIndex = 3;
            m_GroupTime.TabStop = false;
            m_GroupTime.Text = " Between-Times ( of each day ) ";
            //
            // m_PickerEnded
            //
            m_PickerEnded.Format = DateTimePickerFormat.Time;
            m_PickerEnded.Location = new Point(300, 40);
            m_PickerEnded.Name = "m_PickerEnded";
            m_PickerEnded.ShowUpDown = true;
            m_PickerEnded.Size = new Size(80, 21);
            m_PickerEnded.TabIndex = 3;
            m_PickerEnded.Value = new DateTime(2023, 1, 1, 23, 59, 59, 0);
            //
            // m_LabelEnded
            //
            m_LabelEnded.AutoSize = true;
            m_LabelEnded.Location = new Point(220, 43);
            m_LabelEnded.MinimumSize = new Size(75, 14);
            m_LabelEnded.Name = "m_LabelEnded";
            m_LabelEnded.Size = new Size(75, 15);
            m_LabelEnded.TabIndex = 2;
            m_LabelEnded.Text = "End Time";
            //
            // m_PickerStart
            //
            m_PickerStart.Format = DateTimePickerFormat.Time;
            m_PickerStart.Location = new Point(110, 40);
            m_PickerStart.Name = "m_PickerStart";
            m_PickerStart.ShowUpDown = true;
            m_PickerStart.Size = new Size(80, 21);
            m_PickerStart.TabIndex = 1;
            m_PickerStart.Value = new DateTime(2023, 1, 1, 0, 0, 0, 0);
            //
            // m_LabelStart
            //
            m_LabelStart.AutoSize = true;
            m_LabelStart.Location = new Point(30, 43);
            m_LabelStart.MinimumSize = new Size(75, 14);
            m_LabelStart.Name = "m_LabelStart";
            m_LabelStart.Size = new Size(75, 15);
            m_LabelStart.TabIndex = 0;
            m_LabelStart.Text = "Start Time";
            //
            // m_GroupAuthorize
            //
            m_GroupAuthorize.Controls.Add(m_Authorize3);
            m_GroupAuthorize.Controls.Add(m_Authorize2);
            m_GroupAuthorize.Controls.Add(m_Authorize1);
            m_GroupAuthorize.Controls.Add(m_Authorize0);
            m_GroupAuthorize.Location = new Point(30, 320);
            m_GroupAuthorize.MinimumSize = new Size(180, 160);
            m_GroupAuthorize.Name = "m_GroupAuthorize";
            m_GroupAuthorize.Size = new Size(180, 160);
            m_GroupAuthorize.TabIndex = 2;
            m_GroupAuthorize.TabStop = false;
            m_GroupAuthorize.Text = " Authorize / Account ";
            //
            // m_Authorize3
            //
            m_Authorize3.AutoSize = true;
            m_Authorize3.Location = new Point(30, 120);
            m_Authorize3.MinimumSize = new Size(120, 20);
            m_Authorize3.Name = "m_Authorize3";
            m_Authorize3.Size = new Size(120, 20);
            m_Authorize3.TabIndex = 3;
            m_Authorize3.Text = "Authorized Caller";
            m_Authorize3.UseVisualStyleBackColor = true;
            //
            // m_Authorize2
            //
            m_Authorize2.AutoSize = true;
            m_Authorize2.Location = new Point(30, 90);
            m_Authorize2.MinimumSize = new Size(120, 20);
            m_Authorize2.Name = "m_Authorize2";
            m_Authorize2.Size = new Size(120, 20);
            m_Authorize2.TabIndex = 2;
            m_Authorize2.Text = "Self - calling";
            m_Authorize2.UseVisualStyleBackColor = true;
            //
            // m_Authorize1
            //
            m_Authorize1.AutoSize = true;
            m_Authorize1.Location = new Point(30, 60);
            m_Authorize1.MinimumSize = new Size(120, 20);
            m_Authorize1.Name = "m_Authorize1";
            m_Authorize1.Size = new Size(120, 20);
            m_Authorize1.TabIndex = 1;
            m_Authorize1.Text = "Conference";
            m_Authorize1.UseVisualStyleBackColor = true;
            //
            // m_Authorize0
            //
            m_Authorize0.AutoSize = true;
            m_Authorize0.Location = new Point(30, 30);
            m_Authorize0.MinimumSize = new Size(120, 20);
            m_Authorize0.Name = "m_Authorize0";
            m_Authorize0.Size = new Size(120, 20);
            m_Authorize0.TabIndex = 0;
            m_Authorize0.Text = "Normal";
            m_Authorize0.UseVisualStyleBackColor = true;
            //
            // m_GroupPrivate
            //
            m_GroupPrivate.Controls.Add(m_Private2);
            m_GroupPrivate.Controls.Add(m_Private1);
            m_GroupPrivate.Controls.Add(m_Private0);
            m_GroupPrivate.Location = new Point(30, 190);
            m_GroupPrivate.MinimumSize = new Size(180, 120);
            m_GroupPrivate.Name = "m_GroupPrivate";
            m_GroupPrivate.Size = new Size(180, 120);
            m_GroupPrivate.TabIndex = 1;
            m_GroupPrivate.TabStop = false;
            m_GroupPrivate.Text = " Private / Work";
            //
            // m_Private2
            //
            m_Private2.AutoSize = true;
            m_Private2.Location = new Point(30, 85);
            m_Private2.MinimumSize = new Size(120, 20);
            m_Private2.Name = "m_Private2";
            m_Private2.Size = new Size(120, 20);
            m_Private2.TabIndex = 2;
            m_Private2.Text = "Work";
            m_Private2.UseVisualStyleBackColor = true;
            //
            // m_Private1
            //
            m_Private1.AutoSize = true;
            m_Private1.Location = new Point(30, 55);
            m_Private1.MinimumSize = new Size(120, 20);
            m_Private1.Name = "m_Private1";
            m_Private1.Size = new Size(120, 20);
            m_Private1.TabIndex = 1;
            m_Private1.Text = "Private";
            m_Private1.UseVisualStyleBackColor = true;
            //
            // m_Private0
            //
            m_Private0.AutoSize = true;
            m_Private0.Location = new Point(30, 25);
            m_Private0.MinimumSize = new Size(120, 20);
            m_Private0.Name = "m_Private0";
            m_Private0.Size = new Size(120, 20);
            m_Private0.TabIndex = 0;
            m_Private0.Text = "Normal";
            m_Private0.UseVisualStyleBackColor = true;
            //
            // m_GroupTransfer
            //
            m_GroupTransfer.Controls.Add(m_Transfer3);
            m_GroupTransfer.Controls.Add(m_Transfer2);
            m_GroupTransfer.Controls.Add(m_Transfer1);
            m_GroupTransfer.Controls.Add(m_Transfer0);
            m_GroupTransfer.Location = new Point(30, 30);
            m_GroupTransfer.MinimumSize = new Size(180, 150);
            m_GroupTransfer.Name = "m_GroupTransfer";
            m_GroupTransfer.Size = new Size(180, 150);
            m_GroupTransfer.TabIndex = 0;
            m_GroupTransfer.TabStop = false;
            m_GroupTransfer.Text = " Transfer ";
            //
            // m_Transfer3
            //
            m_Transfer3.AutoSize = true;
            m_Transfer3.Location = new Point(30, 115);
            m_Transfer3.MinimumSize = new Size(120, 20);
            m_Transfer3.Name = "m_Transfer3";
            m_Transfer3.Size = new Size(120, 20);
            m_Transfer3.TabIndex = 3;
            m_Transfer3.Text = "Total Transfer";
            m_Transfer3.UseVisualStyleBackColor = true;
            //
            // m_Transfer2
            //
            m_Transfer2.AutoSize = true;
            m_Transfer2.Location = new Point(30, 85);
            m_Transfer2.MinimumSize = new Size(120, 20);
            m_Transfer2.Name = "m_Transfer2";
            m_Transfer2.Size = new Size(120, 20);
            m_Transfer2.TabIndex = 2;
            m_Transfer2.Text = "Next Transfer";
            m_Transfer2.UseVisualStyleBackColor = true;
            //
            // m_Transfer1
            //
            m_Transfer1.AutoSize = true;
            m_Transfer1.Location = new Point(30, 55);
            m_Transfer1.MinimumSize = new Size(120, 20);
            m_Transfer1.Name = "m_Transfer1";
            m_Transfer1.Size = new Size(120, 20);
            m_Transfer1.TabIndex = 1;
            m_Transfer1.Text = "First Transfer";
            m_Transfer1.UseVisualStyleBackColor = true;
            //
            // m_Transfer0
            //
            m_Transfer0.AutoSize = true;
            m_Transfer0.Location = new Point(30, 25);
            m_Transfer0.MinimumSize = new Size(120, 20);
            m_Transfer0.Name = "m_Transfer0";
            m_Transfer0.Size = new Size(120, 20);
            m_Transfer0.TabIndex = 0;
            m_Transfer0.Text = "Normal";
            m_Transfer0.UseVisualStyleBackColor = true;
            //
            // m_ButtonCancel
            //
            m_ButtonCancel.Font = new Font("Microsoft Sans Serif", 9F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(222)));
            m_ButtonCancel.Location = new Point(440, 645);
            m_ButtonCancel.MinimumSize = new Size(100, 30);
            m_ButtonCancel.Name = "m_ButtonCancel";
            m_ButtonCancel.Size = new Size(100, 30);
            m_ButtonCancel.TabIndex = 2;
            m_ButtonCancel.Text = "Cancel";
            m_ButtonCancel.UseVisualStyleBackColor = true;
            m_ButtonCancel.Click += new EventHandler(ButtonCancel_Click);
            //
            // m_ButtonOK
            //
            m_ButtonOK.Font = new Font("Microsoft Sans Serif", 9F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(222)));
            m_ButtonOK.Location = new Point(200, 645);
            m_ButtonOK.MinimumSize = new Size(100, 30);
            m_ButtonOK.Name = "m_ButtonOK";
            m_ButtonOK.Size = new Size(100, 30);
            m_ButtonOK.TabIndex = 1;
            m_ButtonOK.Text = "OK";
            m_ButtonOK.UseVisualStyleBackColor = true;
            m_ButtonOK.Click += new EventHandler(ButtonOK_Click);
            //
            // UserOptionPhoneDial
            //
            AutoScaleDimensions = new SizeF(6F, 13F);
            AutoScaleMode = AutoScaleMode.Font;
            Controls.Add(m_ButtonCancel);
            Controls.Add(m_ButtonOK);
            Controls.Add(m_TabControl);
            MinimumSize = new Size(740, 690);
            Name = "UserOptionPhoneDial";
            Size = new Size(740, 690);
            Load += new EventHandler(OnLoaded);
            m_TabControl.ResumeLayout(false);
            m_TabSort.ResumeLayout(false);
            m_GroupAmount.ResumeLayout(false);
            m_GroupAmount.PerformLayout();
            m_GroupDuration.ResumeLayout(false);
            m_GroupDuration.PerformLayout();
            m_GroupCall.ResumeLayout(false);
            m_GroupCall.PerformLayout();
            m_GroupSort2.ResumeLayout(false);
            m_GroupSort2.PerformLayout();
            m_GroupMinMax2.ResumeLayout(false);
            m_GroupMinMax2.PerformLayout();
            m_GroupSort1.ResumeLayout(false);
            m_GroupSort1.PerformLayout();
            m_GroupMinMax1.ResumeLayout(false);
            m_GroupMinMax1.PerformLayout();
            m_GroupSort0.ResumeLayout(false);
            m_GroupSort0.PerformLayout();
            m_GroupMinMax0.ResumeLayout(false);
            m_GroupMinMax0.PerformLayout();
            m_TabZoom.ResumeLayout(false);
            m_GroupRelation.ResumeLayout(false);
            m_GroupRelation.PerformLayout();
            m_GroupDialNumber.ResumeLayout(false);
            m_GroupDialNumber.PerformLayout();
            m_GroupZoom.ResumeLayout(false);
            m_GroupZoom.PerformLayout();
            m_GroupTime.ResumeLayout(false);
            m_GroupTime.PerformLayout();
            m_GroupAuthorize.ResumeLayout(false);
            m_GroupAuthorize.PerformLayout();
            m_GroupPrivate.ResumeLayout(false);
            m_GroupPrivate.PerformLayout();
            m_GroupTransfer.ResumeLayout(false);
            m_GroupTransfer.PerformLayout();
            ResumeLayout(false);
        }
        #endregion
    }
    #endregion
}
