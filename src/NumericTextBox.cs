/*
 * Text boxes that filter keystrokes. NumericTextBox accepts digits, Backspace and optionally a
 * space, and clamps any number assigned through Text to MaxLength digits. The nested
 * PhoneNumTextBox accepts digits and a few dialing characters, lowering W, T and P.
 */
using System;
using System.Windows.Forms;

namespace WinForm
{
    public class NumericTextBox : TextBox
    {
        public bool AllowSpace { get; set; }
        public int IntValue
        {
            // Unparsable text, including empty text, reads as 0.
            get
            {
                int iRet;
                if (!Int32.TryParse(Text, out iRet))
                    iRet = 0;

                return iRet;
            }
        }

        public override string Text
        {
            get { return base.Text; }
            // Null and empty are kept as they are; other text is parsed and clamped, so
            // non-numeric text becomes 0.
            set { base.Text = String.IsNullOrEmpty(value) ? value : GetValidDigit(value).ToString(); }
        }

        private int GetValidDigit(int _iDigit)
        {
            // Example with MaxLength 3: 12345 has log10 about 4.09, at least 3, so the loop builds
            // 9 + 90 + 900 = 999, and -5000 gives -999. Since log10 of 1000 is exactly 3, 1000
            // also becomes 999, while 0 gives negative infinity and passes through.
            if (Math.Log10(Math.Abs(_iDigit)) >= MaxLength)
            {
                int iRet = 0;
                for (int i = 0; i < MaxLength;)
                {
                    iRet += 9 * (int)Math.Pow(10, i++);
                }

                return _iDigit < 0 ? iRet * -1 : iRet;
            }

            return _iDigit;
        }

        private int GetValidDigit(string _strDigit)
        {
            int iDigit = 0;

            if (!String.IsNullOrEmpty(_strDigit) && Int32.TryParse(_strDigit, out iDigit))
                iDigit = GetValidDigit(iDigit);

            return iDigit;
        }

        protected override void OnKeyPress(KeyPressEventArgs e)
        {
            base.OnKeyPress(e);
            // Only digits and Backspace (8) are typed, and a space when AllowSpace is set.
            if (char.IsDigit(e.KeyChar)) return;
            if (e.KeyChar == 8) return;
            if (AllowSpace && e.KeyChar == ' ') return;
            e.Handled = true;
        }
        /// <summary>
        /// A TextBox that only allow to input: 
        ///     (1) digits (2) '+' (3) '*' (4) '#' (5) 'W' (6) 'w" (7) 'T" (8) 't" (9) 'P" (10) 'p"
        /// </summary>
        public class PhoneNumTextBox : TextBox
        {
            /// <summary>
            /// Backspace, lowercase w, t and p, and '+', '*' and '#' pass unchanged; uppercase W, T
            /// and P are replaced by their lowercase forms; all other keys are dropped.
            /// </summary>
            protected override void OnKeyPress(KeyPressEventArgs e)
            {
                base.OnKeyPress(e);
                if (Char.IsDigit(e.KeyChar)) return;
                if (e.KeyChar == 8 || 'w' == e.KeyChar || 't' == e.KeyChar || 'p' == e.KeyChar || '+' == e.KeyChar || '*' == e.KeyChar) return;
                if ('#' == e.KeyChar) return;
                if ('W' == e.KeyChar)
                {
                    e.KeyChar = 'w';
                    return;
                }

                if ('T' == e.KeyChar)
                {
                    e.KeyChar = 't';
                    return;
                }

                if ('P' == e.KeyChar)
                {
                    e.KeyChar = 'p';
                    return;
                }

                e.Handled = true;
            }
        }
    }
}
