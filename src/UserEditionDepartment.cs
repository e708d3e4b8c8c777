/*
 * Edits one department record on a single Windows Forms user control. A host pushes values in
 * through typed properties and index-based get/set pairs, lets the user edit them, and reads them
 * back when the OK event fires. Every property is a thin view over a child control, so the only
 * state of its own is the language code. Numeric text is parsed on each read and formatted on each
 * write, and text that does not parse reads as zero. Per-call-type settings live in eight parallel
 * sets of check box, up-down and text box, addressed by index 0–7. Key filters limit typing in the
 * numeric boxes, and Thai captions are applied once in the Load handler.
 */
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace WinForm
{
    /// <summary>
    /// Holds no data model; the child controls are the storage, and OK, Cancel and Change clicks
    /// are passed out as events for the host to act on.
    /// </summary>
    public class UserEditionDepartment : System.Windows.Forms.UserControl
    {
        private System.ComponentModel.IContainer components;

        /// <summary>
        /// Builds and lays out all child controls; captions stay English until Load runs OnLoaded.
        /// </summary>
        public UserEditionDepartment()
        {
            InitializeComponent();
        }

        /// <summary>
        /// Runs once on Load. Because m_Language starts at 0, captions switch to Thai unless the
        /// host sets Language to another value before the control loads; changing Language later
        /// does not rewrite them. Only the controls listed here are translated, and all other
        /// captions keep their English text.
        /// </summary>
        private void OnLoaded(object sender, EventArgs e)
        {
            if (Language == 0)
            {
                m_FullName.Text = "ชื่อ";
                m_LabelNickName.Text = "ชื่อย่อ";
                m_LabelService.Text = "ค่าบริการ";
                m_LabelLevel.Text = "ระดับ";
                m_CheckPhone0.Text = "ภายใน";
                m_CheckPhone1.Text = "โทรเข้า";
                m_CheckPhone2.Text = "ในจังหวัด";
                m_CheckPhone3.Text = "โทรมือถือ";
                m_CheckPhone4.Text = "ต่างจังหวัด";
                m_CheckPhone5.Text = "ต่างประเทศ";
                m_LabelDepartment.Text = "หน่วยงาน";
                m_ButtonDepartment.Text = "เปลี่ยน";
            }
        }

        private System.Windows.Forms.GroupBox m_GroupProperty;

        private System.Windows.Forms.TextBox m_NameThai;

        private System.Windows.Forms.TextBox m_TextMail;

        private System.Windows.Forms.TextBox m_NameEnglish;

        private System.Windows.Forms.TextBox m_TextNickName;

        private System.Windows.Forms.TextBox m_TextCode;

        private System.Windows.Forms.TextBox m_TextExtension;

        private System.Windows.Forms.TextBox m_TextService;

        private System.Windows.Forms.TextBox m_TextLevel;

        private System.Windows.Forms.Button m_ButtonDepartment;

        private System.Windows.Forms.TextBox m_TextDepartment;

        private System.Windows.Forms.Label m_FullName;

        private System.Windows.Forms.Label m_LabelMail;

        private System.Windows.Forms.Label m_LabelCode;

        private System.Windows.Forms.Label m_LabelNickName;

        private System.Windows.Forms.Label m_LabelExtension;

        private System.Windows.Forms.Label m_LabelService;

        private System.Windows.Forms.Label m_LabelDepartment;

        private System.Windows.Forms.Label m_LabelLevel;

        private System.Windows.Forms.GroupBox m_GroupTelephone;

        private System.Windows.Forms.CheckBox m_CheckSort;

        /// <summary>
        /// m_CheckPhone0 to m_CheckPhone7 are reached by index through getPhone and setPhone, where
        /// index n means m_CheckPhoneN.
        /// </summary>
        private System.Windows.Forms.CheckBox m_CheckPhone0;

        private System.Windows.Forms.CheckBox m_CheckPhone1;

        private System.Windows.Forms.CheckBox m_CheckPhone2;

        private System.Windows.Forms.CheckBox m_CheckPhone3;

        /// <summary>
        /// Discount boxes are read and written as text through getDiscount and setDiscount, where
        /// index n means m_DiscountN.
        /// </summary>
        private System.Windows.Forms.TextBox m_Discount7;

        private System.Windows.Forms.TextBox m_Discount6;

        private System.Windows.Forms.TextBox m_Discount5;

        private System.Windows.Forms.TextBox m_Discount4;

        private System.Windows.Forms.TextBox m_Discount3;

        private System.Windows.Forms.TextBox m_Discount2;

        private System.Windows.Forms.TextBox m_Discount1;

        private System.Windows.Forms.TextBox m_Discount0;

        private System.Windows.Forms.CheckBox m_CheckBusy;

        private System.Windows.Forms.CheckBox m_CheckPhone7;

        private System.Windows.Forms.CheckBox m_CheckPhone6;

        private System.Windows.Forms.CheckBox m_CheckPhone5;

        private System.Windows.Forms.CheckBox m_CheckPhone4;

        private System.Windows.Forms.Label m_LabelFormula0;

        private System.Windows.Forms.Label m_LabelDiscount0;

        private System.Windows.Forms.Label m_LabelDiscount1;

        private System.Windows.Forms.Label m_LabelFormula1;

        private System.Windows.Forms.Button m_ButtonCancel;

        private System.Windows.Forms.Button m_ButtonOK;

        /// <summary>
        /// m_Formula0 to m_Formula7 accept 0 to 8: Maximum is set in InitializeComponent and
        /// Minimum keeps its default of 0. The group caption describes 0 as default and 1–8 as
        /// custom.
        /// </summary>
        private System.Windows.Forms.NumericUpDown m_Formula7;

        private System.Windows.Forms.NumericUpDown m_Formula6;

        private System.Windows.Forms.NumericUpDown m_Formula5;

        private System.Windows.Forms.NumericUpDown m_Formula4;

        private System.Windows.Forms.NumericUpDown m_Formula3;

        private System.Windows.Forms.NumericUpDown m_Formula2;

        private System.Windows.Forms.NumericUpDown m_Formula1;

        private System.Windows.Forms.NumericUpDown m_Formula0;

        public string NameThai
        {
            get
            {
                return m_NameThai.Text;
            }
            set
            {
                m_NameThai.Text = value;
            }
        }

        public string NameEnglish
        {
            get
            {
                return m_NameEnglish.Text;
            }
            set
            {
                m_NameEnglish.Text = value;
            }
        }

        /// <summary>
        /// Gets or sets the department.
        /// </summary>
        /// <value>The department.</value>
        public string Department
        {
            get
            {
                return m_TextDepartment.Text;
            }
            set
            {
                m_TextDepartment.Text = value;
            }
        }

        /// <summary>
        /// Gets or sets the name of the user.
        /// </summary>
        /// <value>The name of the user.</value>
        public string UserName
        {
            get
            {
                // The value comes from the box captioned "ID. Code".
                return m_TextCode.Text;
            }
            set
            {
                m_TextCode.Text = value;
            }
        }

        /// <summary>
        /// Gets or sets the level.
        /// </summary>
        /// <value>The level.</value>
        public int Level
        {
            // Parses with double.TryParse before truncating, so "12.9" gives 12 and "-3.7" gives
            // -3, while empty or non-numeric text gives 0. The key filter blocks typing '.' and
            // '-', but text pasted into the box does not pass through KeyPress.
            get
            {
                double value;

                if (double.TryParse(m_TextLevel.Text, out value))
                {
                    return (int)Math.Truncate(value);
                }

                return 0;
            }
            set
            {
                // "{0:0}" writes the integer with no grouping, so 1500 becomes "1500", which the
                // getter parses back to the same value.
                m_TextLevel.Text = string.Format("{0:0}", value);
            }
        }

        /// <summary>
        /// Gets or sets the name of the mail.
        /// </summary>
        /// <value>The name of the mail.</value>
        public string MailName
        {
            get
            {
                return m_TextMail.Text;
            }
            set
            {
                m_TextMail.Text = value;
            }
        }

        /// <summary>
        /// Gets or sets the name of the nick.
        /// </summary>
        /// <value>The name of the nick.</value>
        public string NickName
        {
            get
            {
                return m_TextNickName.Text;
            }
            set
            {
                m_TextNickName.Text = value;
            }
        }

        /// <summary>
        /// Gets or sets the service.
        /// </summary>
        /// <value>The service.</value>
        public double Service
        {
            get
            {
                double value;

                // Parsing uses the current culture, which accepts the group separators the setter
                // writes. Under comma grouping and dot decimals, "1,234.50" reads as 1234.5, and
                // empty or bad text gives 0.
                if (double.TryParse(m_TextService.Text, out value))
                {
                    return value;
                }

                return 0d;
            }
            set
            {
                // "0,0.00" forces at least two integer digits and exactly two decimals, with
                // grouping. So 1234.5 becomes "1,234.50" and 5 becomes "05.00", which still parses
                // back to 5.
                m_TextService.Text = string.Format("{0:0,0.00}", value);
            }
        }

        /// <summary>
        /// Gets or sets the average.
        /// </summary>
        /// <value>The average.</value>
        public double Average
        {
            get
            {
                double value;

                // Average reads the box captioned Extension, with the same parse and zero fallback
                // as Service.
                if (double.TryParse(m_TextExtension.Text, out value))
                {
                    return value;
                }

                return 0d;
            }
            set
            {
                m_TextExtension.Text = string.Format("{0:0,0.00}", value);
            }
        }

        /// <summary>
        /// Gets or sets a value indicating whether this <see cref="UserEditionDepartment"/> is busy.
        /// </summary>
        /// <value><c>true</c> if busy; otherwise, <c>false</c>.</value>
        public bool Busy
        {
            get
            {
                return m_CheckBusy.Checked;
            }
            set
            {
                m_CheckBusy.Checked = value;
            }
        }

        /// <summary>
        /// Gets or sets a value indicating whether this <see cref="UserEditionDepartment"/> is sort.
        /// </summary>
        /// <value><c>true</c> if sort; otherwise, <c>false</c>.</value>
        public bool Sort
        {
            get
            {
                return m_CheckSort.Checked;
            }
            set
            {
                m_CheckSort.Checked = value;
            }
        }

        /// <summary>
        /// Gets the phone.
        /// </summary>
        /// <param name="index">The index.</param>
        /// <returns></returns>
        public bool getPhone(int index)
        {
            // Indexes outside 0–7 fall through to false rather than throwing.
            switch (index)
            {
                case 0:
                    return m_CheckPhone0.Checked;
                case 1:
                    return m_CheckPhone1.Checked;
                case 2:
                    return m_CheckPhone2.Checked;
                case 3:
                    return m_CheckPhone3.Checked;
                case 4:
                    return m_CheckPhone4.Checked;
                case 5:
                    return m_CheckPhone5.Checked;
                case 6:
                    return m_CheckPhone6.Checked;
                case 7:
                    return m_CheckPhone7.Checked;
            }
            return false;
        }

        /// <summary>
        /// Sets the phone.
        /// </summary>
        /// <param name="index">The index.</param>
        /// <param name="value">if set to <c>true</c> [value].</param>
        public void setPhone(int index, bool value)
        {
            // Indexes outside 0–7 match no case and change nothing.
            switch (index)
            {
                case 0:
                    m_CheckPhone0.Checked = value;
                    break;
                case 1:
                    m_CheckPhone1.Checked = value;
                    break;
                case 2:
                    m_CheckPhone2.Checked = value;
                    break;
                case 3:
                    m_CheckPhone3.Checked = value;
                    break;
                case 4:
                    m_CheckPhone4.Checked = value;
                    break;
                case 5:
                    m_CheckPhone5.Checked = value;
                    break;
                case 6:
                    m_CheckPhone6.Checked = value;
                    break;
                case 7:
                    m_CheckPhone7.Checked = value;
                    break;
            }
        }

        /// <summary>
        /// Gets the formula.
        /// </summary>
        /// <param name="index">The index.</param>
        /// <returns></returns>
        public int getFormula(int index)
        {
            // Stays 0 when the index is outside 0–7, so an invalid index returns 0, the same value
            // the group caption calls the default formula.
            decimal value = default(decimal);

            switch (index)
            {
                case 0:
                    value = m_Formula0.Value;
                    break;
                case 1:
                    value = m_Formula1.Value;
                    break;
                case 2:
                    value = m_Formula2.Value;
                    break;
                case 3:
                    value = m_Formula3.Value;
                    break;
                case 4:
                    value = m_Formula4.Value;
                    break;
                case 5:
                    value = m_Formula5.Value;
                    break;
                case 6:
                    value = m_Formula6.Value;
                    break;
                case 7:
                    value = m_Formula7.Value;
                    break;
            }
            // The cast drops any fractional part; with the up-down range of 0–8 the result is an
            // int from 0 to 8.
            return (int)value;
        }

        /// <summary>
        /// Sets the formula.
        /// </summary>
        /// <param name="index">The index.</param>
        /// <param name="value">The value.</param>
        public void setFormula(int index, int value)
        {
            // Setting NumericUpDown.Value outside Minimum..Maximum throws
            // ArgumentOutOfRangeException, so callers must pass 0 to 8. An index outside 0–7
            // matches no case and sets nothing.
            decimal val = value;

            switch (index)
            {
                case 0:
                    m_Formula0.Value = val;
                    break;
                case 1:
                    m_Formula1.Value = val;
                    break;
                case 2:
                    m_Formula2.Value = val;
                    break;
                case 3:
                    m_Formula3.Value = val;
                    break;
                case 4:
                    m_Formula4.Value = val;
                    break;
                case 5:
                    m_Formula5.Value = val;
                    break;
                case 6:
                    m_Formula6.Value = val;
                    break;
                case 7:
                    m_Formula7.Value = val;
                    break;
            }
        }

        /// <summary>
        /// Gets the discount.
        /// </summary>
        /// <param name="index">The index.</param>
        /// <returns></returns>
        public double getDiscount(int index)
        {
            // Remains null only for indexes outside 0–7, which the null test below turns into 0.
            string value = null;

            switch (index)
            {
                case 0:
                    value = m_Discount0.Text;
                    break;
                case 1:
                    value = m_Discount1.Text;
                    break;
                case 2:
                    value = m_Discount2.Text;
                    break;
                case 3:
                    value = m_Discount3.Text;
                    break;
                case 4:
                    value = m_Discount4.Text;
                    break;
                case 5:
                    value = m_Discount5.Text;
                    break;
                case 6:
                    value = m_Discount6.Text;
                    break;
                case 7:
                    value = m_Discount7.Text;
                    break;
            }

            double val;

            // Uses the same culture-aware parse as Service: "12.50" gives 12.5, while "1.2.3" or
            // an empty box gives 0.
            if (value != null && double.TryParse(value, out val))
            {
                return val;
            }
            return 0d;
        }

        /// <summary>
        /// Sets the discount.
        /// </summary>
        /// <param name="index">The index.</param>
        /// <param name="value">The value.</param>
        public void setDiscount(int index, double value)
        {
            // Each box gets the "0,0.00" format, so 12.5 shows "12.50" and 0 shows "00.00". Other
            // indexes are ignored.
            switch (index)
            {
                case 0:
                    m_Discount0.Text = string.Format("{0:0,0.00}", value);
                    break;
                case 1:
                    m_Discount1.Text = string.Format("{0:0,0.00}", value);
                    break;
                case 2:
                    m_Discount2.Text = string.Format("{0:0,0.00}", value);
                    break;
                case 3:
                    m_Discount3.Text = string.Format("{0:0,0.00}", value);
                    break;
                case 4:
                    m_Discount4.Text = string.Format("{0:0,0.00}", value);
                    break;
                case 5:
                    m_Discount5.Text = string.Format("{0:0,0.00}", value);
                    break;
                case 6:
                    m_Discount6.Text = string.Format("{0:0,0.00}", value);
                    break;
                case 7:
                    m_Discount7.Text = string.Format("{0:0,0.00}", value);
                    break;
            }
        }

        /// <summary>
        /// Disposes the designer container only when called with disposing true, then lets the base
        /// Control dispose the child controls.
        /// </summary>
        protected override void Dispose(bool disposing)
        {
            if (disposing && null != components)
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        /// <summary>
        /// 0, the field's default value, selects Thai captions in OnLoaded; any other value keeps
        /// English.
        /// </summary>
        private int m_Language;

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

        /// <summary>
        /// Raised with the OK button as sender. The control saves nothing itself, so reading the
        /// edited values is left to the subscriber.
        /// </summary>
        public event EventHandler OnEventOK;

        /// <summary>
        /// Raised with the Cancel button as sender; the control does not reset any fields on
        /// Cancel.
        /// </summary>
        public event EventHandler OnEventCancel;

        /// <summary>
        /// Raised by the Change button beside the department box; the control never changes
        /// Department in response.
        /// </summary>
        public event EventHandler OnEventDepartment;

        private void ButtonOK_Click(object sender, System.EventArgs e)
        {
            OnEventOK(sender, e);
        }

        private void ButtonCancel_Click(object sender, System.EventArgs e)
        {
            OnEventCancel(sender, e);
        }

        private void ButtonDepartment_Click(object sender, System.EventArgs e)
        {
            OnEventDepartment(sender, e);
        }

        /// <summary>
        /// Integer filter for the Level box: only digits and control keys such as Backspace pass.
        /// Signs, decimal points and separators cannot be typed, and setting e.Handled to true
        /// discards the key.
        /// </summary>
        private void TextInteger_KeyPress(object sender, KeyPressEventArgs e)
        {
            if (!(char.IsControl(e.KeyChar) || char.IsDigit(e.KeyChar)))
            {
                e.Handled = true;
            }
        }

        /// <summary>
        /// Number filter for Service, Extension and the eight discount boxes: digits, control keys,
        /// '.' and ',' pass, and every other key is dropped.
        /// </summary>
        private void TextNumber_KeyPress(object sender, KeyPressEventArgs e)
        {
            if (!(char.IsControl(e.KeyChar) || char.IsDigit(e.KeyChar) || e.KeyChar == '.' || e.KeyChar == ','))
            {
                e.Handled = true;
            }
            // A second '.' is refused when the box already holds one, so "12.5" cannot become
            // "12.5.". ',' may repeat, which allows the group separators the setters write.
            if (e.KeyChar == '.' && ((TextBox)sender).Text.IndexOf('.') > -1)
            {
                e.Handled = true;
            }
        }

        /// <summary>
        /// Creates the controls, places them in two group boxes and wires the handlers. Level gets
        /// the integer key filter; Service, Extension and the eight discounts get the number
        /// filter; the three buttons raise the public events; and Load calls OnLoaded. Layout stays
        /// suspended and the up-downs stay in BeginInit while their properties are set, so Maximum
        /// and Value are not checked against each other until EndInit. The matching ResumeLayout
        /// and EndInit calls at the end must stay paired with these.
        /// </summary>
        private void InitializeComponent()
        {
            this.m_GroupProperty = new System.Windows.Forms.GroupBox();
            this.m_LabelDepartment = new System.Windows.Forms.Label();
            this.m_LabelLevel = new System.Windows.Forms.Label();
            this.m_LabelExtension = new System.Windows.Forms.Label();
            this.m_LabelService = new System.Windows.Forms.Label();
            this.m_LabelNickName = new System.Windows.Forms.Label();
            this.m_LabelCode = new System.Windows.Forms.Label();
            this.m_LabelMail = new System.Windows.Forms.Label();
            this.m_FullName = new System.Windows.Forms.Label();
            this.m_ButtonDepartment = new System.Windows.Forms.Button();
            this.m_TextDepartment = new System.Windows.Forms.TextBox();
            this.m_TextLevel = new System.Windows.Forms.TextBox();
            this.m_TextExtension = new System.Windows.Forms.TextBox();
            this.m_TextService = new System.Windows.Forms.TextBox();
            this.m_TextNickName = new System.Windows.Forms.TextBox();
            this.m_TextCode = new System.Windows.Forms.TextBox();
            this.m_TextMail = new System.Windows.Forms.TextBox();
            this.m_NameEnglish = new System.Windows.Forms.TextBox();
            this.m_NameThai = new System.Windows.Forms.TextBox();
            this.m_GroupTelephone = new System.Windows.Forms.GroupBox();
            this.m_Formula7 = new System.Windows.Forms.NumericUpDown();
            this.m_Formula6 = new System.Windows.Forms.NumericUpDown();
            this.m_Formula5 = new System.Windows.Forms.NumericUpDown();
            this.m_Formula4 = new System.Windows.Forms.NumericUpDown();
            this.m_Formula3 = new System.Windows.Forms.NumericUpDown();
            this.m_Formula2 = new System.Windows.Forms.NumericUpDown();
            this.m_Formula1 = new System.Windows.Forms.NumericUpDown();
            this.m_Formula0 = new System.Windows.Forms.NumericUpDown();
            this.m_LabelDiscount1 = new System.Windows.Forms.Label();
            this.m_LabelFormula1 = new System.Windows.Forms.Label();
            this.m_LabelDiscount0 = new System.Windows.Forms.Label();
            this.m_LabelFormula0 = new System.Windows.Forms.Label();
            this.m_Discount7 = new System.Windows.Forms.TextBox();
            this.m_Discount6 = new System.Windows.Forms.TextBox();
            this.m_Discount5 = new System.Windows.Forms.TextBox();
            this.m_Discount4 = new System.Windows.Forms.TextBox();
            this.m_Discount3 = new System.Windows.Forms.TextBox();
            this.m_Discount2 = new System.Windows.Forms.TextBox();
            this.m_Discount1 = new System.Windows.Forms.TextBox();
            this.m_Discount0 = new System.Windows.Forms.TextBox();
            this.m_CheckBusy = new System.Windows.Forms.CheckBox();
            this.m_CheckPhone7 = new System.Windows.Forms.CheckBox();
            this.m_CheckPhone6 = new System.Windows.Forms.CheckBox();
            this.m_CheckPhone5 = new System.Windows.Forms.CheckBox();
            this.m_CheckPhone4 = new System.Windows.Forms.CheckBox();
            this.m_CheckPhone3 = new System.Windows.Forms.CheckBox();
            this.m_CheckPhone2 = new System.Windows.Forms.CheckBox();
            this.m_CheckPhone1 = new System.Windows.Forms.CheckBox();
            this.m_CheckPhone0 = new System.Windows.Forms.CheckBox();
            this.m_CheckSort = new System.Windows.Forms.CheckBox();
            this.m_ButtonCancel = new System.Windows.Forms.Button();
            this.m_ButtonOK = new System.Windows.Forms.Button();
            this.m_GroupProperty.SuspendLayout();
            this.m_GroupTelephone.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.m_Formula7)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Formula6)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Formula5)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Formula4)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Formula3)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Formula2)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Formula1)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Formula0)).BeginInit();
            this.SuspendLayout();
            // 
            // m_GroupProperty
            // 
            this.m_GroupProperty.Controls.Add(this.m_LabelDepartment);
            this.m_GroupProperty.Controls.Add(this.m_LabelLevel);
            this.m_GroupProperty.Controls.Add(this.m_LabelExtension);
            this.m_GroupProperty.Controls.Add(this.m_LabelService);
            this.m_GroupProperty.Controls.Add(this.m_LabelNickName);
            this.m_GroupProperty.Controls.Add(this.m_LabelCode);
            this.m_GroupProperty.Controls.Add(this.m_LabelMail);
            this.m_GroupProperty.Controls.Add(this.m_FullName);
            this.m_GroupProperty.Controls.Add(this.m_ButtonDepartment);
            this.m_GroupProperty.Controls.Add(this.m_TextDepartment);
            this.m_GroupProperty.Controls.Add(this.m_TextLevel);
            this.m_GroupProperty.Controls.Add(this.m_TextExtension);
            this.m_GroupProperty.Controls.Add(this.m_TextService);
            this.m_GroupProperty.Controls.Add(this.m_TextNickName);
            this.m_GroupProperty.Controls.Add(this.m_TextCode);
            this.m_GroupProperty.Controls.Add(this.m_TextMail);
            this.m_GroupProperty.Controls.Add(this.m_NameEnglish);
            this.m_GroupProperty.Controls.Add(this.m_NameThai);
            this.m_GroupProperty.Location = new System.Drawing.Point(30, 30);
            this.m_GroupProperty.Name = "m_GroupProperty";
            this.m_GroupProperty.Size = new System.Drawing.Size(700, 264);
            this.m_GroupProperty.TabIndex = 0;
            this.m_GroupProperty.TabStop = false;
            this.m_GroupProperty.Text = " Properties of Department ";
            // 
            // m_LabelDepartment
            // 
            this.m_LabelDepartment.AutoSize = true;
            this.m_LabelDepartment.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_LabelDepartment.Location = new System.Drawing.Point(30, 215);
            this.m_LabelDepartment.MinimumSize = new System.Drawing.Size(80, 20);
            this.m_LabelDepartment.Name = "m_LabelDepartment";
            this.m_LabelDepartment.Size = new System.Drawing.Size(80, 20);
            this.m_LabelDepartment.TabIndex = 17;
            this.m_LabelDepartment.Text = "Department";
            this.m_LabelDepartment.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // m_LabelLevel
            // 
            this.m_LabelLevel.AutoSize = true;
            this.m_LabelLevel.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_LabelLevel.Location = new System.Drawing.Point(30, 185);
            this.m_LabelLevel.MinimumSize = new System.Drawing.Size(80, 20);
            this.m_LabelLevel.Name = "m_LabelLevel";
            this.m_LabelLevel.Size = new System.Drawing.Size(80, 20);
            this.m_LabelLevel.TabIndex = 16;
            this.m_LabelLevel.Text = "Level";
            this.m_LabelLevel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // m_LabelExtension
            // 
            this.m_LabelExtension.AutoSize = true;
            this.m_LabelExtension.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_LabelExtension.Location = new System.Drawing.Point(370, 155);
            this.m_LabelExtension.MinimumSize = new System.Drawing.Size(80, 20);
            this.m_LabelExtension.Name = "m_LabelExtension";
            this.m_LabelExtension.Size = new System.Drawing.Size(80, 20);
            this.m_LabelExtension.TabIndex = 15;
            this.m_LabelExtension.Text = "Extension";
            this.m_LabelExtension.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // m_LabelService
            // 
            this.m_LabelService.AutoSize = true;
            this.m_LabelService.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_LabelService.Location = new System.Drawing.Point(30, 155);
            this.m_LabelService.MinimumSize = new System.Drawing.Size(80, 20);
            this.m_LabelService.Name = "m_LabelService";
            this.m_LabelService.Size = new System.Drawing.Size(80, 20);
            this.m_LabelService.TabIndex = 14;
            this.m_LabelService.Text = "Service";
            this.m_LabelService.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // m_LabelNickName
            // 
            this.m_LabelNickName.AutoSize = true;
            this.m_LabelNickName.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_LabelNickName.Location = new System.Drawing.Point(370, 125);
            this.m_LabelNickName.MinimumSize = new System.Drawing.Size(80, 20);
            this.m_LabelNickName.Name = "m_LabelNickName";
            this.m_LabelNickName.Size = new System.Drawing.Size(80, 20);
            this.m_LabelNickName.TabIndex = 13;
            this.m_LabelNickName.Text = "Nick Name";
            this.m_LabelNickName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // m_LabelCode
            // 
            this.m_LabelCode.AutoSize = true;
            this.m_LabelCode.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_LabelCode.Location = new System.Drawing.Point(30, 125);
            this.m_LabelCode.MinimumSize = new System.Drawing.Size(80, 20);
            this.m_LabelCode.Name = "m_LabelCode";
            this.m_LabelCode.Size = new System.Drawing.Size(80, 20);
            this.m_LabelCode.TabIndex = 12;
            this.m_LabelCode.Text = "ID. Code";
            this.m_LabelCode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // m_LabelMail
            // 
            this.m_LabelMail.AutoSize = true;
            this.m_LabelMail.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_LabelMail.Location = new System.Drawing.Point(30, 95);
            this.m_LabelMail.MinimumSize = new System.Drawing.Size(80, 20);
            this.m_LabelMail.Name = "m_LabelMail";
            this.m_LabelMail.Size = new System.Drawing.Size(80, 20);
            this.m_LabelMail.TabIndex = 11;
            this.m_LabelMail.Text = "E-Mail";
            this.m_LabelMail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // m_FullName
            // 
            this.m_FullName.AutoSize = true;
            this.m_FullName.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_FullName.Location = new System.Drawing.Point(30, 35);
            this.m_FullName.MinimumSize = new System.Drawing.Size(80, 20);
            this.m_FullName.Name = "m_FullName";
            this.m_FullName.Size = new System.Drawing.Size(80, 20);
            this.m_FullName.TabIndex = 10;
            this.m_FullName.Text = "Full Name";
            this.m_FullName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // m_ButtonDepartment
            // 
            this.m_ButtonDepartment.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_ButtonDepartment.Location = new System.Drawing.Point(570, 210);
            this.m_ButtonDepartment.MinimumSize = new System.Drawing.Size(100, 30);
            this.m_ButtonDepartment.Name = "m_ButtonDepartment";
            this.m_ButtonDepartment.Size = new System.Drawing.Size(100, 30);
            this.m_ButtonDepartment.TabIndex = 9;
            this.m_ButtonDepartment.Text = "Change";
            this.m_ButtonDepartment.UseVisualStyleBackColor = true;
            this.m_ButtonDepartment.Click += new System.EventHandler(this.ButtonDepartment_Click);
            // 
            // m_TextDepartment
            // 
            this.m_TextDepartment.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_TextDepartment.Location = new System.Drawing.Point(120, 215);
            this.m_TextDepartment.Name = "m_TextDepartment";
            this.m_TextDepartment.Size = new System.Drawing.Size(440, 21);
            this.m_TextDepartment.TabIndex = 8;
            // 
            // m_TextLevel
            // 
            this.m_TextLevel.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_TextLevel.Location = new System.Drawing.Point(120, 185);
            this.m_TextLevel.Name = "m_TextLevel";
            this.m_TextLevel.Size = new System.Drawing.Size(550, 21);
            this.m_TextLevel.TabIndex = 7;
            this.m_TextLevel.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.TextInteger_KeyPress);
            // 
            // m_TextExtension
            // 
            this.m_TextExtension.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_TextExtension.Location = new System.Drawing.Point(460, 155);
            this.m_TextExtension.Name = "m_TextExtension";
            this.m_TextExtension.Size = new System.Drawing.Size(210, 21);
            this.m_TextExtension.TabIndex = 6;
            this.m_TextExtension.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.TextNumber_KeyPress);
            // 
            // m_TextService
            // 
            this.m_TextService.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_TextService.Location = new System.Drawing.Point(120, 155);
            this.m_TextService.Name = "m_TextService";
            this.m_TextService.Size = new System.Drawing.Size(210, 21);
            this.m_TextService.TabIndex = 5;
            this.m_TextService.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.TextNumber_KeyPress);
            // 
            // m_TextNickName
            // 
            this.m_TextNickName.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_TextNickName.Location = new System.Drawing.Point(460, 125);
            this.m_TextNickName.Name = "m_TextNickName";
            this.m_TextNickName.Size = new System.Drawing.Size(210, 21);
            this.m_TextNickName.TabIndex = 4;
            // 
            // m_TextCode
            // 
            this.m_TextCode.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_TextCode.Location = new System.Drawing.Point(120, 125);
            this.m_TextCode.Name = "m_TextCode";
            this.m_TextCode.Size = new System.Drawing.Size(210, 21);
            this.m_TextCode.TabIndex = 3;
            // 
            // m_TextMail
            // 
            this.m_TextMail.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_TextMail.Location = new System.Drawing.Point(120, 95);
            this.m_TextMail.Name = "m_TextMail";
            this.m_TextMail.Size = new System.Drawing.Size(550, 21);
            this.m_TextMail.TabIndex = 2;
            // 
            // m_NameEnglish
            // 
            this.m_NameEnglish.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_NameEnglish.Location = new System.Drawing.Point(120, 65);
            this.m_NameEnglish.Name = "m_NameEnglish";
            this.m_NameEnglish.Size = new System.Drawing.Size(550, 21);
            this.m_NameEnglish.TabIndex = 1;
            // 
            // m_NameThai
            // 
            this.m_NameThai.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_NameThai.Location = new System.Drawing.Point(120, 35);
            this.m_NameThai.Name = "m_NameThai";
            this.m_NameThai.Size = new System.Drawing.Size(550, 21);
            this.m_NameThai.TabIndex = 0;
            // 
            // m_GroupTelephone
            // 
            this.m_GroupTelephone.Controls.Add(this.m_Formula7);
            this.m_GroupTelephone.Controls.Add(this.m_Formula6);
            this.m_GroupTelephone.Controls.Add(this.m_Formula5);
            this.m_GroupTelephone.Controls.Add(this.m_Formula4);
            this.m_GroupTelephone.Controls.Add(this.m_Formula3);
            this.m_GroupTelephone.Controls.Add(this.m_Formula2);
            this.m_GroupTelephone.Controls.Add(this.m_Formula1);
            this.m_GroupTelephone.Controls.Add(this.m_Formula0);
            this.m_GroupTelephone.Controls.Add(this.m_LabelDiscount1);
            this.m_GroupTelephone.Controls.Add(this.m_LabelFormula1);
            this.m_GroupTelephone.Controls.Add(this.m_LabelDiscount0);
            this.m_GroupTelephone.Controls.Add(this.m_LabelFormula0);
            this.m_GroupTelephone.Controls.Add(this.m_Discount7);
            this.m_GroupTelephone.Controls.Add(this.m_Discount6);
            this.m_GroupTelephone.Controls.Add(this.m_Discount5);
            this.m_GroupTelephone.Controls.Add(this.m_Discount4);
            this.m_GroupTelephone.Controls.Add(this.m_Discount3);
            this.m_GroupTelephone.Controls.Add(this.m_Discount2);
            this.m_GroupTelephone.Controls.Add(this.m_Discount1);
            this.m_GroupTelephone.Controls.Add(this.m_Discount0);
            this.m_GroupTelephone.Controls.Add(this.m_CheckBusy);
            this.m_GroupTelephone.Controls.Add(this.m_CheckPhone7);
            this.m_GroupTelephone.Controls.Add(this.m_CheckPhone6);
            this.m_GroupTelephone.Controls.Add(this.m_CheckPhone5);
            this.m_GroupTelephone.Controls.Add(this.m_CheckPhone4);
            this.m_GroupTelephone.Controls.Add(this.m_CheckPhone3);
            this.m_GroupTelephone.Controls.Add(this.m_CheckPhone2);
            this.m_GroupTelephone.Controls.Add(this.m_CheckPhone1);
            this.m_GroupTelephone.Controls.Add(this.m_CheckPhone0);
            this.m_GroupTelephone.Controls.Add(this.m_CheckSort);
            this.m_GroupTelephone.Location = new System.Drawing.Point(30, 315);
            this.m_GroupTelephone.Name = "m_GroupTelephone";
            this.m_GroupTelephone.Size = new System.Drawing.Size(700, 210);
            this.m_GroupTelephone.TabIndex = 1;
            this.m_GroupTelephone.TabStop = false;
            this.m_GroupTelephone.Text = " Telephone && Schedule Report ( 0 = default && 1 - 8 = Customize ) ";
            // 
            // m_Formula7
            // 
            this.m_Formula7.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_Formula7.Location = new System.Drawing.Point(460, 165);
            this.m_Formula7.Maximum = new decimal(new int[] {
            8,
            0,
            0,
            0});
            this.m_Formula7.Name = "m_Formula7";
            this.m_Formula7.Size = new System.Drawing.Size(100, 21);
            this.m_Formula7.TabIndex = 24;
            // 
            // m_Formula6
            // 
            this.m_Formula6.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_Formula6.Location = new System.Drawing.Point(460, 135);
            this.m_Formula6.Maximum = new decimal(new int[] {
            8,
            0,
            0,
            0});
            this.m_Formula6.Name = "m_Formula6";
            this.m_Formula6.Size = new System.Drawing.Size(100, 21);
            this.m_Formula6.TabIndex = 21;
            // 
            // m_Formula5
            // 
            this.m_Formula5.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_Formula5.Location = new System.Drawing.Point(460, 105);
            this.m_Formula5.Maximum = new decimal(new int[] {
            8,
            0,
            0,
            0});
            this.m_Formula5.Name = "m_Formula5";
            this.m_Formula5.Size = new System.Drawing.Size(100, 21);
            this.m_Formula5.TabIndex = 18;
            // 
            // m_Formula4
            // 
            this.m_Formula4.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_Formula4.Location = new System.Drawing.Point(460, 75);
            this.m_Formula4.Maximum = new decimal(new int[] {
            8,
            0,
            0,
            0});
            this.m_Formula4.Name = "m_Formula4";
            this.m_Formula4.Size = new System.Drawing.Size(100, 21);
            this.m_Formula4.TabIndex = 15;
            // 
            // m_Formula3
            // 
            this.m_Formula3.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_Formula3.Location = new System.Drawing.Point(120, 165);
            this.m_Formula3.Maximum = new decimal(new int[] {
            8,
            0,
            0,
            0});
            this.m_Formula3.Name = "m_Formula3";
            this.m_Formula3.Size = new System.Drawing.Size(100, 21);
            this.m_Formula3.TabIndex = 12;
            // 
            // m_Formula2
            // 
            this.m_Formula2.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_Formula2.Location = new System.Drawing.Point(120, 135);
            this.m_Formula2.Maximum = new decimal(new int[] {
            8,
            0,
            0,
            0});
            this.m_Formula2.Name = "m_Formula2";
            this.m_Formula2.Size = new System.Drawing.Size(100, 21);
            this.m_Formula2.TabIndex = 9;
            // 
            // m_Formula1
            // 
            this.m_Formula1.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_Formula1.Location = new System.Drawing.Point(120, 105);
            this.m_Formula1.Maximum = new decimal(new int[] {
            8,
            0,
            0,
            0});
            this.m_Formula1.Name = "m_Formula1";
            this.m_Formula1.Size = new System.Drawing.Size(100, 21);
            this.m_Formula1.TabIndex = 6;
            // 
            // m_Formula0
            // 
            this.m_Formula0.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_Formula0.Location = new System.Drawing.Point(120, 75);
            this.m_Formula0.Maximum = new decimal(new int[] {
            8,
            0,
            0,
            0});
            this.m_Formula0.Name = "m_Formula0";
            this.m_Formula0.Size = new System.Drawing.Size(100, 21);
            this.m_Formula0.TabIndex = 3;
            // 
            // m_LabelDiscount1
            // 
            this.m_LabelDiscount1.AutoSize = true;
            this.m_LabelDiscount1.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_LabelDiscount1.Location = new System.Drawing.Point(570, 35);
            this.m_LabelDiscount1.MinimumSize = new System.Drawing.Size(100, 20);
            this.m_LabelDiscount1.Name = "m_LabelDiscount1";
            this.m_LabelDiscount1.Size = new System.Drawing.Size(100, 20);
            this.m_LabelDiscount1.TabIndex = 29;
            this.m_LabelDiscount1.Text = "Discount %";
            this.m_LabelDiscount1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // m_LabelFormula1
            // 
            this.m_LabelFormula1.AutoSize = true;
            this.m_LabelFormula1.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_LabelFormula1.Location = new System.Drawing.Point(460, 35);
            this.m_LabelFormula1.MinimumSize = new System.Drawing.Size(100, 20);
            this.m_LabelFormula1.Name = "m_LabelFormula1";
            this.m_LabelFormula1.Size = new System.Drawing.Size(100, 20);
            this.m_LabelFormula1.TabIndex = 28;
            this.m_LabelFormula1.Text = "Formula";
            this.m_LabelFormula1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // m_LabelDiscount0
            // 
            this.m_LabelDiscount0.AutoSize = true;
            this.m_LabelDiscount0.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_LabelDiscount0.Location = new System.Drawing.Point(230, 35);
            this.m_LabelDiscount0.MinimumSize = new System.Drawing.Size(100, 20);
            this.m_LabelDiscount0.Name = "m_LabelDiscount0";
            this.m_LabelDiscount0.Size = new System.Drawing.Size(100, 20);
            this.m_LabelDiscount0.TabIndex = 27;
            this.m_LabelDiscount0.Text = "Discount %";
            this.m_LabelDiscount0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // m_LabelFormula0
            // 
            this.m_LabelFormula0.AutoSize = true;
            this.m_LabelFormula0.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_LabelFormula0.Location = new System.Drawing.Point(120, 35);
            this.m_LabelFormula0.MinimumSize = new System.Drawing.Size(100, 20);
            this.m_LabelFormula0.Name = "m_LabelFormula0";
            this.m_LabelFormula0.Size = new System.Drawing.Size(100, 20);
            this.m_LabelFormula0.TabIndex = 26;
            this.m_LabelFormula0.Text = "Formula";
            this.m_LabelFormula0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // m_Discount7
            // 
            this.m_Discount7.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_Discount7.Location = new System.Drawing.Point(570, 165);
            this.m_Discount7.Name = "m_Discount7";
            this.m_Discount7.Size = new System.Drawing.Size(100, 21);
            this.m_Discount7.TabIndex = 25;
            this.m_Discount7.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.TextNumber_KeyPress);
            // 
            // m_Discount6
            // 
            this.m_Discount6.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_Discount6.Location = new System.Drawing.Point(570, 135);
            this.m_Discount6.Name = "m_Discount6";
            this.m_Discount6.Size = new System.Drawing.Size(100, 21);
            this.m_Discount6.TabIndex = 22;
            this.m_Discount6.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.TextNumber_KeyPress);
            // 
            // m_Discount5
            // 
            this.m_Discount5.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_Discount5.Location = new System.Drawing.Point(570, 105);
            this.m_Discount5.Name = "m_Discount5";
            this.m_Discount5.Size = new System.Drawing.Size(100, 21);
            this.m_Discount5.TabIndex = 19;
            this.m_Discount5.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.TextNumber_KeyPress);
            // 
            // m_Discount4
            // 
            this.m_Discount4.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_Discount4.Location = new System.Drawing.Point(570, 75);
            this.m_Discount4.Name = "m_Discount4";
            this.m_Discount4.Size = new System.Drawing.Size(100, 21);
            this.m_Discount4.TabIndex = 16;
            this.m_Discount4.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.TextNumber_KeyPress);
            // 
            // m_Discount3
            // 
            this.m_Discount3.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_Discount3.Location = new System.Drawing.Point(230, 165);
            this.m_Discount3.Name = "m_Discount3";
            this.m_Discount3.Size = new System.Drawing.Size(100, 21);
            this.m_Discount3.TabIndex = 13;
            this.m_Discount3.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.TextNumber_KeyPress);
            // 
            // m_Discount2
            // 
            this.m_Discount2.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_Discount2.Location = new System.Drawing.Point(230, 135);
            this.m_Discount2.Name = "m_Discount2";
            this.m_Discount2.Size = new System.Drawing.Size(100, 21);
            this.m_Discount2.TabIndex = 10;
            this.m_Discount2.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.TextNumber_KeyPress);
            // 
            // m_Discount1
            // 
            this.m_Discount1.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_Discount1.Location = new System.Drawing.Point(230, 105);
            this.m_Discount1.Name = "m_Discount1";
            this.m_Discount1.Size = new System.Drawing.Size(100, 21);
            this.m_Discount1.TabIndex = 7;
            this.m_Discount1.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.TextNumber_KeyPress);
            // 
            // m_Discount0
            // 
            this.m_Discount0.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_Discount0.Location = new System.Drawing.Point(230, 75);
            this.m_Discount0.Name = "m_Discount0";
            this.m_Discount0.Size = new System.Drawing.Size(100, 21);
            this.m_Discount0.TabIndex = 4;
            this.m_Discount0.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.TextNumber_KeyPress);
            // 
            // m_CheckBusy
            // 
            this.m_CheckBusy.AutoSize = true;
            this.m_CheckBusy.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_CheckBusy.Location = new System.Drawing.Point(370, 35);
            this.m_CheckBusy.MinimumSize = new System.Drawing.Size(80, 20);
            this.m_CheckBusy.Name = "m_CheckBusy";
            this.m_CheckBusy.Size = new System.Drawing.Size(80, 20);
            this.m_CheckBusy.TabIndex = 1;
            this.m_CheckBusy.Text = "Busy";
            this.m_CheckBusy.UseVisualStyleBackColor = true;
            // 
            // m_CheckPhone7
            // 
            this.m_CheckPhone7.AutoSize = true;
            this.m_CheckPhone7.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_CheckPhone7.Location = new System.Drawing.Point(370, 165);
            this.m_CheckPhone7.MinimumSize = new System.Drawing.Size(80, 20);
            this.m_CheckPhone7.Name = "m_CheckPhone7";
            this.m_CheckPhone7.Size = new System.Drawing.Size(80, 20);
            this.m_CheckPhone7.TabIndex = 23;
            this.m_CheckPhone7.Text = "Tel Net";
            this.m_CheckPhone7.UseVisualStyleBackColor = true;
            // 
            // m_CheckPhone6
            // 
            this.m_CheckPhone6.AutoSize = true;
            this.m_CheckPhone6.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_CheckPhone6.Location = new System.Drawing.Point(370, 135);
            this.m_CheckPhone6.MinimumSize = new System.Drawing.Size(80, 20);
            this.m_CheckPhone6.Name = "m_CheckPhone6";
            this.m_CheckPhone6.Size = new System.Drawing.Size(80, 20);
            this.m_CheckPhone6.TabIndex = 20;
            this.m_CheckPhone6.Text = "Tie Line";
            this.m_CheckPhone6.UseVisualStyleBackColor = true;
            // 
            // m_CheckPhone5
            // 
            this.m_CheckPhone5.AutoSize = true;
            this.m_CheckPhone5.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_CheckPhone5.Location = new System.Drawing.Point(370, 105);
            this.m_CheckPhone5.MinimumSize = new System.Drawing.Size(80, 20);
            this.m_CheckPhone5.Name = "m_CheckPhone5";
            this.m_CheckPhone5.Size = new System.Drawing.Size(80, 20);
            this.m_CheckPhone5.TabIndex = 17;
            this.m_CheckPhone5.Text = "Overseas";
            this.m_CheckPhone5.UseVisualStyleBackColor = true;
            // 
            // m_CheckPhone4
            // 
            this.m_CheckPhone4.AutoSize = true;
            this.m_CheckPhone4.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_CheckPhone4.Location = new System.Drawing.Point(370, 75);
            this.m_CheckPhone4.MinimumSize = new System.Drawing.Size(80, 20);
            this.m_CheckPhone4.Name = "m_CheckPhone4";
            this.m_CheckPhone4.Size = new System.Drawing.Size(80, 20);
            this.m_CheckPhone4.TabIndex = 14;
            this.m_CheckPhone4.Text = "Long Dx";
            this.m_CheckPhone4.UseVisualStyleBackColor = true;
            // 
            // m_CheckPhone3
            // 
            this.m_CheckPhone3.AutoSize = true;
            this.m_CheckPhone3.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_CheckPhone3.Location = new System.Drawing.Point(30, 165);
            this.m_CheckPhone3.MinimumSize = new System.Drawing.Size(80, 20);
            this.m_CheckPhone3.Name = "m_CheckPhone3";
            this.m_CheckPhone3.Size = new System.Drawing.Size(80, 20);
            this.m_CheckPhone3.TabIndex = 11;
            this.m_CheckPhone3.Text = "Mobile";
            this.m_CheckPhone3.UseVisualStyleBackColor = true;
            // 
            // m_CheckPhone2
            // 
            this.m_CheckPhone2.AutoSize = true;
            this.m_CheckPhone2.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_CheckPhone2.Location = new System.Drawing.Point(30, 135);
            this.m_CheckPhone2.MinimumSize = new System.Drawing.Size(80, 20);
            this.m_CheckPhone2.Name = "m_CheckPhone2";
            this.m_CheckPhone2.Size = new System.Drawing.Size(80, 20);
            this.m_CheckPhone2.TabIndex = 8;
            this.m_CheckPhone2.Text = "Local";
            this.m_CheckPhone2.UseVisualStyleBackColor = true;
            // 
            // m_CheckPhone1
            // 
            this.m_CheckPhone1.AutoSize = true;
            this.m_CheckPhone1.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_CheckPhone1.Location = new System.Drawing.Point(30, 105);
            this.m_CheckPhone1.MinimumSize = new System.Drawing.Size(80, 20);
            this.m_CheckPhone1.Name = "m_CheckPhone1";
            this.m_CheckPhone1.Size = new System.Drawing.Size(80, 20);
            this.m_CheckPhone1.TabIndex = 5;
            this.m_CheckPhone1.Text = "Incoming";
            this.m_CheckPhone1.UseVisualStyleBackColor = true;
            // 
            // m_CheckPhone0
            // 
            this.m_CheckPhone0.AutoSize = true;
            this.m_CheckPhone0.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_CheckPhone0.Location = new System.Drawing.Point(30, 75);
            this.m_CheckPhone0.MinimumSize = new System.Drawing.Size(80, 20);
            this.m_CheckPhone0.Name = "m_CheckPhone0";
            this.m_CheckPhone0.Size = new System.Drawing.Size(80, 20);
            this.m_CheckPhone0.TabIndex = 2;
            this.m_CheckPhone0.Text = "Internal";
            this.m_CheckPhone0.UseVisualStyleBackColor = true;
            // 
            // m_CheckSort
            // 
            this.m_CheckSort.AutoSize = true;
            this.m_CheckSort.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_CheckSort.Location = new System.Drawing.Point(30, 35);
            this.m_CheckSort.MinimumSize = new System.Drawing.Size(80, 20);
            this.m_CheckSort.Name = "m_CheckSort";
            this.m_CheckSort.Size = new System.Drawing.Size(80, 20);
            this.m_CheckSort.TabIndex = 0;
            this.m_CheckSort.Text = "Sort";
            this.m_CheckSort.UseVisualStyleBackColor = true;
            // 
            // m_ButtonCancel
            // 
            this.m_ButtonCancel.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_ButtonCancel.Location = new System.Drawing.Point(460, 545);
            this.m_ButtonCancel.MinimumSize = new System.Drawing.Size(117, 35);
            this.m_ButtonCancel.Name = "m_ButtonCancel";
            this.m_ButtonCancel.Size = new System.Drawing.Size(117, 35);
            this.m_ButtonCancel.TabIndex = 3;
            this.m_ButtonCancel.Text = "Cancel";
            this.m_ButtonCancel.UseVisualStyleBackColor = true;
            this.m_ButtonCancel.Click += new System.EventHandler(this.ButtonCancel_Click);
            // 
            // m_ButtonOK
            // 
            this.m_ButtonOK.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_ButtonOK.Location = new System.Drawing.Point(190, 545);
            this.m_ButtonOK.MinimumSize = new System.Drawing.Size(117, 35);
            this.m_ButtonOK.Name = "m_ButtonOK";
            this.m_ButtonOK.Size = new System.Drawing.Size(117, 35);
            this.m_ButtonOK.TabIndex = 2;
            this.m_ButtonOK.Text = "OK";
            this.m_ButtonOK.UseVisualStyleBackColor = true;
            this.m_ButtonOK.Click += new System.EventHandler(this.ButtonOK_Click);
            // 
            // UserEditionDepartment
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.Controls.Add(this.m_ButtonCancel);
            this.Controls.Add(this.m_ButtonOK);
            this.Controls.Add(this.m_GroupTelephone);
            this.Controls.Add(this.m_GroupProperty);
            this.MinimumSize = new System.Drawing.Size(760, 600);
            this.Name = "UserEditionDepartment";
            this.Size = new System.Drawing.Size(760, 600);
            this.Load += new System.EventHandler(this.OnLoaded);
            this.m_GroupProperty.ResumeLayout(false);
            this.m_GroupProperty.PerformLayout();
            this.m_GroupTelephone.ResumeLayout(false);
            this.m_GroupTelephone.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.m_Formula7)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Formula6)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Formula5)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Formula4)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Formula3)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Formula2)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Formula1)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.m_Formula0)).EndInit();
            this.ResumeLayout(false);

        }
    }

}
