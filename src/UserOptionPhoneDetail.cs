/*
 * Collects the settings for a call-cost report and hands them to a host: three sort keys, each
 * with a direction, a report layout, and a set of call filters. The host writes the starting
 * values through the properties and get/set methods, then shows the control. OnLoaded copies the
 * sort and layout values onto the radio buttons once, at load time. Radio button clicks write each
 * choice back into the plain fields. The filter accessors read and write the check boxes, text
 * boxes and time pickers directly, and the OK and Cancel buttons raise events for the host.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace WinForm
{
    /// <summary>
    /// One Windows Forms user control holding two tab pages: sort conditions (three sort keys plus
    /// layout) and zoom conditions (filters). The sort and layout choices live in int fields that
    /// mirror the radio buttons, while every filter value is read straight from its control.
    /// </summary>
    public class UserOptionPhoneDetail : System.Windows.Forms.UserControl
    {
        /// <summary>
        /// Selected layout, 0 to 3, matching m_RadioForm0 to m_RadioForm3. OnLoaded resets any
        /// other value to 0, and RadioFormN_Clicked overwrites it.
        /// </summary>
        private int m_ModeFORM = 0;
        private System.ComponentModel.IContainer components;
        /// <summary>
        /// Label language read once in OnLoaded: 0 swaps in the Thai captions, and any other value
        /// keeps the English captions set in InitializeComponent.
        /// </summary>
        private int m_Language = 0;
        
        private System.Windows.Forms.TabControl m_TabControl;
        private System.Windows.Forms.TabPage m_TabSort;
        private System.Windows.Forms.TabPage m_TabZoom;

        /// <summary>
        /// Each sort key has its own GroupBox for direction and its own GroupBox for field. Radio
        /// buttons are mutually exclusive only within their container, so the three keys can be
        /// chosen independently.
        /// </summary>
        private System.Windows.Forms.GroupBox m_GroupMinMax0;
        private System.Windows.Forms.RadioButton m_RadioMin0;
        private System.Windows.Forms.RadioButton m_RadioMax0;
        private System.Windows.Forms.GroupBox m_GroupSort0;
        private System.Windows.Forms.RadioButton m_RadioSort01;
        private System.Windows.Forms.RadioButton m_RadioSort00;
        private System.Windows.Forms.RadioButton m_RadioSort03;
        private System.Windows.Forms.RadioButton m_RadioSort02;
        private System.Windows.Forms.RadioButton m_RadioSort04;
        private System.Windows.Forms.RadioButton m_RadioSort09;
        private System.Windows.Forms.RadioButton m_RadioSort08;
        private System.Windows.Forms.RadioButton m_RadioSort07;
        private System.Windows.Forms.RadioButton m_RadioSort06;
        private System.Windows.Forms.RadioButton m_RadioSort05;
        private System.Windows.Forms.GroupBox m_GroupMinMax1;
        private System.Windows.Forms.RadioButton m_RadioMax1;
        private System.Windows.Forms.RadioButton m_RadioMin1;
        private System.Windows.Forms.GroupBox m_GroupMinMax2;
        private System.Windows.Forms.RadioButton m_RadioMax2;
        private System.Windows.Forms.RadioButton m_RadioMin2;
        private System.Windows.Forms.GroupBox m_GroupSort1;
        private System.Windows.Forms.RadioButton m_RadioSort19;
        private System.Windows.Forms.RadioButton m_RadioSort18;
        private System.Windows.Forms.RadioButton m_RadioSort17;
        private System.Windows.Forms.RadioButton m_RadioSort16;
        private System.Windows.Forms.RadioButton m_RadioSort15;
        private System.Windows.Forms.RadioButton m_RadioSort14;
        private System.Windows.Forms.RadioButton m_RadioSort13;
        private System.Windows.Forms.RadioButton m_RadioSort12;
        private System.Windows.Forms.RadioButton m_RadioSort11;
        private System.Windows.Forms.RadioButton m_RadioSort10;
        private System.Windows.Forms.GroupBox m_GroupSort2;
        private System.Windows.Forms.RadioButton m_RadioSort29;
        private System.Windows.Forms.RadioButton m_RadioSort28;
        private System.Windows.Forms.RadioButton m_RadioSort27;
        private System.Windows.Forms.RadioButton m_RadioSort26;
        private System.Windows.Forms.RadioButton m_RadioSort25;
        private System.Windows.Forms.RadioButton m_RadioSort24;
        private System.Windows.Forms.RadioButton m_RadioSort23;
        private System.Windows.Forms.RadioButton m_RadioSort22;
        private System.Windows.Forms.RadioButton m_RadioSort21;
        private System.Windows.Forms.RadioButton m_RadioSort20;
        /// <summary>
        /// The filter groups use check boxes rather than radio buttons, so any combination,
        /// including none or all, can be ticked. No code here links one box to another.
        /// </summary>
        private System.Windows.Forms.GroupBox m_GroupTransfer;
        private System.Windows.Forms.CheckBox m_Transfer0;
        private System.Windows.Forms.CheckBox m_Transfer1;
        private System.Windows.Forms.CheckBox m_Transfer2;
        private System.Windows.Forms.CheckBox m_Transfer3;
        private System.Windows.Forms.GroupBox m_GroupPrivate;
        private System.Windows.Forms.CheckBox m_Private2;
        private System.Windows.Forms.CheckBox m_Private1;
        private System.Windows.Forms.CheckBox m_Private0;
        private System.Windows.Forms.GroupBox m_GroupAuthorize;
        private System.Windows.Forms.CheckBox m_Authorize3;
        private System.Windows.Forms.CheckBox m_Authorize2;
        private System.Windows.Forms.CheckBox m_Authorize1;
        private System.Windows.Forms.CheckBox m_Authorize0;
        private System.Windows.Forms.GroupBox m_GroupTime;
        private System.Windows.Forms.Label m_LabelStart;
        private System.Windows.Forms.DateTimePicker m_PickerEnded;
        private System.Windows.Forms.Label m_LabelEnded;
        private System.Windows.Forms.DateTimePicker m_PickerStart;
        private System.Windows.Forms.GroupBox m_GroupZoom;
        private System.Windows.Forms.Label m_LabelMinLong;
        private System.Windows.Forms.Label m_LabelMinMoney;
        private System.Windows.Forms.DateTimePicker m_PickerMaxLong;
        private System.Windows.Forms.Label m_LabelMaxLong;
        private System.Windows.Forms.DateTimePicker m_PickerMinLong;
        private System.Windows.Forms.TextBox m_TextMaxMoney;
        private System.Windows.Forms.Label m_LabelMaxMoney;
        private System.Windows.Forms.TextBox m_TextMinMoney;
        private System.Windows.Forms.GroupBox m_GroupDialNumber;
        private System.Windows.Forms.TextBox m_TextDialNum0;
        private System.Windows.Forms.TextBox m_TextDialNum7;
        private System.Windows.Forms.TextBox m_TextDialNum6;
        private System.Windows.Forms.TextBox m_TextDialNum5;
        private System.Windows.Forms.TextBox m_TextDialNum4;
        private System.Windows.Forms.TextBox m_TextDialNum3;
        private System.Windows.Forms.TextBox m_TextDialNum2;
        private System.Windows.Forms.TextBox m_TextDialNum1;
        private System.Windows.Forms.Button m_ButtonCancel;
        private System.Windows.Forms.Button m_ButtonOK;
        private System.Windows.Forms.GroupBox m_GroupFrom;
        private System.Windows.Forms.RadioButton m_RadioForm3;
        private System.Windows.Forms.RadioButton m_RadioForm2;
        private System.Windows.Forms.RadioButton m_RadioForm1;
        private System.Windows.Forms.RadioButton m_RadioForm0;
        private System.Windows.Forms.GroupBox m_GroupRelation;
        private System.Windows.Forms.CheckBox m_Relation3;
        private System.Windows.Forms.CheckBox m_Relation2;
        private System.Windows.Forms.CheckBox m_Relation1;
        /// <summary>
        /// Direction of each sort key: 0 means ascending (the Min radio) and 1 means descending
        /// (the Max radio). The array has four slots, but getPhoneFLAG and setPhoneFLAG reach only
        /// indexes 0 to 2.
        /// </summary>
        private int[] m_PhoneFLAG = { 0, 0, 0, 0 };
        /// <summary>
        /// Field used by each sort key, 0 to 9, matching radio buttons m_RadioSortK0 to K9 of key K
        /// (End, Start, Amount, Duration, Dial Group, Trunk, Extension, Authorize / Account, Access
        /// Code, Dial Number). Only indexes 0 to 2 are reachable.
        /// </summary>
        private int[] m_PhoneSORT = { 0, 0, 0, 0 };

        /// <summary>
        /// Field initializers have already run, so the sort and flag arrays start at all zeros and
        /// the layout at 0 before the controls are built here.
        /// </summary>
        public UserOptionPhoneDetail()
        {
            InitializeComponent();
        }
        /// <summary>
        /// Runs on the control's Load event. Language, ModeFORM and the sort and flag values must
        /// be set before the control is first shown, because they are copied onto the buttons only
        /// here; later setter calls change the fields but not the visible selection.
        /// </summary>
        private void OnLoaded(object sender, EventArgs e)
        {
            // Only Language 0 rewrites captions. Controls with no line below keep their English
            // designer text in both languages.
            if (Language == 0)
            {
                m_GroupMinMax0.Text = "จัดเรียง  ลำดับที่ 1";
                m_GroupMinMax1.Text = "จัดเรียง  ลำดับที่ 2";
                m_GroupMinMax2.Text = "จัดเรียง  ลำดับที่ 3";

                m_RadioMin0.Text = m_RadioMin1.Text = m_RadioMin2.Text = "น้อย -> มาก";
                m_RadioMax0.Text = m_RadioMax1.Text = m_RadioMax2.Text = "มาก -> น้อย";

                m_GroupSort0.Text = m_GroupSort1.Text = m_GroupSort2.Text = " เรียงตาม ";
                m_RadioSort00.Text = m_RadioSort10.Text = m_RadioSort20.Text = "เวลาวางหู";
                m_RadioSort01.Text = m_RadioSort11.Text = m_RadioSort21.Text = "เวลาเริ่มโทร";
                m_RadioSort02.Text = m_RadioSort12.Text = m_RadioSort22.Text = "ค่าโทรศัพท์";
                m_RadioSort03.Text = m_RadioSort13.Text = m_RadioSort23.Text = "เวลาที่ใช้โทร";
                m_RadioSort04.Text = m_RadioSort14.Text = m_RadioSort24.Text = "กลุ่มเบอร์ปลายทาง";
                m_RadioSort05.Text = m_RadioSort15.Text = m_RadioSort25.Text = "สายนอก";
                m_RadioSort06.Text = m_RadioSort16.Text = m_RadioSort26.Text = "หมายเลขเครื่อง";
                m_RadioSort09.Text = m_RadioSort19.Text = m_RadioSort29.Text = "เบอร์โทรออก";
               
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

            
            // Setting Checked in code raises CheckedChanged, not Click, so none of the _Clicked
            // handlers run here and the fields are not written back except in the default
            // branches.
            switch (m_ModeFORM)
            {
                case 0: m_RadioForm0.Checked = true; break;
                case 1: m_RadioForm1.Checked = true; break;
                case 2: m_RadioForm2.Checked = true; break;
                case 3: m_RadioForm3.Checked = true; break;
                // An out-of-range layout, such as 7 or -1, is stored back as 0, so ModeFORM then
                // reads 0 and Form 1 is checked.
                default:
                    {
                        m_ModeFORM = 0;
                        m_RadioForm0.Checked = true;
                        break;
                    }
            }

            // A direction other than 0 or 1 is normalised to 0 (ascending) in the field as well as
            // on screen; the same applies to the other two keys.
            switch (m_PhoneFLAG[0])
            {
                case 0: m_RadioMin0.Checked = true; break;
                case 1: m_RadioMax0.Checked = true; break;
                default:
                    {
                        m_PhoneFLAG[0] = 0;
                        m_RadioMin0.Checked = true;
                        break;
                    }
            }
            switch (m_PhoneFLAG[1])
            {
                case 0: m_RadioMin1.Checked = true; break;
                case 1: m_RadioMax1.Checked = true; break;
                default:
                    {
                        m_PhoneFLAG[1] = 0;
                        m_RadioMin1.Checked = true;
                        break;
                    }
            }
            switch (m_PhoneFLAG[2])
            {
                case 0: m_RadioMin2.Checked = true; break;
                case 1: m_RadioMax2.Checked = true; break;
                default:
                    {
                        m_PhoneFLAG[2] = 0;
                        m_RadioMin2.Checked = true;
                        break;
                    }
            }

            // An unknown field index falls back to 1 (Start), not 0. For example, m_PhoneSORT[0] =
            // 12 becomes 1 and m_RadioSort01 is checked. This matches the 1 that getPhoneSORT
            // returns for a bad key index.
            switch (m_PhoneSORT[0])
            {
                case 0: m_RadioSort00.Checked = true; break;
                case 1: m_RadioSort01.Checked = true; break;
                case 2: m_RadioSort02.Checked = true; break;
                case 3: m_RadioSort03.Checked = true; break;
                case 4: m_RadioSort04.Checked = true; break;
                case 5: m_RadioSort05.Checked = true; break;
                case 6: m_RadioSort06.Checked = true; break;
                case 7: m_RadioSort07.Checked = true; break;
                case 8: m_RadioSort08.Checked = true; break;
                case 9: m_RadioSort09.Checked = true; break;
                default:
                    {
                        m_PhoneSORT[0] = 1;
                        m_RadioSort01.Checked = true;
                        break;
                    }
            }
            switch (m_PhoneSORT[1])
            {
                case 0: m_RadioSort10.Checked = true; break;
                case 1: m_RadioSort11.Checked = true; break;
                case 2: m_RadioSort12.Checked = true; break;
                case 3: m_RadioSort13.Checked = true; break;
                case 4: m_RadioSort14.Checked = true; break;
                case 5: m_RadioSort15.Checked = true; break;
                case 6: m_RadioSort16.Checked = true; break;
                case 7: m_RadioSort17.Checked = true; break;
                case 8: m_RadioSort18.Checked = true; break;
                case 9: m_RadioSort19.Checked = true; break;
                default:
                    {
                        m_PhoneSORT[1] = 1;
                        m_RadioSort11.Checked = true;
                        break;
                    }
            }
            switch (m_PhoneSORT[2])
            {
                case 0: m_RadioSort20.Checked = true; break;
                case 1: m_RadioSort21.Checked = true; break;
                case 2: m_RadioSort22.Checked = true; break;
                case 3: m_RadioSort23.Checked = true; break;
                case 4: m_RadioSort24.Checked = true; break;
                case 5: m_RadioSort25.Checked = true; break;
                case 6: m_RadioSort26.Checked = true; break;
                case 7: m_RadioSort27.Checked = true; break;
                case 8: m_RadioSort28.Checked = true; break;
                case 9: m_RadioSort29.Checked = true; break;
                default:
                    {
                        m_PhoneSORT[2] = 1;
                        m_RadioSort21.Checked = true;
                        break;
                    }
            }
        }
        /// <summary>
        /// No range check happens here; a bad value is corrected only when OnLoaded runs.
        /// </summary>
        public int ModeFORM
        {
            get { return m_ModeFORM; }
            set { m_ModeFORM = value; }
        }
        /// <summary>
        /// Key index i must be 0, 1 or 2. Any other index returns 0 (ascending) rather than
        /// throwing.
        /// </summary>
        public int getPhoneFLAG(int i)
        {
            if (0 <= i && i < 3)
            {
                return m_PhoneFLAG[i];
            }
            return 0;
        }
        /// <summary>
        /// Stores the value unchecked, so 5 is kept until OnLoaded resets it to 0. An index outside
        /// 0 to 2 is silently ignored.
        /// </summary>
        public void setPhoneFLAG(int i, int value)
        {
            if (0 <= i && i < 3)
            {
                m_PhoneFLAG[i] = value;
            }
        }
        /// <summary>
        /// Key index outside 0 to 2 returns 1, the same default that OnLoaded applies to unknown
        /// field values.
        /// </summary>
        public int getPhoneSORT(int i)
        {
            if (0 <= i && i < 3)
            {
                return m_PhoneSORT[i];
            }
            return 1;
        }
        /// <summary>
        /// Stores any int for keys 0 to 2; values outside 0 to 9 are replaced by 1 at load. Other
        /// indexes are ignored.
        /// </summary>
        public void setPhoneSORT(int i, int value)
        {
            if (0 <= i && i < 3)
            {
                m_PhoneSORT[i] = value;
            }
        }

        /// <summary>
        /// Each layout radio writes its own index, keeping m_ModeFORM in step with what the user
        /// clicked after load.
        /// </summary>
        private void RadioForm0_Clicked(object sender, EventArgs e) { m_ModeFORM = 0; }
        private void RadioForm1_Clicked(object sender, EventArgs e) { m_ModeFORM = 1; }
        private void RadioForm2_Clicked(object sender, EventArgs e) { m_ModeFORM = 2; }
        private void RadioForm3_Clicked(object sender, EventArgs e) { m_ModeFORM = 3; }

        /// <summary>
        /// Min writes 0 and Max writes 1 into the direction slot of its key; the digit in the
        /// handler name is the key index.
        /// </summary>
        private void RadioMin0_Clicked(object sender, EventArgs e) { m_PhoneFLAG[0] = 0; }
        private void RadioMax0_Clicked(object sender, EventArgs e) { m_PhoneFLAG[0] = 1; }
        private void RadioMin1_Clicked(object sender, EventArgs e) { m_PhoneFLAG[1] = 0; }
        private void RadioMax1_Clicked(object sender, EventArgs e) { m_PhoneFLAG[1] = 1; }
        private void RadioMin2_Clicked(object sender, EventArgs e) { m_PhoneFLAG[2] = 0; }
        private void RadioMax2_Clicked(object sender, EventArgs e) { m_PhoneFLAG[2] = 1; }

        /// <summary>
        /// Handler RadioSortKF_Clicked stores field F into key K. For example, RadioSort14 sets
        /// m_PhoneSORT[1] = 4, so key 2 sorts by Dial Group.
        /// </summary>
        private void RadioSort00_Clicked(object sender, EventArgs e) { m_PhoneSORT[0] = 0; }
        private void RadioSort01_Clicked(object sender, EventArgs e) { m_PhoneSORT[0] = 1; }
        private void RadioSort02_Clicked(object sender, EventArgs e) { m_PhoneSORT[0] = 2; }
        private void RadioSort03_Clicked(object sender, EventArgs e) { m_PhoneSORT[0] = 3; }
        private void RadioSort04_Clicked(object sender, EventArgs e) { m_PhoneSORT[0] = 4; }
        private void RadioSort05_Clicked(object sender, EventArgs e) { m_PhoneSORT[0] = 5; }
        private void RadioSort06_Clicked(object sender, EventArgs e) { m_PhoneSORT[0] = 6; }
        private void RadioSort07_Clicked(object sender, EventArgs e) { m_PhoneSORT[0] = 7; }
        private void RadioSort08_Clicked(object sender, EventArgs e) { m_PhoneSORT[0] = 8; }
        private void RadioSort09_Clicked(object sender, EventArgs e) { m_PhoneSORT[0] = 9; }
        private void RadioSort10_Clicked(object sender, EventArgs e) { m_PhoneSORT[1] = 0; }
        private void RadioSort11_Clicked(object sender, EventArgs e) { m_PhoneSORT[1] = 1; }
        private void RadioSort12_Clicked(object sender, EventArgs e) { m_PhoneSORT[1] = 2; }
        private void RadioSort13_Clicked(object sender, EventArgs e) { m_PhoneSORT[1] = 3; }
        private void RadioSort14_Clicked(object sender, EventArgs e) { m_PhoneSORT[1] = 4; }
        private void RadioSort15_Clicked(object sender, EventArgs e) { m_PhoneSORT[1] = 5; }
        private void RadioSort16_Clicked(object sender, EventArgs e) { m_PhoneSORT[1] = 6; }
        private void RadioSort17_Clicked(object sender, EventArgs e) { m_PhoneSORT[1] = 7; }
        private void RadioSort18_Clicked(object sender, EventArgs e) { m_PhoneSORT[1] = 8; }
        private void RadioSort19_Clicked(object sender, EventArgs e) { m_PhoneSORT[1] = 9; }
        private void RadioSort20_Clicked(object sender, EventArgs e) { m_PhoneSORT[2] = 0; }
        private void RadioSort21_Clicked(object sender, EventArgs e) { m_PhoneSORT[2] = 1; }
        private void RadioSort22_Clicked(object sender, EventArgs e) { m_PhoneSORT[2] = 2; }
        private void RadioSort23_Clicked(object sender, EventArgs e) { m_PhoneSORT[2] = 3; }
        private void RadioSort24_Clicked(object sender, EventArgs e) { m_PhoneSORT[2] = 4; }
        private void RadioSort25_Clicked(object sender, EventArgs e) { m_PhoneSORT[2] = 5; }
        private void RadioSort26_Clicked(object sender, EventArgs e) { m_PhoneSORT[2] = 6; }
        private void RadioSort27_Clicked(object sender, EventArgs e) { m_PhoneSORT[2] = 7; }
        private void RadioSort28_Clicked(object sender, EventArgs e) { m_PhoneSORT[2] = 8; }
        private void RadioSort29_Clicked(object sender, EventArgs e) { m_PhoneSORT[2] = 9; }

        /// <summary> 
        /// Clean up any resources being used.
        /// </summary>
        /// <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
        protected override void Dispose(bool disposing)
        {
            // components holds designer-created components that need disposal. Child controls are
            // disposed by the base class through the Controls collection.
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }





        /// <summary>
        /// Index 0 to 3 maps to the Normal, Conference, Self-calling and Authorized Caller boxes.
        /// Any other index reads as unticked.
        /// </summary>
        public bool getAuthorize(int index)
        {
            switch (index)
            {
                case 0: return m_Authorize0.Checked;
                case 1: return m_Authorize1.Checked;
                case 2: return m_Authorize2.Checked;
                case 3: return m_Authorize3.Checked;
                default: return false;
            }
        }
        /// <summary>
        /// Writes the box immediately, so it works before or after load. An unknown index does
        /// nothing.
        /// </summary>
        public void setAuthorize(int index, bool value)
        {
            switch (index)
            {
                case 0: m_Authorize0.Checked = value; break;
                case 1: m_Authorize1.Checked = value; break;
                case 2: m_Authorize2.Checked = value; break;
                case 3: m_Authorize3.Checked = value; break;
            }
        }

        /// <summary>
        /// Index 0 to 2 maps to the Normal, Private and Work boxes; other indexes return false.
        /// </summary>
        public bool getPrivate(int index)
        {
            switch (index)
            {
                case 0: return m_Private0.Checked;
                case 1: return m_Private1.Checked;
                case 2: return m_Private2.Checked;
                default: return false;
            }
        }
        /// <summary>
        /// The same index mapping as getPrivate; indexes outside 0 to 2 are ignored.
        /// </summary>
        public void setPrivate(int index, bool value)
        {
            switch (index)
            {
                case 0: m_Private0.Checked = value; break;
                case 1: m_Private1.Checked = value; break;
                case 2: m_Private2.Checked = value; break;
            }
        }

        /// <summary>
        /// Index 0 has no check box and always reports true. Indexes 1 to 3 read the Extension,
        /// Trunk / Port and Dial Group boxes.
        /// </summary>
        public bool getRelation(int index)
        {
            switch (index)
            {
                case 0: return true;
                case 1: return m_Relation1.Checked;
                case 2: return m_Relation2.Checked;
                case 3: return m_Relation3.Checked;
                default: return false;
            }
        }
        /// <summary>
        /// Index 0 is accepted but has nothing to set, so the always-true relation 0 cannot be
        /// switched off.
        /// </summary>
        public void setRelation(int index, bool value)
        {
            switch (index)
            {
                case 1: m_Relation1.Checked = value; break;
                case 2: m_Relation2.Checked = value; break;
                case 3: m_Relation3.Checked = value; break;
            }
        }

        /// <summary>
        /// Index 0 to 3 maps to the Normal, First, Next and Total Transfer boxes; other indexes
        /// return false.
        /// </summary>
        public bool getTransfer(int index)
        {
            switch (index)
            {
                case 0: return m_Transfer0.Checked;
                case 1: return m_Transfer1.Checked;
                case 2: return m_Transfer2.Checked;
                case 3: return m_Transfer3.Checked;
                default: return false;
            }
        }
        public void setTransfer(int index, bool value)
        {
            switch (index)
            {
                case 0: m_Transfer0.Checked = value; break;
                case 1: m_Transfer1.Checked = value; break;
                case 2: m_Transfer2.Checked = value; break;
                case 3: m_Transfer3.Checked = value; break;
            }
        }

        /// <summary>
        /// Eight free-text slots, 0 to 7. The text is returned as typed, with no trimming or
        /// validation, and an index outside that range returns an empty string.
        /// </summary>
        public string getDialNumber(int index)
        {
            switch (index)
            {
                case 0: return m_TextDialNum0.Text;
                case 1: return m_TextDialNum1.Text;
                case 2: return m_TextDialNum2.Text;
                case 3: return m_TextDialNum3.Text;
                case 4: return m_TextDialNum4.Text;
                case 5: return m_TextDialNum5.Text;
                case 6: return m_TextDialNum6.Text;
                case 7: return m_TextDialNum7.Text;
                default: return "";
            }
        }
        /// <summary>
        /// Writes the string into slot 0 to 7. Out-of-range indexes are ignored.
        /// </summary>
        public void setDialNumber(int index, string p_number)
        {
            switch (index)
            {
                case 0: m_TextDialNum0.Text = p_number; break;
                case 1: m_TextDialNum1.Text = p_number; break;
                case 2: m_TextDialNum2.Text = p_number; break;
                case 3: m_TextDialNum3.Text = p_number; break;
                case 4: m_TextDialNum4.Text = p_number; break;
                case 5: m_TextDialNum5.Text = p_number; break;
                case 6: m_TextDialNum6.Text = p_number; break;
                case 7: m_TextDialNum7.Text = p_number; break;
            }
        }

        /// <summary>
        /// Parses with Double.TryParse under the current culture. Empty or unparsable text reads as
        /// 0, so a blank box and 0.00 cannot be told apart.
        /// </summary>
        public double MinMoney
        {
            get
            {
                double tmp;
                if (Double.TryParse(m_TextMinMoney.Text, out tmp))
                {
                    return tmp;
                }
                return 0;
            }
            set
            {
                // The custom format "0,0.00" groups thousands and forces at least two integer
                // digits and two decimals. For example, 1234.5 gives "1,234.50" and 5 gives
                // "05.00". Both parse back through TryParse, which allows thousands separators by
                // default.
                m_TextMinMoney.Text = (String.Format("{0:0,0.00}", value));
            }
        }
        /// <summary>
        /// Same rule as MinMoney: text that does not parse, including an empty box, reads as 0.
        /// </summary>
        public double MaxMoney
        {
            get
            {
                try
                {
                    double tmp;
                    if (Double.TryParse(m_TextMaxMoney.Text, out tmp))
                    {
                        return tmp;
                    }
                    return 0;
                }
                catch
                {
                    return 0;
                }
            }
            set
            {
                m_TextMaxMoney.Text = (String.Format("{0:0,0.00}", value));
            }
        }
        /// <summary>
        /// Returns the picker's time of day as seconds since midnight, measured from the same fixed
        /// reference midnight that the setter and designer use. Only Hours, Minutes and Seconds of
        /// the span are used, so any whole days are dropped. For example, 01:02:03 gives
        /// (1*60+2)*60+3 = 3723. A value at or before the reference reads 0.
        /// </summary>
        public long MinTime
        {
            get
            {
                DateTime tmpTime = new DateTime(2023, 1, 1, 0, 0, 0, 0);
                if (m_PickerMinLong.Value > tmpTime)
                {
                    TimeSpan tmp = m_PickerMinLong.Value - tmpTime;
                    return ((((long)tmp.Hours * 60) + (long)tmp.Minutes) * 60) + (long)tmp.Seconds;
                }
                return 0;
            }
            set
            {
                // Splits seconds back into clock parts: 3723 gives ss=3, mm=2, hh=1. Hours wrap
                // modulo 24, so 90000 (25 h) shows as 01:00:00. A negative value gives negative
                // parts, and the DateTime constructor then throws ArgumentOutOfRangeException.
                int ss = (int)(value % 60); value /= 60;
                int mm = (int)(value % 60); value /= 60;
                int hh = (int)(value % 24);
                m_PickerMinLong.Value = new DateTime(2023, 1, 1, hh, mm, ss, 0);
            }
        }
        /// <summary>
        /// Same conversion as MinTime, applied to the maximum-duration picker.
        /// </summary>
        public long MaxTime
        {
            get
            {
                DateTime tmpTime = new DateTime(2023, 1, 1, 0, 0, 0, 0);
                if (m_PickerMaxLong.Value > tmpTime)
                {
                    TimeSpan tmp = m_PickerMaxLong.Value - tmpTime;
                    return ((((long)tmp.Hours * 60) + (long)tmp.Minutes) * 60) + (long)tmp.Seconds;
                }
                return 0;
            }
            set
            {
                int ss = (int)(value % 60); value /= 60;
                int mm = (int)(value % 60); value /= 60;
                int hh = (int)(value % 24);
                m_PickerMaxLong.Value = new DateTime(2023, 1, 1, hh, mm, ss, 0);
            }
        }
        /// <summary>
        /// Start of the daily time window, in seconds since midnight, using the same conversion as
        /// MinTime. The designer default of 00:00:00 reads as 0.
        /// </summary>
        public long StartTime
        {
            get
            {
                DateTime tmpTime = new DateTime(2023, 1, 1, 0, 0, 0, 0);
                if (m_PickerStart.Value > tmpTime)
                {
                    TimeSpan tmp = m_PickerStart.Value - tmpTime;
                    return ((((long)tmp.Hours * 60) + (long)tmp.Minutes) * 60) + (long)tmp.Seconds;
                }
                return 0;
            }
            set
            {
                int ss = (int)(value % 60); value /= 60;
                int mm = (int)(value % 60); value /= 60;
                int hh = (int)(value % 24);
                m_PickerStart.Value = new DateTime(2023, 1, 1, hh, mm, ss, 0);
            }
        }
        /// <summary>
        /// End of the daily time window. The designer default of 23:59:59 reads as 86399.
        /// </summary>
        public long EndedTime
        {
            get
            {
                DateTime tmpTime = new DateTime(2023, 1, 1, 0, 0, 0, 0);
                if (m_PickerEnded.Value > tmpTime)
                {
                    TimeSpan tmp = m_PickerEnded.Value - tmpTime;
                    return ((((long)tmp.Hours * 60) + (long)tmp.Minutes) * 60) + (long)tmp.Seconds;
                }
                return 0;
            }
            set
            {
                int ss = (int)(value % 60); value /= 60;
                int mm = (int)(value % 60); value /= 60;
                int hh = (int)(value % 24);
                m_PickerEnded.Value = new DateTime(2023, 1, 1, hh, mm, ss, 0);
            }
        }
        /// <summary>
        /// Read only by OnLoaded, so it must be set before the control loads to take effect.
        /// </summary>
        public int Language
        {
            set
            {
                m_Language = value;
            }
            get { return m_Language; }
        }

        /// <summary>
        /// The host must subscribe to both events before the buttons are clicked, because the click
        /// handlers call Invoke on the event field directly. The host then reads the values through
        /// the accessors above.
        /// </summary>
        public event EventHandler OnEventOK;
        public event EventHandler OnEventCancel;
        private void ButtonOK_Click(object sender, EventArgs e)
        {
            OnEventOK.Invoke(sender, e);
        }
        private void ButtonCancel_Click(object sender, EventArgs e)
        {
            OnEventCancel.Invoke(sender, e);
        }

        /// <summary>
        /// Attached only to the two money boxes. It drops every typed key except control keys,
        /// digits, '.' and ','. A second '.' is refused while the box already contains one.
        /// </summary>
        private void TextNumber_KeyPress(object sender, System.Windows.Forms.KeyPressEventArgs e)
        {
            if (!char.IsControl(e.KeyChar) && !char.IsDigit(e.KeyChar) && (e.KeyChar != '.') && (e.KeyChar != ','))
            {
                e.Handled = true;
            }

            if (e.KeyChar == '.' && (sender as TextBox).Text.IndexOf('.') > -1)
            {
                e.Handled = true;
            }
        }

        /// <summary>
        /// Builds and places every control, and wires the Load, radio Click, money KeyPress and
        /// button Click handlers. It also sets the English captions and the starting picker values,
        /// such as the 23:59:59 end time.
        /// </summary>
        private void InitializeComponent()
        {
            this.m_TabControl = new System.Windows.Forms.TabControl();
            this.m_TabSort = new System.Windows.Forms.TabPage();
            this.m_GroupFrom = new System.Windows.Forms.GroupBox();
            this.m_RadioForm3 = new System.Windows.Forms.RadioButton();
            this.m_RadioForm2 = new System.Windows.Forms.RadioButton();
            this.m_RadioForm1 = new System.Windows.Forms.RadioButton();
            this.m_RadioForm0 = new System.Windows.Forms.RadioButton();
            this.m_GroupSort2 = new System.Windows.Forms.GroupBox();
            this.m_RadioSort29 = new System.Windows.Forms.RadioButton();
            this.m_RadioSort28 = new System.Windows.Forms.RadioButton();
            this.m_RadioSort27 = new System.Windows.Forms.RadioButton();
            this.m_RadioSort26 = new System.Windows.Forms.RadioButton();
            this.m_RadioSort25 = new System.Windows.Forms.RadioButton();
            this.m_RadioSort24 = new System.Windows.Forms.RadioButton();
            this.m_RadioSort23 = new System.Windows.Forms.RadioButton();
            this.m_RadioSort22 = new System.Windows.Forms.RadioButton();
            this.m_RadioSort21 = new System.Windows.Forms.RadioButton();
            this.m_RadioSort20 = new System.Windows.Forms.RadioButton();
            this.m_GroupMinMax2 = new System.Windows.Forms.GroupBox();
            this.m_RadioMax2 = new System.Windows.Forms.RadioButton();
            this.m_RadioMin2 = new System.Windows.Forms.RadioButton();
            this.m_GroupSort1 = new System.Windows.Forms.GroupBox();
            this.m_RadioSort19 = new System.Windows.Forms.RadioButton();
            this.m_RadioSort18 = new System.Windows.Forms.RadioButton();
            this.m_RadioSort17 = new System.Windows.Forms.RadioButton();
            this.m_RadioSort16 = new System.Windows.Forms.RadioButton();
            this.m_RadioSort15 = new System.Windows.Forms.RadioButton();
            this.m_RadioSort14 = new System.Windows.Forms.RadioButton();
            this.m_RadioSort13 = new System.Windows.Forms.RadioButton();
            this.m_RadioSort12 = new System.Windows.Forms.RadioButton();
            this.m_RadioSort11 = new System.Windows.Forms.RadioButton();
            this.m_RadioSort10 = new System.Windows.Forms.RadioButton();
            this.m_GroupMinMax1 = new System.Windows.Forms.GroupBox();
            this.m_RadioMax1 = new System.Windows.Forms.RadioButton();
            this.m_RadioMin1 = new System.Windows.Forms.RadioButton();
            this.m_GroupSort0 = new System.Windows.Forms.GroupBox();
            this.m_RadioSort09 = new System.Windows.Forms.RadioButton();
            this.m_RadioSort08 = new System.Windows.Forms.RadioButton();
            this.m_RadioSort07 = new System.Windows.Forms.RadioButton();
            this.m_RadioSort06 = new System.Windows.Forms.RadioButton();
            this.m_RadioSort05 = new System.Windows.Forms.RadioButton();
            this.m_RadioSort04 = new System.Windows.Forms.RadioButton();
            this.m_RadioSort03 = new System.Windows.Forms.RadioButton();
            this.m_RadioSort02 = new System.Windows.Forms.RadioButton();
            this.m_RadioSort01 = new System.Windows.Forms.RadioButton();
            this.m_RadioSort00 = new System.Windows.Forms.RadioButton();
            this.m_GroupMinMax0 = new System.Windows.Forms.GroupBox();
            this.m_RadioMax0 = new System.Windows.Forms.RadioButton();
            this.m_RadioMin0 = new System.Windows.Forms.RadioButton();
            this.m_TabZoom = new System.Windows.Forms.TabPage();
            this.m_GroupRelation = new System.Windows.Forms.GroupBox();
            this.m_Relation3 = new System.Windows.Forms.CheckBox();
            this.m_Relation2 = new System.Windows.Forms.CheckBox();
            this.m_Relation1 = new System.Windows.Forms.CheckBox();
            this.m_GroupDialNumber = new System.Windows.Forms.GroupBox();
            this.m_TextDialNum7 = new System.Windows.Forms.TextBox();
            this.m_TextDialNum6 = new System.Windows.Forms.TextBox();
            this.m_TextDialNum5 = new System.Windows.Forms.TextBox();
            this.m_TextDialNum4 = new System.Windows.Forms.TextBox();
            this.m_TextDialNum3 = new System.Windows.Forms.TextBox();
            this.m_TextDialNum2 = new System.Windows.Forms.TextBox();
            this.m_TextDialNum1 = new System.Windows.Forms.TextBox();
            this.m_TextDialNum0 = new System.Windows.Forms.TextBox();
            this.m_GroupZoom = new System.Windows.Forms.GroupBox();
            this.m_TextMaxMoney = new System.Windows.Forms.TextBox();
            this.m_LabelMaxMoney = new System.Windows.Forms.Label();
            this.m_TextMinMoney = new System.Windows.Forms.TextBox();
            this.m_LabelMinMoney = new System.Windows.Forms.Label();
            this.m_PickerMaxLong = new System.Windows.Forms.DateTimePicker();
            this.m_LabelMaxLong = new System.Windows.Forms.Label();
            this.m_PickerMinLong = new System.Windows.Forms.DateTimePicker();
            this.m_LabelMinLong = new System.Windows.Forms.Label();
            this.m_GroupTime = new System.Windows.Forms.GroupBox();
            this.m_PickerEnded = new System.Windows.Forms.DateTimePicker();
            this.m_LabelEnded = new System.Windows.Forms.Label();
            this.m_PickerStart = new System.Windows.Forms.DateTimePicker();
            this.m_LabelStart = new System.Windows.Forms.Label();
            this.m_GroupAuthorize = new System.Windows.Forms.GroupBox();
            this.m_Authorize3 = new System.Windows.Forms.CheckBox();
            this.m_Authorize2 = new System.Windows.Forms.CheckBox();
            this.m_Authorize1 = new System.Windows.Forms.CheckBox();
            this.m_Authorize0 = new System.Windows.Forms.CheckBox();
            this.m_GroupPrivate = new System.Windows.Forms.GroupBox();
            this.m_Private2 = new System.Windows.Forms.CheckBox();
            this.m_Private1 = new System.Windows.Forms.CheckBox();
            this.m_Private0 = new System.Windows.Forms.CheckBox();
            this.m_GroupTransfer = new System.Windows.Forms.GroupBox();
            this.m_Transfer3 = new System.Windows.Forms.CheckBox();
            this.m_Transfer2 = new System.Windows.Forms.CheckBox();
            this.m_Transfer1 = new System.Windows.Forms.CheckBox();
            this.m_Transfer0 = new System.Windows.Forms.CheckBox();
            this.m_ButtonCancel = new System.Windows.Forms.Button();
            this.m_ButtonOK = new System.Windows.Forms.Button();
            this.m_TabControl.SuspendLayout();
            this.m_TabSort.SuspendLayout();
            this.m_GroupFrom.SuspendLayout();
            this.m_GroupSort2.SuspendLayout();
            this.m_GroupMinMax2.SuspendLayout();
            this.m_GroupSort1.SuspendLayout();
            this.m_GroupMinMax1.SuspendLayout();
            this.m_GroupSort0.SuspendLayout();
            this.m_GroupMinMax0.SuspendLayout();
            this.m_TabZoom.SuspendLayout();
            this.m_GroupRelation.SuspendLayout();
            this.m_GroupDialNumber.SuspendLayout();
            this.m_GroupZoom.SuspendLayout();
            this.m_GroupTime.SuspendLayout();
            this.m_GroupAuthorize.SuspendLayout();
            this.m_GroupPrivate.SuspendLayout();
            this.m_GroupTransfer.SuspendLayout();
            this.SuspendLayout();
            // 
            // m_TabControl
            // 
            this.m_TabControl.Controls.Add(this.m_TabSort);
            this.m_TabControl.Controls.Add(this.m_TabZoom);
            this.m_TabControl.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_TabControl.Location = new System.Drawing.Point(30, 30);
            this.m_TabControl.Name = "m_TabControl";
            this.m_TabControl.SelectedIndex = 0;
            this.m_TabControl.Size = new System.Drawing.Size(680, 600);
            this.m_TabControl.TabIndex = 0;
            // 
            // m_TabSort
            // 
            this.m_TabSort.Controls.Add(this.m_GroupFrom);
            this.m_TabSort.Controls.Add(this.m_GroupSort2);
            this.m_TabSort.Controls.Add(this.m_GroupMinMax2);
            this.m_TabSort.Controls.Add(this.m_GroupSort1);
            this.m_TabSort.Controls.Add(this.m_GroupMinMax1);
            this.m_TabSort.Controls.Add(this.m_GroupSort0);
            this.m_TabSort.Controls.Add(this.m_GroupMinMax0);
            this.m_TabSort.Location = new System.Drawing.Point(4, 24);
            this.m_TabSort.Name = "m_TabSort";
            this.m_TabSort.Padding = new System.Windows.Forms.Padding(3);
            this.m_TabSort.Size = new System.Drawing.Size(672, 572);
            this.m_TabSort.TabIndex = 0;
            this.m_TabSort.Text = "Sort Conditions";
            this.m_TabSort.UseVisualStyleBackColor = true;
            // 
            // m_GroupFrom
            // 
            this.m_GroupFrom.Controls.Add(this.m_RadioForm3);
            this.m_GroupFrom.Controls.Add(this.m_RadioForm2);
            this.m_GroupFrom.Controls.Add(this.m_RadioForm1);
            this.m_GroupFrom.Controls.Add(this.m_RadioForm0);
            this.m_GroupFrom.Location = new System.Drawing.Point(30, 490);
            this.m_GroupFrom.Name = "m_GroupFrom";
            this.m_GroupFrom.Size = new System.Drawing.Size(610, 60);
            this.m_GroupFrom.TabIndex = 6;
            this.m_GroupFrom.TabStop = false;
            // 
            // m_RadioForm3
            // 
            this.m_RadioForm3.AutoSize = true;
            this.m_RadioForm3.Location = new System.Drawing.Point(450, 25);
            this.m_RadioForm3.MinimumSize = new System.Drawing.Size(100, 20);
            this.m_RadioForm3.Name = "m_RadioForm3";
            this.m_RadioForm3.Size = new System.Drawing.Size(100, 20);
            this.m_RadioForm3.TabIndex = 3;
            this.m_RadioForm3.TabStop = true;
            this.m_RadioForm3.Text = "Real-Time";
            this.m_RadioForm3.UseVisualStyleBackColor = true;
            this.m_RadioForm3.Click += new System.EventHandler(this.RadioForm3_Clicked);
            // 
            // m_RadioForm2
            // 
            this.m_RadioForm2.AutoSize = true;
            this.m_RadioForm2.Location = new System.Drawing.Point(310, 25);
            this.m_RadioForm2.MinimumSize = new System.Drawing.Size(100, 20);
            this.m_RadioForm2.Name = "m_RadioForm2";
            this.m_RadioForm2.Size = new System.Drawing.Size(100, 20);
            this.m_RadioForm2.TabIndex = 2;
            this.m_RadioForm2.TabStop = true;
            this.m_RadioForm2.Text = "Form 3";
            this.m_RadioForm2.UseVisualStyleBackColor = true;
            this.m_RadioForm2.Click += new System.EventHandler(this.RadioForm2_Clicked);
            // 
            // m_RadioForm1
            // 
            this.m_RadioForm1.AutoSize = true;
            this.m_RadioForm1.Location = new System.Drawing.Point(170, 25);
            this.m_RadioForm1.MinimumSize = new System.Drawing.Size(100, 20);
            this.m_RadioForm1.Name = "m_RadioForm1";
            this.m_RadioForm1.Size = new System.Drawing.Size(100, 20);
            this.m_RadioForm1.TabIndex = 1;
            this.m_RadioForm1.TabStop = true;
            this.m_RadioForm1.Text = "Form 2";
            this.m_RadioForm1.UseVisualStyleBackColor = true;
            this.m_RadioForm1.Click += new System.EventHandler(this.RadioForm1_Clicked);
            // 
            // m_RadioForm0
            // 
            this.m_RadioForm0.AutoSize = true;
            this.m_RadioForm0.Location = new System.Drawing.Point(30, 25);
            this.m_RadioForm0.MinimumSize = new System.Drawing.Size(100, 20);
            this.m_RadioForm0.Name = "m_RadioForm0";
            this.m_RadioForm0.Size = new System.Drawing.Size(100, 20);
            this.m_RadioForm0.TabIndex = 0;
            this.m_RadioForm0.TabStop = true;
            this.m_RadioForm0.Text = "Form 1";
            this.m_RadioForm0.UseVisualStyleBackColor = true;
            this.m_RadioForm0.Click += new System.EventHandler(this.RadioForm0_Clicked);
            // 
            // m_GroupSort2
            // 
            this.m_GroupSort2.Controls.Add(this.m_RadioSort29);
            this.m_GroupSort2.Controls.Add(this.m_RadioSort28);
            this.m_GroupSort2.Controls.Add(this.m_RadioSort27);
            this.m_GroupSort2.Controls.Add(this.m_RadioSort26);
            this.m_GroupSort2.Controls.Add(this.m_RadioSort25);
            this.m_GroupSort2.Controls.Add(this.m_RadioSort24);
            this.m_GroupSort2.Controls.Add(this.m_RadioSort23);
            this.m_GroupSort2.Controls.Add(this.m_RadioSort22);
            this.m_GroupSort2.Controls.Add(this.m_RadioSort21);
            this.m_GroupSort2.Controls.Add(this.m_RadioSort20);
            this.m_GroupSort2.Location = new System.Drawing.Point(450, 140);
            this.m_GroupSort2.Name = "m_GroupSort2";
            this.m_GroupSort2.Size = new System.Drawing.Size(190, 340);
            this.m_GroupSort2.TabIndex = 5;
            this.m_GroupSort2.TabStop = false;
            this.m_GroupSort2.Text = " Sort 3 ";
            // 
            // m_RadioSort29
            // 
            this.m_RadioSort29.AutoSize = true;
            this.m_RadioSort29.Location = new System.Drawing.Point(30, 300);
            this.m_RadioSort29.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_RadioSort29.Name = "m_RadioSort29";
            this.m_RadioSort29.Size = new System.Drawing.Size(120, 20);
            this.m_RadioSort29.TabIndex = 9;
            this.m_RadioSort29.TabStop = true;
            this.m_RadioSort29.Text = "Dial Number";
            this.m_RadioSort29.UseVisualStyleBackColor = true;
            this.m_RadioSort29.Click += new System.EventHandler(this.RadioSort29_Clicked);
            // 
            // m_RadioSort28
            // 
            this.m_RadioSort28.AutoSize = true;
            this.m_RadioSort28.Location = new System.Drawing.Point(30, 270);
            this.m_RadioSort28.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_RadioSort28.Name = "m_RadioSort28";
            this.m_RadioSort28.Size = new System.Drawing.Size(120, 20);
            this.m_RadioSort28.TabIndex = 8;
            this.m_RadioSort28.TabStop = true;
            this.m_RadioSort28.Text = "Access Code";
            this.m_RadioSort28.UseVisualStyleBackColor = true;
            this.m_RadioSort28.Click += new System.EventHandler(this.RadioSort28_Clicked);
            // 
            // m_RadioSort27
            // 
            this.m_RadioSort27.AutoSize = true;
            this.m_RadioSort27.Location = new System.Drawing.Point(30, 240);
            this.m_RadioSort27.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_RadioSort27.Name = "m_RadioSort27";
            this.m_RadioSort27.Size = new System.Drawing.Size(128, 20);
            this.m_RadioSort27.TabIndex = 7;
            this.m_RadioSort27.TabStop = true;
            this.m_RadioSort27.Text = "Authorize / Account";
            this.m_RadioSort27.UseVisualStyleBackColor = true;
            this.m_RadioSort27.Click += new System.EventHandler(this.RadioSort27_Clicked);
            // 
            // m_RadioSort26
            // 
            this.m_RadioSort26.AutoSize = true;
            this.m_RadioSort26.Location = new System.Drawing.Point(30, 210);
            this.m_RadioSort26.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_RadioSort26.Name = "m_RadioSort26";
            this.m_RadioSort26.Size = new System.Drawing.Size(120, 20);
            this.m_RadioSort26.TabIndex = 6;
            this.m_RadioSort26.TabStop = true;
            this.m_RadioSort26.Text = "Extension";
            this.m_RadioSort26.UseVisualStyleBackColor = true;
            this.m_RadioSort26.Click += new System.EventHandler(this.RadioSort26_Clicked);
            // 
            // m_RadioSort25
            // 
            this.m_RadioSort25.AutoSize = true;
            this.m_RadioSort25.Location = new System.Drawing.Point(30, 180);
            this.m_RadioSort25.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_RadioSort25.Name = "m_RadioSort25";
            this.m_RadioSort25.Size = new System.Drawing.Size(120, 20);
            this.m_RadioSort25.TabIndex = 5;
            this.m_RadioSort25.TabStop = true;
            this.m_RadioSort25.Text = "Trunk";
            this.m_RadioSort25.UseVisualStyleBackColor = true;
            this.m_RadioSort25.Click += new System.EventHandler(this.RadioSort25_Clicked);
            // 
            // m_RadioSort24
            // 
            this.m_RadioSort24.AutoSize = true;
            this.m_RadioSort24.Location = new System.Drawing.Point(30, 150);
            this.m_RadioSort24.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_RadioSort24.Name = "m_RadioSort24";
            this.m_RadioSort24.Size = new System.Drawing.Size(120, 20);
            this.m_RadioSort24.TabIndex = 4;
            this.m_RadioSort24.TabStop = true;
            this.m_RadioSort24.Text = "Dial Group";
            this.m_RadioSort24.UseVisualStyleBackColor = true;
            this.m_RadioSort24.Click += new System.EventHandler(this.RadioSort24_Clicked);
            // 
            // m_RadioSort23
            // 
            this.m_RadioSort23.AutoSize = true;
            this.m_RadioSort23.Location = new System.Drawing.Point(30, 120);
            this.m_RadioSort23.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_RadioSort23.Name = "m_RadioSort23";
            this.m_RadioSort23.Size = new System.Drawing.Size(120, 20);
            this.m_RadioSort23.TabIndex = 3;
            this.m_RadioSort23.TabStop = true;
            this.m_RadioSort23.Text = "Duration";
            this.m_RadioSort23.UseVisualStyleBackColor = true;
            this.m_RadioSort23.Click += new System.EventHandler(this.RadioSort23_Clicked);
            // 
            // m_RadioSort22
            // 
            this.m_RadioSort22.AutoSize = true;
            this.m_RadioSort22.Location = new System.Drawing.Point(30, 90);
            this.m_RadioSort22.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_RadioSort22.Name = "m_RadioSort22";
            this.m_RadioSort22.Size = new System.Drawing.Size(120, 20);
            this.m_RadioSort22.TabIndex = 2;
            this.m_RadioSort22.TabStop = true;
            this.m_RadioSort22.Text = "Amount";
            this.m_RadioSort22.UseVisualStyleBackColor = true;
            this.m_RadioSort22.Click += new System.EventHandler(this.RadioSort22_Clicked);
            // 
            // m_RadioSort21
            // 
            this.m_RadioSort21.AutoSize = true;
            this.m_RadioSort21.Location = new System.Drawing.Point(30, 60);
            this.m_RadioSort21.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_RadioSort21.Name = "m_RadioSort21";
            this.m_RadioSort21.Size = new System.Drawing.Size(120, 20);
            this.m_RadioSort21.TabIndex = 1;
            this.m_RadioSort21.TabStop = true;
            this.m_RadioSort21.Text = "Start";
            this.m_RadioSort21.UseVisualStyleBackColor = true;
            this.m_RadioSort21.Click += new System.EventHandler(this.RadioSort21_Clicked);
            // 
            // m_RadioSort20
            // 
            this.m_RadioSort20.AutoSize = true;
            this.m_RadioSort20.Location = new System.Drawing.Point(30, 30);
            this.m_RadioSort20.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_RadioSort20.Name = "m_RadioSort20";
            this.m_RadioSort20.Size = new System.Drawing.Size(120, 20);
            this.m_RadioSort20.TabIndex = 0;
            this.m_RadioSort20.TabStop = true;
            this.m_RadioSort20.Text = "End";
            this.m_RadioSort20.UseVisualStyleBackColor = true;
            this.m_RadioSort20.Click += new System.EventHandler(this.RadioSort20_Clicked);
            // 
            // m_GroupMinMax2
            // 
            this.m_GroupMinMax2.Controls.Add(this.m_RadioMax2);
            this.m_GroupMinMax2.Controls.Add(this.m_RadioMin2);
            this.m_GroupMinMax2.Location = new System.Drawing.Point(450, 30);
            this.m_GroupMinMax2.Name = "m_GroupMinMax2";
            this.m_GroupMinMax2.Size = new System.Drawing.Size(190, 100);
            this.m_GroupMinMax2.TabIndex = 4;
            this.m_GroupMinMax2.TabStop = false;
            this.m_GroupMinMax2.Text = " Min / Max ";
            // 
            // m_RadioMax2
            // 
            this.m_RadioMax2.AutoSize = true;
            this.m_RadioMax2.Location = new System.Drawing.Point(30, 60);
            this.m_RadioMax2.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_RadioMax2.Name = "m_RadioMax2";
            this.m_RadioMax2.Size = new System.Drawing.Size(120, 20);
            this.m_RadioMax2.TabIndex = 1;
            this.m_RadioMax2.TabStop = true;
            this.m_RadioMax2.Text = "Maximum";
            this.m_RadioMax2.UseVisualStyleBackColor = true;
            this.m_RadioMax2.Click += new System.EventHandler(this.RadioMax2_Clicked);
            // 
            // m_RadioMin2
            // 
            this.m_RadioMin2.AutoSize = true;
            this.m_RadioMin2.Location = new System.Drawing.Point(30, 30);
            this.m_RadioMin2.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_RadioMin2.Name = "m_RadioMin2";
            this.m_RadioMin2.Size = new System.Drawing.Size(120, 20);
            this.m_RadioMin2.TabIndex = 0;
            this.m_RadioMin2.TabStop = true;
            this.m_RadioMin2.Text = "Minimum";
            this.m_RadioMin2.UseVisualStyleBackColor = true;
            this.m_RadioMin2.Click += new System.EventHandler(this.RadioMin2_Clicked);
            // 
            // m_GroupSort1
            // 
            this.m_GroupSort1.Controls.Add(this.m_RadioSort19);
            this.m_GroupSort1.Controls.Add(this.m_RadioSort18);
            this.m_GroupSort1.Controls.Add(this.m_RadioSort17);
            this.m_GroupSort1.Controls.Add(this.m_RadioSort16);
            this.m_GroupSort1.Controls.Add(this.m_RadioSort15);
            this.m_GroupSort1.Controls.Add(this.m_RadioSort14);
            this.m_GroupSort1.Controls.Add(this.m_RadioSort13);
            this.m_GroupSort1.Controls.Add(this.m_RadioSort12);
            this.m_GroupSort1.Controls.Add(this.m_RadioSort11);
            this.m_GroupSort1.Controls.Add(this.m_RadioSort10);
            this.m_GroupSort1.Location = new System.Drawing.Point(240, 140);
            this.m_GroupSort1.Name = "m_GroupSort1";
            this.m_GroupSort1.Size = new System.Drawing.Size(190, 340);
            this.m_GroupSort1.TabIndex = 3;
            this.m_GroupSort1.TabStop = false;
            this.m_GroupSort1.Text = " Sort 2 ";
            // 
            // m_RadioSort19
            // 
            this.m_RadioSort19.AutoSize = true;
            this.m_RadioSort19.Location = new System.Drawing.Point(30, 300);
            this.m_RadioSort19.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_RadioSort19.Name = "m_RadioSort19";
            this.m_RadioSort19.Size = new System.Drawing.Size(120, 20);
            this.m_RadioSort19.TabIndex = 9;
            this.m_RadioSort19.TabStop = true;
            this.m_RadioSort19.Text = "Dial Number";
            this.m_RadioSort19.UseVisualStyleBackColor = true;
            this.m_RadioSort19.Click += new System.EventHandler(this.RadioSort19_Clicked);
            // 
            // m_RadioSort18
            // 
            this.m_RadioSort18.AutoSize = true;
            this.m_RadioSort18.Location = new System.Drawing.Point(30, 270);
            this.m_RadioSort18.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_RadioSort18.Name = "m_RadioSort18";
            this.m_RadioSort18.Size = new System.Drawing.Size(120, 20);
            this.m_RadioSort18.TabIndex = 8;
            this.m_RadioSort18.TabStop = true;
            this.m_RadioSort18.Text = "Access Code";
            this.m_RadioSort18.UseVisualStyleBackColor = true;
            this.m_RadioSort18.Click += new System.EventHandler(this.RadioSort18_Clicked);
            // 
            // m_RadioSort17
            // 
            this.m_RadioSort17.AutoSize = true;
            this.m_RadioSort17.Location = new System.Drawing.Point(30, 240);
            this.m_RadioSort17.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_RadioSort17.Name = "m_RadioSort17";
            this.m_RadioSort17.Size = new System.Drawing.Size(128, 20);
            this.m_RadioSort17.TabIndex = 7;
            this.m_RadioSort17.TabStop = true;
            this.m_RadioSort17.Text = "Authorize / Account";
            this.m_RadioSort17.UseVisualStyleBackColor = true;
            this.m_RadioSort17.Click += new System.EventHandler(this.RadioSort17_Clicked);
            // 
            // m_RadioSort16
            // 
            this.m_RadioSort16.AutoSize = true;
            this.m_RadioSort16.Location = new System.Drawing.Point(30, 210);
            this.m_RadioSort16.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_RadioSort16.Name = "m_RadioSort16";
            this.m_RadioSort16.Size = new System.Drawing.Size(120, 20);
            this.m_RadioSort16.TabIndex = 6;
            this.m_RadioSort16.TabStop = true;
            this.m_RadioSort16.Text = "Extension";
            this.m_RadioSort16.UseVisualStyleBackColor = true;
            this.m_RadioSort16.Click += new System.EventHandler(this.RadioSort16_Clicked);
            // 
            // m_RadioSort15
            // 
            this.m_RadioSort15.AutoSize = true;
            this.m_RadioSort15.Location = new System.Drawing.Point(30, 180);
            this.m_RadioSort15.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_RadioSort15.Name = "m_RadioSort15";
            this.m_RadioSort15.Size = new System.Drawing.Size(120, 20);
            this.m_RadioSort15.TabIndex = 5;
            this.m_RadioSort15.TabStop = true;
            this.m_RadioSort15.Text = "Trunk";
            this.m_RadioSort15.UseVisualStyleBackColor = true;
            this.m_RadioSort15.Click += new System.EventHandler(this.RadioSort15_Clicked);
            // 
            // m_RadioSort14
            // 
            this.m_RadioSort14.AutoSize = true;
            this.m_RadioSort14.Location = new System.Drawing.Point(30, 150);
            this.m_RadioSort14.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_RadioSort14.Name = "m_RadioSort14";
            this.m_RadioSort14.Size = new System.Drawing.Size(120, 20);
            this.m_RadioSort14.TabIndex = 4;
            this.m_RadioSort14.TabStop = true;
            this.m_RadioSort14.Text = "Dial Group";
            this.m_RadioSort14.UseVisualStyleBackColor = true;
            this.m_RadioSort14.Click += new System.EventHandler(this.RadioSort14_Clicked);
            // 
            // m_RadioSort13
            // 
            this.m_RadioSort13.AutoSize = true;
            this.m_RadioSort13.Location = new System.Drawing.Point(30, 120);
            this.m_RadioSort13.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_RadioSort13.Name = "m_RadioSort13";
            this.m_RadioSort13.Size = new System.Drawing.Size(120, 20);
            this.m_RadioSort13.TabIndex = 3;
            this.m_RadioSort13.TabStop = true;
            this.m_RadioSort13.Text = "Duration";
            this.m_RadioSort13.UseVisualStyleBackColor = true;
            this.m_RadioSort13.Click += new System.EventHandler(this.RadioSort13_Clicked);
            // 
            // m_RadioSort12
            // 
            this.m_RadioSort12.AutoSize = true;
            this.m_RadioSort12.Location = new System.Drawing.Point(30, 90);
            this.m_RadioSort12.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_RadioSort12.Name = "m_RadioSort12";
            this.m_RadioSort12.Size = new System.Drawing.Size(120, 20);
            this.m_RadioSort12.TabIndex = 2;
            this.m_RadioSort12.TabStop = true;
            this.m_RadioSort12.Text = "Amount";
            this.m_RadioSort12.UseVisualStyleBackColor = true;
            this.m_RadioSort12.Click += new System.EventHandler(this.RadioSort12_Clicked);
            // 
            // m_RadioSort11
            // 
            this.m_RadioSort11.AutoSize = true;
            this.m_RadioSort11.Location = new System.Drawing.Point(30, 60);
            this.m_RadioSort11.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_RadioSort11.Name = "m_RadioSort11";
            this.m_RadioSort11.Size = new System.Drawing.Size(120, 20);
            this.m_RadioSort11.TabIndex = 1;
            this.m_RadioSort11.TabStop = true;
            this.m_RadioSort11.Text = "Start";
            this.m_RadioSort11.UseVisualStyleBackColor = true;
            this.m_RadioSort11.Click += new System.EventHandler(this.RadioSort11_Clicked);
            // 
            // m_RadioSort10
            // 
            this.m_RadioSort10.AutoSize = true;
            this.m_RadioSort10.Location = new System.Drawing.Point(30, 30);
            this.m_RadioSort10.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_RadioSort10.Name = "m_RadioSort10";
            this.m_RadioSort10.Size = new System.Drawing.Size(120, 20);
            this.m_RadioSort10.TabIndex = 0;
            this.m_RadioSort10.TabStop = true;
            this.m_RadioSort10.Text = "End";
            this.m_RadioSort10.UseVisualStyleBackColor = true;
            this.m_RadioSort10.Click += new System.EventHandler(this.RadioSort10_Clicked);
            // 
            // m_GroupMinMax1
            // 
            this.m_GroupMinMax1.Controls.Add(this.m_RadioMax1);
            this.m_GroupMinMax1.Controls.Add(this.m_RadioMin1);
            this.m_GroupMinMax1.Location = new System.Drawing.Point(240, 30);
            this.m_GroupMinMax1.Name = "m_GroupMinMax1";
            this.m_GroupMinMax1.Size = new System.Drawing.Size(190, 100);
            this.m_GroupMinMax1.TabIndex = 2;
            this.m_GroupMinMax1.TabStop = false;
            this.m_GroupMinMax1.Text = " Min / Max ";
            // 
            // m_RadioMax1
            // 
            this.m_RadioMax1.AutoSize = true;
            this.m_RadioMax1.Location = new System.Drawing.Point(30, 60);
            this.m_RadioMax1.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_RadioMax1.Name = "m_RadioMax1";
            this.m_RadioMax1.Size = new System.Drawing.Size(120, 20);
            this.m_RadioMax1.TabIndex = 1;
            this.m_RadioMax1.TabStop = true;
            this.m_RadioMax1.Text = "Maximum";
            this.m_RadioMax1.UseVisualStyleBackColor = true;
            this.m_RadioMax1.Click += new System.EventHandler(this.RadioMax1_Clicked);
            // 
            // m_RadioMin1
            // 
            this.m_RadioMin1.AutoSize = true;
            this.m_RadioMin1.Location = new System.Drawing.Point(30, 30);
            this.m_RadioMin1.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_RadioMin1.Name = "m_RadioMin1";
            this.m_RadioMin1.Size = new System.Drawing.Size(120, 20);
            this.m_RadioMin1.TabIndex = 0;
            this.m_RadioMin1.TabStop = true;
            this.m_RadioMin1.Text = "Minimum";
            this.m_RadioMin1.UseVisualStyleBackColor = true;
            this.m_RadioMin1.Click += new System.EventHandler(this.RadioMin1_Clicked);
            // 
            // m_GroupSort0
            // 
            this.m_GroupSort0.Controls.Add(this.m_RadioSort09);
            this.m_GroupSort0.Controls.Add(this.m_RadioSort08);
            this.m_GroupSort0.Controls.Add(this.m_RadioSort07);
            this.m_GroupSort0.Controls.Add(this.m_RadioSort06);
            this.m_GroupSort0.Controls.Add(this.m_RadioSort05);
            this.m_GroupSort0.Controls.Add(this.m_RadioSort04);
            this.m_GroupSort0.Controls.Add(this.m_RadioSort03);
            this.m_GroupSort0.Controls.Add(this.m_RadioSort02);
            this.m_GroupSort0.Controls.Add(this.m_RadioSort01);
            this.m_GroupSort0.Controls.Add(this.m_RadioSort00);
            this.m_GroupSort0.Location = new System.Drawing.Point(30, 140);
            this.m_GroupSort0.Name = "m_GroupSort0";
            this.m_GroupSort0.Size = new System.Drawing.Size(190, 340);
            this.m_GroupSort0.TabIndex = 1;
            this.m_GroupSort0.TabStop = false;
            this.m_GroupSort0.Text = " Sort 1 ";
            // 
            // m_RadioSort09
            // 
            this.m_RadioSort09.AutoSize = true;
            this.m_RadioSort09.Location = new System.Drawing.Point(30, 300);
            this.m_RadioSort09.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_RadioSort09.Name = "m_RadioSort09";
            this.m_RadioSort09.Size = new System.Drawing.Size(120, 20);
            this.m_RadioSort09.TabIndex = 9;
            this.m_RadioSort09.TabStop = true;
            this.m_RadioSort09.Text = "Dial Number";
            this.m_RadioSort09.UseVisualStyleBackColor = true;
            this.m_RadioSort09.Click += new System.EventHandler(this.RadioSort09_Clicked);
            // 
            // m_RadioSort08
            // 
            this.m_RadioSort08.AutoSize = true;
            this.m_RadioSort08.Location = new System.Drawing.Point(30, 270);
            this.m_RadioSort08.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_RadioSort08.Name = "m_RadioSort08";
            this.m_RadioSort08.Size = new System.Drawing.Size(120, 20);
            this.m_RadioSort08.TabIndex = 8;
            this.m_RadioSort08.TabStop = true;
            this.m_RadioSort08.Text = "Access Code";
            this.m_RadioSort08.UseVisualStyleBackColor = true;
            this.m_RadioSort08.Click += new System.EventHandler(this.RadioSort08_Clicked);
            // 
            // m_RadioSort07
            // 
            this.m_RadioSort07.AutoSize = true;
            this.m_RadioSort07.Location = new System.Drawing.Point(30, 240);
            this.m_RadioSort07.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_RadioSort07.Name = "m_RadioSort07";
            this.m_RadioSort07.Size = new System.Drawing.Size(128, 20);
            this.m_RadioSort07.TabIndex = 7;
            this.m_RadioSort07.TabStop = true;
            this.m_RadioSort07.Text = "Authorize / Account";
            this.m_RadioSort07.UseVisualStyleBackColor = true;
            this.m_RadioSort07.Click += new System.EventHandler(this.RadioSort07_Clicked);
            // 
            // m_RadioSort06
            // 
            this.m_RadioSort06.AutoSize = true;
            this.m_RadioSort06.Location = new System.Drawing.Point(30, 210);
            this.m_RadioSort06.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_RadioSort06.Name = "m_RadioSort06";
            this.m_RadioSort06.Size = new System.Drawing.Size(120, 20);
            this.m_RadioSort06.TabIndex = 6;
            this.m_RadioSort06.TabStop = true;
            this.m_RadioSort06.Text = "Extension";
            this.m_RadioSort06.UseVisualStyleBackColor = true;
            this.m_RadioSort06.Click += new System.EventHandler(this.RadioSort06_Clicked);
            // 
            // m_RadioSort05
            // 
            this.m_RadioSort05.AutoSize = true;
            this.m_RadioSort05.Location = new System.Drawing.Point(30, 180);
            this.m_RadioSort05.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_RadioSort05.Name = "m_RadioSort05";
            this.m_RadioSort05.Size = new System.Drawing.Size(120, 20);
            this.m_RadioSort05.TabIndex = 5;
            this.m_RadioSort05.TabStop = true;
            this.m_RadioSort05.Text = "Trunk";
            this.m_RadioSort05.UseVisualStyleBackColor = true;
            this.m_RadioSort05.Click += new System.EventHandler(this.RadioSort05_Clicked);
            // 
            // m_RadioSort04
            // 
            this.m_RadioSort04.AutoSize = true;
            this.m_RadioSort04.Location = new System.Drawing.Point(30, 150);
            this.m_RadioSort04.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_RadioSort04.Name = "m_RadioSort04";
            this.m_RadioSort04.Size = new System.Drawing.Size(120, 20);
            this.m_RadioSort04.TabIndex = 4;
            this.m_RadioSort04.TabStop = true;
            this.m_RadioSort04.Text = "Dial Group";
            this.m_RadioSort04.UseVisualStyleBackColor = true;
            this.m_RadioSort04.Click += new System.EventHandler(this.RadioSort04_Clicked);
            // 
            // m_RadioSort03
            // 
            this.m_RadioSort03.AutoSize = true;
            this.m_RadioSort03.Location = new System.Drawing.Point(30, 120);
            this.m_RadioSort03.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_RadioSort03.Name = "m_RadioSort03";
            this.m_RadioSort03.Size = new System.Drawing.Size(120, 20);
            this.m_RadioSort03.TabIndex = 3;
            this.m_RadioSort03.TabStop = true;
            this.m_RadioSort03.Text = "Duration";
            this.m_RadioSort03.UseVisualStyleBackColor = true;
            this.m_RadioSort03.Click += new System.EventHandler(this.RadioSort03_Clicked);
            // 
            // m_RadioSort02
            // 
            this.m_RadioSort02.AutoSize = true;
            this.m_RadioSort02.Location = new System.Drawing.Point(30, 90);
            this.m_RadioSort02.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_RadioSort02.Name = "m_RadioSort02";
            this.m_RadioSort02.Size = new System.Drawing.Size(120, 20);
            this.m_RadioSort02.TabIndex = 2;
            this.m_RadioSort02.TabStop = true;
            this.m_RadioSort02.Text = "Amount";
            this.m_RadioSort02.UseVisualStyleBackColor = true;
            this.m_RadioSort02.Click += new System.EventHandler(this.RadioSort02_Clicked);
            // 
            // m_RadioSort01
            // 
            this.m_RadioSort01.AutoSize = true;
            this.m_RadioSort01.Location = new System.Drawing.Point(30, 60);
            this.m_RadioSort01.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_RadioSort01.Name = "m_RadioSort01";
            this.m_RadioSort01.Size = new System.Drawing.Size(120, 20);
            this.m_RadioSort01.TabIndex = 1;
            this.m_RadioSort01.TabStop = true;
            this.m_RadioSort01.Text = "Start";
            this.m_RadioSort01.UseVisualStyleBackColor = true;
            this.m_RadioSort01.Click += new System.EventHandler(this.RadioSort01_Clicked);
            // 
            // m_RadioSort00
            // 
            this.m_RadioSort00.AutoSize = true;
            this.m_RadioSort00.Location = new System.Drawing.Point(30, 30);
            this.m_RadioSort00.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_RadioSort00.Name = "m_RadioSort00";
            this.m_RadioSort00.Size = new System.Drawing.Size(120, 20);
            this.m_RadioSort00.TabIndex = 0;
            this.m_RadioSort00.TabStop = true;
            this.m_RadioSort00.Text = "End";
            this.m_RadioSort00.UseVisualStyleBackColor = true;
            this.m_RadioSort00.Click += new System.EventHandler(this.RadioSort00_Clicked);
            // 
            // m_GroupMinMax0
            // 
            this.m_GroupMinMax0.Controls.Add(this.m_RadioMax0);
            this.m_GroupMinMax0.Controls.Add(this.m_RadioMin0);
            this.m_GroupMinMax0.Location = new System.Drawing.Point(30, 30);
            this.m_GroupMinMax0.Name = "m_GroupMinMax0";
            this.m_GroupMinMax0.Size = new System.Drawing.Size(190, 100);
            this.m_GroupMinMax0.TabIndex = 0;
            this.m_GroupMinMax0.TabStop = false;
            this.m_GroupMinMax0.Text = " Min / Max ";
            // 
            // m_RadioMax0
            // 
            this.m_RadioMax0.AutoSize = true;
            this.m_RadioMax0.Location = new System.Drawing.Point(30, 60);
            this.m_RadioMax0.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_RadioMax0.Name = "m_RadioMax0";
            this.m_RadioMax0.Size = new System.Drawing.Size(120, 20);
            this.m_RadioMax0.TabIndex = 1;
            this.m_RadioMax0.TabStop = true;
            this.m_RadioMax0.Text = "Maximum";
            this.m_RadioMax0.UseVisualStyleBackColor = true;
            this.m_RadioMax0.Click += new System.EventHandler(this.RadioMax0_Clicked);
            // 
            // m_RadioMin0
            // 
            this.m_RadioMin0.AutoSize = true;
            this.m_RadioMin0.Location = new System.Drawing.Point(30, 30);
            this.m_RadioMin0.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_RadioMin0.Name = "m_RadioMin0";
            this.m_RadioMin0.Size = new System.Drawing.Size(120, 20);
            this.m_RadioMin0.TabIndex = 0;
            this.m_RadioMin0.TabStop = true;
            this.m_RadioMin0.Text = "Minimum";
            this.m_RadioMin0.UseVisualStyleBackColor = true;
            this.m_RadioMin0.Click += new System.EventHandler(this.RadioMin0_Clicked);
            // 
            // m_TabZoom
            // 
            this.m_TabZoom.Controls.Add(this.m_GroupRelation);
            this.m_TabZoom.Controls.Add(this.m_GroupDialNumber);
            this.m_TabZoom.Controls.Add(this.m_GroupZoom);
            this.m_TabZoom.Controls.Add(this.m_GroupTime);
            this.m_TabZoom.Controls.Add(this.m_GroupAuthorize);
            this.m_TabZoom.Controls.Add(this.m_GroupPrivate);
            this.m_TabZoom.Controls.Add(this.m_GroupTransfer);
            this.m_TabZoom.Location = new System.Drawing.Point(4, 24);
            this.m_TabZoom.Name = "m_TabZoom";
            this.m_TabZoom.Padding = new System.Windows.Forms.Padding(3);
            this.m_TabZoom.Size = new System.Drawing.Size(672, 572);
            this.m_TabZoom.TabIndex = 1;
            this.m_TabZoom.Text = "Zoom Conditions";
            this.m_TabZoom.UseVisualStyleBackColor = true;
            // 
            // m_GroupRelation
            // 
            this.m_GroupRelation.Controls.Add(this.m_Relation3);
            this.m_GroupRelation.Controls.Add(this.m_Relation2);
            this.m_GroupRelation.Controls.Add(this.m_Relation1);
            this.m_GroupRelation.Location = new System.Drawing.Point(30, 490);
            this.m_GroupRelation.Name = "m_GroupRelation";
            this.m_GroupRelation.Size = new System.Drawing.Size(610, 60);
            this.m_GroupRelation.TabIndex = 6;
            this.m_GroupRelation.TabStop = false;
            // 
            // m_Relation3
            // 
            this.m_Relation3.AutoSize = true;
            this.m_Relation3.Location = new System.Drawing.Point(460, 25);
            this.m_Relation3.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_Relation3.Name = "m_Relation3";
            this.m_Relation3.Size = new System.Drawing.Size(120, 20);
            this.m_Relation3.TabIndex = 2;
            this.m_Relation3.Text = "Dial Group";
            this.m_Relation3.UseVisualStyleBackColor = true;
            // 
            // m_Relation2
            // 
            this.m_Relation2.AutoSize = true;
            this.m_Relation2.Location = new System.Drawing.Point(245, 25);
            this.m_Relation2.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_Relation2.Name = "m_Relation2";
            this.m_Relation2.Size = new System.Drawing.Size(120, 20);
            this.m_Relation2.TabIndex = 1;
            this.m_Relation2.Text = "Trunk / Port";
            this.m_Relation2.UseVisualStyleBackColor = true;
            // 
            // m_Relation1
            // 
            this.m_Relation1.AutoSize = true;
            this.m_Relation1.Location = new System.Drawing.Point(30, 25);
            this.m_Relation1.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_Relation1.Name = "m_Relation1";
            this.m_Relation1.Size = new System.Drawing.Size(120, 20);
            this.m_Relation1.TabIndex = 0;
            this.m_Relation1.Text = "Extension";
            this.m_Relation1.UseVisualStyleBackColor = true;
            // 
            // m_GroupDialNumber
            // 
            this.m_GroupDialNumber.Controls.Add(this.m_TextDialNum7);
            this.m_GroupDialNumber.Controls.Add(this.m_TextDialNum6);
            this.m_GroupDialNumber.Controls.Add(this.m_TextDialNum5);
            this.m_GroupDialNumber.Controls.Add(this.m_TextDialNum4);
            this.m_GroupDialNumber.Controls.Add(this.m_TextDialNum3);
            this.m_GroupDialNumber.Controls.Add(this.m_TextDialNum2);
            this.m_GroupDialNumber.Controls.Add(this.m_TextDialNum1);
            this.m_GroupDialNumber.Controls.Add(this.m_TextDialNum0);
            this.m_GroupDialNumber.Location = new System.Drawing.Point(230, 265);
            this.m_GroupDialNumber.Name = "m_GroupDialNumber";
            this.m_GroupDialNumber.Size = new System.Drawing.Size(410, 215);
            this.m_GroupDialNumber.TabIndex = 5;
            this.m_GroupDialNumber.TabStop = false;
            this.m_GroupDialNumber.Text = " Find the Dial Number ";
            // 
            // m_TextDialNum7
            // 
            this.m_TextDialNum7.Location = new System.Drawing.Point(220, 160);
            this.m_TextDialNum7.MinimumSize = new System.Drawing.Size(160, 20);
            this.m_TextDialNum7.Name = "m_TextDialNum7";
            this.m_TextDialNum7.Size = new System.Drawing.Size(160, 21);
            this.m_TextDialNum7.TabIndex = 7;
            // 
            // m_TextDialNum6
            // 
            this.m_TextDialNum6.Location = new System.Drawing.Point(220, 120);
            this.m_TextDialNum6.MinimumSize = new System.Drawing.Size(160, 20);
            this.m_TextDialNum6.Name = "m_TextDialNum6";
            this.m_TextDialNum6.Size = new System.Drawing.Size(160, 21);
            this.m_TextDialNum6.TabIndex = 6;
            // 
            // m_TextDialNum5
            // 
            this.m_TextDialNum5.Location = new System.Drawing.Point(220, 80);
            this.m_TextDialNum5.MinimumSize = new System.Drawing.Size(160, 20);
            this.m_TextDialNum5.Name = "m_TextDialNum5";
            this.m_TextDialNum5.Size = new System.Drawing.Size(160, 21);
            this.m_TextDialNum5.TabIndex = 5;
            // 
            // m_TextDialNum4
            // 
            this.m_TextDialNum4.Location = new System.Drawing.Point(220, 40);
            this.m_TextDialNum4.MinimumSize = new System.Drawing.Size(160, 20);
            this.m_TextDialNum4.Name = "m_TextDialNum4";
            this.m_TextDialNum4.Size = new System.Drawing.Size(160, 21);
            this.m_TextDialNum4.TabIndex = 4;
            // 
            // m_TextDialNum3
            // 
            this.m_TextDialNum3.Location = new System.Drawing.Point(30, 160);
            this.m_TextDialNum3.MinimumSize = new System.Drawing.Size(160, 20);
            this.m_TextDialNum3.Name = "m_TextDialNum3";
            this.m_TextDialNum3.Size = new System.Drawing.Size(160, 21);
            this.m_TextDialNum3.TabIndex = 3;
            // 
            // m_TextDialNum2
            // 
            this.m_TextDialNum2.Location = new System.Drawing.Point(30, 120);
            this.m_TextDialNum2.MinimumSize = new System.Drawing.Size(160, 20);
            this.m_TextDialNum2.Name = "m_TextDialNum2";
            this.m_TextDialNum2.Size = new System.Drawing.Size(160, 21);
            this.m_TextDialNum2.TabIndex = 2;
            // 
            // m_TextDialNum1
            // 
            this.m_TextDialNum1.Location = new System.Drawing.Point(30, 80);
            this.m_TextDialNum1.MinimumSize = new System.Drawing.Size(160, 20);
            this.m_TextDialNum1.Name = "m_TextDialNum1";
            this.m_TextDialNum1.Size = new System.Drawing.Size(160, 21);
            this.m_TextDialNum1.TabIndex = 1;
            // 
            // m_TextDialNum0
            // 
            this.m_TextDialNum0.Location = new System.Drawing.Point(30, 40);
            this.m_TextDialNum0.MinimumSize = new System.Drawing.Size(160, 20);
            this.m_TextDialNum0.Name = "m_TextDialNum0";
            this.m_TextDialNum0.Size = new System.Drawing.Size(160, 21);
            this.m_TextDialNum0.TabIndex = 0;
            // 
            // m_GroupZoom
            // 
            this.m_GroupZoom.Controls.Add(this.m_TextMaxMoney);
            this.m_GroupZoom.Controls.Add(this.m_LabelMaxMoney);
            this.m_GroupZoom.Controls.Add(this.m_TextMinMoney);
            this.m_GroupZoom.Controls.Add(this.m_LabelMinMoney);
            this.m_GroupZoom.Controls.Add(this.m_PickerMaxLong);
            this.m_GroupZoom.Controls.Add(this.m_LabelMaxLong);
            this.m_GroupZoom.Controls.Add(this.m_PickerMinLong);
            this.m_GroupZoom.Controls.Add(this.m_LabelMinLong);
            this.m_GroupZoom.Location = new System.Drawing.Point(230, 130);
            this.m_GroupZoom.Name = "m_GroupZoom";
            this.m_GroupZoom.Size = new System.Drawing.Size(410, 120);
            this.m_GroupZoom.TabIndex = 4;
            this.m_GroupZoom.TabStop = false;
            this.m_GroupZoom.Text = " Min / Max ( of each record ) ";
            // 
            // m_TextMaxMoney
            // 
            this.m_TextMaxMoney.Location = new System.Drawing.Point(300, 70);
            this.m_TextMaxMoney.MinimumSize = new System.Drawing.Size(80, 20);
            this.m_TextMaxMoney.Name = "m_TextMaxMoney";
            this.m_TextMaxMoney.Size = new System.Drawing.Size(80, 21);
            this.m_TextMaxMoney.TabIndex = 7;
            this.m_TextMaxMoney.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.TextNumber_KeyPress);
            // 
            // m_LabelMaxMoney
            // 
            this.m_LabelMaxMoney.AutoSize = true;
            this.m_LabelMaxMoney.Location = new System.Drawing.Point(220, 73);
            this.m_LabelMaxMoney.MinimumSize = new System.Drawing.Size(75, 14);
            this.m_LabelMaxMoney.Name = "m_LabelMaxMoney";
            this.m_LabelMaxMoney.Size = new System.Drawing.Size(75, 15);
            this.m_LabelMaxMoney.TabIndex = 6;
            this.m_LabelMaxMoney.Text = "Max. Money";
            // 
            // m_TextMinMoney
            // 
            this.m_TextMinMoney.Location = new System.Drawing.Point(300, 39);
            this.m_TextMinMoney.MinimumSize = new System.Drawing.Size(80, 20);
            this.m_TextMinMoney.Name = "m_TextMinMoney";
            this.m_TextMinMoney.Size = new System.Drawing.Size(80, 21);
            this.m_TextMinMoney.TabIndex = 5;
            this.m_TextMinMoney.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.TextNumber_KeyPress);
            // 
            // m_LabelMinMoney
            // 
            this.m_LabelMinMoney.AutoSize = true;
            this.m_LabelMinMoney.Location = new System.Drawing.Point(220, 43);
            this.m_LabelMinMoney.MinimumSize = new System.Drawing.Size(75, 14);
            this.m_LabelMinMoney.Name = "m_LabelMinMoney";
            this.m_LabelMinMoney.Size = new System.Drawing.Size(75, 15);
            this.m_LabelMinMoney.TabIndex = 4;
            this.m_LabelMinMoney.Text = "Min. Money";
            // 
            // m_PickerMaxLong
            // 
            this.m_PickerMaxLong.Format = System.Windows.Forms.DateTimePickerFormat.Time;
            this.m_PickerMaxLong.Location = new System.Drawing.Point(110, 70);
            this.m_PickerMaxLong.Name = "m_PickerMaxLong";
            this.m_PickerMaxLong.ShowUpDown = true;
            this.m_PickerMaxLong.Size = new System.Drawing.Size(80, 21);
            this.m_PickerMaxLong.TabIndex = 3;
            this.m_PickerMaxLong.Value = new System.DateTime(2023, 1, 1, 10, 10, 10, 0);
            // 
            // m_LabelMaxLong
            // 
            this.m_LabelMaxLong.AutoSize = true;
            this.m_LabelMaxLong.Location = new System.Drawing.Point(30, 73);
            this.m_LabelMaxLong.MinimumSize = new System.Drawing.Size(75, 14);
            this.m_LabelMaxLong.Name = "m_LabelMaxLong";
            this.m_LabelMaxLong.Size = new System.Drawing.Size(75, 15);
            this.m_LabelMaxLong.TabIndex = 2;
            this.m_LabelMaxLong.Text = "Max. Long";
            // 
            // m_PickerMinLong
            // 
            this.m_PickerMinLong.Format = System.Windows.Forms.DateTimePickerFormat.Time;
            this.m_PickerMinLong.Location = new System.Drawing.Point(110, 40);
            this.m_PickerMinLong.Name = "m_PickerMinLong";
            this.m_PickerMinLong.ShowUpDown = true;
            this.m_PickerMinLong.Size = new System.Drawing.Size(80, 21);
            this.m_PickerMinLong.TabIndex = 1;
            this.m_PickerMinLong.Value = new System.DateTime(2023, 1, 1, 0, 0, 0, 0);
            // 
            // m_LabelMinLong
            // 
            this.m_LabelMinLong.AutoSize = true;
            this.m_LabelMinLong.Location = new System.Drawing.Point(30, 43);
            this.m_LabelMinLong.MinimumSize = new System.Drawing.Size(75, 14);
            this.m_LabelMinLong.Name = "m_LabelMinLong";
            this.m_LabelMinLong.Size = new System.Drawing.Size(75, 15);
            this.m_LabelMinLong.TabIndex = 0;
            this.m_LabelMinLong.Text = "Min. Long";
            // 
            // m_GroupTime
            // 
            this.m_GroupTime.Controls.Add(this.m_PickerEnded);
            this.m_GroupTime.Controls.Add(this.m_LabelEnded);
            this.m_GroupTime.Controls.Add(this.m_PickerStart);
            this.m_GroupTime.Controls.Add(this.m_LabelStart);
            this.m_GroupTime.Location = new System.Drawing.Point(230, 30);
            this.m_GroupTime.Name = "m_GroupTime";
            this.m_GroupTime.Size = new System.Drawing.Size(410, 90);
            this.m_GroupTime.TabIndex = 3;
            this.m_GroupTime.TabStop = false;
            this.m_GroupTime.Text = " Between-Times ( of each day ) ";
            // 
            // m_PickerEnded
            // 
            this.m_PickerEnded.Format = System.Windows.Forms.DateTimePickerFormat.Time;
            this.m_PickerEnded.Location = new System.Drawing.Point(300, 40);
            this.m_PickerEnded.Name = "m_PickerEnded";
            this.m_PickerEnded.ShowUpDown = true;
            this.m_PickerEnded.Size = new System.Drawing.Size(80, 21);
            this.m_PickerEnded.TabIndex = 3;
            this.m_PickerEnded.Value = new System.DateTime(2023, 1, 1, 23, 59, 59, 0);
            // 
            // m_LabelEnded
            // 
            this.m_LabelEnded.AutoSize = true;
            this.m_LabelEnded.Location = new System.Drawing.Point(220, 43);
            this.m_LabelEnded.MinimumSize = new System.Drawing.Size(75, 14);
            this.m_LabelEnded.Name = "m_LabelEnded";
            this.m_LabelEnded.Size = new System.Drawing.Size(75, 15);
            this.m_LabelEnded.TabIndex = 2;
            this.m_LabelEnded.Text = "End Time";
            // 
            // m_PickerStart
            // 
            this.m_PickerStart.Format = System.Windows.Forms.DateTimePickerFormat.Time;
            this.m_PickerStart.Location = new System.Drawing.Point(110, 40);
            this.m_PickerStart.Name = "m_PickerStart";
            this.m_PickerStart.ShowUpDown = true;
            this.m_PickerStart.Size = new System.Drawing.Size(80, 21);
            this.m_PickerStart.TabIndex = 1;
            this.m_PickerStart.Value = new System.DateTime(2023, 1, 1, 0, 0, 0, 0);
            // 
            // m_LabelStart
            // 
            this.m_LabelStart.AutoSize = true;
            this.m_LabelStart.Location = new System.Drawing.Point(30, 43);
            this.m_LabelStart.MinimumSize = new System.Drawing.Size(75, 14);
            this.m_LabelStart.Name = "m_LabelStart";
            this.m_LabelStart.Size = new System.Drawing.Size(75, 15);
            this.m_LabelStart.TabIndex = 0;
            this.m_LabelStart.Text = "Start Time";
            // 
            // m_GroupAuthorize
            // 
            this.m_GroupAuthorize.Controls.Add(this.m_Authorize3);
            this.m_GroupAuthorize.Controls.Add(this.m_Authorize2);
            this.m_GroupAuthorize.Controls.Add(this.m_Authorize1);
            this.m_GroupAuthorize.Controls.Add(this.m_Authorize0);
            this.m_GroupAuthorize.Location = new System.Drawing.Point(30, 320);
            this.m_GroupAuthorize.MinimumSize = new System.Drawing.Size(180, 160);
            this.m_GroupAuthorize.Name = "m_GroupAuthorize";
            this.m_GroupAuthorize.Size = new System.Drawing.Size(180, 160);
            this.m_GroupAuthorize.TabIndex = 2;
            this.m_GroupAuthorize.TabStop = false;
            this.m_GroupAuthorize.Text = " Authorize / Account ";
            // 
            // m_Authorize3
            // 
            this.m_Authorize3.AutoSize = true;
            this.m_Authorize3.Location = new System.Drawing.Point(30, 120);
            this.m_Authorize3.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_Authorize3.Name = "m_Authorize3";
            this.m_Authorize3.Size = new System.Drawing.Size(120, 20);
            this.m_Authorize3.TabIndex = 3;
            this.m_Authorize3.Text = "Authorized Caller";
            this.m_Authorize3.UseVisualStyleBackColor = true;
            // 
            // m_Authorize2
            // 
            this.m_Authorize2.AutoSize = true;
            this.m_Authorize2.Location = new System.Drawing.Point(30, 90);
            this.m_Authorize2.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_Authorize2.Name = "m_Authorize2";
            this.m_Authorize2.Size = new System.Drawing.Size(120, 20);
            this.m_Authorize2.TabIndex = 2;
            this.m_Authorize2.Text = "Self - calling";
            this.m_Authorize2.UseVisualStyleBackColor = true;
            // 
            // m_Authorize1
            // 
            this.m_Authorize1.AutoSize = true;
            this.m_Authorize1.Location = new System.Drawing.Point(30, 60);
            this.m_Authorize1.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_Authorize1.Name = "m_Authorize1";
            this.m_Authorize1.Size = new System.Drawing.Size(120, 20);
            this.m_Authorize1.TabIndex = 1;
            this.m_Authorize1.Text = "Conference";
            this.m_Authorize1.UseVisualStyleBackColor = true;
            // 
            // m_Authorize0
            // 
            this.m_Authorize0.AutoSize = true;
            this.m_Authorize0.Location = new System.Drawing.Point(30, 30);
            this.m_Authorize0.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_Authorize0.Name = "m_Authorize0";
            this.m_Authorize0.Size = new System.Drawing.Size(120, 20);
            this.m_Authorize0.TabIndex = 0;
            this.m_Authorize0.Text = "Normal";
            this.m_Authorize0.UseVisualStyleBackColor = true;
            // 
            // m_GroupPrivate
            // 
            this.m_GroupPrivate.Controls.Add(this.m_Private2);
            this.m_GroupPrivate.Controls.Add(this.m_Private1);
            this.m_GroupPrivate.Controls.Add(this.m_Private0);
            this.m_GroupPrivate.Location = new System.Drawing.Point(30, 190);
            this.m_GroupPrivate.MinimumSize = new System.Drawing.Size(180, 120);
            this.m_GroupPrivate.Name = "m_GroupPrivate";
            this.m_GroupPrivate.Size = new System.Drawing.Size(180, 120);
            this.m_GroupPrivate.TabIndex = 1;
            this.m_GroupPrivate.TabStop = false;
            this.m_GroupPrivate.Text = " Private / Work";
            // 
            // m_Private2
            // 
            this.m_Private2.AutoSize = true;
            this.m_Private2.Location = new System.Drawing.Point(30, 85);
            this.m_Private2.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_Private2.Name = "m_Private2";
            this.m_Private2.Size = new System.Drawing.Size(120, 20);
            this.m_Private2.TabIndex = 2;
            this.m_Private2.Text = "Work";
            this.m_Private2.UseVisualStyleBackColor = true;
            // 
            // m_Private1
            // 
            this.m_Private1.AutoSize = true;
            this.m_Private1.Location = new System.Drawing.Point(30, 55);
            this.m_Private1.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_Private1.Name = "m_Private1";
            this.m_Private1.Size = new System.Drawing.Size(120, 20);
            this.m_Private1.TabIndex = 1;
            this.m_Private1.Text = "Private";
            this.m_Private1.UseVisualStyleBackColor = true;
            // 
            // m_Private0
            // 
            this.m_Private0.AutoSize = true;
            this.m_Private0.Location = new System.Drawing.Point(30, 25);
            this.m_Private0.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_Private0.Name = "m_Private0";
            this.m_Private0.Size = new System.Drawing.Size(120, 20);
            this.m_Private0.TabIndex = 0;
            this.m_Private0.Text = "Normal";
            this.m_Private0.UseVisualStyleBackColor = true;
            // 
            // m_GroupTransfer
            // 
            this.m_GroupTransfer.Controls.Add(this.m_Transfer3);
            this.m_GroupTransfer.Controls.Add(this.m_Transfer2);
            this.m_GroupTransfer.Controls.Add(this.m_Transfer1);
            this.m_GroupTransfer.Controls.Add(this.m_Transfer0);
            this.m_GroupTransfer.Location = new System.Drawing.Point(30, 30);
            this.m_GroupTransfer.MinimumSize = new System.Drawing.Size(180, 150);
            this.m_GroupTransfer.Name = "m_GroupTransfer";
            this.m_GroupTransfer.Size = new System.Drawing.Size(180, 150);
            this.m_GroupTransfer.TabIndex = 0;
            this.m_GroupTransfer.TabStop = false;
            this.m_GroupTransfer.Text = " Transfer ";
            // 
            // m_Transfer3
            // 
            this.m_Transfer3.AutoSize = true;
            this.m_Transfer3.Location = new System.Drawing.Point(30, 115);
            this.m_Transfer3.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_Transfer3.Name = "m_Transfer3";
            this.m_Transfer3.Size = new System.Drawing.Size(120, 20);
            this.m_Transfer3.TabIndex = 3;
            this.m_Transfer3.Text = "Total Transfer";
            this.m_Transfer3.UseVisualStyleBackColor = true;
            // 
            // m_Transfer2
            // 
            this.m_Transfer2.AutoSize = true;
            this.m_Transfer2.Location = new System.Drawing.Point(30, 85);
            this.m_Transfer2.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_Transfer2.Name = "m_Transfer2";
            this.m_Transfer2.Size = new System.Drawing.Size(120, 20);
            this.m_Transfer2.TabIndex = 2;
            this.m_Transfer2.Text = "Next Transfer";
            this.m_Transfer2.UseVisualStyleBackColor = true;
            // 
            // m_Transfer1
            // 
            this.m_Transfer1.AutoSize = true;
            this.m_Transfer1.Location = new System.Drawing.Point(30, 55);
            this.m_Transfer1.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_Transfer1.Name = "m_Transfer1";
            this.m_Transfer1.Size = new System.Drawing.Size(120, 20);
            this.m_Transfer1.TabIndex = 1;
            this.m_Transfer1.Text = "First Transfer";
            this.m_Transfer1.UseVisualStyleBackColor = true;
            // 
            // m_Transfer0
            // 
            this.m_Transfer0.AutoSize = true;
            this.m_Transfer0.Location = new System.Drawing.Point(30, 25);
            this.m_Transfer0.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_Transfer0.Name = "m_Transfer0";
            this.m_Transfer0.Size = new System.Drawing.Size(120, 20);
            this.m_Transfer0.TabIndex = 0;
            this.m_Transfer0.Text = "Normal";
            this.m_Transfer0.UseVisualStyleBackColor = true;
            // 
            // m_ButtonCancel
            // 
            this.m_ButtonCancel.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_ButtonCancel.Location = new System.Drawing.Point(440, 645);
            this.m_ButtonCancel.MinimumSize = new System.Drawing.Size(100, 30);
            this.m_ButtonCancel.Name = "m_ButtonCancel";
            this.m_ButtonCancel.Size = new System.Drawing.Size(100, 30);
            this.m_ButtonCancel.TabIndex = 2;
            this.m_ButtonCancel.Text = "Cancel";
            this.m_ButtonCancel.UseVisualStyleBackColor = true;
            this.m_ButtonCancel.Click += new System.EventHandler(this.ButtonCancel_Click);
            // 
            // m_ButtonOK
            // 
            this.m_ButtonOK.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_ButtonOK.Location = new System.Drawing.Point(200, 645);
            this.m_ButtonOK.MinimumSize = new System.Drawing.Size(100, 30);
            this.m_ButtonOK.Name = "m_ButtonOK";
            this.m_ButtonOK.Size = new System.Drawing.Size(100, 30);
            this.m_ButtonOK.TabIndex = 1;
            this.m_ButtonOK.Text = "OK";
            this.m_ButtonOK.UseVisualStyleBackColor = true;
            this.m_ButtonOK.Click += new System.EventHandler(this.ButtonOK_Click);
            // 
            // UserOptionPhoneDetail
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.Controls.Add(this.m_ButtonCancel);
            this.Controls.Add(this.m_ButtonOK);
            this.Controls.Add(this.m_TabControl);
            this.MinimumSize = new System.Drawing.Size(740, 690);
            this.Name = "UserOptionPhoneDetail";
            this.Size = new System.Drawing.Size(740, 690);
            this.Load += new System.EventHandler(this.OnLoaded);
            this.m_TabControl.ResumeLayout(false);
            this.m_TabSort.ResumeLayout(false);
            this.m_GroupFrom.ResumeLayout(false);
            this.m_GroupFrom.PerformLayout();
            this.m_GroupSort2.ResumeLayout(false);
            this.m_GroupSort2.PerformLayout();
            this.m_GroupMinMax2.ResumeLayout(false);
            this.m_GroupMinMax2.PerformLayout();
            this.m_GroupSort1.ResumeLayout(false);
            this.m_GroupSort1.PerformLayout();
            this.m_GroupMinMax1.ResumeLayout(false);
            this.m_GroupMinMax1.PerformLayout();
            this.m_GroupSort0.ResumeLayout(false);
            this.m_GroupSort0.PerformLayout();
            this.m_GroupMinMax0.ResumeLayout(false);
            this.m_GroupMinMax0.PerformLayout();
            this.m_TabZoom.ResumeLayout(false);
            this.m_GroupRelation.ResumeLayout(false);
            this.m_GroupRelation.PerformLayout();
            this.m_GroupDialNumber.ResumeLayout(false);
            this.m_GroupDialNumber.PerformLayout();
            this.m_GroupZoom.ResumeLayout(false);
            this.m_GroupZoom.PerformLayout();
            this.m_GroupTime.ResumeLayout(false);
            this.m_GroupTime.PerformLayout();
            this.m_GroupAuthorize.ResumeLayout(false);
            this.m_GroupAuthorize.PerformLayout();
            this.m_GroupPrivate.ResumeLayout(false);
            this.m_GroupPrivate.PerformLayout();
            this.m_GroupTransfer.ResumeLayout(false);
            this.m_GroupTransfer.PerformLayout();
            this.ResumeLayout(false);
        }
    }
}
