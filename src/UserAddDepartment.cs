/*
 * Wraps the designer-built fields in a panel whose string properties read and write the text boxes
 * directly, while Level converts between text and an integer. The host sets Language before the
 * control loads; OnLoaded then swaps the labels to Thai when it is 0 and leaves the designer's
 * English text otherwise. The Level and Number boxes share one key filter that lets through only
 * digits, commas and control keys. The three buttons do no work themselves and raise OK, Cancel
 * and department events for the host to handle.
 */
using System;
using System.Windows.Forms;

namespace WinForm {
  /// <summary>
  /// The user addition control of department.
  /// </summary>
  public partial class UserAddDepartment : UserControl {

    /// <summary>
    /// Defaults to 0, so a host that never sets Language gets the Thai labels.
    /// </summary>
    private int m_Language;

    /// <summary>
    /// The constructor.
    /// </summary>
    public UserAddDepartment()
    {
      InitializeComponent();
    }

    private void OnLoaded(object sender, EventArgs e) {
      // Runs once, on Load, so a later change to Language does not relabel the control.
      if (Language == 0) {
        // The thai language.
        m_GroupBox.Text = " หน่วยงาน/กลุ่ม ";
        m_FullName.Text = "ชื่อ";
        m_LabelLevel.Text = "ระดับ";
        m_LabelNumber.Text = "รหัส";
        m_LabelDepartment.Text = "หน่วยงาน";
        m_ButtonDepartment.Text = "เปลี่ยน";
      }
    }

    /// <summary>
    /// The name of department in thai.
    /// </summary>
    public string NameThai {
      get {
        return m_NameThai.Text;
      }
      set {
        m_NameThai.Text = value;
      }
    }

    /// <summary>
    /// The name of department in english.
    /// </summary>
    public string NameEnglish {
      get {
        return m_NameEnglish.Text;
      }
      set {
        m_NameEnglish.Text = value;
      }
    }

    /// <summary>
    /// The department of hierarchy.
    /// </summary>
    public string Department {
      get {
        return m_TextDepartment.Text;
      }
      set {
        m_TextDepartment.Text = value;
      }
    }

    /// <summary>
    /// The ID code of department.
    /// </summary>
    public string Code {
      get {
        return m_TextCode.Text;
      }
      set {
        m_TextCode.Text = value;
      }
    }

    /// <summary>
    /// The level of department.
    /// </summary>
    public int Level {
      get {
        double result;
        // Empty or unparsable text yields 0, and a fraction is cut toward zero, so 3.9 gives 3.
        if (Double.TryParse(m_TextLevel.Text, out result)) {
          // The number can be parsed a double number.
          return (int)Math.Truncate(result);
        }
        return 0;
      }
      set {
        // The "0" format writes a plain whole number, such as 5 as "5", with no separators.
        m_TextLevel.Text = string.Format("{0:0}", value);
      }
    }

    /// <summary>
    /// The department number.
    /// </summary>
    public string Number {
      get {
        return m_TextNumber.Text;
      }
      set {
        m_TextNumber.Text = value;
      }
    }

    /// <summary>
    /// Override of dispose method.
    /// </summary>
    /// <param name="disposing"></param>
    protected override void Dispose(bool disposing) {
      if (disposing && (components != null)) {
        components.Dispose();
      }
      base.Dispose(disposing);
    }

    /// <summary>
    /// The language code. 0 = Thai and 1 = English.
    /// </summary>
    public int Language {
      get {
        return m_Language;
      }
      set {
        m_Language = value;
      }
    }

    /// <summary>
    /// An event for the button ok was clicked.
    /// </summary>
    public event EventHandler OnEventOK;

    /// <summary>
    /// An event for the button cancel was clicked.
    /// </summary>
    public event EventHandler OnEventCancel;

    /// <summary>
    /// An event for the changing data of department.
    /// </summary>
    public event EventHandler OnEventDepartment;

    private void ButtonOK_Click(object sender, EventArgs e) {
      // Passes the clicked button, not this control, as the sender.
      OnEventOK.Invoke(sender, e);
    }

    private void ButtonCancel_Click(object sender, EventArgs e) {
      OnEventCancel.Invoke(sender, e);
    }

    private void ButtonDepartment_Click(object sender, EventArgs e) {
      OnEventDepartment.Invoke(sender, e);
    }

    /// <summary>
    /// For control of input integer value.<br/>
    /// The event is verified complete of text box.
    /// </summary>
    /// <param name="sender"></param>
    /// <param name="e"></param>
    private void TextInteger_KeyPress(object sender, KeyPressEventArgs e) {
      // Control keys such as Backspace still pass, and setting Handled drops any other key before
      // it reaches the box.
      if (Char.IsControl(e.KeyChar) == false && Char.IsDigit(e.KeyChar) == false
          && e.KeyChar != ',') {
        // Cancel the event.
        e.Handled = true;
      }
    }
  }
}
