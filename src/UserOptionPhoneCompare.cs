/*
 * Collects phone call-report options from the user and hands them to a host through properties and
 * index-based get/set methods, with the OK and Cancel clicks passed on as events. The three radio
 * choices (report kind, sort order, grouping) are kept in int fields that the host sets before the
 * control loads. OnLoaded then checks the matching radio buttons, and click handlers write later
 * user picks back into the same fields. The check boxes, text boxes and pickers hold their own
 * state and are read on demand, so those options can be set or read at any time after
 * construction.
 */
using System;
using System.Drawing;
using System.ComponentModel;
using System.Windows.Forms;

namespace WinForm
{
	public class UserOptionPhoneCompare : System.Windows.Forms.UserControl
	{
		/// <summary>
		/// Grouping choice 0–3, matching m_RadioGroup0–3; any other value is replaced by 3 when the
		/// control loads.
		/// </summary>
		private int m_ModeDEPT;
		/// <summary>
		/// Report kind 0–3, matching m_RadioMain0–3; any other value is replaced by 3 when the
		/// control loads.
		/// </summary>
		private int m_ModeMAIN;
		/// <summary>
		/// Sort order 0–2, matching m_RadioSort0–2; any other value is replaced by 0 when the
		/// control loads.
		/// </summary>
		private int m_ModeSORT;

		/// <summary> 
		/// 필수 디자이너 변수입니다.
		/// </summary>
		private System.ComponentModel.Container components = null;



		/// <summary>
		/// A value of 0 makes OnLoaded switch the captions to Thai; any other value keeps the
		/// designer's English captions.
		/// </summary>
		private int m_Language;
		private System.Windows.Forms.TabControl m_TabControl;
		private System.Windows.Forms.TabPage m_TabSummary;
		private System.Windows.Forms.TabPage m_TabZoom;
		private System.Windows.Forms.GroupBox m_GroupMain;
		private System.Windows.Forms.RadioButton m_RadioMain1;
		private System.Windows.Forms.RadioButton m_RadioMain0;

		private System.Windows.Forms.RadioButton m_RadioMain3;
		private System.Windows.Forms.RadioButton m_RadioMain2;
		private System.Windows.Forms.GroupBox m_GroupSort;
		private System.Windows.Forms.RadioButton m_RadioSort2;
		private System.Windows.Forms.RadioButton m_RadioSort1;
		private System.Windows.Forms.RadioButton m_RadioSort0;
		private System.Windows.Forms.GroupBox m_GroupDepartment;
		private System.Windows.Forms.RadioButton m_RadioGroup3;
		private System.Windows.Forms.RadioButton m_RadioGroup2;
		private System.Windows.Forms.RadioButton m_RadioGroup1;
		private System.Windows.Forms.RadioButton m_RadioGroup0;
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
		private System.Windows.Forms.GroupBox m_GroupRelation;
		private System.Windows.Forms.CheckBox m_Relation3;
		private System.Windows.Forms.CheckBox m_Relation2;
		private System.Windows.Forms.CheckBox m_Relation1;
		private System.Windows.Forms.GroupBox m_GroupItem;
		private System.Windows.Forms.CheckBox m_CheckItem3;
		private System.Windows.Forms.CheckBox m_CheckItem2;
		private System.Windows.Forms.CheckBox m_CheckItem1;
		private System.Windows.Forms.CheckBox m_CheckItem0;
		/// <summary>
		/// Exposed as the int FullName property, which reads 1 when checked and 0 when not.
		/// </summary>
		private System.Windows.Forms.CheckBox m_ChecFullName;
		/// <summary>
		/// Time-only picker whose time of day MinSecond reads as a count of seconds.
		/// </summary>
		private System.Windows.Forms.DateTimePicker m_MinSecond;
		private System.Windows.Forms.TextBox m_MinAmount;
		private System.Windows.Forms.TextBox m_MinNumber;
		/// <summary>
		/// Its text is parsed by the MinError property.
		/// </summary>
		private System.Windows.Forms.TextBox m_MinBusy;
		private System.Windows.Forms.Label m_LabelMain3;
		private System.Windows.Forms.Label m_LabelMain2;
		private System.Windows.Forms.Label m_LabelMain1;
		private System.Windows.Forms.Label m_LabelMain0;
		private System.Windows.Forms.CheckBox m_CheckMain3;
		private System.Windows.Forms.CheckBox m_CheckMain2;
		private System.Windows.Forms.CheckBox m_CheckMain1;
		private System.Windows.Forms.CheckBox m_CheckMain0;

		/// <summary>
		/// InitializeComponent must run first, because every property and get/set method below
		/// touches these controls, and they are null until they are created there.
		/// </summary>
		public UserOptionPhoneCompare()
		{
			// 이 호출은 디자이너에게 필요합니다.
			InitializeComponent();
		}

		/// <summary>
		/// Runs on the Load event, so the captions and radio checks are applied once, when the
		/// control is first shown. Mode values changed through the properties after that update
		/// only the fields, not the radio buttons.
		/// </summary>
		private void OnLoaded(object sender, System.EventArgs e)
		{
			// Only the captions listed in this block are replaced; all other captions keep their
			// designer text.
			if(Language == 0)
            {
				// Summary Tab
				this.m_GroupMain.Text = " แสดงข้อมูล ";
				this.m_RadioMain0.Text = "สรุปจำนวนครั้งที่โทรไม่ติด";
				this.m_RadioMain1.Text = "สรุปจำนวนครั้งที่โทรมีการติด";
				this.m_RadioMain2.Text = "สรุประยะเวลาการใช้โทรศัพท์";
				this.m_RadioMain3.Text = "สรุปค่าบริการการใช้โทรศัพท์";
				this.m_CheckMain0.Text = this.m_CheckMain1.Text = this.m_CheckMain2.Text = this.m_CheckMain3.Text = "แสดง";
				this.m_LabelMain0.Text = this.m_LabelMain1.Text = this.m_LabelMain2.Text = this.m_LabelMain3.Text = "ขั้นต่ำ";
				this.m_GroupItem.Text = " รายการ ";
				this.m_CheckItem0.Text = "ปกติ";
				this.m_GroupDepartment.Text = " กลุ่ม/หน่วยงาน";
				this.m_RadioGroup0.Text = "ปกติ";
				this.m_RadioGroup1.Text = "หน่วยย่อย";
				this.m_RadioGroup2.Text = "เฉพาะสมาชิก";
				this.m_RadioGroup3.Text = "ยอดรวมทั้งหมด";
				this.m_GroupSort.Text = " เรียงตาม ";
				this.m_RadioSort0.Text = "ปกติ";
				this.m_RadioSort1.Text = "มาก -> น้อย";
				this.m_RadioSort2.Text = "น้อย -> มาก";
				// Zoom Tab
				this.m_GroupTransfer.Text = " การโอนสาย ";
				this.m_Transfer0.Text = "การโทรปกติ";
				this.m_Transfer1.Text = "เริ่มโอนสาย";
				this.m_Transfer2.Text = "รับสายโอน";
				this.m_Transfer3.Text = "รวมการโอน";
				this.m_GroupPrivate.Text = " ส่วนตัว / ทำงาน";
				this.m_Private0.Text = "การโทรปกติ";
				this.m_Private1.Text = "โทรส่วนตัว";
				this.m_Private2.Text = "โทรเพื่องาน";
				this.m_Authorize0.Text = "การโทรปกติ";
				this.m_Authorize2.Text = "ตนเองเป็นคนโทร";
				this.m_Authorize3.Text = "คนอื่นเป็นคนโทร";
				this.m_GroupRelation.Text = " สัมพันธ์กับ ";
				this.m_Relation1.Text = "เลขหมายภายใน";
				this.m_Relation2.Text = "สายนอก";
				this.m_Relation3.Text = "กลุ่มเบอร์ปลายทาง";
			}

			// Setting Checked from code does not raise Click, so the RadioMain handlers do not
			// rewrite m_ModeMAIN during this switch.
			switch(this.m_ModeMAIN)
			{
			case 0:
				this.m_RadioMain0.Checked = true;
				break;
			case 1:
				this.m_RadioMain1.Checked = true;
				break;
			case 2:
				this.m_RadioMain2.Checked = true;
				break;
			case 3:
				this.m_RadioMain3.Checked = true;
				break;
			// An unknown value such as 7 or -1 is stored back as 3, so ModeMain then reports the
			// same choice the user sees.
			default:
				this.m_ModeMAIN = 3;
				this.m_RadioMain3.Checked = true;
				break;
			}
			switch(this.m_ModeSORT)
			{
				case 0:
					this.m_RadioSort0.Checked = true;
					break;
				case 1:
					this.m_RadioSort1.Checked = true;
					break;
				case 2:
					this.m_RadioSort2.Checked = true;
					break;
				// An unknown sort value is reset to 0, the normal order.
				default:
					this.m_ModeSORT = 0;
					this.m_RadioSort0.Checked = true;
					break;
			}
			switch(this.m_ModeDEPT)
			{
				case 0:
					this.m_RadioGroup0.Checked = true;
					break;
				case 1:
					this.m_RadioGroup1.Checked = true;
					break;
				case 2:
					this.m_RadioGroup2.Checked = true;
					break;
				case 3:
					this.m_RadioGroup3.Checked = true;
					break;
				// An unknown grouping value is reset to 3, in the same way as the report kind.
				default:
					this.m_ModeDEPT = 3;
					this.m_RadioGroup3.Checked = true;
					break;
			}
		}

		#region ##### Properties #####

		public		int					ModeMain
		{
			get	{	return m_ModeMAIN;		}
			set	{	m_ModeMAIN = value;		}
		}
		public		int					ModeSort
		{
			get	{	return m_ModeSORT;		}
			set	{	m_ModeSORT = value;		}
		}
		public		int					ModeGroup
		{
			get	{	return m_ModeDEPT;		}
			set	{	m_ModeDEPT = value;		}
		}
		public		int					FullName
		{
			// Maps the check box to 1 or 0; the setter treats any nonzero value as checked.
			get	{	return this.m_ChecFullName.Checked == true ? 1 : 0;		}
			set	{	this.m_ChecFullName.Checked = value != 0;	}
		}
		public		long				MinError
		{
			get
			{
				double	min;
				// TryParse uses the current culture and allows thousands separators, so the
				// "1,234" text that the setter writes reads back as 1234. A fraction is dropped
				// toward zero (12.9 gives 12), and empty or unparsable text gives 0.
				if(Double.TryParse(this.m_MinBusy.Text,out min) == true)	return (long)Math.Truncate(min);
				return 0;
			}
			// The "0,0" pattern groups thousands and keeps at least two digits, so 1234 shows as
			// "1,234" and 5 shows as "05".
			set	{	this.m_MinBusy.Text = String.Format("{0:0,0}",value);		}
		}
		public		long				MinNumber
		{
			get
			{
				double	min;
				// Parsed the same way as MinError, here for the count minimum.
				if(double.TryParse(this.m_MinNumber.Text,out min) == true)	return (long)Math.Truncate(min);
				return 0;
			}
			set	{	this.m_MinNumber.Text = String.Format("{0:0,0}",value);	}
		}
		public		long				MinSecond
		{
			get
			{
				// Midnight on a fixed day is the zero point; the picker shows only the time, so
				// its time of day stands for a duration.
				DateTime	time = new DateTime(2023,1,1,0,0,0,0);
				// A picker value at or before the zero point returns 0.
				if(this.m_MinSecond.Value > time)
				{
					System.TimeSpan		t = this.m_MinSecond.Value - time;
					// Only the hours, minutes and seconds parts of the difference are counted, so
					// 01:02:05 gives (1*60+2)*60+5 = 3725.
					return (t.Hours * 60 + t.Minutes) * 60 + t.Seconds;
				}
				return 0;
			}
			set
			{
				// Splits the seconds into clock parts: 3725 leaves 5 s and 62 min; 62 min leaves 2
				// min and 1 h; the picker shows 01:02:05.
				int	seconds = (int)(value % 60);
				value      /= 60;
				int	minutes = (int)(value % 60);
				value      /= 60;
				// Hours wrap at 24, so 90000 seconds (25 h) lands at 01:00:00 and reads back as
				// 3600.
				int	hours   = (int)(value % 24);
				this.m_MinSecond.Value = new System.DateTime(2023,1,1,hours,minutes,seconds,0);
			}
		}
		public		double				MinAmount
		{
			get
			{
				double	amount;
				// Empty or unparsable text gives 0; unlike MinError, the fraction is kept.
				if(double.TryParse(this.m_MinAmount.Text,out amount)) return amount;
				return 0;
			}
			set
			{
				// Formats with two decimals and grouping, so 1234.5 shows as "1,234.50".
				this.m_MinAmount.Text = String.Format("{0:0,0.00}",value);
			}
		}
		/// <summary>
		/// Index 0–3 selects the Display check box next to report kind 0–3; any other index returns
		/// false.
		/// </summary>
		public		bool				getModeMain(int index)
		{
			switch(index)
			{
				case 0:	return m_CheckMain0.Checked;
				case 1:	return m_CheckMain1.Checked;
				case 2:	return m_CheckMain2.Checked;
				case 3:	return m_CheckMain3.Checked;
				default:
					break;
			}
			return false;
		}
		/// <summary>
		/// Indexes outside 0–3 are ignored.
		/// </summary>
		public		void				setModeMain(int index, bool value)
		{
			switch(index)
			{
				case 0:	m_CheckMain0.Checked = value;	break;
				case 1:	m_CheckMain1.Checked = value;	break;
				case 2:	m_CheckMain2.Checked = value;	break;
				case 3:	m_CheckMain3.Checked = value;	break;
				default:
					break;
			}
		}
		/// <summary>
		/// Index 0–3 selects one of the Item check boxes; any other index returns false.
		/// </summary>
		public		bool				getModeView(int index)
		{
			switch(index)
			{
				case 0:	return m_CheckItem0.Checked;
				case 1:	return m_CheckItem1.Checked;
				case 2:	return m_CheckItem2.Checked;
				case 3:	return m_CheckItem3.Checked;
				default:
					break;
			}
			return false;
		}
		/// <summary>
		/// Indexes outside 0–3 are ignored.
		/// </summary>
		public		void				setModeView(int index, bool value)
		{
			switch(index)
			{
				case 0:	m_CheckItem0.Checked = value;	break;
				case 1:	m_CheckItem1.Checked = value;	break;
				case 2:	m_CheckItem2.Checked = value;	break;
				case 3:	m_CheckItem3.Checked = value;	break;
				default:
					break;
			}
		}

		/// <summary>
		/// These handlers fire only on user clicks, and they keep the mode fields in step with the
		/// radio buttons. The grouping and sort radios are disabled in the designer, so those two
		/// modes normally come only from the host.
		/// </summary>
		private void RadioMain0_Clicked(object sender, System.EventArgs e)					{ m_ModeMAIN = 0;	}
		private void RadioMain1_Clicked(object sender, System.EventArgs e)					{ m_ModeMAIN = 1;	}
		private void RadioMain2_Clicked(object sender, System.EventArgs e)					{ m_ModeMAIN = 2;	}
		private void RadioMain3_Clicked(object sender, System.EventArgs e)					{ m_ModeMAIN = 3;	}
		private void RadioSort0_Clicked(object sender, System.EventArgs e)					{ m_ModeSORT = 0;	}
		private void RadioSort1_Clicked(object sender, System.EventArgs e)					{ m_ModeSORT = 1;	}
		private void RadioSort2_Clicked(object sender, System.EventArgs e)					{ m_ModeSORT = 2;	}
		private void RadioGroup0_Clicked(object sender, System.EventArgs e)					{ m_ModeDEPT = 0;	}
		private void RadioGroup1_Clicked(object sender, System.EventArgs e)					{ m_ModeDEPT = 1;	}
		private void RadioGroup2_Clicked(object sender, System.EventArgs e)					{ m_ModeDEPT = 2;	}
		private void RadioGroup3_Clicked(object sender, System.EventArgs e)					{ m_ModeDEPT = 3;	}
		#endregion

		#region ##### 사용중인 리소스를 모두 정리합니다. #####
		/// <summary>
		/// Disposes the designer's component container only when called with disposing true, then
		/// lets the base class release the child controls.
		/// </summary>
		protected override void Dispose( bool disposing )
		{
			if(disposing && (components != null))
			{
				components.Dispose();
			}
			base.Dispose(disposing);
		}
		#endregion

		/// <summary>
		/// Index 0–3 maps to the four Authorize check boxes; other indexes return false here, and
		/// setAuthorize ignores them.
		/// </summary>
		public		bool				getAuthorize(int index)
		{
			switch(index)
			{
				case 0:	return m_Authorize0.Checked;
				case 1:	return m_Authorize1.Checked;
				case 2:	return m_Authorize2.Checked;
				case 3:	return m_Authorize3.Checked;
				default:
					break;
			}
			return false;
		}
		public		void				setAuthorize(int index, bool value)
		{
			switch(index)
			{
				case 0:	m_Authorize0.Checked = value;	break;
				case 1:	m_Authorize1.Checked = value;	break;
				case 2:	m_Authorize2.Checked = value;	break;
				case 3:	m_Authorize3.Checked = value;	break;
				default:
					break;
			}
		}
		/// <summary>
		/// Only three private/work boxes exist, so index 3 and above returns false here and is
		/// ignored by setPrivate.
		/// </summary>
		public		bool				getPrivate(int index)
		{
			switch(index)
			{
				case 0:	return m_Private0.Checked;
				case 1:	return m_Private1.Checked;
				case 2:	return m_Private2.Checked;
				default:
					break;
			}
			return false;
		}
		public		void				setPrivate(int index, bool value)
		{
			switch(index)
			{
				case 0:	m_Private0.Checked = value;	break;
				case 1:	m_Private1.Checked = value;	break;
				case 2:	m_Private2.Checked = value;	break;
				default:
					break;
			}
		}
		/// <summary>
		/// There is no check box for index 0, so it always reads true; setRelation ignores it.
		/// </summary>
		public		bool				getRelation(int index)
		{
			switch(index)
			{
				case 0:	return true;
				case 1:	return m_Relation1.Checked;
				case 2:	return m_Relation2.Checked;
				case 3:	return m_Relation3.Checked;
				default:
					break;
			}
			return false;
		}
		public		void				setRelation(int index, bool value)
		{
			switch(index)
			{
				case 1:	m_Relation1.Checked = value;	break;
				case 2:	m_Relation2.Checked = value;	break;
				case 3:	m_Relation3.Checked = value;	break;
				default:
					break;
			}
		}
		public		bool				getTransfer(int index)
		{
			switch(index)
			{
				case 0:	return m_Transfer0.Checked;
				case 1:	return m_Transfer1.Checked;
				case 2:	return m_Transfer2.Checked;
				case 3:	return m_Transfer3.Checked;
				default:
					break;
			}
			return false;
		}
		public		void				setTransfer(int index, bool value)
		{
			switch(index)
			{
				case 0:	m_Transfer0.Checked = value;	break;
				case 1:	m_Transfer1.Checked = value;	break;
				case 2:	m_Transfer2.Checked = value;	break;
				case 3:	m_Transfer3.Checked = value;	break;
				default:
					break;
			}
		}
		/// <summary>
		/// Index 0–7 maps to the eight dial-number boxes: indexes 0–3 fill the left column and 4–7
		/// the right column. Other indexes return an empty string, and setDialNumber ignores them.
		/// </summary>
		public		string				getDialNumber(int index)
		{
			switch(index)
			{
				case 0:	return m_TextDialNum0.Text;
				case 1:	return m_TextDialNum1.Text;
				case 2:	return m_TextDialNum2.Text;
				case 3:	return m_TextDialNum3.Text;
				case 4:	return m_TextDialNum4.Text;
				case 5:	return m_TextDialNum5.Text;
				case 6:	return m_TextDialNum6.Text;
				case 7:	return m_TextDialNum7.Text;
				}
			return "";
		}
		public		void				setDialNumber(int index, string p_number)
		{
			switch(index)
			{
				case 0:	m_TextDialNum0.Text = p_number;	break;
				case 1:	m_TextDialNum1.Text = p_number;	break;
				case 2:	m_TextDialNum2.Text = p_number;	break;
				case 3:	m_TextDialNum3.Text = p_number;	break;
				case 4:	m_TextDialNum4.Text = p_number;	break;
				case 5:	m_TextDialNum5.Text = p_number;	break;
				case 6:	m_TextDialNum6.Text = p_number;	break;
				case 7:	m_TextDialNum7.Text = p_number;	break;
				default:
					break;
			}
		}
		/// <summary>
		/// Parsed and formatted like MinAmount, here for the per-record minimum charge.
		/// </summary>
		public		double				MinMoney
		{
			get
			{
				double	min;
				if(double.TryParse(this.m_TextMinMoney.Text,out min) == true)	return min;
				return 0;
			}
			set	{	this.m_TextMinMoney.Text = String.Format("{0:0,0.00}",value);	}
		}
		/// <summary>
		/// Per-record maximum charge, parsed and formatted like MinMoney.
		/// </summary>
		public		double				MaxMoney
		{
			get
			{
				try
				{
					double	max;
					if(double.TryParse(this.m_TextMaxMoney.Text,out max) == true)	return max;
					return 0;
				}
				catch
				{
					return 0;
				}
			}
			set	{	this.m_TextMaxMoney.Text = String.Format("{0:0,0.00}",value);	}
		}
		/// <summary>
		/// Shortest call length per record, in seconds, converted to and from its picker in the
		/// same way as MinSecond.
		/// </summary>
		public		long				MinTime
		{
			get
			{
				DateTime	time = new DateTime(2023,1,1,0,0,0,0);
				if(this.m_PickerMinLong.Value > time)
				{
					System.TimeSpan		t = this.m_PickerMinLong.Value - time;
					return (t.Hours * 60 + t.Minutes) * 60 + t.Seconds;
				}
				return 0;
			}
			set
			{
				int	seconds = (int)(value % 60);
				value      /= 60;
				int	minutes = (int)(value % 60);
				value      /= 60;
				int	hours   = (int)(value % 24);
				this.m_PickerMinLong.Value = new System.DateTime(2023,1,1,hours,minutes,seconds,0);
			}
		}
		/// <summary>
		/// Longest call length per record; the designer's starting value of 10:10:10 reads as 36610
		/// seconds until it is changed.
		/// </summary>
		public		long				MaxTime
		{
			get
			{
				DateTime	time = new DateTime(2023,1,1,0,0,0,0);
				if(this.m_PickerMaxLong.Value > time)
				{
					System.TimeSpan		t = this.m_PickerMaxLong.Value - time;
					return (t.Hours * 60 + t.Minutes) * 60 + t.Seconds;
				}
				return 0;
			}
			set
			{
				int	seconds = (int)(value % 60);
				value      /= 60;
				int	minutes = (int)(value % 60);
				value      /= 60;
				int	hours   = (int)(value % 24);
				this.m_PickerMaxLong.Value = new System.DateTime(2023,1,1,hours,minutes,seconds,0);
			}
		}
		/// <summary>
		/// Start of the daily time window, in seconds after midnight; the designer default of
		/// 00:00:00 reads as 0.
		/// </summary>
		public		long				StartTime
		{
			get
			{
				DateTime	time = new DateTime(2023,1,1,0,0,0,0);
				if(this.m_PickerStart.Value > time)
				{
					System.TimeSpan		t = this.m_PickerStart.Value - time;
					return (t.Hours * 60 + t.Minutes) * 60 + t.Seconds;
				}
				return 0;
			}
			set
			{
				int	seconds = (int)(value % 60);
				value      /= 60;
				int	minutes = (int)(value % 60);
				value      /= 60;
				int	hours   = (int)(value % 24);
				this.m_PickerStart.Value = new System.DateTime(2023,1,1,hours,minutes,seconds,0);
			}
		}
		/// <summary>
		/// End of the daily time window; the designer default of 23:59:59 reads as 86399.
		/// </summary>
		public		long				EndedTime
		{
			get
			{
				DateTime	time = new DateTime(2023,1,1,0,0,0,0);
				if(this.m_PickerEnded.Value > time)
				{
					System.TimeSpan		t = this.m_PickerEnded.Value - time;
					return (t.Hours * 60 + t.Minutes) * 60 + t.Seconds;
				}
				return 0;
			}
			set
			{
				int	seconds = (int)(value % 60);
				value      /= 60;
				int	minutes = (int)(value % 60);
				value      /= 60;
				int	hours   = (int)(value % 24);
				this.m_PickerEnded.Value = new System.DateTime(2023,1,1,hours,minutes,seconds,0);
			}
		}
		/// <summary>
		/// Read only in OnLoaded, so it must be set before the control loads to take effect.
		/// </summary>
		public		int					Language
		{
			get	{	return m_Language;		}
			set	{	m_Language = value;		}
		}
	   
		#region ##### Event #####

		/// <summary>
		/// Raised by clicks on the OK and Cancel buttons, in that order of declaration.
		/// </summary>
		public event EventHandler OnEventOK;
		public event EventHandler OnEventCancel;

		/// <summary>
		/// Passes the clicked button as sender, together with the original event args, to the
		/// host's handler.
		/// </summary>
		private void ButtonOK_Click(object sender, System.EventArgs e)			{ OnEventOK.Invoke(sender, e);     }
		private void ButtonCancel_Click(object sender, System.EventArgs e)		{ OnEventCancel.Invoke(sender, e); }

		/// <summary>
		/// Attached to the count text boxes. It lets through digits, commas and control keys such
		/// as Backspace; marking Handled drops any other typed character.
		/// </summary>
		private void TextInteger_KeyPress(object sender, System.Windows.Forms.KeyPressEventArgs e)
		{
			if(Char.IsControl(e.KeyChar) == false && Char.IsDigit(e.KeyChar) == false && e.KeyChar != ',')
				e.Handled = true;																		// 추가 처리 취소
		}
		/// <summary>
		/// Attached to the money text boxes. It also allows '.', but only while the text does not
		/// yet contain one.
		/// </summary>
		private void TextNumber_KeyPress(object sender, System.Windows.Forms.KeyPressEventArgs e)
		{
			if(Char.IsControl(e.KeyChar) == false && Char.IsDigit(e.KeyChar) == false
			&& e.KeyChar != '.' && e.KeyChar != ',')	e.Handled  = true;
			// A second '.' is dropped, so typing cannot turn "12.5" into "12.5.3".
			if(e.KeyChar =='.' && (sender as TextBox).Text.IndexOf('.') > -1) e.Handled = true;
		}
		#endregion

		#region ##### Windows.Forms 디자이너에서 생성한 코드 #####
		/// <summary> 
		/// 디자이너 지원에 필요한 메서드입니다. 
		/// 이 메서드의 내용을 코드 편집기로 수정하지 마십시오.
		/// </summary>
		private void InitializeComponent()
		{
			this.m_TabControl = new System.Windows.Forms.TabControl();
			this.m_TabSummary = new System.Windows.Forms.TabPage();
			this.m_GroupItem = new System.Windows.Forms.GroupBox();
			this.m_CheckItem3 = new System.Windows.Forms.CheckBox();
			this.m_CheckItem2 = new System.Windows.Forms.CheckBox();
			this.m_CheckItem1 = new System.Windows.Forms.CheckBox();
			this.m_CheckItem0 = new System.Windows.Forms.CheckBox();
			this.m_GroupDepartment = new System.Windows.Forms.GroupBox();
			this.m_RadioGroup3 = new System.Windows.Forms.RadioButton();
			this.m_RadioGroup2 = new System.Windows.Forms.RadioButton();
			this.m_RadioGroup1 = new System.Windows.Forms.RadioButton();
			this.m_RadioGroup0 = new System.Windows.Forms.RadioButton();
			this.m_GroupSort = new System.Windows.Forms.GroupBox();
			this.m_ChecFullName = new System.Windows.Forms.CheckBox();
			this.m_RadioSort2 = new System.Windows.Forms.RadioButton();
			this.m_RadioSort1 = new System.Windows.Forms.RadioButton();
			this.m_RadioSort0 = new System.Windows.Forms.RadioButton();
			this.m_GroupMain = new System.Windows.Forms.GroupBox();
			this.m_MinSecond = new System.Windows.Forms.DateTimePicker();
			this.m_MinAmount = new System.Windows.Forms.TextBox();
			this.m_MinNumber = new System.Windows.Forms.TextBox();
			this.m_MinBusy = new System.Windows.Forms.TextBox();
			this.m_LabelMain3 = new System.Windows.Forms.Label();
			this.m_LabelMain2 = new System.Windows.Forms.Label();
			this.m_LabelMain1 = new System.Windows.Forms.Label();
			this.m_LabelMain0 = new System.Windows.Forms.Label();
			this.m_CheckMain3 = new System.Windows.Forms.CheckBox();
			this.m_CheckMain2 = new System.Windows.Forms.CheckBox();
			this.m_CheckMain1 = new System.Windows.Forms.CheckBox();
			this.m_CheckMain0 = new System.Windows.Forms.CheckBox();
			this.m_RadioMain3 = new System.Windows.Forms.RadioButton();
			this.m_RadioMain2 = new System.Windows.Forms.RadioButton();
			this.m_RadioMain1 = new System.Windows.Forms.RadioButton();
			this.m_RadioMain0 = new System.Windows.Forms.RadioButton();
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
			this.m_TabSummary.SuspendLayout();
			this.m_GroupItem.SuspendLayout();
			this.m_GroupDepartment.SuspendLayout();
			this.m_GroupSort.SuspendLayout();
			this.m_GroupMain.SuspendLayout();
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
			this.m_TabControl.Controls.Add(this.m_TabSummary);
			this.m_TabControl.Controls.Add(this.m_TabZoom);
			this.m_TabControl.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
			this.m_TabControl.Location = new System.Drawing.Point(30, 30);
			this.m_TabControl.Name = "m_TabControl";
			this.m_TabControl.SelectedIndex = 0;
			this.m_TabControl.Size = new System.Drawing.Size(680, 600);
			this.m_TabControl.TabIndex = 0;
			// 
			// m_TabSummary
			// 
			this.m_TabSummary.Controls.Add(this.m_GroupItem);
			this.m_TabSummary.Controls.Add(this.m_GroupDepartment);
			this.m_TabSummary.Controls.Add(this.m_GroupSort);
			this.m_TabSummary.Controls.Add(this.m_GroupMain);
			this.m_TabSummary.Location = new System.Drawing.Point(4, 24);
			this.m_TabSummary.Name = "m_TabSummary";
			this.m_TabSummary.Padding = new System.Windows.Forms.Padding(3);
			this.m_TabSummary.Size = new System.Drawing.Size(672, 572);
			this.m_TabSummary.TabIndex = 0;
			this.m_TabSummary.Text = "Summary Conditions";
			this.m_TabSummary.UseVisualStyleBackColor = true;
			// 
			// m_GroupItem
			// 
			this.m_GroupItem.Controls.Add(this.m_CheckItem3);
			this.m_GroupItem.Controls.Add(this.m_CheckItem2);
			this.m_GroupItem.Controls.Add(this.m_CheckItem1);
			this.m_GroupItem.Controls.Add(this.m_CheckItem0);
			this.m_GroupItem.Location = new System.Drawing.Point(30, 210);
			this.m_GroupItem.Name = "m_GroupItem";
			this.m_GroupItem.Size = new System.Drawing.Size(190, 165);
			this.m_GroupItem.TabIndex = 1;
			this.m_GroupItem.TabStop = false;
			this.m_GroupItem.Text = " Item ";
			// 
			// m_CheckItem3
			// 
			this.m_CheckItem3.AutoSize = true;
			this.m_CheckItem3.Location = new System.Drawing.Point(30, 120);
			this.m_CheckItem3.MinimumSize = new System.Drawing.Size(150, 20);
			this.m_CheckItem3.Name = "m_CheckItem3";
			this.m_CheckItem3.Size = new System.Drawing.Size(150, 20);
			this.m_CheckItem3.TabIndex = 3;
			this.m_CheckItem3.Text = "Summary as Percent";
			this.m_CheckItem3.UseVisualStyleBackColor = true;
			// 
			// m_CheckItem2
			// 
			this.m_CheckItem2.AutoSize = true;
			this.m_CheckItem2.Location = new System.Drawing.Point(30, 90);
			this.m_CheckItem2.MinimumSize = new System.Drawing.Size(150, 20);
			this.m_CheckItem2.Name = "m_CheckItem2";
			this.m_CheckItem2.Size = new System.Drawing.Size(150, 20);
			this.m_CheckItem2.TabIndex = 2;
			this.m_CheckItem2.Text = "Each item as percent";
			this.m_CheckItem2.UseVisualStyleBackColor = true;
			// 
			// m_CheckItem1
			// 
			this.m_CheckItem1.AutoSize = true;
			this.m_CheckItem1.Location = new System.Drawing.Point(30, 60);
			this.m_CheckItem1.MinimumSize = new System.Drawing.Size(150, 20);
			this.m_CheckItem1.Name = "m_CheckItem1";
			this.m_CheckItem1.Size = new System.Drawing.Size(150, 20);
			this.m_CheckItem1.TabIndex = 1;
			this.m_CheckItem1.Text = "Domestic && Overseas";
			this.m_CheckItem1.UseVisualStyleBackColor = true;
			// 
			// m_CheckItem0
			// 
			this.m_CheckItem0.AutoSize = true;
			this.m_CheckItem0.Location = new System.Drawing.Point(30, 30);
			this.m_CheckItem0.MinimumSize = new System.Drawing.Size(150, 20);
			this.m_CheckItem0.Name = "m_CheckItem0";
			this.m_CheckItem0.Size = new System.Drawing.Size(150, 20);
			this.m_CheckItem0.TabIndex = 0;
			this.m_CheckItem0.Text = "Normal";
			this.m_CheckItem0.UseVisualStyleBackColor = true;
			// 
			// m_GroupDepartment
			// 
			this.m_GroupDepartment.Controls.Add(this.m_RadioGroup3);
			this.m_GroupDepartment.Controls.Add(this.m_RadioGroup2);
			this.m_GroupDepartment.Controls.Add(this.m_RadioGroup1);
			this.m_GroupDepartment.Controls.Add(this.m_RadioGroup0);
			this.m_GroupDepartment.Location = new System.Drawing.Point(450, 210);
			this.m_GroupDepartment.Name = "m_GroupDepartment";
			this.m_GroupDepartment.Size = new System.Drawing.Size(190, 165);
			this.m_GroupDepartment.TabIndex = 3;
			this.m_GroupDepartment.TabStop = false;
			this.m_GroupDepartment.Text = " Group \\ Department ";
			// 
			// m_RadioGroup3
			// 
			this.m_RadioGroup3.AutoSize = true;
			this.m_RadioGroup3.Enabled = false;
			this.m_RadioGroup3.Location = new System.Drawing.Point(30, 120);
			this.m_RadioGroup3.MinimumSize = new System.Drawing.Size(120, 20);
			this.m_RadioGroup3.Name = "m_RadioGroup3";
			this.m_RadioGroup3.Size = new System.Drawing.Size(120, 20);
			this.m_RadioGroup3.TabIndex = 3;
			this.m_RadioGroup3.TabStop = true;
			this.m_RadioGroup3.Text = "All grand total";
			this.m_RadioGroup3.UseVisualStyleBackColor = true;
			this.m_RadioGroup3.Click += new System.EventHandler(this.RadioGroup3_Clicked);
			// 
			// m_RadioGroup2
			// 
			this.m_RadioGroup2.AutoSize = true;
			this.m_RadioGroup2.Enabled = false;
			this.m_RadioGroup2.Location = new System.Drawing.Point(30, 90);
			this.m_RadioGroup2.MinimumSize = new System.Drawing.Size(120, 20);
			this.m_RadioGroup2.Name = "m_RadioGroup2";
			this.m_RadioGroup2.Size = new System.Drawing.Size(120, 20);
			this.m_RadioGroup2.TabIndex = 2;
			this.m_RadioGroup2.TabStop = true;
			this.m_RadioGroup2.Text = "Only member";
			this.m_RadioGroup2.UseVisualStyleBackColor = true;
			this.m_RadioGroup2.Click += new System.EventHandler(this.RadioGroup2_Clicked);
			// 
			// m_RadioGroup1
			// 
			this.m_RadioGroup1.AutoSize = true;
			this.m_RadioGroup1.Enabled = false;
			this.m_RadioGroup1.Location = new System.Drawing.Point(30, 60);
			this.m_RadioGroup1.MinimumSize = new System.Drawing.Size(120, 20);
			this.m_RadioGroup1.Name = "m_RadioGroup1";
			this.m_RadioGroup1.Size = new System.Drawing.Size(120, 20);
			this.m_RadioGroup1.TabIndex = 1;
			this.m_RadioGroup1.TabStop = true;
			this.m_RadioGroup1.Text = "Sub unit";
			this.m_RadioGroup1.UseVisualStyleBackColor = true;
			this.m_RadioGroup1.Click += new System.EventHandler(this.RadioGroup1_Clicked);
			// 
			// m_RadioGroup0
			// 
			this.m_RadioGroup0.AutoSize = true;
			this.m_RadioGroup0.Enabled = false;
			this.m_RadioGroup0.Location = new System.Drawing.Point(30, 30);
			this.m_RadioGroup0.MinimumSize = new System.Drawing.Size(120, 20);
			this.m_RadioGroup0.Name = "m_RadioGroup0";
			this.m_RadioGroup0.Size = new System.Drawing.Size(120, 20);
			this.m_RadioGroup0.TabIndex = 0;
			this.m_RadioGroup0.TabStop = true;
			this.m_RadioGroup0.Text = "Normal";
			this.m_RadioGroup0.UseVisualStyleBackColor = true;
			this.m_RadioGroup0.Click += new System.EventHandler(this.RadioGroup0_Clicked);
			// 
			// m_GroupSort
			// 
			this.m_GroupSort.Controls.Add(this.m_ChecFullName);
			this.m_GroupSort.Controls.Add(this.m_RadioSort2);
			this.m_GroupSort.Controls.Add(this.m_RadioSort1);
			this.m_GroupSort.Controls.Add(this.m_RadioSort0);
			this.m_GroupSort.Location = new System.Drawing.Point(240, 210);
			this.m_GroupSort.Name = "m_GroupSort";
			this.m_GroupSort.Size = new System.Drawing.Size(190, 165);
			this.m_GroupSort.TabIndex = 2;
			this.m_GroupSort.TabStop = false;
			this.m_GroupSort.Text = " Sort ";
			// 
			// m_ChecFullName
			// 
			this.m_ChecFullName.AutoSize = true;
			this.m_ChecFullName.Enabled = false;
			this.m_ChecFullName.Location = new System.Drawing.Point(30, 122);
			this.m_ChecFullName.MinimumSize = new System.Drawing.Size(120, 20);
			this.m_ChecFullName.Name = "m_ChecFullName";
			this.m_ChecFullName.Size = new System.Drawing.Size(142, 20);
			this.m_ChecFullName.TabIndex = 3;
			this.m_ChecFullName.Text = "Display as Full Name";
			this.m_ChecFullName.UseVisualStyleBackColor = true;
			// 
			// m_RadioSort2
			// 
			this.m_RadioSort2.AutoSize = true;
			this.m_RadioSort2.Enabled = false;
			this.m_RadioSort2.Location = new System.Drawing.Point(30, 90);
			this.m_RadioSort2.MinimumSize = new System.Drawing.Size(120, 20);
			this.m_RadioSort2.Name = "m_RadioSort2";
			this.m_RadioSort2.Size = new System.Drawing.Size(120, 20);
			this.m_RadioSort2.TabIndex = 2;
			this.m_RadioSort2.TabStop = true;
			this.m_RadioSort2.Text = "Min  -> Max";
			this.m_RadioSort2.UseVisualStyleBackColor = true;
			this.m_RadioSort2.Click += new System.EventHandler(this.RadioSort2_Clicked);
			// 
			// m_RadioSort1
			// 
			this.m_RadioSort1.AutoSize = true;
			this.m_RadioSort1.Enabled = false;
			this.m_RadioSort1.Location = new System.Drawing.Point(30, 60);
			this.m_RadioSort1.MinimumSize = new System.Drawing.Size(120, 20);
			this.m_RadioSort1.Name = "m_RadioSort1";
			this.m_RadioSort1.Size = new System.Drawing.Size(120, 20);
			this.m_RadioSort1.TabIndex = 1;
			this.m_RadioSort1.TabStop = true;
			this.m_RadioSort1.Text = "Max -> Min";
			this.m_RadioSort1.UseVisualStyleBackColor = true;
			this.m_RadioSort1.Click += new System.EventHandler(this.RadioSort1_Clicked);
			// 
			// m_RadioSort0
			// 
			this.m_RadioSort0.AutoSize = true;
			this.m_RadioSort0.Enabled = false;
			this.m_RadioSort0.Location = new System.Drawing.Point(30, 30);
			this.m_RadioSort0.MinimumSize = new System.Drawing.Size(120, 20);
			this.m_RadioSort0.Name = "m_RadioSort0";
			this.m_RadioSort0.Size = new System.Drawing.Size(120, 20);
			this.m_RadioSort0.TabIndex = 0;
			this.m_RadioSort0.TabStop = true;
			this.m_RadioSort0.Text = "Normal";
			this.m_RadioSort0.UseVisualStyleBackColor = true;
			this.m_RadioSort0.Click += new System.EventHandler(this.RadioSort0_Clicked);
			// 
			// m_GroupMain
			// 
			this.m_GroupMain.Controls.Add(this.m_MinSecond);
			this.m_GroupMain.Controls.Add(this.m_MinAmount);
			this.m_GroupMain.Controls.Add(this.m_MinNumber);
			this.m_GroupMain.Controls.Add(this.m_MinBusy);
			this.m_GroupMain.Controls.Add(this.m_LabelMain3);
			this.m_GroupMain.Controls.Add(this.m_LabelMain2);
			this.m_GroupMain.Controls.Add(this.m_LabelMain1);
			this.m_GroupMain.Controls.Add(this.m_LabelMain0);
			this.m_GroupMain.Controls.Add(this.m_CheckMain3);
			this.m_GroupMain.Controls.Add(this.m_CheckMain2);
			this.m_GroupMain.Controls.Add(this.m_CheckMain1);
			this.m_GroupMain.Controls.Add(this.m_CheckMain0);
			this.m_GroupMain.Controls.Add(this.m_RadioMain3);
			this.m_GroupMain.Controls.Add(this.m_RadioMain2);
			this.m_GroupMain.Controls.Add(this.m_RadioMain1);
			this.m_GroupMain.Controls.Add(this.m_RadioMain0);
			this.m_GroupMain.Location = new System.Drawing.Point(30, 29);
			this.m_GroupMain.Name = "m_GroupMain";
			this.m_GroupMain.Size = new System.Drawing.Size(610, 165);
			this.m_GroupMain.TabIndex = 0;
			this.m_GroupMain.TabStop = false;
			this.m_GroupMain.Text = " Report ";
			// 
			// m_MinSecond
			// 
			this.m_MinSecond.Format = System.Windows.Forms.DateTimePickerFormat.Time;
			this.m_MinSecond.Location = new System.Drawing.Point(450, 90);
			this.m_MinSecond.Name = "m_MinSecond";
			this.m_MinSecond.ShowUpDown = true;
			this.m_MinSecond.Size = new System.Drawing.Size(120, 21);
			this.m_MinSecond.TabIndex = 11;
			// 
			// m_MinAmount
			// 
			this.m_MinAmount.Location = new System.Drawing.Point(450, 120);
			this.m_MinAmount.Name = "m_MinAmount";
			this.m_MinAmount.Size = new System.Drawing.Size(120, 21);
			this.m_MinAmount.TabIndex = 15;
			this.m_MinAmount.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.TextNumber_KeyPress);
			// 
			// m_MinNumber
			// 
			this.m_MinNumber.Location = new System.Drawing.Point(450, 60);
			this.m_MinNumber.Name = "m_MinNumber";
			this.m_MinNumber.Size = new System.Drawing.Size(120, 21);
			this.m_MinNumber.TabIndex = 7;
			this.m_MinNumber.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.TextInteger_KeyPress);
			// 
			// m_MinBusy
			// 
			this.m_MinBusy.Location = new System.Drawing.Point(450, 30);
			this.m_MinBusy.Name = "m_MinBusy";
			this.m_MinBusy.Size = new System.Drawing.Size(120, 21);
			this.m_MinBusy.TabIndex = 3;
			this.m_MinBusy.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.TextInteger_KeyPress);
			// 
			// m_LabelMain3
			// 
			this.m_LabelMain3.AutoSize = true;
			this.m_LabelMain3.Location = new System.Drawing.Point(360, 120);
			this.m_LabelMain3.MinimumSize = new System.Drawing.Size(80, 20);
			this.m_LabelMain3.Name = "m_LabelMain3";
			this.m_LabelMain3.Size = new System.Drawing.Size(80, 20);
			this.m_LabelMain3.TabIndex = 14;
			this.m_LabelMain3.Text = "Minimum";
			this.m_LabelMain3.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
			// 
			// m_LabelMain2
			// 
			this.m_LabelMain2.AutoSize = true;
			this.m_LabelMain2.Location = new System.Drawing.Point(360, 90);
			this.m_LabelMain2.MinimumSize = new System.Drawing.Size(80, 20);
			this.m_LabelMain2.Name = "m_LabelMain2";
			this.m_LabelMain2.Size = new System.Drawing.Size(80, 20);
			this.m_LabelMain2.TabIndex = 10;
			this.m_LabelMain2.Text = "Minimum";
			this.m_LabelMain2.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
			// 
			// m_LabelMain1
			// 
			this.m_LabelMain1.AutoSize = true;
			this.m_LabelMain1.Location = new System.Drawing.Point(360, 60);
			this.m_LabelMain1.MinimumSize = new System.Drawing.Size(80, 20);
			this.m_LabelMain1.Name = "m_LabelMain1";
			this.m_LabelMain1.Size = new System.Drawing.Size(80, 20);
			this.m_LabelMain1.TabIndex = 6;
			this.m_LabelMain1.Text = "Minimum";
			this.m_LabelMain1.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
			// 
			// m_LabelMain0
			// 
			this.m_LabelMain0.AutoSize = true;
			this.m_LabelMain0.Location = new System.Drawing.Point(360, 30);
			this.m_LabelMain0.MinimumSize = new System.Drawing.Size(80, 20);
			this.m_LabelMain0.Name = "m_LabelMain0";
			this.m_LabelMain0.Size = new System.Drawing.Size(80, 20);
			this.m_LabelMain0.TabIndex = 2;
			this.m_LabelMain0.Text = "Minimum";
			this.m_LabelMain0.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
			// 
			// m_CheckMain3
			// 
			this.m_CheckMain3.AutoSize = true;
			this.m_CheckMain3.Location = new System.Drawing.Point(240, 120);
			this.m_CheckMain3.MinimumSize = new System.Drawing.Size(80, 20);
			this.m_CheckMain3.Name = "m_CheckMain3";
			this.m_CheckMain3.Size = new System.Drawing.Size(80, 20);
			this.m_CheckMain3.TabIndex = 13;
			this.m_CheckMain3.Text = "Display";
			this.m_CheckMain3.UseVisualStyleBackColor = true;
			// 
			// m_CheckMain2
			// 
			this.m_CheckMain2.AutoSize = true;
			this.m_CheckMain2.Location = new System.Drawing.Point(240, 90);
			this.m_CheckMain2.MinimumSize = new System.Drawing.Size(80, 20);
			this.m_CheckMain2.Name = "m_CheckMain2";
			this.m_CheckMain2.Size = new System.Drawing.Size(80, 20);
			this.m_CheckMain2.TabIndex = 9;
			this.m_CheckMain2.Text = "Display";
			this.m_CheckMain2.UseVisualStyleBackColor = true;
			// 
			// m_CheckMain1
			// 
			this.m_CheckMain1.AutoSize = true;
			this.m_CheckMain1.Location = new System.Drawing.Point(240, 60);
			this.m_CheckMain1.MinimumSize = new System.Drawing.Size(80, 20);
			this.m_CheckMain1.Name = "m_CheckMain1";
			this.m_CheckMain1.Size = new System.Drawing.Size(80, 20);
			this.m_CheckMain1.TabIndex = 5;
			this.m_CheckMain1.Text = "Display";
			this.m_CheckMain1.UseVisualStyleBackColor = true;
			// 
			// m_CheckMain0
			// 
			this.m_CheckMain0.AutoSize = true;
			this.m_CheckMain0.Location = new System.Drawing.Point(240, 30);
			this.m_CheckMain0.MinimumSize = new System.Drawing.Size(80, 20);
			this.m_CheckMain0.Name = "m_CheckMain0";
			this.m_CheckMain0.Size = new System.Drawing.Size(80, 20);
			this.m_CheckMain0.TabIndex = 1;
			this.m_CheckMain0.Text = "Display";
			this.m_CheckMain0.UseVisualStyleBackColor = true;
			// 
			// m_RadioMain3
			// 
			this.m_RadioMain3.AutoSize = true;
			this.m_RadioMain3.Location = new System.Drawing.Point(30, 120);
			this.m_RadioMain3.MinimumSize = new System.Drawing.Size(200, 20);
			this.m_RadioMain3.Name = "m_RadioMain3";
			this.m_RadioMain3.Size = new System.Drawing.Size(200, 20);
			this.m_RadioMain3.TabIndex = 12;
			this.m_RadioMain3.TabStop = true;
			this.m_RadioMain3.Text = "Monetary Numerical Report";
			this.m_RadioMain3.UseVisualStyleBackColor = true;
			this.m_RadioMain3.Click += new System.EventHandler(this.RadioMain3_Clicked);
			// 
			// m_RadioMain2
			// 
			this.m_RadioMain2.AutoSize = true;
			this.m_RadioMain2.Location = new System.Drawing.Point(30, 90);
			this.m_RadioMain2.MinimumSize = new System.Drawing.Size(200, 20);
			this.m_RadioMain2.Name = "m_RadioMain2";
			this.m_RadioMain2.Size = new System.Drawing.Size(200, 20);
			this.m_RadioMain2.TabIndex = 8;
			this.m_RadioMain2.TabStop = true;
			this.m_RadioMain2.Text = "Lengthy Numerical Report";
			this.m_RadioMain2.UseVisualStyleBackColor = true;
			this.m_RadioMain2.Click += new System.EventHandler(this.RadioMain2_Clicked);
			// 
			// m_RadioMain1
			// 
			this.m_RadioMain1.AutoSize = true;
			this.m_RadioMain1.Location = new System.Drawing.Point(30, 60);
			this.m_RadioMain1.MinimumSize = new System.Drawing.Size(200, 20);
			this.m_RadioMain1.Name = "m_RadioMain1";
			this.m_RadioMain1.Size = new System.Drawing.Size(200, 20);
			this.m_RadioMain1.TabIndex = 4;
			this.m_RadioMain1.TabStop = true;
			this.m_RadioMain1.Text = "Timely Numerical Report";
			this.m_RadioMain1.UseVisualStyleBackColor = true;
			this.m_RadioMain1.Click += new System.EventHandler(this.RadioMain1_Clicked);
			// 
			// m_RadioMain0
			// 
			this.m_RadioMain0.AutoSize = true;
			this.m_RadioMain0.Location = new System.Drawing.Point(30, 30);
			this.m_RadioMain0.MinimumSize = new System.Drawing.Size(200, 20);
			this.m_RadioMain0.Name = "m_RadioMain0";
			this.m_RadioMain0.Size = new System.Drawing.Size(200, 20);
			this.m_RadioMain0.TabIndex = 0;
			this.m_RadioMain0.TabStop = true;
			this.m_RadioMain0.Text = "Busy Numerical Report";
			this.m_RadioMain0.UseVisualStyleBackColor = true;
			this.m_RadioMain0.Click += new System.EventHandler(this.RadioMain0_Clicked);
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
			// UserOptionPhoneCompare
			// 
			this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.Controls.Add(this.m_ButtonCancel);
			this.Controls.Add(this.m_ButtonOK);
			this.Controls.Add(this.m_TabControl);
			this.MinimumSize = new System.Drawing.Size(740, 692);
			this.Name = "UserOptionPhoneCompare";
			this.Size = new System.Drawing.Size(740, 692);
			this.Load += new System.EventHandler(this.OnLoaded);
			this.m_TabControl.ResumeLayout(false);
			this.m_TabSummary.ResumeLayout(false);
			this.m_GroupItem.ResumeLayout(false);
			this.m_GroupItem.PerformLayout();
			this.m_GroupDepartment.ResumeLayout(false);
			this.m_GroupDepartment.PerformLayout();
			this.m_GroupSort.ResumeLayout(false);
			this.m_GroupSort.PerformLayout();
			this.m_GroupMain.ResumeLayout(false);
			this.m_GroupMain.PerformLayout();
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
		#endregion
	}
}
