/*
 * Exposes a settings panel whose 24 check boxes, 24 width spinners and four groups of 24 order
 * spinners are read and written by index through get/set pairs. A host loads saved settings into
 * the controls, lets the user edit them, then reads them back. The panel keeps no copy of the
 * settings: every value lives only in its designer-created controls. The host sets Language before
 * the control is first shown, and the Load handler then picks the captions from it. OK and Cancel
 * clicks are forwarded unchanged through two public events.
 */
using System;
using System.Windows.Forms;

namespace WinForm
{
    public partial class UserFormPhoneRealTime : UserControl
    {
        /// <summary>
        /// Backing store for Language. It starts at 0, which is the value OnLoaded treats as Thai,
        /// so a host that never sets Language gets Thai captions.
        /// </summary>
        private int m_Language;

        /// <summary>
        /// Builds every child control and wires Load to OnLoaded and the two buttons to their click
        /// handlers. Until a setter runs, the check boxes are unchecked, the width spinners hold 0
        /// and the order spinners of every form hold 1 to 24 in index order.
        /// </summary>
        public UserFormPhoneRealTime()
        {
            InitializeComponent();
        }
     
        #region Public Property
        /// <summary>
        /// Only OnLoaded reads this, and it runs on the Load event before the control is first
        /// shown. A value assigned after that leaves the captions as they already are.
        /// </summary>
        public int Language
        {
            get { return m_Language; }
            set { m_Language = value; }
        }
        #endregion
        #region Publie Command
        private void OnLoaded(object sender, EventArgs e)
        {
            // Only 0 rewrites the captions; any other value keeps the English text set in the
            // designer. In both cases the tab, group box and button captions stay as the designer
            // set them.
            if (Language == 0)
            {
                m_LabelForm.Text = "การเรียงลำดับ Field ของแต่ละ Form";
                m_LabelPhone.Text = "การเรียงลำดับ Field ของแต่ละ Record";
                // Each caption keeps its leading field number, which is the index used by
                // getShowDetail and getDrawDetail plus one. For example, the box whose caption
                // starts with 12 is m_Check11, index 11.
                m_Check00.Text = "  1. กันหน้า";
                m_Check01.Text = "  2. ผู้ใช้";
                m_Check02.Text = "  3. ช่องว่าง";
                m_Check03.Text = "  4. เบอร์โทร";
                m_Check04.Text = "  5. วว/ดด/ปป";
                m_Check05.Text = "  6. ชช:นน:วว";
                m_Check06.Text = "  7. ชช:นน";
                m_Check07.Text = "  8. คนโทร";
                m_Check08.Text = "  9. โอนจาก";
                m_Check09.Text = "10. โทรเครื่อง";
                m_Check10.Text = "11. โอนไป";
                m_Check11.Text = "12. สายนอก";
                m_Check12.Text = "13. หน่วย";
                m_Check13.Text = "14. วินาที";
                m_Check14.Text = "15. ต่อครั้ง";
                m_Check15.Text = "16. ต่อช่วง";
                m_Check16.Text = "17. ต่อนาที";
                m_Check17.Text = "18. รวมเงิน";
                m_Check18.Text = "19. สถานะ";
                m_Check19.Text = "20. ปลายทาง";
                m_Check20.Text = "21. ช่องว่าง";
                m_Check21.Text = "22. ชื่อผู้ใช้";
                m_Check22.Text = "23. ช่องว่าง";
                m_Check23.Text = "24. หน่วยงาน";
            }
        }
        /// <summary>
        /// Raised with the OK button as sender, so handlers receive the button rather than this
        /// control. The panel saves nothing itself; any values wanted must be read through the
        /// getters.
        /// </summary>
        public event EventHandler OnEventOK;
        public event EventHandler OnEventCancel;
        private void ButtonOK_Click(object sender, EventArgs e)
        {
            // A handler must be attached before the button can be clicked, because the event is
            // invoked directly and a null delegate throws NullReferenceException.
            OnEventOK(sender, e);
        }
        private void ButtonCancel_Click(object sender, EventArgs e)
        {
            // Forwards the click in the same way as OK and has the same subscription requirement,
            // with the Cancel button as sender.
            OnEventCancel(sender, e);
        }
        /// <summary>
        /// Maps index 0 to 23 onto m_Check00 through m_Check23, so getShowDetail(3) reads the box
        /// captioned 4. Any other index, negative ones included, falls to default and returns
        /// false. That is the same answer as an unchecked box, so a caller cannot tell a bad index
        /// from a cleared field.
        /// </summary>
        public bool getShowDetail(int index)
        {
            switch (index)
            {
                case 0: return m_Check00.Checked;
                case 1: return m_Check01.Checked;
                case 2: return m_Check02.Checked;
                case 3: return m_Check03.Checked;
                case 4: return m_Check04.Checked;
                case 5: return m_Check05.Checked;
                case 6: return m_Check06.Checked;
                case 7: return m_Check07.Checked;
                case 8: return m_Check08.Checked;
                case 9: return m_Check09.Checked;
                case 10: return m_Check10.Checked;
                case 11: return m_Check11.Checked;
                case 12: return m_Check12.Checked;
                case 13: return m_Check13.Checked;
                case 14: return m_Check14.Checked;
                case 15: return m_Check15.Checked;
                case 16: return m_Check16.Checked;
                case 17: return m_Check17.Checked;
                case 18: return m_Check18.Checked;
                case 19: return m_Check19.Checked;
                case 20: return m_Check20.Checked;
                case 21: return m_Check21.Checked;
                case 22: return m_Check22.Checked;
                case 23: return m_Check23.Checked;

                default: return false;
            }
        }

        /// <summary>
        /// Uses the same index mapping as getShowDetail. An index outside 0 to 23 matches no case
        /// and is ignored without error, so a wrong index loses the value silently.
        /// </summary>
        public void setShowDetail(int index, bool value)
        {
            switch (index)
            {
                case 0: m_Check00.Checked = value; break;
                case 1: m_Check01.Checked = value; break;
                case 2: m_Check02.Checked = value; break;
                case 3: m_Check03.Checked = value; break;
                case 4: m_Check04.Checked = value; break;
                case 5: m_Check05.Checked = value; break;
                case 6: m_Check06.Checked = value; break;
                case 7: m_Check07.Checked = value; break;
                case 8: m_Check08.Checked = value; break;
                case 9: m_Check09.Checked = value; break;
                case 10: m_Check10.Checked = value; break;
                case 11: m_Check11.Checked = value; break;
                case 12: m_Check12.Checked = value; break;
                case 13: m_Check13.Checked = value; break;
                case 14: m_Check14.Checked = value; break;
                case 15: m_Check15.Checked = value; break;
                case 16: m_Check16.Checked = value; break;
                case 17: m_Check17.Checked = value; break;
                case 18: m_Check18.Checked = value; break;
                case 19: m_Check19.Checked = value; break;
                case 20: m_Check20.Checked = value; break;
                case 21: m_Check21.Checked = value; break;
                case 22: m_Check22.Checked = value; break;
                case 23: m_Check23.Checked = value; break;
            }
        }

        /// <summary>
        /// Reads the width spinner that sits beside the check box with the same index. The designer
        /// gives these spinners no explicit range, so they keep the NumericUpDown defaults of 0 to
        /// 100. An unknown index leaves value at its initial 0 and returns 0, which is also a legal
        /// width. The cast to int truncates any fraction toward zero.
        /// </summary>
        public int getDrawDetail(int index)
        {
            decimal value = 0;
            switch (index)
            {
                case 0: value = m_Num00.Value; break;
                case 1: value = m_Num01.Value; break;
                case 2: value = m_Num02.Value; break;
                case 3: value = m_Num03.Value; break;
                case 4: value = m_Num04.Value; break;
                case 5: value = m_Num05.Value; break;
                case 6: value = m_Num06.Value; break;
                case 7: value = m_Num07.Value; break;
                case 8: value = m_Num08.Value; break;
                case 9: value = m_Num09.Value; break;
                case 10: value = m_Num10.Value; break;
                case 11: value = m_Num11.Value; break;
                case 12: value = m_Num12.Value; break;
                case 13: value = m_Num13.Value; break;
                case 14: value = m_Num14.Value; break;
                case 15: value = m_Num15.Value; break;
                case 16: value = m_Num16.Value; break;
                case 17: value = m_Num17.Value; break;
                case 18: value = m_Num18.Value; break;
                case 19: value = m_Num19.Value; break;
                case 20: value = m_Num20.Value; break;
                case 21: value = m_Num21.Value; break;
                case 22: value = m_Num22.Value; break;
                case 23: value = m_Num23.Value; break;
            }
            return ((int)value);
        }

        public void setDrawDetail(int index, int value)
        {
            // The Value setter throws ArgumentOutOfRangeException outside the spinner's Minimum
            // and Maximum. With the default 0 to 100, setDrawDetail(5, 12) sets the spinner beside
            // the box captioned 6, while setDrawDetail(5, 120) throws.
            decimal value2 = (decimal)value;
            // An index outside 0 to 23 matches no case, so the call changes nothing. The
            // conversion above still runs first, but it has no side effect.
            switch (index)
            {

                case 0: m_Num00.Value = value2; break;
                case 1: m_Num01.Value = value2; break;
                case 2: m_Num02.Value = value2; break;
                case 3: m_Num03.Value = value2; break;
                case 4: m_Num04.Value = value2; break;
                case 5: m_Num05.Value = value2; break;
                case 6: m_Num06.Value = value2; break;
                case 7: m_Num07.Value = value2; break;
                case 8: m_Num08.Value = value2; break;
                case 9: m_Num09.Value = value2; break;
                case 10: m_Num10.Value = value2; break;
                case 11: m_Num11.Value = value2; break;
                case 12: m_Num12.Value = value2; break;
                case 13: m_Num13.Value = value2; break;
                case 14: m_Num14.Value = value2; break;
                case 15: m_Num15.Value = value2; break;
                case 16: m_Num16.Value = value2; break;
                case 17: m_Num17.Value = value2; break;
                case 18: m_Num18.Value = value2; break;
                case 19: m_Num19.Value = value2; break;
                case 20: m_Num20.Value = value2; break;
                case 21: m_Num21.Value = value2; break;
                case 22: m_Num22.Value = value2; break;
                case 23: m_Num23.Value = value2; break;
            }
        }


        /// <summary>
        /// Selects one of the four order groups by form and one spinner within it by index. Form 0
        /// to 3 map to the groups captioned Form 1 to Form 4, whose controls are m_NumForm1xx to
        /// m_NumForm4xx, so getFormula(2, 7) reads m_NumForm307. An untouched spinner holds its
        /// designer value of index plus one, so that call returns 8 by default.
        /// </summary>
        public int getFormula(int form, int index)
        {
            decimal value = 0;
            // The form branches are mutually exclusive, and no switch has a default case. A form
            // outside 0 to 3 or an index outside 0 to 23 therefore leaves value at 0, which a
            // spinner can also legitimately hold because its Minimum stays 0.
            if (form == 0)
            {
                switch (index)
                {
                    case 0: value = m_NumForm100.Value; break;
                    case 1: value = m_NumForm101.Value; break;
                    case 2: value = m_NumForm102.Value; break;
                    case 3: value = m_NumForm103.Value; break;
                    case 4: value = m_NumForm104.Value; break;
                    case 5: value = m_NumForm105.Value; break;
                    case 6: value = m_NumForm106.Value; break;
                    case 7: value = m_NumForm107.Value; break;
                    case 8: value = m_NumForm108.Value; break;
                    case 9: value = m_NumForm109.Value; break;
                    case 10: value = m_NumForm110.Value; break;
                    case 11: value = m_NumForm111.Value; break;
                    case 12: value = m_NumForm112.Value; break;
                    case 13: value = m_NumForm113.Value; break;
                    case 14: value = m_NumForm114.Value; break;
                    case 15: value = m_NumForm115.Value; break;
                    case 16: value = m_NumForm116.Value; break;
                    case 17: value = m_NumForm117.Value; break;
                    case 18: value = m_NumForm118.Value; break;
                    case 19: value = m_NumForm119.Value; break;
                    case 20: value = m_NumForm120.Value; break;
                    case 21: value = m_NumForm121.Value; break;
                    case 22: value = m_NumForm122.Value; break;
                    case 23: value = m_NumForm123.Value; break;
                }
            }
            else if (form == 1)
            {
                switch (index)
                {
                    case 0: value = m_NumForm200.Value; break;
                    case 1: value = m_NumForm201.Value; break;
                    case 2: value = m_NumForm202.Value; break;
                    case 3: value = m_NumForm203.Value; break;
                    case 4: value = m_NumForm204.Value; break;
                    case 5: value = m_NumForm205.Value; break;
                    case 6: value = m_NumForm206.Value; break;
                    case 7: value = m_NumForm207.Value; break;
                    case 8: value = m_NumForm208.Value; break;
                    case 9: value = m_NumForm209.Value; break;
                    case 10: value = m_NumForm210.Value; break;
                    case 11: value = m_NumForm211.Value; break;
                    case 12: value = m_NumForm212.Value; break;
                    case 13: value = m_NumForm213.Value; break;
                    case 14: value = m_NumForm214.Value; break;
                    case 15: value = m_NumForm215.Value; break;
                    case 16: value = m_NumForm216.Value; break;
                    case 17: value = m_NumForm217.Value; break;
                    case 18: value = m_NumForm218.Value; break;
                    case 19: value = m_NumForm219.Value; break;
                    case 20: value = m_NumForm220.Value; break;
                    case 21: value = m_NumForm221.Value; break;
                    case 22: value = m_NumForm222.Value; break;
                    case 23: value = m_NumForm223.Value; break;
                }
            }
            else if (form == 2)
            {
                switch (index)
                {
                    case 0: value = m_NumForm300.Value; break;
                    case 1: value = m_NumForm301.Value; break;
                    case 2: value = m_NumForm302.Value; break;
                    case 3: value = m_NumForm303.Value; break;
                    case 4: value = m_NumForm304.Value; break;
                    case 5: value = m_NumForm305.Value; break;
                    case 6: value = m_NumForm306.Value; break;
                    case 7: value = m_NumForm307.Value; break;
                    case 8: value = m_NumForm308.Value; break;
                    case 9: value = m_NumForm309.Value; break;
                    case 10: value = m_NumForm310.Value; break;
                    case 11: value = m_NumForm311.Value; break;
                    case 12: value = m_NumForm312.Value; break;
                    case 13: value = m_NumForm313.Value; break;
                    case 14: value = m_NumForm314.Value; break;
                    case 15: value = m_NumForm315.Value; break;
                    case 16: value = m_NumForm316.Value; break;
                    case 17: value = m_NumForm317.Value; break;
                    case 18: value = m_NumForm318.Value; break;
                    case 19: value = m_NumForm319.Value; break;
                    case 20: value = m_NumForm320.Value; break;
                    case 21: value = m_NumForm321.Value; break;
                    case 22: value = m_NumForm322.Value; break;
                    case 23: value = m_NumForm323.Value; break;
                }
            }
            else if (form == 3)
            {
                switch (index)
                {
                    case 0: value = m_NumForm400.Value; break;
                    case 1: value = m_NumForm401.Value; break;
                    case 2: value = m_NumForm402.Value; break;
                    case 3: value = m_NumForm403.Value; break;
                    case 4: value = m_NumForm404.Value; break;
                    case 5: value = m_NumForm405.Value; break;
                    case 6: value = m_NumForm406.Value; break;
                    case 7: value = m_NumForm407.Value; break;
                    case 8: value = m_NumForm408.Value; break;
                    case 9: value = m_NumForm409.Value; break;
                    case 10: value = m_NumForm410.Value; break;
                    case 11: value = m_NumForm411.Value; break;
                    case 12: value = m_NumForm412.Value; break;
                    case 13: value = m_NumForm413.Value; break;
                    case 14: value = m_NumForm414.Value; break;
                    case 15: value = m_NumForm415.Value; break;
                    case 16: value = m_NumForm416.Value; break;
                    case 17: value = m_NumForm417.Value; break;
                    case 18: value = m_NumForm418.Value; break;
                    case 19: value = m_NumForm419.Value; break;
                    case 20: value = m_NumForm420.Value; break;
                    case 21: value = m_NumForm421.Value; break;
                    case 22: value = m_NumForm422.Value; break;
                    case 23: value = m_NumForm423.Value; break;
                }
            }
            // Each spinner is edited and stored independently, so the 24 numbers of one form can
            // repeat or skip values. Nothing in this method checks that they form an ordering of 1
            // to 24.
            return ((int)value);
        }

        /// <summary>
        /// Mirrors getFormula, with the same form and index mapping. The order spinners accept 0 to
        /// 24, so a value outside that range makes the Value setter throw
        /// ArgumentOutOfRangeException. For example, setFormula(0, 23, 25) throws. setFormula(0,
        /// 23, 1) stores 1 even while m_NumForm100 still holds its default 1, leaving two fields at
        /// position 1.
        /// </summary>
        public void setFormula(int form, int index, int value)
        {
            decimal value2 = (decimal)value;
            // An unknown form skips every branch and an unknown index matches no case. Either way
            // the call returns without changing any spinner or raising an error.
            if (form == 0)
            {
                switch (index)
                {
                    case 0: m_NumForm100.Value = value2; break;
                    case 1: m_NumForm101.Value = value2; break;
                    case 2: m_NumForm102.Value = value2; break;
                    case 3: m_NumForm103.Value = value2; break;
                    case 4: m_NumForm104.Value = value2; break;
                    case 5: m_NumForm105.Value = value2; break;
                    case 6: m_NumForm106.Value = value2; break;
                    case 7: m_NumForm107.Value = value2; break;
                    case 8: m_NumForm108.Value = value2; break;
                    case 9: m_NumForm109.Value = value2; break;
                    case 10: m_NumForm110.Value = value2; break;
                    case 11: m_NumForm111.Value = value2; break;
                    case 12: m_NumForm112.Value = value2; break;
                    case 13: m_NumForm113.Value = value2; break;
                    case 14: m_NumForm114.Value = value2; break;
                    case 15: m_NumForm115.Value = value2; break;
                    case 16: m_NumForm116.Value = value2; break;
                    case 17: m_NumForm117.Value = value2; break;
                    case 18: m_NumForm118.Value = value2; break;
                    case 19: m_NumForm119.Value = value2; break;
                    case 20: m_NumForm120.Value = value2; break;
                    case 21: m_NumForm121.Value = value2; break;
                    case 22: m_NumForm122.Value = value2; break;
                    case 23: m_NumForm123.Value = value2; break;
                }
            }
            else if (form == 1)
            {
                switch (index)
                {
                    case 0: m_NumForm200.Value = value2; break;
                    case 1: m_NumForm201.Value = value2; break;
                    case 2: m_NumForm202.Value = value2; break;
                    case 3: m_NumForm203.Value = value2; break;
                    case 4: m_NumForm204.Value = value2; break;
                    case 5: m_NumForm205.Value = value2; break;
                    case 6: m_NumForm206.Value = value2; break;
                    case 7: m_NumForm207.Value = value2; break;
                    case 8: m_NumForm208.Value = value2; break;
                    case 9: m_NumForm209.Value = value2; break;
                    case 10: m_NumForm210.Value = value2; break;
                    case 11: m_NumForm211.Value = value2; break;
                    case 12: m_NumForm212.Value = value2; break;
                    case 13: m_NumForm213.Value = value2; break;
                    case 14: m_NumForm214.Value = value2; break;
                    case 15: m_NumForm215.Value = value2; break;
                    case 16: m_NumForm216.Value = value2; break;
                    case 17: m_NumForm217.Value = value2; break;
                    case 18: m_NumForm218.Value = value2; break;
                    case 19: m_NumForm219.Value = value2; break;
                    case 20: m_NumForm220.Value = value2; break;
                    case 21: m_NumForm221.Value = value2; break;
                    case 22: m_NumForm222.Value = value2; break;
                    case 23: m_NumForm223.Value = value2; break;
                }
            }
            else if (form == 2)
            {
                switch (index)
                {
                    case 0: m_NumForm300.Value = value2; break;
                    case 1: m_NumForm301.Value = value2; break;
                    case 2: m_NumForm302.Value = value2; break;
                    case 3: m_NumForm303.Value = value2; break;
                    case 4: m_NumForm304.Value = value2; break;
                    case 5: m_NumForm305.Value = value2; break;
                    case 6: m_NumForm306.Value = value2; break;
                    case 7: m_NumForm307.Value = value2; break;
                    case 8: m_NumForm308.Value = value2; break;
                    case 9: m_NumForm309.Value = value2; break;
                    case 10: m_NumForm310.Value = value2; break;
                    case 11: m_NumForm311.Value = value2; break;
                    case 12: m_NumForm312.Value = value2; break;
                    case 13: m_NumForm313.Value = value2; break;
                    case 14: m_NumForm314.Value = value2; break;
                    case 15: m_NumForm315.Value = value2; break;
                    case 16: m_NumForm316.Value = value2; break;
                    case 17: m_NumForm317.Value = value2; break;
                    case 18: m_NumForm318.Value = value2; break;
                    case 19: m_NumForm319.Value = value2; break;
                    case 20: m_NumForm320.Value = value2; break;
                    case 21: m_NumForm321.Value = value2; break;
                    case 22: m_NumForm322.Value = value2; break;
                    case 23: m_NumForm323.Value = value2; break;
                }
            }
            else if (form == 3)
            {
                switch (index)
                {
                    case 0: m_NumForm400.Value = value2; break;
                    case 1: m_NumForm401.Value = value2; break;
                    case 2: m_NumForm402.Value = value2; break;
                    case 3: m_NumForm403.Value = value2; break;
                    case 4: m_NumForm404.Value = value2; break;
                    case 5: m_NumForm405.Value = value2; break;
                    case 6: m_NumForm406.Value = value2; break;
                    case 7: m_NumForm407.Value = value2; break;
                    case 8: m_NumForm408.Value = value2; break;
                    case 9: m_NumForm409.Value = value2; break;
                    case 10: m_NumForm410.Value = value2; break;
                    case 11: m_NumForm411.Value = value2; break;
                    case 12: m_NumForm412.Value = value2; break;
                    case 13: m_NumForm413.Value = value2; break;
                    case 14: m_NumForm414.Value = value2; break;
                    case 15: m_NumForm415.Value = value2; break;
                    case 16: m_NumForm416.Value = value2; break;
                    case 17: m_NumForm417.Value = value2; break;
                    case 18: m_NumForm418.Value = value2; break;
                    case 19: m_NumForm419.Value = value2; break;
                    case 20: m_NumForm420.Value = value2; break;
                    case 21: m_NumForm421.Value = value2; break;
                    case 22: m_NumForm422.Value = value2; break;
                    case 23: m_NumForm423.Value = value2; break;
                }
            }
        }
        #endregion
    }
}
