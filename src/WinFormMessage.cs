/*
 * Shows a grid of standard Windows message boxes on demand, one button per pairing of the six
 * MessageBoxButtons sets with each of the nine MessageBoxIcon names. The constructor runs the
 * designer setup, which builds the 54 buttons and attaches each Click event to the matching
 * handler here. A click calls MessageBox.Show with the same fixed text and caption, plus that
 * pairing's buttons and icon. The call is modal: it blocks the handler until the box closes, then
 * returns a DialogResult that is compared with OK. Handlers share no state, so they can be clicked
 * in any order and any number of times.
 */
using System;
using System.Windows.Forms;

namespace WinForm
{
    public partial class WinFormMessage : Form
    {
        /// <summary>
        /// Building the form only creates the controls. No message box appears until a button is
        /// clicked.
        /// </summary>
        public WinFormMessage()
        {
            // This must run first. It creates all 54 buttons and hooks their Click events; without
            // it the form opens empty and none of the handlers below can fire.
            InitializeComponent();
        }

        /// <summary>
        /// Shows Yes, No and Cancel with the Asterisk icon. Because a Cancel button is present, Esc
        /// or the title-bar close button returns Cancel.
        /// </summary>
        private void button_YesNoCancel_Asterisk_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.YesNoCancel, System.Windows.Forms.MessageBoxIcon.Asterisk);
            if ( result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// Passes Hand rather than Error, but MessageBoxIcon defines Error, Hand and Stop as one
        /// value, so the box shows the error icon its button names.
        /// </summary>
        private void button_YesNoCancel_Error_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.YesNoCancel, System.Windows.Forms.MessageBoxIcon.Hand);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// Exclamation icon with three choices; the returned DialogResult is Yes, No or Cancel,
        /// depending on how the box is closed.
        /// </summary>
        private void button_YesNoCancel_Exclamation_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.YesNoCancel, System.Windows.Forms.MessageBoxIcon.Exclamation);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// Same icon as the Error and Stop handlers of this row, since those enum names alias Hand;
        /// only the button label on the form differs.
        /// </summary>
        private void button_YesNoCancel_Hand_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.YesNoCancel, System.Windows.Forms.MessageBoxIcon.Hand);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// Passes Asterisk for the Information button. The two enum names share one value, so the
        /// icon is identical to the Asterisk handler's.
        /// </summary>
        private void button_YesNoCancel_Information_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.YesNoCancel, System.Windows.Forms.MessageBoxIcon.Asterisk);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// None omits the icon, leaving only the text and the Yes, No and Cancel buttons.
        /// </summary>
        private void button_YesNoCancel_None_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.YesNoCancel, System.Windows.Forms.MessageBoxIcon.None);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// Question icon with Yes, No and Cancel. The call does not return until one is chosen or
        /// the box is dismissed, so the form stays blocked meanwhile.
        /// </summary>
        private void button_YesNoCancel_Question_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.YesNoCancel, System.Windows.Forms.MessageBoxIcon.Question);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// Stop is passed as its alias Hand, which makes this box identical to the Error and Hand
        /// boxes of the YesNoCancel row.
        /// </summary>
        private void button_YesNoCancel_Stop_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.YesNoCancel, System.Windows.Forms.MessageBoxIcon.Hand);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// Warning is passed as Exclamation, which has the same enum value, so the warning icon
        /// appears beside Yes, No and Cancel.
        /// </summary>
        private void button_YesNoCancel_Warning_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.YesNoCancel, System.Windows.Forms.MessageBoxIcon.Exclamation);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// With YesNo there is no Cancel button, so the result is Yes or No and pressing Esc does
        /// not dismiss the box.
        /// </summary>
        private void button_YesNo_Asterisk_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Asterisk);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// Hand is passed for the Error button; both names map to one enum value, so the error
        /// symbol is shown.
        /// </summary>
        private void button_YesNo_Error_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Hand);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// Exclamation icon over Yes and No; the result can only be one of those two buttons.
        /// </summary>
        private void button_YesNo_Exclamation_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Exclamation);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// Hand icon, the same one the Error and Stop handlers of this row produce through the
        /// shared enum value.
        /// </summary>
        private void button_YesNo_Hand_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Hand);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// Information is requested as Asterisk, its enum alias, so this box looks the same as the
        /// one from the Asterisk button.
        /// </summary>
        private void button_YesNo_Information_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Asterisk);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// No icon: the box holds only the fixed text and the Yes and No buttons.
        /// </summary>
        private void button_YesNo_None_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.None);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// Question icon with Yes and No. The handler waits on the modal call and reaches the
        /// comparison below only after the box closes.
        /// </summary>
        private void button_YesNo_Question_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Question);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// Stop maps to Hand in MessageBoxIcon, so this box matches the Error and Hand boxes of the
        /// YesNo row.
        /// </summary>
        private void button_YesNo_Stop_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Hand);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// Warning maps to Exclamation, so the icon matches the Exclamation box of this row.
        /// </summary>
        private void button_YesNo_Warning_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Exclamation);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// Retry and Cancel with the Asterisk icon. The result is Retry or Cancel, and Esc or
        /// closing the box gives Cancel.
        /// </summary>
        private void button_RetryCancel_Asterisk_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.RetryCancel, System.Windows.Forms.MessageBoxIcon.Asterisk);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// Error is passed as Hand, the same enum value, together with the Retry and Cancel
        /// buttons.
        /// </summary>
        private void button_RetryCancel_Error_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.RetryCancel, System.Windows.Forms.MessageBoxIcon.Hand);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// Exclamation icon. Pressing Retry returns Retry; the Cancel button, Esc or the close
        /// button return Cancel.
        /// </summary>
        private void button_RetryCancel_Exclamation_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.RetryCancel, System.Windows.Forms.MessageBoxIcon.Exclamation);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// Hand icon with Retry and Cancel, visually identical to the Error and Stop boxes of this
        /// row.
        /// </summary>
        private void button_RetryCancel_Hand_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.RetryCancel, System.Windows.Forms.MessageBoxIcon.Hand);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// Asterisk is passed for Information. The aliased values give the same icon as the
        /// Asterisk box.
        /// </summary>
        private void button_RetryCancel_Information_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.RetryCancel, System.Windows.Forms.MessageBoxIcon.Asterisk);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// No icon with Retry and Cancel. Control returns to the form only after the box closes.
        /// </summary>
        private void button_RetryCancel_None_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.RetryCancel, System.Windows.Forms.MessageBoxIcon.None);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// Question icon over the Retry and Cancel buttons, blocking until one is chosen or the box
        /// is dismissed.
        /// </summary>
        private void button_RetryCancel_Question_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.RetryCancel, System.Windows.Forms.MessageBoxIcon.Question);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// Stop is requested through Hand, its alias, alongside Retry and Cancel.
        /// </summary>
        private void button_RetryCancel_Stop_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.RetryCancel, System.Windows.Forms.MessageBoxIcon.Hand);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// Warning is requested through Exclamation, its alias, alongside Retry and Cancel.
        /// </summary>
        private void button_RetryCancel_Warning_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.RetryCancel, System.Windows.Forms.MessageBoxIcon.Exclamation);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// OK and Cancel with the Asterisk icon. Pressing OK returns OK, while Cancel, Esc or the
        /// close button return Cancel.
        /// </summary>
        private void button_OKCancel_Asterisk_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.OKCancel, System.Windows.Forms.MessageBoxIcon.Asterisk);
            // Pressing OK takes the first branch. Cancel, Esc or closing the box falls through to
            // else.
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// Error is requested through its alias Hand, with OK and Cancel.
        /// </summary>
        private void button_OKCancel_Error_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.OKCancel, System.Windows.Forms.MessageBoxIcon.Hand);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// Exclamation icon with OK and Cancel; the result is OK only when the OK button is used.
        /// </summary>
        private void button_OKCancel_Exclamation_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.OKCancel, System.Windows.Forms.MessageBoxIcon.Exclamation);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// Hand icon with OK and Cancel, matching the Error and Stop boxes of this row.
        /// </summary>
        private void button_OKCancel_Hand_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.OKCancel, System.Windows.Forms.MessageBoxIcon.Hand);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// Information is requested through its alias Asterisk, with OK and Cancel.
        /// </summary>
        private void button_OKCancel_Information_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.OKCancel, System.Windows.Forms.MessageBoxIcon.Asterisk);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// No icon, just the fixed text with OK and Cancel.
        /// </summary>
        private void button_OKCancel_None_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.OKCancel, System.Windows.Forms.MessageBoxIcon.None);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// Question icon with OK and Cancel; the handler resumes once the modal box returns.
        /// </summary>
        private void button_OKCancel_Question_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.OKCancel, System.Windows.Forms.MessageBoxIcon.Question);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// Stop is requested through its alias Hand, with OK and Cancel.
        /// </summary>
        private void button_OKCancel_Stop_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.OKCancel, System.Windows.Forms.MessageBoxIcon.Hand);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// Warning is requested through its alias Exclamation, with OK and Cancel.
        /// </summary>
        private void button_OKCancel_Warning_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.OKCancel, System.Windows.Forms.MessageBoxIcon.Exclamation);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// Abort, Retry and Ignore with the Asterisk icon. With no Cancel button, the result is
        /// Abort, Retry or Ignore, and Esc has no effect.
        /// </summary>
        private void button_AbortRetryIgnore_Asterisk_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.AbortRetryIgnore, System.Windows.Forms.MessageBoxIcon.Asterisk);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// Error is passed as its alias Hand, beside Abort, Retry and Ignore.
        /// </summary>
        private void button_AbortRetryIgnore_Error_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.AbortRetryIgnore, System.Windows.Forms.MessageBoxIcon.Hand);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// Exclamation icon with the three Abort, Retry and Ignore buttons; the result names
        /// whichever was pressed.
        /// </summary>
        private void button_AbortRetryIgnore_Exclamation_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.AbortRetryIgnore, System.Windows.Forms.MessageBoxIcon.Exclamation);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// Hand icon with Abort, Retry and Ignore, identical in look to the Error and Stop boxes of
        /// this row.
        /// </summary>
        private void button_AbortRetryIgnore_Hand_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.AbortRetryIgnore, System.Windows.Forms.MessageBoxIcon.Hand);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// Information is passed as its alias Asterisk, so this box matches the Asterisk one.
        /// </summary>
        private void button_AbortRetryIgnore_Information_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.AbortRetryIgnore, System.Windows.Forms.MessageBoxIcon.Asterisk);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// No icon, only the text above the Abort, Retry and Ignore buttons.
        /// </summary>
        private void button_AbortRetryIgnore_None_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.AbortRetryIgnore, System.Windows.Forms.MessageBoxIcon.None);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// Question icon with Abort, Retry and Ignore; the box stays open until one of the three is
        /// pressed.
        /// </summary>
        private void button_AbortRetryIgnore_Question_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.AbortRetryIgnore, System.Windows.Forms.MessageBoxIcon.Question);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// Stop is passed as its alias Hand, beside Abort, Retry and Ignore.
        /// </summary>
        private void button_AbortRetryIgnore_Stop_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.AbortRetryIgnore, System.Windows.Forms.MessageBoxIcon.Hand);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }
        
        /// <summary>
        /// Warning is passed as its alias Exclamation, beside Abort, Retry and Ignore.
        /// </summary>
        private void button_AbortRetryIgnore_Warning_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.AbortRetryIgnore, System.Windows.Forms.MessageBoxIcon.Exclamation);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// Single OK button with the Asterisk icon. Pressing OK, pressing Esc and using the close
        /// button all return OK.
        /// </summary>
        private void button_OK_Asterisk_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Asterisk);
            // Every way of closing an OK-only box yields OK, so this first branch is the one
            // taken.
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// Error is requested through its alias Hand, with only an OK button.
        /// </summary>
        private void button_OK_Error_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// Exclamation icon with a single OK button; the result is always OK.
        /// </summary>
        private void button_OK_Exclamation_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// Hand icon with OK, matching the Error and Stop boxes of this row.
        /// </summary>
        private void button_OK_Hand_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// Information is requested through its alias Asterisk, with only an OK button.
        /// </summary>
        private void button_OK_Information_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Asterisk);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// No icon, just the fixed text and an OK button.
        /// </summary>
        private void button_OK_None_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.None);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// Question icon with a single OK button; the handler resumes when the box is closed.
        /// </summary>
        private void button_OK_Question_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Question);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// Stop is requested through its alias Hand, with only an OK button.
        /// </summary>
        private void button_OK_Stop_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }

        /// <summary>
        /// Warning is requested through its alias Exclamation, with only an OK button.
        /// </summary>
        private void button_OK_Warning_Click(object sender, EventArgs e)
        {
            System.Windows.Forms.DialogResult result = System.Windows.Forms.MessageBox.Show("内容", "标题", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation);
            if (result == System.Windows.Forms.DialogResult.OK)
            {
            }
            else
            {
            }
        }
    }
}
