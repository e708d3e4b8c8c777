/*
 * Two user controls let a host read and set the printed width of each bill column, one panel
 * holding six spinners and the other three. The host creates a panel, sets Language, and fills the
 * spinners through the set method before showing it. When the panel loads, it swaps its English
 * designer labels for Thai ones if Language is 0. On OK or Cancel it raises an event, and the host
 * then reads each width back by index.
 */
using System;
using System.Windows.Forms;

namespace WinForm
{
    /// <summary>
    /// Index n in getDrawSummary and setDrawSummary selects spinner m_Num n, which sits beside
    /// label m_LabelNum n, for n from 0 to 5.
    /// </summary>
    public class UserFormPhoneSummary : System.Windows.Forms.UserControl
    {
        #region Class Initialization

        //********************************************************************
        /// <summary>
        /// Constructor
        /// </summary>
        //********************************************************************
		public UserFormPhoneSummary() {
			// This builds every child control and wires Load and both button clicks, so it must
			// run before any get or set call, because the spinner fields are null until then.
			InitializeComponent();
		}

		#endregion

		#region UI Controls and Handlers

		//********************************************************************
		private void OnLoaded(object sender, EventArgs e) {
		//********************************************************************
			if (Language == 0) {
				// The Thai texts replace the English designer texts only when Language is 0 at
				// Load time. Load runs once, when the panel is first shown, so changing Language
				// after that leaves the labels as they are.
				m_GroupSummary.Text = " ความกว้างของแต่ละ Fields ";
				m_LabelNum0.Text = "กั้นหน้า";
				m_LabelNum1.Text = "ชื่อรายการ";
				m_LabelNum2.Text = "ช่องว่าง";
				m_LabelNum3.Text = "ค่าบริการหลัก";
				m_LabelNum4.Text = "ค่าบริการย่อย";
				m_LabelNum5.Text = "ค่าบริการอื่น ๆ";
			}
		}

		//********************************************************************
		public int getDrawSummary(int index)
        {
			// This stays 0 for an index outside 0 to 5, so an unknown index returns 0 rather than
			// throwing.
			decimal value = 0;

			switch (index)
			{
				case 0: value = m_Num0.Value; break;
				case 1: value = m_Num1.Value; break;
				case 2: value = m_Num2.Value; break;
				case 3: value = m_Num3.Value; break;
				case 4: value = m_Num4.Value; break;
				case 5: value = m_Num5.Value; break;
			}

			// The cast drops any fraction toward zero. The spinners keep the default of zero
			// decimal places, so a spinner showing 12 returns 12.
			return (int)value;
		}

		//********************************************************************
		public void setDrawSummary(int index, int value) {
			// Every int fits in a decimal, so this widening loses nothing.
			decimal dec_value = value;

			// An index outside 0 to 5 matches no case and is silently ignored.
			switch (index) {
				// NumericUpDown throws ArgumentOutOfRangeException for a Value outside Minimum to
				// Maximum. The designer sets no range, so the defaults of 0 to 100 apply, and
				// setDrawSummary(0, 120) throws.
				case 0: m_Num0.Value = dec_value; break;
				case 1: m_Num1.Value = dec_value; break;
				case 2: m_Num2.Value = dec_value; break;
				case 3: m_Num3.Value = dec_value; break;
				case 4: m_Num4.Value = dec_value; break;
				case 5: m_Num5.Value = dec_value; break;
			}
		}

		//********************************************************************
		protected override void Dispose( bool disposing )
        {
            if( disposing )
            {
                // InitializeComponent never assigns components, so it is null here, and the child
                // controls are disposed by the base Control through its Controls collection.
                if (components != null)
                {
					components.Dispose();
                }
            }
            base.Dispose( disposing );
        }

		//********************************************************************
		public int Language {
			//********************************************************************
			get {
				return m_Language;
			}
			set {
				// Setting Language does not relabel the panel, because only OnLoaded reads it.
				m_Language = value;
			}
		}

		//********************************************************************
		public event EventHandler OnEventOK;
		//********************************************************************
		public event EventHandler OnEventCancel;

		//********************************************************************
		private void ButtonOK_Click(object sender, EventArgs e) {
		//********************************************************************
			OnEventOK(sender, e);
		}

		//********************************************************************
		private void ButtonCancel_Click(object sender, EventArgs e) {
		//********************************************************************
			OnEventCancel(sender, e);
		}

		#endregion

		#region Generated Code

		//********************************************************************
		// Required method for Designer support - do not modify
		// the contents of this method with the code editor.
		//********************************************************************
		private void InitializeComponent() {
			this.m_GroupSummary = new System.Windows.Forms.GroupBox();
			this.m_Num5 = new System.Windows.Forms.NumericUpDown();
			this.m_Num4 = new System.Windows.Forms.NumericUpDown();
			this.m_Num3 = new System.Windows.Forms.NumericUpDown();
			this.m_Num2 = new System.Windows.Forms.NumericUpDown();
			this.m_Num1 = new System.Windows.Forms.NumericUpDown();
			this.m_Num0 = new System.Windows.Forms.NumericUpDown();
			this.m_LabelNum5 = new System.Windows.Forms.Label();
			this.m_LabelNum4 = new System.Windows.Forms.Label();
			this.m_LabelNum3 = new System.Windows.Forms.Label();
			this.m_LabelNum2 = new System.Windows.Forms.Label();
			this.m_LabelNum1 = new System.Windows.Forms.Label();
			this.m_LabelNum0 = new System.Windows.Forms.Label();
			this.m_ButtonCancel = new System.Windows.Forms.Button();
			this.m_ButtonOK = new System.Windows.Forms.Button();
			this.m_GroupSummary.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.m_Num5)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.m_Num4)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.m_Num3)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.m_Num2)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.m_Num1)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.m_Num0)).BeginInit();
			this.SuspendLayout();
			// 
			// m_GroupSummary
			// 
			this.m_GroupSummary.Controls.Add(this.m_Num5);
			this.m_GroupSummary.Controls.Add(this.m_Num4);
			this.m_GroupSummary.Controls.Add(this.m_Num3);
			this.m_GroupSummary.Controls.Add(this.m_Num2);
			this.m_GroupSummary.Controls.Add(this.m_Num1);
			this.m_GroupSummary.Controls.Add(this.m_Num0);
			this.m_GroupSummary.Controls.Add(this.m_LabelNum5);
			this.m_GroupSummary.Controls.Add(this.m_LabelNum4);
			this.m_GroupSummary.Controls.Add(this.m_LabelNum3);
			this.m_GroupSummary.Controls.Add(this.m_LabelNum2);
			this.m_GroupSummary.Controls.Add(this.m_LabelNum1);
			this.m_GroupSummary.Controls.Add(this.m_LabelNum0);
			this.m_GroupSummary.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
			this.m_GroupSummary.Location = new System.Drawing.Point(30, 30);
			this.m_GroupSummary.Name = "m_GroupSummary";
			this.m_GroupSummary.Size = new System.Drawing.Size(270, 240);
			this.m_GroupSummary.TabIndex = 0;
			this.m_GroupSummary.TabStop = false;
			this.m_GroupSummary.Text = " Width of each field ";
			// 
			// m_Num5
			// 
			this.m_Num5.Location = new System.Drawing.Point(140, 185);
			this.m_Num5.Name = "m_Num5";
			this.m_Num5.Size = new System.Drawing.Size(100, 21);
			this.m_Num5.TabIndex = 5;
			// 
			// m_Num4
			// 
			this.m_Num4.Location = new System.Drawing.Point(140, 155);
			this.m_Num4.Name = "m_Num4";
			this.m_Num4.Size = new System.Drawing.Size(100, 21);
			this.m_Num4.TabIndex = 4;
			// 
			// m_Num3
			// 
			this.m_Num3.Location = new System.Drawing.Point(140, 125);
			this.m_Num3.Name = "m_Num3";
			this.m_Num3.Size = new System.Drawing.Size(100, 21);
			this.m_Num3.TabIndex = 3;
			// 
			// m_Num2
			// 
			this.m_Num2.Location = new System.Drawing.Point(140, 95);
			this.m_Num2.Name = "m_Num2";
			this.m_Num2.Size = new System.Drawing.Size(100, 21);
			this.m_Num2.TabIndex = 2;
			// 
			// m_Num1
			// 
			this.m_Num1.Location = new System.Drawing.Point(140, 65);
			this.m_Num1.Name = "m_Num1";
			this.m_Num1.Size = new System.Drawing.Size(100, 21);
			this.m_Num1.TabIndex = 1;
			// 
			// m_Num0
			// 
			this.m_Num0.Location = new System.Drawing.Point(140, 35);
			this.m_Num0.Name = "m_Num0";
			this.m_Num0.Size = new System.Drawing.Size(100, 21);
			this.m_Num0.TabIndex = 0;
			// 
			// m_LabelNum5
			// 
			this.m_LabelNum5.AutoSize = true;
			this.m_LabelNum5.Location = new System.Drawing.Point(30, 188);
			this.m_LabelNum5.MinimumSize = new System.Drawing.Size(100, 14);
			this.m_LabelNum5.Name = "m_LabelNum5";
			this.m_LabelNum5.Size = new System.Drawing.Size(100, 15);
			this.m_LabelNum5.TabIndex = 11;
			this.m_LabelNum5.Text = "Other Services";
			// 
			// m_LabelNum4
			// 
			this.m_LabelNum4.AutoSize = true;
			this.m_LabelNum4.Location = new System.Drawing.Point(30, 158);
			this.m_LabelNum4.MinimumSize = new System.Drawing.Size(100, 14);
			this.m_LabelNum4.Name = "m_LabelNum4";
			this.m_LabelNum4.Size = new System.Drawing.Size(100, 15);
			this.m_LabelNum4.TabIndex = 10;
			this.m_LabelNum4.Text = "Item Service";
			// 
			// m_LabelNum3
			// 
			this.m_LabelNum3.AutoSize = true;
			this.m_LabelNum3.Location = new System.Drawing.Point(30, 128);
			this.m_LabelNum3.MinimumSize = new System.Drawing.Size(100, 14);
			this.m_LabelNum3.Name = "m_LabelNum3";
			this.m_LabelNum3.Size = new System.Drawing.Size(100, 15);
			this.m_LabelNum3.TabIndex = 9;
			this.m_LabelNum3.Text = "Main Service";
			// 
			// m_LabelNum2
			// 
			this.m_LabelNum2.AutoSize = true;
			this.m_LabelNum2.Location = new System.Drawing.Point(30, 98);
			this.m_LabelNum2.MinimumSize = new System.Drawing.Size(100, 14);
			this.m_LabelNum2.Name = "m_LabelNum2";
			this.m_LabelNum2.Size = new System.Drawing.Size(100, 15);
			this.m_LabelNum2.TabIndex = 8;
			this.m_LabelNum2.Text = "Space";
			// 
			// m_LabelNum1
			// 
			this.m_LabelNum1.AutoSize = true;
			this.m_LabelNum1.Location = new System.Drawing.Point(30, 68);
			this.m_LabelNum1.MinimumSize = new System.Drawing.Size(100, 14);
			this.m_LabelNum1.Name = "m_LabelNum1";
			this.m_LabelNum1.Size = new System.Drawing.Size(100, 15);
			this.m_LabelNum1.TabIndex = 7;
			this.m_LabelNum1.Text = "Name of Items";
			// 
			// m_LabelNum0
			// 
			this.m_LabelNum0.AutoSize = true;
			this.m_LabelNum0.Location = new System.Drawing.Point(30, 38);
			this.m_LabelNum0.MinimumSize = new System.Drawing.Size(100, 14);
			this.m_LabelNum0.Name = "m_LabelNum0";
			this.m_LabelNum0.Size = new System.Drawing.Size(100, 15);
			this.m_LabelNum0.TabIndex = 6;
			this.m_LabelNum0.Text = "Space";
			// 
			// m_ButtonCancel
			// 
			this.m_ButtonCancel.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
			this.m_ButtonCancel.Location = new System.Drawing.Point(180, 295);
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
			this.m_ButtonOK.Location = new System.Drawing.Point(50, 295);
			this.m_ButtonOK.MinimumSize = new System.Drawing.Size(100, 30);
			this.m_ButtonOK.Name = "m_ButtonOK";
			this.m_ButtonOK.Size = new System.Drawing.Size(100, 30);
			this.m_ButtonOK.TabIndex = 1;
			this.m_ButtonOK.Text = "OK";
			this.m_ButtonOK.UseVisualStyleBackColor = true;
			this.m_ButtonOK.Click += new System.EventHandler(this.ButtonOK_Click);
			// 
			// UserFormPhoneSummary
			// 
			this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.Controls.Add(this.m_ButtonCancel);
			this.Controls.Add(this.m_ButtonOK);
			this.Controls.Add(this.m_GroupSummary);
			this.MinimumSize = new System.Drawing.Size(330, 345);
			this.Name = "UserFormPhoneSummary";
			this.Size = new System.Drawing.Size(330, 345);
			this.Load += new System.EventHandler(this.OnLoaded);
			this.m_GroupSummary.ResumeLayout(false);
			this.m_GroupSummary.PerformLayout();
			((System.ComponentModel.ISupportInitialize)(this.m_Num5)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.m_Num4)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.m_Num3)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.m_Num2)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.m_Num1)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.m_Num0)).EndInit();
			this.ResumeLayout(false);

		}
		#endregion

		#region Components
		//********************************************************************
		/// <summary>
		/// Required designer variable.
		/// </summary>
		//********************************************************************
		private System.ComponentModel.IContainer components;

		/// <summary>
		/// An int field starts at 0, which selects the Thai labels, so a host that never sets
		/// Language gets Thai.
		/// </summary>
		private int m_Language;

		private System.Windows.Forms.GroupBox m_GroupSummary;
		private System.Windows.Forms.Label m_LabelNum0;
		private System.Windows.Forms.Label m_LabelNum1;
		private System.Windows.Forms.Label m_LabelNum3;
		private System.Windows.Forms.Label m_LabelNum2;
		private System.Windows.Forms.Label m_LabelNum4;
		private System.Windows.Forms.Label m_LabelNum5;
		private System.Windows.Forms.NumericUpDown m_Num5;
		private System.Windows.Forms.NumericUpDown m_Num4;
		private System.Windows.Forms.NumericUpDown m_Num3;
		private System.Windows.Forms.NumericUpDown m_Num2;
		private System.Windows.Forms.NumericUpDown m_Num1;
		private System.Windows.Forms.NumericUpDown m_Num0;
		private System.Windows.Forms.Button m_ButtonCancel;
		private System.Windows.Forms.Button m_ButtonOK;
		#endregion
	}

    /// <summary>
    /// This panel works the same way as the summary panel, with three spinners: index n selects
    /// m_Num n beside m_LabelNum n, for n from 0 to 2.
    /// </summary>
    public class UserFormPhoneTraffic : System.Windows.Forms.UserControl
    {
        #region Class Initialization

        //********************************************************************
        /// <summary>
        /// Constructor
        /// </summary>
        //********************************************************************
		public UserFormPhoneTraffic() {
			InitializeComponent();
		}

		#endregion

		#region UI Controls and Handlers

		//********************************************************************
		private void OnLoaded(object sender, EventArgs e) {
		//********************************************************************
			if (Language == 0) {
				// As in the summary panel, Language must be 0 before the first show for these Thai
				// texts to apply.
				m_GroupSummary.Text = " ความกว้างของแต่ละ Fields ";
				m_LabelNum0.Text = "กั้นหน้า";
				m_LabelNum1.Text = "เปรียบเทียบ";
				m_LabelNum2.Text = "รายการอื่น ๆ";
			}
		}

		//********************************************************************
		public int getDrawTraffic(int index)
        {
			// This stays 0 for an index outside 0 to 2, so an unknown index returns 0.
			decimal value = 0;

			switch (index)
			{
				case 0: value = m_Num0.Value; break;
				case 1: value = m_Num1.Value; break;
				case 2: value = m_Num2.Value; break;
			}

			// The fraction is truncated, but with zero decimal places the value is already whole.
			return (int)value;
		}

		//********************************************************************
		public void setDrawTraffic(int index, int value) {
			decimal dec_value = value;

			// An index outside 0 to 2 is ignored. Values outside the spinner's default 0 to 100
			// range throw ArgumentOutOfRangeException.
			switch (index) {
				case 0: m_Num0.Value = dec_value; break;
				case 1: m_Num1.Value = dec_value; break;
				case 2: m_Num2.Value = dec_value; break;
			}
		}

		//********************************************************************
		protected override void Dispose( bool disposing )
        {
            if( disposing )
            {
                // components is never assigned in InitializeComponent, so this branch is skipped
                // and the base class disposes the children.
                if (components != null)
                {
					components.Dispose();
                }
            }
            base.Dispose( disposing );
        }

		//********************************************************************
		public int Language {
			//********************************************************************
			get {
				return m_Language;
			}
			set {
				m_Language = value;
			}
		}

		//********************************************************************
		public event EventHandler OnEventOK;
		//********************************************************************
		public event EventHandler OnEventCancel;

		//********************************************************************
		private void ButtonOK_Click(object sender, EventArgs e) {
		//********************************************************************
			OnEventOK(sender, e);
		}

		//********************************************************************
		private void ButtonCancel_Click(object sender, EventArgs e) {
		//********************************************************************
			OnEventCancel(sender, e);
		}

		#endregion

		#region Generated Code

		//********************************************************************
		// Required method for Designer support - do not modify
		// the contents of this method with the code editor.
		//********************************************************************
		private void InitializeComponent() {
			this.m_GroupSummary = new System.Windows.Forms.GroupBox();
			this.m_Num2 = new System.Windows.Forms.NumericUpDown();
			this.m_Num1 = new System.Windows.Forms.NumericUpDown();
			this.m_Num0 = new System.Windows.Forms.NumericUpDown();
			this.m_LabelNum2 = new System.Windows.Forms.Label();
			this.m_LabelNum1 = new System.Windows.Forms.Label();
			this.m_LabelNum0 = new System.Windows.Forms.Label();
			this.m_ButtonCancel = new System.Windows.Forms.Button();
			this.m_ButtonOK = new System.Windows.Forms.Button();
			this.m_GroupSummary.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.m_Num2)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.m_Num1)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.m_Num0)).BeginInit();
			this.SuspendLayout();
			// 
			// m_GroupSummary
			// 
			this.m_GroupSummary.Controls.Add(this.m_Num2);
			this.m_GroupSummary.Controls.Add(this.m_Num1);
			this.m_GroupSummary.Controls.Add(this.m_Num0);
			this.m_GroupSummary.Controls.Add(this.m_LabelNum2);
			this.m_GroupSummary.Controls.Add(this.m_LabelNum1);
			this.m_GroupSummary.Controls.Add(this.m_LabelNum0);
			this.m_GroupSummary.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
			this.m_GroupSummary.Location = new System.Drawing.Point(30, 30);
			this.m_GroupSummary.Name = "m_GroupSummary";
			this.m_GroupSummary.Size = new System.Drawing.Size(270, 150);
			this.m_GroupSummary.TabIndex = 0;
			this.m_GroupSummary.TabStop = false;
			this.m_GroupSummary.Text = " Width of each field ";
			// 
			// m_Num2
			// 
			this.m_Num2.Location = new System.Drawing.Point(140, 95);
			this.m_Num2.Name = "m_Num2";
			this.m_Num2.Size = new System.Drawing.Size(100, 21);
			this.m_Num2.TabIndex = 2;
			// 
			// m_Num1
			// 
			this.m_Num1.Location = new System.Drawing.Point(140, 65);
			this.m_Num1.Name = "m_Num1";
			this.m_Num1.Size = new System.Drawing.Size(100, 21);
			this.m_Num1.TabIndex = 1;
			// 
			// m_Num0
			// 
			this.m_Num0.Location = new System.Drawing.Point(140, 35);
			this.m_Num0.Name = "m_Num0";
			this.m_Num0.Size = new System.Drawing.Size(100, 21);
			this.m_Num0.TabIndex = 0;
			// 
			// m_LabelNum2
			// 
			this.m_LabelNum2.AutoSize = true;
			this.m_LabelNum2.Location = new System.Drawing.Point(30, 98);
			this.m_LabelNum2.MinimumSize = new System.Drawing.Size(100, 14);
			this.m_LabelNum2.Name = "m_LabelNum2";
			this.m_LabelNum2.Size = new System.Drawing.Size(100, 15);
			this.m_LabelNum2.TabIndex = 8;
			this.m_LabelNum2.Text = "Other Items";
			// 
			// m_LabelNum1
			// 
			this.m_LabelNum1.AutoSize = true;
			this.m_LabelNum1.Location = new System.Drawing.Point(30, 68);
			this.m_LabelNum1.MinimumSize = new System.Drawing.Size(100, 14);
			this.m_LabelNum1.Name = "m_LabelNum1";
			this.m_LabelNum1.Size = new System.Drawing.Size(100, 15);
			this.m_LabelNum1.TabIndex = 7;
			this.m_LabelNum1.Text = "Compare Type";
			// 
			// m_LabelNum0
			// 
			this.m_LabelNum0.AutoSize = true;
			this.m_LabelNum0.Location = new System.Drawing.Point(30, 38);
			this.m_LabelNum0.MinimumSize = new System.Drawing.Size(100, 14);
			this.m_LabelNum0.Name = "m_LabelNum0";
			this.m_LabelNum0.Size = new System.Drawing.Size(100, 15);
			this.m_LabelNum0.TabIndex = 6;
			this.m_LabelNum0.Text = "Space";
			// 
			// m_ButtonCancel
			// 
			this.m_ButtonCancel.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
			this.m_ButtonCancel.Location = new System.Drawing.Point(180, 200);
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
			this.m_ButtonOK.Location = new System.Drawing.Point(50, 200);
			this.m_ButtonOK.MinimumSize = new System.Drawing.Size(100, 30);
			this.m_ButtonOK.Name = "m_ButtonOK";
			this.m_ButtonOK.Size = new System.Drawing.Size(100, 30);
			this.m_ButtonOK.TabIndex = 1;
			this.m_ButtonOK.Text = "OK";
			this.m_ButtonOK.UseVisualStyleBackColor = true;
			this.m_ButtonOK.Click += new System.EventHandler(this.ButtonOK_Click);
			// 
			// UserFormPhoneTraffic
			// 
			this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.Controls.Add(this.m_ButtonCancel);
			this.Controls.Add(this.m_ButtonOK);
			this.Controls.Add(this.m_GroupSummary);
			this.MinimumSize = new System.Drawing.Size(330, 255);
			this.Name = "UserFormPhoneTraffic";
			this.Size = new System.Drawing.Size(330, 255);
			this.Load += new System.EventHandler(this.OnLoaded);
			this.m_GroupSummary.ResumeLayout(false);
			this.m_GroupSummary.PerformLayout();
			((System.ComponentModel.ISupportInitialize)(this.m_Num2)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.m_Num1)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.m_Num0)).EndInit();
			this.ResumeLayout(false);

		}
		#endregion

		#region Components
		//********************************************************************
		/// <summary>
		/// Required designer variable.
		/// </summary>
		//********************************************************************
		private System.ComponentModel.IContainer components;

		/// <summary>
		/// This defaults to 0, so the Thai labels show unless the host sets another value before
		/// the panel loads.
		/// </summary>
		private int m_Language;

		/// <summary>
		/// The field keeps the summary panel's name, but here it frames the three traffic widths.
		/// </summary>
		private System.Windows.Forms.GroupBox m_GroupSummary;
		private System.Windows.Forms.Label m_LabelNum0;
		private System.Windows.Forms.Label m_LabelNum1;
		private System.Windows.Forms.Label m_LabelNum2;
		private System.Windows.Forms.NumericUpDown m_Num2;
		private System.Windows.Forms.NumericUpDown m_Num1;
		private System.Windows.Forms.NumericUpDown m_Num0;
		private System.Windows.Forms.Button m_ButtonCancel;
		private System.Windows.Forms.Button m_ButtonOK;
		#endregion
	}
}
