using System;
using System.Windows.Forms;
using System.Drawing;

namespace WinForm
{
    public  class UserFormPhoneDial : UserControl
    {
        private System.ComponentModel.IContainer components = null;
        private int m_Language;

        private System.Windows.Forms.TabControl tabControl1;
        private System.Windows.Forms.TabPage m_TabDialReport;
        private System.Windows.Forms.TabPage m_TabSummary;
        private System.Windows.Forms.Label m_LabelPhone;
        private System.Windows.Forms.GroupBox m_GroupTelephone;
        private System.Windows.Forms.NumericUpDown m_Num15;
        private System.Windows.Forms.CheckBox m_Check15;
        private System.Windows.Forms.NumericUpDown m_Num14;
        private System.Windows.Forms.CheckBox m_Check14;
        private System.Windows.Forms.NumericUpDown m_Num13;
        private System.Windows.Forms.CheckBox m_Check13;
        private System.Windows.Forms.NumericUpDown m_Num12;
        private System.Windows.Forms.CheckBox m_Check12;
        private System.Windows.Forms.NumericUpDown m_Num11;
        private System.Windows.Forms.CheckBox m_Check11;
        private System.Windows.Forms.NumericUpDown m_Num10;
        private System.Windows.Forms.CheckBox m_Check10;
        private System.Windows.Forms.NumericUpDown m_Num09;
        private System.Windows.Forms.CheckBox m_Check09;
        private System.Windows.Forms.NumericUpDown m_Num08;
        private System.Windows.Forms.CheckBox m_Check08;
        private System.Windows.Forms.NumericUpDown m_Num07;
        private System.Windows.Forms.CheckBox m_Check07;
        private System.Windows.Forms.NumericUpDown m_Num06;
        private System.Windows.Forms.CheckBox m_Check06;
        private System.Windows.Forms.NumericUpDown m_Num05;
        private System.Windows.Forms.CheckBox m_Check05;
        private System.Windows.Forms.NumericUpDown m_Num04;
        private System.Windows.Forms.CheckBox m_Check04;
        private System.Windows.Forms.NumericUpDown m_Num03;
        private System.Windows.Forms.CheckBox m_Check03;
        private System.Windows.Forms.NumericUpDown m_Num02;
        private System.Windows.Forms.CheckBox m_Check02;
        private System.Windows.Forms.NumericUpDown m_Num01;
        private System.Windows.Forms.CheckBox m_Check01;
        private System.Windows.Forms.NumericUpDown m_Num00;
        private System.Windows.Forms.CheckBox m_Check00;
        private System.Windows.Forms.GroupBox m_GroupSummary;
        private System.Windows.Forms.NumericUpDown m_Num7;
        private System.Windows.Forms.CheckBox m_Check7;
        private System.Windows.Forms.NumericUpDown m_Num6;
        private System.Windows.Forms.CheckBox m_Check6;
        private System.Windows.Forms.NumericUpDown m_Num5;
        private System.Windows.Forms.CheckBox m_Check5;
        private System.Windows.Forms.NumericUpDown m_Num4;
        private System.Windows.Forms.CheckBox m_Check4;
        private System.Windows.Forms.NumericUpDown m_Num3;
        private System.Windows.Forms.CheckBox m_Check3;
        private System.Windows.Forms.NumericUpDown m_Num2;
        private System.Windows.Forms.CheckBox m_Check2;
        private System.Windows.Forms.NumericUpDown m_Num1;
        private System.Windows.Forms.CheckBox m_Check1;
        private System.Windows.Forms.NumericUpDown m_Num0;
        private System.Windows.Forms.CheckBox m_Check0;
        private System.Windows.Forms.Label m_LabelSummary;
        private System.Windows.Forms.Button m_ButtonCancel;
        private System.Windows.Forms.Button m_ButtonOK;
        //============================================================================
        public UserFormPhoneDial()
        {
            InitializeComponent();
        }
        //============================================================================
        private void OnLoaded(object sender, EventArgs e)
        {
            if (Language == 0)
            {
                m_LabelPhone.Text = "การเรียงลำดับ Field ของแต่ละ Record";
                m_LabelSummary.Text = "การเรียงลำดับ Field ของ Summary";

                m_Check0.Text = "  1. กันหน้า";
                m_Check1.Text = "  2. การโทร";
                m_Check2.Text = "  3. ไม่ติด";
                m_Check3.Text = "  4. จำนวนครั้ง";
                m_Check4.Text = "  5. ระยะเวลา";
                m_Check5.Text = "  6. รวมเงิน";
                m_Check6.Text = "  7. บาท";
                m_Check7.Text = "  8. ช่องว่าง";


                m_Check00.Text = "  1. กันหน้า";
                m_Check01.Text = "  2. ลำดับ";
                m_Check02.Text = "  3. ช่องว่าง";
                m_Check03.Text = "  4. เบอร์โทร";
                m_Check04.Text = "  5. จากวัน";
                m_Check05.Text = "  6. จากเวลา";
                m_Check06.Text = "  7. ถึงวัน";
                m_Check07.Text = "  8. ถึงเวลา";
                m_Check08.Text = "  9. โทรไม่ติด";

                m_Check09.Text = "10. จำนวนครั้ง";
                m_Check10.Text = "11. จำนวนหน่วย";
                m_Check11.Text = "12. จำนวนเงิน";
                m_Check12.Text = "13. ช่องว่าง";
                m_Check13.Text = "14. ปลายทาง";
                m_Check14.Text = "15. ช่องว่าง";
                m_Check15.Text = "16. Dial Code / Who";
            }
        }
        //============================================================================
        public bool getShowSummary(int index)
        {
            switch(index)
            {
                case 0:
                    return m_Check0.Checked;
                case 1:
                    return m_Check1.Checked;
                case 2:
                    return m_Check2.Checked;
                case 3:
                    return m_Check3.Checked; 
                case 4:
                    return m_Check4.Checked; 
                case 5:
                    return m_Check5.Checked; 
                case 6:
                    return m_Check6.Checked; 
                case 7:
                    return m_Check7.Checked; 
                default:
                    return false;
            }
        }
        //============================================================================
        public void setShowSummary(int index, bool value)
        {
            switch(index)
            {
                case 0:
                    m_Check0.Checked = value;
                    break;
                case 1:
                    m_Check1.Checked = value;
                    break;
                case 2:
                    m_Check2.Checked = value;
                    break;
                case 3:
                    m_Check3.Checked = value; 
                    break;
                case 4:
                    m_Check4.Checked = value; 
                    break;
                case 5:
                    m_Check5.Checked = value; 
                    break;
                case 6:
                    m_Check6.Checked = value; 
                    break;
                case 7:
                    m_Check7.Checked = value; 
                    break;
            }
        }
        //============================================================================
        public int getDrawSummary(int index)
        {
            decimal i = 0;

            switch(index)
            {
                case 0:
                    i = m_Num0.Value;
                    break;
                case 1:
                    i = m_Num1.Value;
                    break;
                case 2:
                    i = m_Num2.Value;
                    break;
                case 3:
                    i = m_Num3.Value;
                    break;
                case 4:
                    i = m_Num4.Value;
                    break;
                case 5:
                    i = m_Num5.Value;
                    break;
                case 6:
                    i = m_Num6.Value;
                    break;
                case 7:
                    i = m_Num7.Value;
                    break;
            }
            return (int)i;
        }
        //============================================================================
        public void setDrawSummary(int index, int value)
        {
            decimal i = (decimal)value;

            switch(index)
            {
                case 0:
                    m_Num0.Value = i;
                    break;
                case 1:
                    m_Num1.Value = i;
                    break;
                case 2:
                    m_Num2.Value = i;
                    break;
                case 3:
                    m_Num3.Value = i;
                    break;
                case 4:
                    m_Num4.Value = i;
                    break;
                case 5:
                    m_Num5.Value = i;
                    break;
                case 6:
                    m_Num6.Value = i;
                    break;
                case 7:
                    m_Num7.Value = i;
                    break;
            }
        }
        //============================================================================
        public bool getShowDetail(int index)
        {
            switch(index)
            {
                case 0:
                    return m_Check00.Checked;
                case 1:
                    return m_Check01.Checked;
                case 2:
                    return m_Check02.Checked;
                case 3:
                    return m_Check03.Checked;
                case 4:
                    return m_Check04.Checked;
                case 5:
                    return m_Check05.Checked;
                case 6:
                    return m_Check06.Checked;
                case 7:
                    return m_Check07.Checked;
                case 8:
                    return m_Check08.Checked;
                case 9:
                    return m_Check09.Checked;
                case 10:
                    return m_Check10.Checked;
                case 11:
                    return m_Check11.Checked;
                case 12:
                    return m_Check12.Checked;
                case 13:
                    return m_Check13.Checked;
                case 14:
                    return m_Check14.Checked;
                case 15:
                    return m_Check15.Checked;
                default:
                    return false;
            }
        }
        //============================================================================
        public void setShowDetail(int index, bool value)
        {
            switch(index)
            {
                case 0:
                    m_Check00.Checked = value;
                    break;
                case 1:
                    m_Check01.Checked = value;
                    break;
                case 2:
                    m_Check02.Checked = value;
                    break;
                case 3:
                    m_Check03.Checked = value;
                    break;
                case 4:
                    m_Check04.Checked = value;
                    break;
                case 5:
                    m_Check05.Checked = value;
                    break;
                case 6:
                    m_Check06.Checked = value;
                    break;
                case 7:
                    m_Check07.Checked = value;
                    break;
                case 8:
                    m_Check08.Checked = value;
                    break;
                case 9:
                    m_Check09.Checked = value;
                    break;
                case 10:
                    m_Check10.Checked = value;
                    break;
                case 11:
                    m_Check11.Checked = value;
                    break;
                case 12:
                    m_Check12.Checked = value;
                    break;
                case 13:
                    m_Check13.Checked = value;
                    break;
                case 14:
                    m_Check14.Checked = value;
                    break;
                case 15:
                    m_Check15.Checked = value;
                    break;
             }
        }
        //============================================================================
        public int getDrawDetail(int index)
        {
            decimal i = 0;

            switch(index)
            {
                case 0:
                    i = m_Num00.Value;
                    break;
                case 1:
                    i = m_Num01.Value;
                    break;
                case 2:
                    i = m_Num02.Value;
                    break;
                case 3:
                    i = m_Num03.Value;
                    break;
                case 4:
                    i = m_Num04.Value;
                    break;
                case 5:
                    i = m_Num05.Value;
                    break;
                case 6:
                    i = m_Num06.Value;
                    break;
                case 7:
                    i = m_Num07.Value;
                    break;
                case 8:
                    i = m_Num08.Value;
                    break;
                case 9:
                    i = m_Num09.Value;
                    break;
                case 10:
                    i = m_Num10.Value;
                    break;
                case 11:
                    i = m_Num11.Value;
                    break;
                case 12:
                    i = m_Num12.Value;
                    break;
                case 13:
                    i = m_Num13.Value;
                    break;
                case 14:
                    i = m_Num14.Value;
                    break;
                case 15:
                    i = m_Num15.Value;
                    break;
            }
            return (int)i;
        }
        //============================================================================
        public void setDrawDetail(int index, int value)
        {
            decimal i = (decimal)value;

            switch(index)
            {
                case 0:
                    m_Num00.Value = i;
                    break;
                case 1:
                    m_Num01.Value = i;
                    break;
                case 2:
                    m_Num02.Value = i;
                    break;
                case 3:
                    m_Num03.Value = i;
                    break;
                case 4:
                    m_Num04.Value = i;
                    break;
                case 5:
                    m_Num05.Value = i;
                    break;
                case 6:
                    m_Num06.Value = i;
                    break;
                case 7:
                    m_Num07.Value = i;
                    break;
                case 8:
                    m_Num08.Value = i;
                    break;
                case 9:
                    m_Num09.Value = i;
                    break;
                case 10:
                    m_Num10.Value = i;
                    break;
                case 11:
                    m_Num11.Value = i;
                    break;
                case 12:
                    m_Num12.Value = i;
                    break;
                case 13:
                    m_Num13.Value = i;
                    break;
                case 14:
                    m_Num14.Value = i;
                    break;
                case 15:
                    m_Num15.Value = i;
                    break;
            }
        }
        //============================================================================
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        public int Language 
        { 
            get 
            {
                return m_Language;
            }
            set 
            {
                m_Language = value;
            } 
        }
        //============================================================================
        public event EventHandler OnEventOK;
        public event EventHandler OnEventCancel;
        //============================================================================
        private void ButtonOK_Click(object sender, EventArgs e)
        {
            OnEventOK(sender, e);
        }
        //============================================================================
        private void ButtonCancel_Click(object sender, EventArgs e)
        {
            OnEventCancel(sender, e);
        }
        //============================================================================
        private void InitializeComponent()
        {
            this.tabControl1 = new System.Windows.Forms.TabControl();
            this.m_TabDialReport = new System.Windows.Forms.TabPage();
            this.m_LabelPhone = new System.Windows.Forms.Label();
            this.m_GroupTelephone = new System.Windows.Forms.GroupBox();
            this.m_Num15 = new System.Windows.Forms.NumericUpDown();
            this.m_Check15 = new System.Windows.Forms.CheckBox();
            this.m_Num14 = new System.Windows.Forms.NumericUpDown();
            this.m_Check14 = new System.Windows.Forms.CheckBox();
            this.m_Num13 = new System.Windows.Forms.NumericUpDown();
            this.m_Check13 = new System.Windows.Forms.CheckBox();
            this.m_Num12 = new System.Windows.Forms.NumericUpDown();
            this.m_Check12 = new System.Windows.Forms.CheckBox();
            this.m_Num11 = new System.Windows.Forms.NumericUpDown();
            this.m_Check11 = new System.Windows.Forms.CheckBox();
            this.m_Num10 = new System.Windows.Forms.NumericUpDown();
            this.m_Check10 = new System.Windows.Forms.CheckBox();
            this.m_Num09 = new System.Windows.Forms.NumericUpDown();
            this.m_Check09 = new System.Windows.Forms.CheckBox();
            this.m_Num08 = new System.Windows.Forms.NumericUpDown();
            this.m_Check08 = new System.Windows.Forms.CheckBox();
            this.m_Num07 = new System.Windows.Forms.NumericUpDown();
            this.m_Check07 = new System.Windows.Forms.CheckBox();
            this.m_Num06 = new System.Windows.Forms.NumericUpDown();
            this.m_Check06 = new System.Windows.Forms.CheckBox();
            this.m_Num05 = new System.Windows.Forms.NumericUpDown();
            this.m_Check05 = new System.Windows.Forms.CheckBox();
            this.m_Num04 = new System.Windows.Forms.NumericUpDown();
            this.m_Check04 = new System.Windows.Forms.CheckBox();
            this.m_Num03 = new System.Windows.Forms.NumericUpDown();
            this.m_Check03 = new System.Windows.Forms.CheckBox();
            this.m_Num02 = new System.Windows.Forms.NumericUpDown();
            this.m_Check02 = new System.Windows.Forms.CheckBox();
            this.m_Num01 = new System.Windows.Forms.NumericUpDown();
            this.m_Check01 = new System.Windows.Forms.CheckBox();
            this.m_Num00 = new System.Windows.Forms.NumericUpDown();
            this.m_Check00 = new System.Windows.Forms.CheckBox();
            this.m_TabSummary = new System.Windows.Forms.TabPage();
            this.m_GroupSummary = new System.Windows.Forms.GroupBox();
            this.m_Num7 = new System.Windows.Forms.NumericUpDown();
            this.m_Check7 = new System.Windows.Forms.CheckBox();
            this.m_Num6 = new System.Windows.Forms.NumericUpDown();
            this.m_Check6 = new System.Windows.Forms.CheckBox();
            this.m_Num5 = new System.Windows.Forms.NumericUpDown();
            this.m_Check5 = new System.Windows.Forms.CheckBox();
            this.m_Num4 = new System.Windows.Forms.NumericUpDown();
            this.m_Check4 = new System.Windows.Forms.CheckBox();
            this.m_Num3 = new System.Windows.Forms.NumericUpDown();
            this.m_Check3 = new System.Windows.Forms.CheckBox();
            this.m_Num2 = new System.Windows.Forms.NumericUpDown();
            this.m_Check2 = new System.Windows.Forms.CheckBox();
            this.m_Num1 = new System.Windows.Forms.NumericUpDown();
            this.m_Check1 = new System.Windows.Forms.CheckBox();
            this.m_Num0 = new System.Windows.Forms.NumericUpDown();
            this.m_Check0 = new System.Windows.Forms.CheckBox();
            this.m_LabelSummary = new System.Windows.Forms.Label();
            this.m_ButtonCancel = new System.Windows.Forms.Button();
            this.m_ButtonOK = new System.Windows.Forms.Button();
            this.tabControl1.SuspendLayout();
            this.m_TabDialReport.SuspendLayout();
            this.m_GroupTelephone.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num15)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num14)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num13)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num12)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num11)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num10)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num09)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num08)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num07)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num06)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num05)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num04)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num03)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num02)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num01)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num00)).BeginInit();
            this.m_TabSummary.SuspendLayout();
            this.m_GroupSummary.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num7)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num6)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num5)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num4)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num3)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num2)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num0)).BeginInit();
            this.SuspendLayout();
            // 
            // tabControl1
            // 
            this.tabControl1.Controls.Add(this.m_TabDialReport);
            this.tabControl1.Controls.Add(this.m_TabSummary);
            this.tabControl1.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.tabControl1.Location = new System.Drawing.Point(30, 30);
            this.tabControl1.Name = "tabControl1";
            this.tabControl1.SelectedIndex = 0;
            this.tabControl1.Size = new System.Drawing.Size(880, 450);
            this.tabControl1.TabIndex = 0;
            // 
            // m_TabDialReport
            // 
            this.m_TabDialReport.Controls.Add(this.m_LabelPhone);
            this.m_TabDialReport.Controls.Add(this.m_GroupTelephone);
            this.m_TabDialReport.Location = new System.Drawing.Point(4, 24);
            this.m_TabDialReport.Name = "m_TabDialReport";
            this.m_TabDialReport.Padding = new System.Windows.Forms.Padding(3);
            this.m_TabDialReport.Size = new System.Drawing.Size(872, 422);
            this.m_TabDialReport.TabIndex = 0;
            this.m_TabDialReport.Text = "Dial Report";
            this.m_TabDialReport.UseVisualStyleBackColor = true;
            // 
            // m_LabelPhone
            // 
            this.m_LabelPhone.AutoSize = true;
            this.m_LabelPhone.Font = new System.Drawing.Font("Microsoft Sans Serif", 15.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_LabelPhone.Location = new System.Drawing.Point(241, 35);
            this.m_LabelPhone.MinimumSize = new System.Drawing.Size(400, 25);
            this.m_LabelPhone.Name = "m_LabelPhone";
            this.m_LabelPhone.Size = new System.Drawing.Size(400, 25);
            this.m_LabelPhone.TabIndex = 0;
            this.m_LabelPhone.Text = "Sequence field of each record";
            this.m_LabelPhone.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // m_GroupTelephone
            // 
            this.m_GroupTelephone.Controls.Add(this.m_Num15);
            this.m_GroupTelephone.Controls.Add(this.m_Check15);
            this.m_GroupTelephone.Controls.Add(this.m_Num14);
            this.m_GroupTelephone.Controls.Add(this.m_Check14);
            this.m_GroupTelephone.Controls.Add(this.m_Num13);
            this.m_GroupTelephone.Controls.Add(this.m_Check13);
            this.m_GroupTelephone.Controls.Add(this.m_Num12);
            this.m_GroupTelephone.Controls.Add(this.m_Check12);
            this.m_GroupTelephone.Controls.Add(this.m_Num11);
            this.m_GroupTelephone.Controls.Add(this.m_Check11);
            this.m_GroupTelephone.Controls.Add(this.m_Num10);
            this.m_GroupTelephone.Controls.Add(this.m_Check10);
            this.m_GroupTelephone.Controls.Add(this.m_Num09);
            this.m_GroupTelephone.Controls.Add(this.m_Check09);
            this.m_GroupTelephone.Controls.Add(this.m_Num08);
            this.m_GroupTelephone.Controls.Add(this.m_Check08);
            this.m_GroupTelephone.Controls.Add(this.m_Num07);
            this.m_GroupTelephone.Controls.Add(this.m_Check07);
            this.m_GroupTelephone.Controls.Add(this.m_Num06);
            this.m_GroupTelephone.Controls.Add(this.m_Check06);
            this.m_GroupTelephone.Controls.Add(this.m_Num05);
            this.m_GroupTelephone.Controls.Add(this.m_Check05);
            this.m_GroupTelephone.Controls.Add(this.m_Num04);
            this.m_GroupTelephone.Controls.Add(this.m_Check04);
            this.m_GroupTelephone.Controls.Add(this.m_Num03);
            this.m_GroupTelephone.Controls.Add(this.m_Check03);
            this.m_GroupTelephone.Controls.Add(this.m_Num02);
            this.m_GroupTelephone.Controls.Add(this.m_Check02);
            this.m_GroupTelephone.Controls.Add(this.m_Num01);
            this.m_GroupTelephone.Controls.Add(this.m_Check01);
            this.m_GroupTelephone.Controls.Add(this.m_Num00);
            this.m_GroupTelephone.Controls.Add(this.m_Check00);
            this.m_GroupTelephone.Location = new System.Drawing.Point(31, 90);
            this.m_GroupTelephone.Name = "m_GroupTelephone";
            this.m_GroupTelephone.Size = new System.Drawing.Size(810, 300);
            this.m_GroupTelephone.TabIndex = 1;
            this.m_GroupTelephone.TabStop = false;
            this.m_GroupTelephone.Text = " Width of each field ";
            // 
            // m_Num15
            // 
            this.m_Num15.Location = new System.Drawing.Point(590, 240);
            this.m_Num15.Name = "m_Num15";
            this.m_Num15.Size = new System.Drawing.Size(120, 21);
            this.m_Num15.TabIndex = 31;
            // 
            // m_Check15
            // 
            this.m_Check15.AutoSize = true;
            this.m_Check15.Location = new System.Drawing.Point(460, 240);
            this.m_Check15.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_Check15.Name = "m_Check15";
            this.m_Check15.Size = new System.Drawing.Size(134, 20);
            this.m_Check15.TabIndex = 30;
            this.m_Check15.Text = "16. Dial Code / Who";
            this.m_Check15.UseVisualStyleBackColor = true;
            // 
            // m_Num14
            // 
            this.m_Num14.Location = new System.Drawing.Point(590, 210);
            this.m_Num14.Name = "m_Num14";
            this.m_Num14.Size = new System.Drawing.Size(120, 21);
            this.m_Num14.TabIndex = 29;
            // 
            // m_Check14
            // 
            this.m_Check14.AutoSize = true;
            this.m_Check14.Location = new System.Drawing.Point(460, 210);
            this.m_Check14.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_Check14.Name = "m_Check14";
            this.m_Check14.Size = new System.Drawing.Size(120, 20);
            this.m_Check14.TabIndex = 28;
            this.m_Check14.Text = "15. Space";
            this.m_Check14.UseVisualStyleBackColor = true;
            // 
            // m_Num13
            // 
            this.m_Num13.Location = new System.Drawing.Point(590, 180);
            this.m_Num13.Name = "m_Num13";
            this.m_Num13.Size = new System.Drawing.Size(120, 21);
            this.m_Num13.TabIndex = 27;
            // 
            // m_Check13
            // 
            this.m_Check13.AutoSize = true;
            this.m_Check13.Location = new System.Drawing.Point(460, 180);
            this.m_Check13.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_Check13.Name = "m_Check13";
            this.m_Check13.Size = new System.Drawing.Size(120, 20);
            this.m_Check13.TabIndex = 26;
            this.m_Check13.Text = "14. Destination";
            this.m_Check13.UseVisualStyleBackColor = true;
            // 
            // m_Num12
            // 
            this.m_Num12.Location = new System.Drawing.Point(590, 150);
            this.m_Num12.Name = "m_Num12";
            this.m_Num12.Size = new System.Drawing.Size(120, 21);
            this.m_Num12.TabIndex = 25;
            // 
            // m_Check12
            // 
            this.m_Check12.AutoSize = true;
            this.m_Check12.Location = new System.Drawing.Point(460, 150);
            this.m_Check12.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_Check12.Name = "m_Check12";
            this.m_Check12.Size = new System.Drawing.Size(120, 20);
            this.m_Check12.TabIndex = 24;
            this.m_Check12.Text = "13. Space";
            this.m_Check12.UseVisualStyleBackColor = true;
            // 
            // m_Num11
            // 
            this.m_Num11.Location = new System.Drawing.Point(590, 120);
            this.m_Num11.Name = "m_Num11";
            this.m_Num11.Size = new System.Drawing.Size(120, 21);
            this.m_Num11.TabIndex = 23;
            // 
            // m_Check11
            // 
            this.m_Check11.AutoSize = true;
            this.m_Check11.Location = new System.Drawing.Point(460, 120);
            this.m_Check11.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_Check11.Name = "m_Check11";
            this.m_Check11.Size = new System.Drawing.Size(120, 20);
            this.m_Check11.TabIndex = 22;
            this.m_Check11.Text = "12. Amount";
            this.m_Check11.UseVisualStyleBackColor = true;
            // 
            // m_Num10
            // 
            this.m_Num10.Location = new System.Drawing.Point(590, 90);
            this.m_Num10.Name = "m_Num10";
            this.m_Num10.Size = new System.Drawing.Size(120, 21);
            this.m_Num10.TabIndex = 21;
            // 
            // m_Check10
            // 
            this.m_Check10.AutoSize = true;
            this.m_Check10.Location = new System.Drawing.Point(460, 90);
            this.m_Check10.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_Check10.Name = "m_Check10";
            this.m_Check10.Size = new System.Drawing.Size(120, 20);
            this.m_Check10.TabIndex = 20;
            this.m_Check10.Text = "11. Unit";
            this.m_Check10.UseVisualStyleBackColor = true;
            // 
            // m_Num09
            // 
            this.m_Num09.Location = new System.Drawing.Point(590, 60);
            this.m_Num09.Name = "m_Num09";
            this.m_Num09.Size = new System.Drawing.Size(120, 21);
            this.m_Num09.TabIndex = 19;
            // 
            // m_Check09
            // 
            this.m_Check09.AutoSize = true;
            this.m_Check09.Location = new System.Drawing.Point(460, 60);
            this.m_Check09.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_Check09.Name = "m_Check09";
            this.m_Check09.Size = new System.Drawing.Size(120, 20);
            this.m_Check09.TabIndex = 18;
            this.m_Check09.Text = "10. Call";
            this.m_Check09.UseVisualStyleBackColor = true;
            // 
            // m_Num08
            // 
            this.m_Num08.Location = new System.Drawing.Point(590, 30);
            this.m_Num08.Name = "m_Num08";
            this.m_Num08.Size = new System.Drawing.Size(120, 21);
            this.m_Num08.TabIndex = 17;
            // 
            // m_Check08
            // 
            this.m_Check08.AutoSize = true;
            this.m_Check08.Location = new System.Drawing.Point(460, 30);
            this.m_Check08.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_Check08.Name = "m_Check08";
            this.m_Check08.Size = new System.Drawing.Size(120, 20);
            this.m_Check08.TabIndex = 16;
            this.m_Check08.Text = "  9. Busy";
            this.m_Check08.UseVisualStyleBackColor = true;
            // 
            // m_Num07
            // 
            this.m_Num07.Location = new System.Drawing.Point(220, 240);
            this.m_Num07.Name = "m_Num07";
            this.m_Num07.Size = new System.Drawing.Size(120, 21);
            this.m_Num07.TabIndex = 15;
            // 
            // m_Check07
            // 
            this.m_Check07.AutoSize = true;
            this.m_Check07.Location = new System.Drawing.Point(90, 240);
            this.m_Check07.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_Check07.Name = "m_Check07";
            this.m_Check07.Size = new System.Drawing.Size(120, 20);
            this.m_Check07.TabIndex = 14;
            this.m_Check07.Text = "  8. To Time";
            this.m_Check07.UseVisualStyleBackColor = true;
            // 
            // m_Num06
            // 
            this.m_Num06.Location = new System.Drawing.Point(220, 210);
            this.m_Num06.Name = "m_Num06";
            this.m_Num06.Size = new System.Drawing.Size(120, 21);
            this.m_Num06.TabIndex = 13;
            // 
            // m_Check06
            // 
            this.m_Check06.AutoSize = true;
            this.m_Check06.Location = new System.Drawing.Point(90, 210);
            this.m_Check06.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_Check06.Name = "m_Check06";
            this.m_Check06.Size = new System.Drawing.Size(120, 20);
            this.m_Check06.TabIndex = 12;
            this.m_Check06.Text = "  7.To Date";
            this.m_Check06.UseVisualStyleBackColor = true;
            // 
            // m_Num05
            // 
            this.m_Num05.Location = new System.Drawing.Point(220, 180);
            this.m_Num05.Name = "m_Num05";
            this.m_Num05.Size = new System.Drawing.Size(120, 21);
            this.m_Num05.TabIndex = 11;
            // 
            // m_Check05
            // 
            this.m_Check05.AutoSize = true;
            this.m_Check05.Location = new System.Drawing.Point(90, 180);
            this.m_Check05.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_Check05.Name = "m_Check05";
            this.m_Check05.Size = new System.Drawing.Size(120, 20);
            this.m_Check05.TabIndex = 10;
            this.m_Check05.Text = "  6. From Time";
            this.m_Check05.UseVisualStyleBackColor = true;
            // 
            // m_Num04
            // 
            this.m_Num04.Location = new System.Drawing.Point(220, 150);
            this.m_Num04.Name = "m_Num04";
            this.m_Num04.Size = new System.Drawing.Size(120, 21);
            this.m_Num04.TabIndex = 9;
            // 
            // m_Check04
            // 
            this.m_Check04.AutoSize = true;
            this.m_Check04.Location = new System.Drawing.Point(90, 150);
            this.m_Check04.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_Check04.Name = "m_Check04";
            this.m_Check04.Size = new System.Drawing.Size(120, 20);
            this.m_Check04.TabIndex = 8;
            this.m_Check04.Text = "  5. From Date";
            this.m_Check04.UseVisualStyleBackColor = true;
            // 
            // m_Num03
            // 
            this.m_Num03.Location = new System.Drawing.Point(220, 120);
            this.m_Num03.Name = "m_Num03";
            this.m_Num03.Size = new System.Drawing.Size(120, 21);
            this.m_Num03.TabIndex = 7;
            // 
            // m_Check03
            // 
            this.m_Check03.AutoSize = true;
            this.m_Check03.Location = new System.Drawing.Point(90, 120);
            this.m_Check03.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_Check03.Name = "m_Check03";
            this.m_Check03.Size = new System.Drawing.Size(120, 20);
            this.m_Check03.TabIndex = 6;
            this.m_Check03.Text = "  4. Dial Number";
            this.m_Check03.UseVisualStyleBackColor = true;
            // 
            // m_Num02
            // 
            this.m_Num02.Location = new System.Drawing.Point(220, 90);
            this.m_Num02.Name = "m_Num02";
            this.m_Num02.Size = new System.Drawing.Size(120, 21);
            this.m_Num02.TabIndex = 5;
            // 
            // m_Check02
            // 
            this.m_Check02.AutoSize = true;
            this.m_Check02.Location = new System.Drawing.Point(90, 90);
            this.m_Check02.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_Check02.Name = "m_Check02";
            this.m_Check02.Size = new System.Drawing.Size(120, 20);
            this.m_Check02.TabIndex = 4;
            this.m_Check02.Text = "  3. Space";
            this.m_Check02.UseVisualStyleBackColor = true;
            // 
            // m_Num01
            // 
            this.m_Num01.Location = new System.Drawing.Point(220, 60);
            this.m_Num01.Name = "m_Num01";
            this.m_Num01.Size = new System.Drawing.Size(120, 21);
            this.m_Num01.TabIndex = 3;
            // 
            // m_Check01
            // 
            this.m_Check01.AutoSize = true;
            this.m_Check01.Location = new System.Drawing.Point(90, 60);
            this.m_Check01.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_Check01.Name = "m_Check01";
            this.m_Check01.Size = new System.Drawing.Size(120, 20);
            this.m_Check01.TabIndex = 2;
            this.m_Check01.Text = "  2. No.";
            this.m_Check01.UseVisualStyleBackColor = true;
            // 
            // m_Num00
            // 
            this.m_Num00.Location = new System.Drawing.Point(220, 30);
            this.m_Num00.Name = "m_Num00";
            this.m_Num00.Size = new System.Drawing.Size(120, 21);
            this.m_Num00.TabIndex = 1;
            // 
            // m_Check00
            // 
            this.m_Check00.AutoSize = true;
            this.m_Check00.Location = new System.Drawing.Point(90, 30);
            this.m_Check00.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_Check00.Name = "m_Check00";
            this.m_Check00.Size = new System.Drawing.Size(120, 20);
            this.m_Check00.TabIndex = 0;
            this.m_Check00.Text = "  1. Space";
            this.m_Check00.UseVisualStyleBackColor = true;
            // 
            // m_TabSummary
            // 
            this.m_TabSummary.Controls.Add(this.m_GroupSummary);
            this.m_TabSummary.Controls.Add(this.m_LabelSummary);
            this.m_TabSummary.Location = new System.Drawing.Point(4, 24);
            this.m_TabSummary.Name = "m_TabSummary";
            this.m_TabSummary.Padding = new System.Windows.Forms.Padding(3);
            this.m_TabSummary.Size = new System.Drawing.Size(872, 422);
            this.m_TabSummary.TabIndex = 1;
            this.m_TabSummary.Text = "Summary";
            this.m_TabSummary.UseVisualStyleBackColor = true;
            // 
            // m_GroupSummary
            // 
            this.m_GroupSummary.Controls.Add(this.m_Num7);
            this.m_GroupSummary.Controls.Add(this.m_Check7);
            this.m_GroupSummary.Controls.Add(this.m_Num6);
            this.m_GroupSummary.Controls.Add(this.m_Check6);
            this.m_GroupSummary.Controls.Add(this.m_Num5);
            this.m_GroupSummary.Controls.Add(this.m_Check5);
            this.m_GroupSummary.Controls.Add(this.m_Num4);
            this.m_GroupSummary.Controls.Add(this.m_Check4);
            this.m_GroupSummary.Controls.Add(this.m_Num3);
            this.m_GroupSummary.Controls.Add(this.m_Check3);
            this.m_GroupSummary.Controls.Add(this.m_Num2);
            this.m_GroupSummary.Controls.Add(this.m_Check2);
            this.m_GroupSummary.Controls.Add(this.m_Num1);
            this.m_GroupSummary.Controls.Add(this.m_Check1);
            this.m_GroupSummary.Controls.Add(this.m_Num0);
            this.m_GroupSummary.Controls.Add(this.m_Check0);
            this.m_GroupSummary.Location = new System.Drawing.Point(30, 90);
            this.m_GroupSummary.Name = "m_GroupSummary";
            this.m_GroupSummary.Size = new System.Drawing.Size(810, 180);
            this.m_GroupSummary.TabIndex = 1;
            this.m_GroupSummary.TabStop = false;
            this.m_GroupSummary.Text = " Width of each field ";
            // 
            // m_Num7
            // 
            this.m_Num7.Location = new System.Drawing.Point(590, 120);
            this.m_Num7.Name = "m_Num7";
            this.m_Num7.Size = new System.Drawing.Size(120, 21);
            this.m_Num7.TabIndex = 15;
            // 
            // m_Check7
            // 
            this.m_Check7.AutoSize = true;
            this.m_Check7.Location = new System.Drawing.Point(460, 120);
            this.m_Check7.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_Check7.Name = "m_Check7";
            this.m_Check7.Size = new System.Drawing.Size(120, 20);
            this.m_Check7.TabIndex = 14;
            this.m_Check7.Text = "  8. Tax";
            this.m_Check7.UseVisualStyleBackColor = true;
            // 
            // m_Num6
            // 
            this.m_Num6.Location = new System.Drawing.Point(590, 90);
            this.m_Num6.Name = "m_Num6";
            this.m_Num6.Size = new System.Drawing.Size(120, 21);
            this.m_Num6.TabIndex = 13;
            // 
            // m_Check6
            // 
            this.m_Check6.AutoSize = true;
            this.m_Check6.Location = new System.Drawing.Point(460, 90);
            this.m_Check6.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_Check6.Name = "m_Check6";
            this.m_Check6.Size = new System.Drawing.Size(120, 20);
            this.m_Check6.TabIndex = 12;
            this.m_Check6.Text = "  7. Baht";
            this.m_Check6.UseVisualStyleBackColor = true;
            // 
            // m_Num5
            // 
            this.m_Num5.Location = new System.Drawing.Point(590, 60);
            this.m_Num5.Name = "m_Num5";
            this.m_Num5.Size = new System.Drawing.Size(120, 21);
            this.m_Num5.TabIndex = 11;
            // 
            // m_Check5
            // 
            this.m_Check5.AutoSize = true;
            this.m_Check5.Location = new System.Drawing.Point(460, 60);
            this.m_Check5.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_Check5.Name = "m_Check5";
            this.m_Check5.Size = new System.Drawing.Size(120, 20);
            this.m_Check5.TabIndex = 10;
            this.m_Check5.Text = "  6. Amount";
            this.m_Check5.UseVisualStyleBackColor = true;
            // 
            // m_Num4
            // 
            this.m_Num4.Location = new System.Drawing.Point(590, 30);
            this.m_Num4.Name = "m_Num4";
            this.m_Num4.Size = new System.Drawing.Size(120, 21);
            this.m_Num4.TabIndex = 9;
            // 
            // m_Check4
            // 
            this.m_Check4.AutoSize = true;
            this.m_Check4.Location = new System.Drawing.Point(460, 30);
            this.m_Check4.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_Check4.Name = "m_Check4";
            this.m_Check4.Size = new System.Drawing.Size(120, 20);
            this.m_Check4.TabIndex = 8;
            this.m_Check4.Text = "  5. Long";
            this.m_Check4.UseVisualStyleBackColor = true;
            // 
            // m_Num3
            // 
            this.m_Num3.Location = new System.Drawing.Point(220, 120);
            this.m_Num3.Name = "m_Num3";
            this.m_Num3.Size = new System.Drawing.Size(120, 21);
            this.m_Num3.TabIndex = 7;
            // 
            // m_Check3
            // 
            this.m_Check3.AutoSize = true;
            this.m_Check3.Location = new System.Drawing.Point(90, 120);
            this.m_Check3.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_Check3.Name = "m_Check3";
            this.m_Check3.Size = new System.Drawing.Size(120, 20);
            this.m_Check3.TabIndex = 6;
            this.m_Check3.Text = "  4. Call";
            this.m_Check3.UseVisualStyleBackColor = true;
            // 
            // m_Num2
            // 
            this.m_Num2.Location = new System.Drawing.Point(220, 90);
            this.m_Num2.Name = "m_Num2";
            this.m_Num2.Size = new System.Drawing.Size(120, 21);
            this.m_Num2.TabIndex = 5;
            // 
            // m_Check2
            // 
            this.m_Check2.AutoSize = true;
            this.m_Check2.Location = new System.Drawing.Point(90, 90);
            this.m_Check2.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_Check2.Name = "m_Check2";
            this.m_Check2.Size = new System.Drawing.Size(120, 20);
            this.m_Check2.TabIndex = 4;
            this.m_Check2.Text = "  3. Busy";
            this.m_Check2.UseVisualStyleBackColor = true;
            // 
            // m_Num1
            // 
            this.m_Num1.Location = new System.Drawing.Point(220, 60);
            this.m_Num1.Name = "m_Num1";
            this.m_Num1.Size = new System.Drawing.Size(120, 21);
            this.m_Num1.TabIndex = 3;
            // 
            // m_Check1
            // 
            this.m_Check1.AutoSize = true;
            this.m_Check1.Location = new System.Drawing.Point(90, 60);
            this.m_Check1.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_Check1.Name = "m_Check1";
            this.m_Check1.Size = new System.Drawing.Size(120, 20);
            this.m_Check1.TabIndex = 2;
            this.m_Check1.Text = "  2. Phone";
            this.m_Check1.UseVisualStyleBackColor = true;
            // 
            // m_Num0
            // 
            this.m_Num0.Location = new System.Drawing.Point(220, 30);
            this.m_Num0.Name = "m_Num0";
            this.m_Num0.Size = new System.Drawing.Size(120, 21);
            this.m_Num0.TabIndex = 1;
            // 
            // m_Check0
            // 
            this.m_Check0.AutoSize = true;
            this.m_Check0.Location = new System.Drawing.Point(90, 30);
            this.m_Check0.MinimumSize = new System.Drawing.Size(120, 20);
            this.m_Check0.Name = "m_Check0";
            this.m_Check0.Size = new System.Drawing.Size(120, 20);
            this.m_Check0.TabIndex = 0;
            this.m_Check0.Text = "  1. Space";
            this.m_Check0.UseVisualStyleBackColor = true;
            // 
            // m_LabelSummary
            // 
            this.m_LabelSummary.AutoSize = true;
            this.m_LabelSummary.Font = new System.Drawing.Font("Microsoft Sans Serif", 15.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_LabelSummary.Location = new System.Drawing.Point(240, 35);
            this.m_LabelSummary.MinimumSize = new System.Drawing.Size(400, 25);
            this.m_LabelSummary.Name = "m_LabelSummary";
            this.m_LabelSummary.Size = new System.Drawing.Size(400, 25);
            this.m_LabelSummary.TabIndex = 0;
            this.m_LabelSummary.Text = "Sequence field of summary";
            this.m_LabelSummary.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // m_ButtonCancel
            // 
            this.m_ButtonCancel.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_ButtonCancel.Location = new System.Drawing.Point(540, 500);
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
            this.m_ButtonOK.Location = new System.Drawing.Point(300, 500);
            this.m_ButtonOK.MinimumSize = new System.Drawing.Size(100, 30);
            this.m_ButtonOK.Name = "m_ButtonOK";
            this.m_ButtonOK.Size = new System.Drawing.Size(100, 30);
            this.m_ButtonOK.TabIndex = 1;
            this.m_ButtonOK.Text = "OK";
            this.m_ButtonOK.UseVisualStyleBackColor = true;
            this.m_ButtonOK.Click += new System.EventHandler(this.ButtonOK_Click);
            // 
            // UserFormPhoneDial
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.Controls.Add(this.m_ButtonCancel);
            this.Controls.Add(this.m_ButtonOK);
            this.Controls.Add(this.tabControl1);
            this.MinimumSize = new System.Drawing.Size(940, 550);
            this.Name = "UserFormPhoneDial";
            this.Size = new System.Drawing.Size(940, 550);
            this.Load += new System.EventHandler(this.OnLoaded);
            this.tabControl1.ResumeLayout(false);
            this.m_TabDialReport.ResumeLayout(false);
            this.m_TabDialReport.PerformLayout();
            this.m_GroupTelephone.ResumeLayout(false);
            this.m_GroupTelephone.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num15)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num14)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num13)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num12)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num11)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num10)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num09)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num08)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num07)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num06)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num05)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num04)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num03)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num02)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num01)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num00)).EndInit();
            this.m_TabSummary.ResumeLayout(false);
            this.m_TabSummary.PerformLayout();
            this.m_GroupSummary.ResumeLayout(false);
            this.m_GroupSummary.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num7)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num6)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num5)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num4)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num3)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num2)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Num0)).EndInit();
            this.ResumeLayout(false);

        }
    }
}
