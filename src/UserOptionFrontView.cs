/*
 * Collects the display settings for the directory view: search text, width and column count from
 * two spin boxes, a bit mask of view flags, and an index for the sort field. The host sets
 * ModeSEARCH, ModeOPTION and Language before the control first loads. OnLoaded then copies them
 * into the check boxes and radio buttons, and switches the captions to Thai when Language is 0.
 * Later clicks write back into the same two integers, which the host reads when it handles
 * OnEventOK or OnEventCancel.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace WinForm {
    public class UserOptionFrontView : UserControl {
        /// <summary>
        /// Bit mask matching the check boxes: 1 Arrange, 2 Depart, 4 Parent, 8 Member.
        /// </summary>
        private int m_ModeSEARCH;
        /// <summary>
        /// Sort index matching the radio buttons: 0 name, 1 number, 2 extension, 3 access code, 4
        /// user login code.
        /// </summary>
        private int m_ModeOPTION;
        private System.ComponentModel.IContainer components;
        private int m_Language;
        private System.Windows.Forms.GroupBox m_GroupSearch;
        private System.Windows.Forms.TextBox m_TextSearch;
        private System.Windows.Forms.Label m_LabelSearch;
        private System.Windows.Forms.GroupBox m_GroupFront;
        private System.Windows.Forms.Label m_LabelColumn;
        private System.Windows.Forms.Label m_LabelWidth;
        private System.Windows.Forms.GroupBox m_GroupView;
        private System.Windows.Forms.CheckBox m_CheckMember;
        private System.Windows.Forms.CheckBox m_CheckParent;
        private System.Windows.Forms.CheckBox m_CheckDepart;
        private System.Windows.Forms.CheckBox m_CheckArrange;
        private System.Windows.Forms.GroupBox m_GroupOption;
        private System.Windows.Forms.RadioButton m_RadioUserCode;
        private System.Windows.Forms.RadioButton m_RadioAccessCode;
        private System.Windows.Forms.RadioButton m_RadioExtension;
        private System.Windows.Forms.RadioButton m_RadioNumber;
        private System.Windows.Forms.RadioButton m_RadioName;
        private System.Windows.Forms.Button m_ButtonOK;
        private System.Windows.Forms.Button m_ButtonCancel;
        private System.Windows.Forms.NumericUpDown m_NumColumn;
        private System.Windows.Forms.NumericUpDown m_NumSpaces;

        public UserOptionFrontView() {
            InitializeComponent();
        }

        /// <summary>
        /// Runs once, on the Load event, so changes to ModeSEARCH, ModeOPTION or Language made
        /// after the control is shown do not reach the controls.
        /// </summary>
        private void OnLoaded(object sender, EventArgs e) {
            // Each bit is tested on its own, so several boxes can start ticked. For example, 5
            // ticks Arrange and Parent. Boxes are only ever set to checked here; a clear bit
            // leaves the box as the designer made it.
            if ((m_ModeSEARCH & 1) != 0) {
                m_CheckArrange.Checked = true;
            }

            if ((m_ModeSEARCH & 2) != 0) {
                m_CheckDepart.Checked = true;
            }

            if ((m_ModeSEARCH & 4) != 0) {
                m_CheckParent.Checked = true;
            }

            if ((m_ModeSEARCH & 8) != 0) {
                m_CheckMember.Checked = true;
            }

            // A value outside 0 to 4 matches no case and leaves every radio button unselected.
            switch (ModeOPTION) {
                case 0:
                    m_RadioName.Checked = true;
                    break;
                case 1:
                    m_RadioNumber.Checked = true;
                    break;
                case 2:
                    m_RadioExtension.Checked = true;
                    break;
                case 3:
                    m_RadioAccessCode.Checked = true;
                    break;
                case 4:
                    m_RadioUserCode.Checked = true;
                    break;
            }

            // Only 0 selects Thai; any other value keeps the English captions set in
            // InitializeComponent.
            if (Language == 0) {
                m_LabelSearch.Text = "ค้นหา";
                m_LabelWidth.Text = "ความกว้าง";
                m_CheckArrange.Text = "เรียงแยกตามรายการ";
                m_CheckDepart.Text = "เรียงแยกตาม หน่วยงาน/กลุ่ม";
                m_CheckParent.Text = "แสดงเฉพาะ หน่วยงาน/กลุ่มหลัก";
                m_CheckMember.Text = "แสดงเฉพาะสมาชิก ของ หน่วยงาน/กลุ่ม";
                m_RadioName.Text = "แสดงเรียงตามชื่อ";
                m_RadioNumber.Text = "แสดงเรียงตาม Number";
                m_RadioExtension.Text = "แสดงเรียงตาม Extension";
                m_RadioAccessCode.Text = "แสดงเรียงตาม Access Code";
                m_RadioUserCode.Text = "แสดงเรียงตาม User Login Code";
                m_ButtonOK.Text = "ตกลง";
                m_ButtonCancel.Text = "ยกเลิก";
            }

            // Making the search box the active control puts the caret there, ready for typing when
            // the panel opens.
            this.ActiveControl = m_TextSearch;
            m_TextSearch.Focus();
        }

        public int ModeSEARCH {
            get {
                return m_ModeSEARCH;
            }

            set {
                m_ModeSEARCH = value;
            }
        }

        public int ModeOPTION {
            get {
                return m_ModeOPTION;
            }

            set {
                m_ModeOPTION = value;
            }
        }

        /// <summary>
        /// Masking with 0x00F keeps only the four flag bits, then the box's bit is set when the
        /// click ticked it and cleared when it unticked it. For example, 0x12 on an Arrange click
        /// that ticks it becomes (0x12 &amp; 0xF) | 1 = 3.
        /// </summary>
        private void SearchArrange_Clicked(object sender, EventArgs e) {
            m_ModeSEARCH = (m_ModeSEARCH & 0x00F & ~1) | (m_CheckArrange.Checked ? 1 : 0);
        }

        private void SearchDepart_Clicked(object sender, EventArgs e) {
            m_ModeSEARCH = (m_ModeSEARCH & 0x00F & ~2) | (m_CheckDepart.Checked ? 2 : 0);
        }

        private void SearchParent_Clicked(object sender, EventArgs e) {
            m_ModeSEARCH = (m_ModeSEARCH & 0x00F & ~4) | (m_CheckParent.Checked ? 4 : 0);
        }

        private void SearchMember_Clicked(object sender, EventArgs e) {
            m_ModeSEARCH = (m_ModeSEARCH & 0x00F & ~8) | (m_CheckMember.Checked ? 8 : 0);
        }

        /// <summary>
        /// Each radio handler writes the index that the switch in OnLoaded maps back to the same
        /// button.
        /// </summary>
        private void OptionName_Clicked(object sender, EventArgs e) {
            m_ModeOPTION = 0;
        }

        private void OptionNumber_Clicked(object sender, EventArgs e) {
            m_ModeOPTION = 1;
        }

        private void OptionExtension_Clicked(object sender, EventArgs e) {
            m_ModeOPTION = 2;
        }

        private void OptionAccessCode_Clicked(object sender, EventArgs e) {
            m_ModeOPTION = 3;
        }

        private void OptionUserCode_Clicked(object sender, EventArgs e) {
            m_ModeOPTION = 4;
        }

        /// <summary>
        /// Child controls belong to this control's Controls collection and are disposed by
        /// base.Dispose; components is only disposed when it was created.
        /// </summary>
        protected override void Dispose(bool disposing) {
            if (disposing && components != null) {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        /// <summary>
        /// The decimal Value is cast to int. The setter throws ArgumentOutOfRangeException outside
        /// the spin box's Minimum to Maximum range, which InitializeComponent leaves at the 0 to
        /// 100 defaults.
        /// </summary>
        public int Spaces {
            get {
                return (int) m_NumSpaces.Value;
            }

            set {
                m_NumSpaces.Value = value;
            }
        }

        public int Column {
            get {
                return (int) m_NumColumn.Value;
            }

            set {
                m_NumColumn.Value = value;
            }
        }

        public string Search {
            get {
                return m_TextSearch.Text;
            }

            set {
                m_TextSearch.Text = value;
            }
        }

        public int Language {
            get {
                return m_Language;
            }

            set {
                m_Language = value;
            }
        }
        /// <summary>
        /// Raised from the button click handlers, with the button as sender and its click arguments
        /// passed through.
        /// </summary>
        public event EventHandler OnEventOK;
        public event EventHandler OnEventCancel;

        private void ButtonOK_Click(System.Object sender, System.EventArgs e) {
            OnEventOK(sender, e);
        }

        private void ButtonCancel_Click(System.Object sender, System.EventArgs e) {
            OnEventCancel(sender, e);
        }

        /// <summary>
        /// Layout is suspended and both spin boxes are put in BeginInit while their properties are
        /// set, then resumed at the end. The Load event is wired to OnLoaded here, together with
        /// every click handler.
        /// </summary>
        private void InitializeComponent() {
            this.m_GroupSearch = new GroupBox();
            this.m_TextSearch = new TextBox();
            this.m_LabelSearch = new Label();
            this.m_GroupFront = new GroupBox();
            this.m_NumColumn = new NumericUpDown();
            this.m_NumSpaces = new NumericUpDown();
            this.m_LabelColumn = new Label();
            this.m_LabelWidth = new Label();
            this.m_GroupView = new GroupBox();
            this.m_CheckMember = new CheckBox();
            this.m_CheckParent = new CheckBox();
            this.m_CheckDepart = new CheckBox();
            this.m_CheckArrange = new CheckBox();
            this.m_GroupOption = new GroupBox();
            this.m_RadioUserCode = new RadioButton();
            this.m_RadioAccessCode = new RadioButton();
            this.m_RadioExtension = new RadioButton();
            this.m_RadioNumber = new RadioButton();
            this.m_RadioName = new RadioButton();
            this.m_ButtonOK = new Button();
            this.m_ButtonCancel = new Button();
            this.m_GroupSearch.SuspendLayout();
            this.m_GroupFront.SuspendLayout();
            ((ISupportInitialize) m_NumColumn).BeginInit();
            ((ISupportInitialize) m_NumSpaces).BeginInit();
            this.m_GroupView.SuspendLayout();
            this.m_GroupOption.SuspendLayout();
            this.SuspendLayout();
            // 
            // m_GroupSearch
            // 
            this.m_GroupSearch.Controls.Add(this.m_TextSearch);
            this.m_GroupSearch.Controls.Add(this.m_LabelSearch);
            this.m_GroupSearch.Font = new Font("Microsoft Sans Serif", 9, FontStyle.Regular, GraphicsUnit.Point, (byte) 222);
            this.m_GroupSearch.Location = new Point(30, 30);
            this.m_GroupSearch.Name = "m_GroupSearch";
            this.m_GroupSearch.Size = new Size(400, 80);
            this.m_GroupSearch.TabIndex = 0;
            this.m_GroupSearch.TabStop = false;
            // 
            // m_TextSearch
            // 
            this.m_TextSearch.Location = new Point(90, 30);
            this.m_TextSearch.Name = "m_TextSearch";
            this.m_TextSearch.Size = new Size(280, 21);
            this.m_TextSearch.TabIndex = 1;
            this.m_LabelSearch.AutoSize = true;
            this.m_LabelSearch.Location = new Point(30, 33);
            this.m_LabelSearch.MinimumSize = new Size(50, 14);
            this.m_LabelSearch.Name = "m_LabelSearch";
            this.m_LabelSearch.Size = new Size(50, 15);
            this.m_LabelSearch.TabIndex = 0;
            this.m_LabelSearch.Text = "Search";
            // 
            // m_GroupFront
            // 
            this.m_GroupFront.Controls.Add(this.m_NumColumn);
            this.m_GroupFront.Controls.Add(this.m_NumSpaces);
            this.m_GroupFront.Controls.Add(this.m_LabelColumn);
            this.m_GroupFront.Controls.Add(this.m_LabelWidth);
            this.m_GroupFront.Font = new Font("Microsoft Sans Serif", 9, FontStyle.Regular, GraphicsUnit.Point, (byte) 222);
            this.m_GroupFront.Location = new Point(450, 30);
            this.m_GroupFront.Name = "m_GroupFront";
            this.m_GroupFront.Size = new Size(400, 80);
            this.m_GroupFront.TabIndex = 1;
            this.m_GroupFront.TabStop = false;
            // 
            // m_NumColumn
            // 
            this.m_NumColumn.Location = new Point(270, 30);
            this.m_NumColumn.Name = "m_NumColumn";
            this.m_NumColumn.Size = new Size(100, 21);
            this.m_NumColumn.TabIndex = 3;
            // 
            // m_NumSpaces
            // 
            this.m_NumSpaces.Location = new Point(90, 30);
            this.m_NumSpaces.Name = "m_NumSpaces";
            this.m_NumSpaces.Size = new Size(100, 21);
            this.m_NumSpaces.TabIndex = 1;
            this.m_LabelColumn.AutoSize = true;
            this.m_LabelColumn.Location = new Point(210, 33);
            this.m_LabelColumn.MinimumSize = new Size(55, 14);
            this.m_LabelColumn.Name = "m_LabelColumn";
            this.m_LabelColumn.Size = new Size(55, 15);
            this.m_LabelColumn.TabIndex = 2;
            this.m_LabelColumn.Text = "Column";
            this.m_LabelWidth.AutoSize = true;
            this.m_LabelWidth.Location = new Point(30, 33);
            this.m_LabelWidth.MinimumSize = new Size(55, 14);
            this.m_LabelWidth.Name = "m_LabelWidth";
            this.m_LabelWidth.Size = new Size(55, 15);
            this.m_LabelWidth.TabIndex = 0;
            this.m_LabelWidth.Text = "Width";
            // 
            // m_GroupView
            // 
            this.m_GroupView.Controls.Add(this.m_CheckMember);
            this.m_GroupView.Controls.Add(this.m_CheckParent);
            this.m_GroupView.Controls.Add(this.m_CheckDepart);
            this.m_GroupView.Controls.Add(this.m_CheckArrange);
            this.m_GroupView.Font = new Font("Microsoft Sans Serif", 9, FontStyle.Regular, GraphicsUnit.Point, (byte) 222);
            this.m_GroupView.Location = new Point(30, 120);
            this.m_GroupView.Name = "m_GroupView";
            this.m_GroupView.Size = new Size(400, 200);
            this.m_GroupView.TabIndex = 2;
            this.m_GroupView.TabStop = false;
            // 
            // m_CheckMember
            // 
            this.m_CheckMember.AutoSize = true;
            this.m_CheckMember.Location = new Point(90, 120);
            this.m_CheckMember.MinimumSize = new Size(280, 20);
            this.m_CheckMember.Name = "m_CheckMember";
            this.m_CheckMember.Size = new Size(280, 20);
            this.m_CheckMember.TabIndex = 3;
            this.m_CheckMember.Text = "Show only member of Group / Department";
            this.m_CheckMember.UseVisualStyleBackColor = true;
            this.m_CheckMember.Click += new EventHandler(this.SearchMember_Clicked);
            this.m_CheckParent.AutoSize = true;
            this.m_CheckParent.Location = new Point(90, 90);
            this.m_CheckParent.MinimumSize = new Size(280, 20);
            this.m_CheckParent.Name = "m_CheckParent";
            this.m_CheckParent.Size = new Size(280, 20);
            this.m_CheckParent.TabIndex = 2;
            this.m_CheckParent.Text = "Show only main Group / Department";
            this.m_CheckParent.UseVisualStyleBackColor = true;
            this.m_CheckParent.Click += new EventHandler(this.SearchParent_Clicked);
            this.m_CheckDepart.AutoSize = true;
            this.m_CheckDepart.Location = new Point(90, 60);
            this.m_CheckDepart.MinimumSize = new Size(280, 20);
            this.m_CheckDepart.Name = "m_CheckDepart";
            this.m_CheckDepart.Size = new Size(280, 20);
            this.m_CheckDepart.TabIndex = 1;
            this.m_CheckDepart.Text = "Arrange on Group / Department";
            this.m_CheckDepart.UseVisualStyleBackColor = true;
            this.m_CheckDepart.Click += new EventHandler(this.SearchDepart_Clicked);
            this.m_CheckArrange.AutoSize = true;
            this.m_CheckArrange.Location = new Point(90, 30);
            this.m_CheckArrange.MinimumSize = new Size(280, 20);
            this.m_CheckArrange.Name = "m_CheckArrange";
            this.m_CheckArrange.Size = new Size(280, 20);
            this.m_CheckArrange.TabIndex = 0;
            this.m_CheckArrange.Text = "Arrange";
            this.m_CheckArrange.UseVisualStyleBackColor = true;
            this.m_CheckArrange.Click += new EventHandler(this.SearchArrange_Clicked);
            // 
            // m_GroupOption
            // 
            this.m_GroupOption.Controls.Add(this.m_RadioUserCode);
            this.m_GroupOption.Controls.Add(this.m_RadioAccessCode);
            this.m_GroupOption.Controls.Add(this.m_RadioExtension);
            this.m_GroupOption.Controls.Add(this.m_RadioNumber);
            this.m_GroupOption.Controls.Add(this.m_RadioName);
            this.m_GroupOption.Font = new Font("Microsoft Sans Serif", 9, FontStyle.Regular, GraphicsUnit.Point, (byte) 222);
            this.m_GroupOption.Location = new Point(450, 120);
            this.m_GroupOption.Name = "m_GroupOption";
            this.m_GroupOption.Size = new Size(400, 200);
            this.m_GroupOption.TabIndex = 3;
            this.m_GroupOption.TabStop = false;
            // 
            // m_RadioUserCode
            // 
            this.m_RadioUserCode.AutoSize = true;
            this.m_RadioUserCode.Location = new Point(90, 150);
            this.m_RadioUserCode.MinimumSize = new Size(280, 20);
            this.m_RadioUserCode.Name = "m_RadioUserCode";
            this.m_RadioUserCode.Size = new Size(280, 20);
            this.m_RadioUserCode.TabIndex = 4;
            this.m_RadioUserCode.TabStop = true;
            this.m_RadioUserCode.Text = "Diskplay User Login Code";
            this.m_RadioUserCode.UseVisualStyleBackColor = true;
            this.m_RadioUserCode.Click += new EventHandler(this.OptionUserCode_Clicked);
            this.m_RadioAccessCode.AutoSize = true;
            this.m_RadioAccessCode.Location = new Point(90, 120);
            this.m_RadioAccessCode.MinimumSize = new Size(280, 20);
            this.m_RadioAccessCode.Name = "m_RadioAccessCode";
            this.m_RadioAccessCode.Size = new Size(280, 20);
            this.m_RadioAccessCode.TabIndex = 3;
            this.m_RadioAccessCode.TabStop = true;
            this.m_RadioAccessCode.Text = "Diskplay Access Code";
            this.m_RadioAccessCode.UseVisualStyleBackColor = true;
            this.m_RadioAccessCode.Click += new EventHandler(this.OptionAccessCode_Clicked);
            this.m_RadioExtension.AutoSize = true;
            this.m_RadioExtension.Location = new Point(90, 90);
            this.m_RadioExtension.MinimumSize = new Size(280, 20);
            this.m_RadioExtension.Name = "m_RadioExtension";
            this.m_RadioExtension.Size = new Size(280, 20);
            this.m_RadioExtension.TabIndex = 2;
            this.m_RadioExtension.TabStop = true;
            this.m_RadioExtension.Text = "Diskplay Extension";
            this.m_RadioExtension.UseVisualStyleBackColor = true;
            this.m_RadioExtension.Click += new EventHandler(this.OptionExtension_Clicked);
            this.m_RadioNumber.AutoSize = true;
            this.m_RadioNumber.Location = new Point(90, 60);
            this.m_RadioNumber.MinimumSize = new Size(280, 20);
            this.m_RadioNumber.Name = "m_RadioNumber";
            this.m_RadioNumber.Size = new Size(280, 20);
            this.m_RadioNumber.TabIndex = 1;
            this.m_RadioNumber.TabStop = true;
            this.m_RadioNumber.Text = "Diskplay Number";
            this.m_RadioNumber.UseVisualStyleBackColor = true;
            this.m_RadioNumber.Click += new EventHandler(this.OptionNumber_Clicked);
            this.m_RadioName.AutoSize = true;
            this.m_RadioName.Location = new Point(90, 30);
            this.m_RadioName.MinimumSize = new Size(280, 20);
            this.m_RadioName.Name = "m_RadioName";
            this.m_RadioName.Size = new Size(280, 20);
            this.m_RadioName.TabIndex = 0;
            this.m_RadioName.TabStop = true;
            this.m_RadioName.Text = "Diskplay Name";
            this.m_RadioName.UseVisualStyleBackColor = true;
            this.m_RadioName.Click += new EventHandler(this.OptionName_Clicked);
            // 
            // m_ButtonOK
            // 
            this.m_ButtonOK.Font = new Font("Microsoft Sans Serif", 9, FontStyle.Regular, GraphicsUnit.Point, (byte) 222);
            this.m_ButtonOK.Location = new Point(220, 340);
            this.m_ButtonOK.MinimumSize = new Size(100, 30);
            this.m_ButtonOK.Name = "m_ButtonOK";
            this.m_ButtonOK.Size = new Size(100, 30);
            this.m_ButtonOK.TabIndex = 4;
            this.m_ButtonOK.Text = "OK";
            this.m_ButtonOK.UseVisualStyleBackColor = true;
            this.m_ButtonOK.Click += new EventHandler(this.ButtonOK_Click);
            // 
            // m_ButtonCancel
            // 
            this.m_ButtonCancel.Font = new Font("Microsoft Sans Serif", 9, FontStyle.Regular, GraphicsUnit.Point, (byte) 222);
            this.m_ButtonCancel.Location = new Point(560, 340);
            this.m_ButtonCancel.MinimumSize = new Size(100, 30);
            this.m_ButtonCancel.Name = "m_ButtonCancel";
            this.m_ButtonCancel.Size = new Size(100, 30);
            this.m_ButtonCancel.TabIndex = 5;
            this.m_ButtonCancel.Text = "Cancel";
            this.m_ButtonCancel.UseVisualStyleBackColor = true;
            this.m_ButtonCancel.Click += new EventHandler(this.ButtonCancel_Click);
            // 
            // UserOptionFrontView
            // 
            this.AutoScaleDimensions = new SizeF(6, 13);
            this.AutoScaleMode = AutoScaleMode.Font;
            this.Controls.Add(this.m_ButtonCancel);
            this.Controls.Add(this.m_ButtonOK);
            this.Controls.Add(this.m_GroupOption);
            this.Controls.Add(this.m_GroupView);
            this.Controls.Add(this.m_GroupFront);
            this.Controls.Add(this.m_GroupSearch);
            this.MinimumSize = new Size(880, 400);
            this.Name = "UserOptionFrontView";
            this.Size = new Size(880, 400);
            this.Load += new EventHandler(this.OnLoaded);
            this.m_GroupSearch.ResumeLayout(false);
            this.m_GroupSearch.PerformLayout();
            this.m_GroupFront.ResumeLayout(false);
            this.m_GroupFront.PerformLayout();
            ((ISupportInitialize) m_NumColumn).EndInit();
            ((ISupportInitialize) m_NumSpaces).EndInit();
            this.m_GroupView.ResumeLayout(false);
            this.m_GroupView.PerformLayout();
            this.m_GroupOption.ResumeLayout(false);
            this.m_GroupOption.PerformLayout();
            this.ResumeLayout(false);
        }
    }
}
