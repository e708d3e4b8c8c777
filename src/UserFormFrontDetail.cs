/*
 * Keeps ten column widths for a fixed-width record in spin boxes. getSpace and setSpace read and
 * write them by position, and indices 0 to 9 follow the record's field order. The host should set
 * Language before the control first loads, because OnLoaded reads it only once to pick the texts;
 * changing it later does not relabel anything. OK and Cancel clicks are passed unchanged to
 * OnEventOK and OnEventCancel, so the hosting window decides what to do with the values.
 */
using System;
using System.Windows.Forms;

namespace WinForm
{
	public class UserFormFrontDetail : UserControl {

		private System.ComponentModel.IContainer components;
		/// <summary>
		/// A value of 0 selects the Thai texts on load. Any other value keeps the English texts set
		/// in InitializeComponent.
		/// </summary>
		private int m_Language=0;

		public UserFormFrontDetail()
		{
			InitializeComponent();
		}

		private void OnLoaded(object sender,EventArgs e) {
			if (Language==0) {
				m_LabelSpace1.Text="ช่องว่าง";
				m_LabelCode.Text="รหัสหน่วยงาน";
				m_LabelSpace2.Text="ช่องว่าง";
				m_LabelGroup.Text="กลุ่ม / หน่วยงาน";
				m_LabelName.Text="ชื่อ";
				m_LabelNumber.Text="หมายเลข";
				m_LabelExtension.Text="เลขหมาย";
				m_LabelLevel.Text="ระดับ";
				m_ButtonOK.Text="ตกลง";
				m_ButtonCancel.Text="ยกเลิก";
			}
		}

		protected override void Dispose(bool disposing) {
			if (disposing && (components != null)) { components.Dispose(); }
			base.Dispose(disposing);
		}

		/// <summary>
		/// An index outside 0 to 9 matches no case and returns 0. For example, getSpace(3) returns
		/// the group width.
		/// </summary>
		public int getSpace(int index) {
			decimal value=0;
			switch (index) {
				case 0: value=m_NumSpace1.Value; break;
				case 1: value=m_NumCode.Value; break;
				case 2: value=m_NumSpace2.Value; break;
				case 3: value=m_NumGroup.Value; break;
				case 4: value=m_NumName.Value; break;
				case 5: value=m_NumNumber.Value; break;
				case 6: value=m_NumExtension.Value; break;
				case 7: value=m_NumLevel.Value; break;
				case 8: value=m_NumSection.Value; break;
				case 9: value=m_NumAccessCode.Value; break;
			}
			return (int)value;
		}

		/// <summary>
		/// An index outside 0 to 9 changes nothing. No Minimum or Maximum is set, so the spin boxes
		/// keep the NumericUpDown defaults of 0 and 100, and a value outside that range makes the
		/// Value setter throw ArgumentOutOfRangeException.
		/// </summary>
		public void setSpace(int index,int value) {
			decimal newvalue=value;
			switch (index) {
				case 0: m_NumSpace1.Value=newvalue; break;
				case 1: m_NumCode.Value=newvalue; break;
				case 2: m_NumSpace2.Value=newvalue; break;
				case 3: m_NumGroup.Value=newvalue; break;
				case 4: m_NumName.Value=newvalue; break;
				case 5: m_NumNumber.Value=newvalue; break;
				case 6: m_NumExtension.Value=newvalue; break;
				case 7: m_NumLevel.Value=newvalue; break;
				case 8: m_NumSection.Value=newvalue; break;
				case 9: m_NumAccessCode.Value=newvalue; break;
			}
		}

		public Int32 Language {
			get { return this.m_Language; }
			set { this.m_Language=value; }
		}

		public event EventHandler OnEventOK;
		public event EventHandler OnEventCancel;

		/// <summary>
		/// The clicked button is passed on as sender, so one handler attached to both events can
		/// tell them apart.
		/// </summary>
		void ButtonOK_Click(object sender,EventArgs e)
		{
			OnEventOK.Invoke(sender,e);
		}
		void ButtonCancel_Click(object sender,EventArgs e)
		{
			OnEventCancel.Invoke(sender,e);
		}

		/// <summary>
		/// This method is required for Windows Forms designer support.
		/// Do not change the method contents inside the source code editor. The Forms designer might
		/// not be able to load this method if it was changed manually.
		/// </summary>
		private void InitializeComponent()
		{
			this.m_GroupBox = new System.Windows.Forms.GroupBox();
			this.m_NumAccessCode = new System.Windows.Forms.NumericUpDown();
			this.m_LabelAccessCode = new System.Windows.Forms.Label();
			this.m_NumSection = new System.Windows.Forms.NumericUpDown();
			this.m_LabelSection = new System.Windows.Forms.Label();
			this.m_NumLevel = new System.Windows.Forms.NumericUpDown();
			this.m_LabelLevel = new System.Windows.Forms.Label();
			this.m_NumExtension = new System.Windows.Forms.NumericUpDown();
			this.m_LabelExtension = new System.Windows.Forms.Label();
			this.m_NumNumber = new System.Windows.Forms.NumericUpDown();
			this.m_LabelNumber = new System.Windows.Forms.Label();
			this.m_NumName = new System.Windows.Forms.NumericUpDown();
			this.m_LabelName = new System.Windows.Forms.Label();
			this.m_NumGroup = new System.Windows.Forms.NumericUpDown();
			this.m_LabelGroup = new System.Windows.Forms.Label();
			this.m_NumSpace2 = new System.Windows.Forms.NumericUpDown();
			this.m_LabelSpace2 = new System.Windows.Forms.Label();
			this.m_NumCode = new System.Windows.Forms.NumericUpDown();
			this.m_LabelCode = new System.Windows.Forms.Label();
			this.m_NumSpace1 = new System.Windows.Forms.NumericUpDown();
			this.m_LabelSpace1 = new System.Windows.Forms.Label();
			this.m_ButtonCancel = new System.Windows.Forms.Button();
			this.m_ButtonOK = new System.Windows.Forms.Button();
			this.m_GroupBox.SuspendLayout();
			((System.ComponentModel.ISupportInitialize)(this.m_NumAccessCode)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.m_NumSection)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.m_NumLevel)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.m_NumExtension)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.m_NumNumber)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.m_NumName)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.m_NumGroup)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.m_NumSpace2)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.m_NumCode)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.m_NumSpace1)).BeginInit();
			this.SuspendLayout();
			// 
			// m_GroupBox
			// 
			this.m_GroupBox.Controls.Add(this.m_NumAccessCode);
			this.m_GroupBox.Controls.Add(this.m_LabelAccessCode);
			this.m_GroupBox.Controls.Add(this.m_NumSection);
			this.m_GroupBox.Controls.Add(this.m_LabelSection);
			this.m_GroupBox.Controls.Add(this.m_NumLevel);
			this.m_GroupBox.Controls.Add(this.m_LabelLevel);
			this.m_GroupBox.Controls.Add(this.m_NumExtension);
			this.m_GroupBox.Controls.Add(this.m_LabelExtension);
			this.m_GroupBox.Controls.Add(this.m_NumNumber);
			this.m_GroupBox.Controls.Add(this.m_LabelNumber);
			this.m_GroupBox.Controls.Add(this.m_NumName);
			this.m_GroupBox.Controls.Add(this.m_LabelName);
			this.m_GroupBox.Controls.Add(this.m_NumGroup);
			this.m_GroupBox.Controls.Add(this.m_LabelGroup);
			this.m_GroupBox.Controls.Add(this.m_NumSpace2);
			this.m_GroupBox.Controls.Add(this.m_LabelSpace2);
			this.m_GroupBox.Controls.Add(this.m_NumCode);
			this.m_GroupBox.Controls.Add(this.m_LabelCode);
			this.m_GroupBox.Controls.Add(this.m_NumSpace1);
			this.m_GroupBox.Controls.Add(this.m_LabelSpace1);
			this.m_GroupBox.Location = new System.Drawing.Point(30, 30);
			this.m_GroupBox.Name = "m_GroupBox";
			this.m_GroupBox.Size = new System.Drawing.Size(570, 200);
			this.m_GroupBox.TabIndex = 0;
			this.m_GroupBox.TabStop = false;
			// 
			// m_NumAccessCode
			// 
			this.m_NumAccessCode.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
			this.m_NumAccessCode.Location = new System.Drawing.Point(440, 150);
			this.m_NumAccessCode.Name = "m_NumAccessCode";
			this.m_NumAccessCode.Size = new System.Drawing.Size(100, 21);
			this.m_NumAccessCode.TabIndex = 9;
			// 
			// m_LabelAccessCode
			// 
			this.m_LabelAccessCode.AutoSize = true;
			this.m_LabelAccessCode.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
			this.m_LabelAccessCode.Location = new System.Drawing.Point(310, 153);
			this.m_LabelAccessCode.MinimumSize = new System.Drawing.Size(120, 20);
			this.m_LabelAccessCode.Name = "m_LabelAccessCode";
			this.m_LabelAccessCode.Size = new System.Drawing.Size(120, 20);
			this.m_LabelAccessCode.TabIndex = 19;
			this.m_LabelAccessCode.Text = "Access Code";
			// 
			// m_NumSection
			// 
			this.m_NumSection.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
			this.m_NumSection.Location = new System.Drawing.Point(440, 120);
			this.m_NumSection.Name = "m_NumSection";
			this.m_NumSection.Size = new System.Drawing.Size(100, 21);
			this.m_NumSection.TabIndex = 8;
			// 
			// m_LabelSection
			// 
			this.m_LabelSection.AutoSize = true;
			this.m_LabelSection.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
			this.m_LabelSection.Location = new System.Drawing.Point(310, 123);
			this.m_LabelSection.MinimumSize = new System.Drawing.Size(120, 20);
			this.m_LabelSection.Name = "m_LabelSection";
			this.m_LabelSection.Size = new System.Drawing.Size(120, 20);
			this.m_LabelSection.TabIndex = 18;
			this.m_LabelSection.Text = "Section";
			// 
			// m_NumLevel
			// 
			this.m_NumLevel.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
			this.m_NumLevel.Location = new System.Drawing.Point(440, 90);
			this.m_NumLevel.Name = "m_NumLevel";
			this.m_NumLevel.Size = new System.Drawing.Size(100, 21);
			this.m_NumLevel.TabIndex = 7;
			// 
			// m_LabelLevel
			// 
			this.m_LabelLevel.AutoSize = true;
			this.m_LabelLevel.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
			this.m_LabelLevel.Location = new System.Drawing.Point(310, 93);
			this.m_LabelLevel.MinimumSize = new System.Drawing.Size(120, 20);
			this.m_LabelLevel.Name = "m_LabelLevel";
			this.m_LabelLevel.Size = new System.Drawing.Size(120, 20);
			this.m_LabelLevel.TabIndex = 17;
			this.m_LabelLevel.Text = "Level";
			// 
			// m_NumExtension
			// 
			this.m_NumExtension.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
			this.m_NumExtension.Location = new System.Drawing.Point(440, 60);
			this.m_NumExtension.Name = "m_NumExtension";
			this.m_NumExtension.Size = new System.Drawing.Size(100, 21);
			this.m_NumExtension.TabIndex = 6;
			// 
			// m_LabelExtension
			// 
			this.m_LabelExtension.AutoSize = true;
			this.m_LabelExtension.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
			this.m_LabelExtension.Location = new System.Drawing.Point(310, 63);
			this.m_LabelExtension.MinimumSize = new System.Drawing.Size(120, 20);
			this.m_LabelExtension.Name = "m_LabelExtension";
			this.m_LabelExtension.Size = new System.Drawing.Size(120, 20);
			this.m_LabelExtension.TabIndex = 16;
			this.m_LabelExtension.Text = "Extension";
			// 
			// m_NumNumber
			// 
			this.m_NumNumber.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
			this.m_NumNumber.Location = new System.Drawing.Point(440, 30);
			this.m_NumNumber.Name = "m_NumNumber";
			this.m_NumNumber.Size = new System.Drawing.Size(100, 21);
			this.m_NumNumber.TabIndex = 5;
			// 
			// m_LabelNumber
			// 
			this.m_LabelNumber.AutoSize = true;
			this.m_LabelNumber.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
			this.m_LabelNumber.Location = new System.Drawing.Point(310, 33);
			this.m_LabelNumber.MinimumSize = new System.Drawing.Size(120, 20);
			this.m_LabelNumber.Name = "m_LabelNumber";
			this.m_LabelNumber.Size = new System.Drawing.Size(120, 20);
			this.m_LabelNumber.TabIndex = 15;
			this.m_LabelNumber.Text = "Number";
			// 
			// m_NumName
			// 
			this.m_NumName.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
			this.m_NumName.Location = new System.Drawing.Point(160, 150);
			this.m_NumName.Name = "m_NumName";
			this.m_NumName.Size = new System.Drawing.Size(100, 21);
			this.m_NumName.TabIndex = 4;
			// 
			// m_LabelName
			// 
			this.m_LabelName.AutoSize = true;
			this.m_LabelName.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
			this.m_LabelName.Location = new System.Drawing.Point(30, 153);
			this.m_LabelName.MinimumSize = new System.Drawing.Size(120, 20);
			this.m_LabelName.Name = "m_LabelName";
			this.m_LabelName.Size = new System.Drawing.Size(120, 20);
			this.m_LabelName.TabIndex = 14;
			this.m_LabelName.Text = "Name";
			// 
			// m_NumGroup
			// 
			this.m_NumGroup.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
			this.m_NumGroup.Location = new System.Drawing.Point(160, 120);
			this.m_NumGroup.Name = "m_NumGroup";
			this.m_NumGroup.Size = new System.Drawing.Size(100, 21);
			this.m_NumGroup.TabIndex = 3;
			// 
			// m_LabelGroup
			// 
			this.m_LabelGroup.AutoSize = true;
			this.m_LabelGroup.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
			this.m_LabelGroup.Location = new System.Drawing.Point(30, 123);
			this.m_LabelGroup.MinimumSize = new System.Drawing.Size(120, 20);
			this.m_LabelGroup.Name = "m_LabelGroup";
			this.m_LabelGroup.Size = new System.Drawing.Size(120, 20);
			this.m_LabelGroup.TabIndex = 13;
			this.m_LabelGroup.Text = "Group / Department";
			// 
			// m_NumSpace2
			// 
			this.m_NumSpace2.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
			this.m_NumSpace2.Location = new System.Drawing.Point(160, 90);
			this.m_NumSpace2.Name = "m_NumSpace2";
			this.m_NumSpace2.Size = new System.Drawing.Size(100, 21);
			this.m_NumSpace2.TabIndex = 2;
			// 
			// m_LabelSpace2
			// 
			this.m_LabelSpace2.AutoSize = true;
			this.m_LabelSpace2.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
			this.m_LabelSpace2.Location = new System.Drawing.Point(30, 93);
			this.m_LabelSpace2.MinimumSize = new System.Drawing.Size(120, 20);
			this.m_LabelSpace2.Name = "m_LabelSpace2";
			this.m_LabelSpace2.Size = new System.Drawing.Size(120, 20);
			this.m_LabelSpace2.TabIndex = 12;
			this.m_LabelSpace2.Text = "Space";
			// 
			// m_NumCode
			// 
			this.m_NumCode.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
			this.m_NumCode.Location = new System.Drawing.Point(160, 60);
			this.m_NumCode.Name = "m_NumCode";
			this.m_NumCode.Size = new System.Drawing.Size(100, 21);
			this.m_NumCode.TabIndex = 1;
			// 
			// m_LabelCode
			// 
			this.m_LabelCode.AutoSize = true;
			this.m_LabelCode.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
			this.m_LabelCode.Location = new System.Drawing.Point(30, 63);
			this.m_LabelCode.MinimumSize = new System.Drawing.Size(120, 20);
			this.m_LabelCode.Name = "m_LabelCode";
			this.m_LabelCode.Size = new System.Drawing.Size(120, 20);
			this.m_LabelCode.TabIndex = 11;
			this.m_LabelCode.Text = "Code";
			// 
			// m_NumSpace1
			// 
			this.m_NumSpace1.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
			this.m_NumSpace1.Location = new System.Drawing.Point(160, 30);
			this.m_NumSpace1.Name = "m_NumSpace1";
			this.m_NumSpace1.Size = new System.Drawing.Size(100, 21);
			this.m_NumSpace1.TabIndex = 0;
			// 
			// m_LabelSpace1
			// 
			this.m_LabelSpace1.AutoSize = true;
			this.m_LabelSpace1.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
			this.m_LabelSpace1.Location = new System.Drawing.Point(30, 33);
			this.m_LabelSpace1.MinimumSize = new System.Drawing.Size(120, 20);
			this.m_LabelSpace1.Name = "m_LabelSpace1";
			this.m_LabelSpace1.Size = new System.Drawing.Size(120, 20);
			this.m_LabelSpace1.TabIndex = 10;
			this.m_LabelSpace1.Text = "Space";
			// 
			// m_ButtonCancel
			// 
			this.m_ButtonCancel.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
			this.m_ButtonCancel.Location = new System.Drawing.Point(390, 250);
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
			this.m_ButtonOK.Location = new System.Drawing.Point(140, 250);
			this.m_ButtonOK.MinimumSize = new System.Drawing.Size(100, 30);
			this.m_ButtonOK.Name = "m_ButtonOK";
			this.m_ButtonOK.Size = new System.Drawing.Size(100, 30);
			this.m_ButtonOK.TabIndex = 1;
			this.m_ButtonOK.Text = "OK";
			this.m_ButtonOK.UseVisualStyleBackColor = true;
			this.m_ButtonOK.Click += new System.EventHandler(this.ButtonOK_Click);
			// 
			// UserFormFrontDetail
			// 
			this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.Controls.Add(this.m_ButtonCancel);
			this.Controls.Add(this.m_ButtonOK);
			this.Controls.Add(this.m_GroupBox);
			this.MinimumSize = new System.Drawing.Size(630, 300);
			this.Name = "UserFormFrontDetail";
			this.Size = new System.Drawing.Size(630, 300);
			this.Load += new System.EventHandler(this.OnLoaded);
			this.m_GroupBox.ResumeLayout(false);
			this.m_GroupBox.PerformLayout();
			((System.ComponentModel.ISupportInitialize)(this.m_NumAccessCode)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.m_NumSection)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.m_NumLevel)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.m_NumExtension)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.m_NumNumber)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.m_NumName)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.m_NumGroup)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.m_NumSpace2)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.m_NumCode)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.m_NumSpace1)).EndInit();
			this.ResumeLayout(false);

		}

		/// <summary>
		/// Each spin box's TabIndex equals its getSpace and setSpace index, from m_NumSpace1 at 0
		/// to m_NumAccessCode at 9.
		/// </summary>
		private System.Windows.Forms.GroupBox m_GroupBox;
		private System.Windows.Forms.Label m_LabelSpace1;
		private System.Windows.Forms.NumericUpDown m_NumSpace1;
		private System.Windows.Forms.NumericUpDown m_NumCode;
		private System.Windows.Forms.Label m_LabelCode;
		private System.Windows.Forms.NumericUpDown m_NumName;
		private System.Windows.Forms.Label m_LabelName;
		private System.Windows.Forms.NumericUpDown m_NumGroup;
		private System.Windows.Forms.Label m_LabelGroup;
		private System.Windows.Forms.NumericUpDown m_NumSpace2;
		private System.Windows.Forms.Label m_LabelSpace2;
		private System.Windows.Forms.NumericUpDown m_NumAccessCode;
		private System.Windows.Forms.Label m_LabelAccessCode;
		private System.Windows.Forms.NumericUpDown m_NumSection;
		private System.Windows.Forms.Label m_LabelSection;
		private System.Windows.Forms.NumericUpDown m_NumLevel;
		private System.Windows.Forms.Label m_LabelLevel;
		private System.Windows.Forms.NumericUpDown m_NumExtension;
		private System.Windows.Forms.Label m_LabelExtension;
		private System.Windows.Forms.NumericUpDown m_NumNumber;
		private System.Windows.Forms.Label m_LabelNumber;
		private System.Windows.Forms.Button m_ButtonCancel;
		private System.Windows.Forms.Button m_ButtonOK;
	}
}
