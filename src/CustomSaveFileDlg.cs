/*
 * Shows the Win32 Save As dialog through GetSaveFileName with a hook procedure that can add up to
 * two check boxes, read-only and password protect, below the file name box. ShowDialog fills an
 * OPENFILENAME structure, records the screen to centre on and passes HookProc, which the system
 * then calls while the dialog is open. On WM_INITDIALOG the hook centres and enlarges the dialog
 * and creates the requested check boxes. On CDN_FILEOK it copies their states into the fields read
 * by ReadOnlySelected and EncryptionSelected, and on WM_DESTROY it destroys them. After a
 * successful call FileName returns the chosen path.
 */
using System;
using System.Runtime.InteropServices;
using System.Windows.Forms;
using System.IO;

namespace WinForm
{
    public class CustomSaveFileDlg
    {
        //
        // Constants - Windows API
        //

        // CommDlg
        const int OFN_ENABLEHOOK    = 0x00000020;

        // CommDlg
        const int OFN_EXPLORER = 0x00080000;
        const int OFN_FILEMUSTEXIST = 0x00001000;
        const int OFN_HIDEREADONLY = 0x00000004;
        const int OFN_CREATEPROMPT = 0x00002000;
        const int OFN_NOTESTFILECREATE = 0x00010000;
        const int OFN_OVERWRITEPROMPT = 0x00000002;
        const int OFN_PATHMUSTEXIST = 0x00000800;

        const int SWP_NOSIZE = 0x0001;
        const int SWP_NOMOVE = 0x0002;
        const int SWP_NOZORDER = 0x0004;
        const int WM_INITDIALOG = 0x0110;
        const int WM_DESTROY = 0x0002;
        const int WM_SETFONT = 0x0030;
        const int WM_GETFONT = 0x0031;

        // windows standard style
        const UInt32 WS_VISIBLE = 0x10000000;
        const UInt32 WS_CHILD = 0x40000000;
        const UInt32 WS_TABSTOP = 0x00010000;

        // button style
        const int BS_AUTOCHECKBOX = 0x03;

        const int CDN_FILEOK = -606;
        const int WM_NOTIFY = 0x004E;
        const int BM_GETSTATE = 242;
        const int BST_CHECKED = 1;

        /// <summary>
        /// Window handles of the created check boxes, zero when not created; they are set in
        /// WM_INITDIALOG and cleared again in WM_DESTROY.
        /// </summary>
        private int m_ReadonlyHandle;
        private int m_PasswdHandle;
        /// <summary>
        /// Check box states captured when the user confirms a file name; they start false and keep
        /// their last value if the dialog is cancelled or the box was not requested.
        /// </summary>
        private bool m_bCheckBoxReadOnly;
        private bool m_bCheckBoxEncrypt;
        /// <summary>
        /// Set only by the two-argument constructor; they decide which check boxes exist and how
        /// much the dialog grows.
        /// </summary>
        private bool m_bReadOnly;
        private bool m_bEncrypt;

        //
        // C# implementation of DllImport - Native ("win 32") Windows API functions
        //      GetSaveFileName - Used to display "File/Save As" dialog
        //

        [DllImport("Comdlg32.dll", EntryPoint = "GetSaveFileName", CharSet = CharSet.Auto, SetLastError = true)]
        static extern bool GetSaveFileName(ref OPENFILENAME lpofn);

        [DllImport("Comdlg32.dll", EntryPoint = "CommDlgExtendedError")]
        static extern int CommDlgExtendedError();

        [DllImport("user32.dll", EntryPoint = "SetWindowPos")]
        static extern bool SetWindowPos(int hWnd, int hWndInsertAfter, int X, int Y, int cx, int cy,
                                        UInt32 uFlags);

        [DllImport("user32.dll", EntryPoint = "GetWindowRect")]
        static extern bool GetWindowRect(int hWnd, ref RECT lpRect);

        [DllImport("user32.dll", EntryPoint = "GetParent")]
        static extern int GetParent(int hWnd);

        [DllImport("user32.dll", CharSet = CharSet.Auto)]
        static extern bool SetWindowText(int hWnd, string lpString);

        [DllImport("user32.dll")]
        static extern int SendMessage(int hWnd, int Msg, int wParam, int lParam);

        [DllImport("user32.dll", CharSet = CharSet.Auto)]
        static extern int SendMessage(int hWnd, int Msg, int wParam, string lParam);

        [DllImport("user32.dll")]
        static extern bool DestroyWindow(int hwnd);

        [DllImport("user32.dll", CharSet = CharSet.Auto)]
        static extern int GetDlgItem(int hDlg, int nIDDlgItem);

        [DllImport("user32.dll", CharSet = CharSet.Auto)]
        static extern int CreateWindowEx(
            int dwExStyle,
            string lpClassName,
            string lpWindowName,
            UInt32 dwStyle,
            int x,
            int y,
            int nWidth,
            int nHeight,
            int hWndParent,
            int hMenu,
            int hInstance,
            int lpParam
            );

        [DllImport("user32.dll")]
        static extern bool ScreenToClient(int hWnd, ref POINT lpPoint);
            
        //
        // member vars
        //

        public string Filter { get; set; }

        /// <summary>
        /// Caption of the dialog, read from the localized resources.
        /// </summary>
        private readonly string m_Title = Localization.Properties.Resources.g_strSaveFileAs;

        /// <summary>
        /// Also seeds the file name box: ShowDialog copies it into the buffer, so a second call
        /// starts from the previously chosen path.
        /// </summary>
        private string m_FileName = String.Empty;
        public string FileName
        {
            get { return m_FileName; }
        }

        public bool ReadOnlySelected
        {
            get { return m_bCheckBoxReadOnly; }
        }

        public bool EncryptionSelected
        {
            get { return m_bCheckBoxEncrypt; }
        }

        private string m_DefaultExt = String.Empty;
        /// <summary>
        /// Write-only; passed as lpstrDefExt so the dialog can append it to a name typed without an
        /// extension.
        /// </summary>
        public string DefaultExt
        {
            set { m_DefaultExt = value; }
        }

        /// <summary>
        /// Screen the dialog is centred on; ShowDialog must set it before GetSaveFileName because
        /// HookProc reads its bounds in WM_INITDIALOG.
        /// </summary>
        private Screen m_ActiveScreen;
        /// <summary>
        /// Without the flags no check boxes are added and the dialog is only centred.
        /// </summary>
        public CustomSaveFileDlg()
        {}

        public CustomSaveFileDlg(bool _bReadOnly, bool _bEncrypt)
        {
            m_bReadOnly = _bReadOnly;
            m_bEncrypt = _bEncrypt;
        }

        /// <summary>
        /// Header of a WM_NOTIFY message; the hook reads only its notification code.
        /// </summary>
        private struct NMHDR
        {
            public int HwndFrom;
            public int IdFrom;
            public int Code;
        } // NMHDR

        /// <summary>
        /// Signature of the hook procedure GetSaveFileName calls with each dialog message.
        /// </summary>
        private delegate int OFNHookProcDelegate(int _hdlg, int _msg, int _wParam, int _lParam);
        // Passed to Win32 API function:  GetSaveFileName()
        [StructLayout(LayoutKind.Sequential, CharSet = CharSet.Auto)]
        private struct OPENFILENAME
        {
            /// <summary>
            /// Field order and sizes follow the Win32 OPENFILENAME layout, because the structure is
            /// marshalled by position; lStructSize tells the system which layout is passed.
            /// </summary>
            public int lStructSize;
            public IntPtr hwndOwner;
            public int hInstance;
            [MarshalAs(UnmanagedType.LPTStr)]
            public string lpstrFilter;
            [MarshalAs(UnmanagedType.LPTStr)]
            public string lpstrCustomFilter;
            public int nMaxCustFilter;
            public int nFilterIndex;
            [MarshalAs(UnmanagedType.LPTStr)]
            public string lpstrFile;
            public int nMaxFile;
            [MarshalAs(UnmanagedType.LPTStr)]
            public string lpstrFileTitle;
            public int nMaxFileTitle;
            [MarshalAs(UnmanagedType.LPTStr)]
            public string lpstrInitialDir;
            [MarshalAs(UnmanagedType.LPTStr)]
            public string lpstrTitle;
            public int Flags;
            public Int16 nFileOffset;
            public Int16 nFileExtension;
            [MarshalAs(UnmanagedType.LPTStr)]
            public string lpstrDefExt;
            public int lCustData;
            public OFNHookProcDelegate lpfnHook;
            [MarshalAs(UnmanagedType.LPTStr)]
            public string lpTemplateName;
            /// <summary>
            /// The last three fields take 12 bytes, the amount ShowDialog subtracts from
            /// lStructSize for systems outside the NT family.
            /// </summary>
            public int pvReserved;
            public int dwReserved;
            public int FlagsEx;
        }


        /// <summary>
        /// hdlg is the hook's child dialog, so its parent is the visible Save As window that gets
        /// moved and receives the check boxes.
        /// </summary>
        private int HookProc(int hdlg, int msg, int wParam, int lParam)
        {
            switch (msg)
            {
                case WM_INITDIALOG:
                    {
                        var screenBound = m_ActiveScreen.Bounds;
                        var formRect = new RECT();

                        var formHandle = GetParent(hdlg);

                        GetWindowRect(formHandle, ref formRect);

                        // Center the form in the display
                        var left = (screenBound.Right + screenBound.Left - (formRect.Right - formRect.Left)) / 2;
                        // Example: a screen spanning 0 to 1920 and a dialog 600 wide gives left =
                        // (1920 + 0 - 600) / 2 = 660; top is found the same way. The centring uses
                        // the original height, not the enlarged one.
                        var top = (screenBound.Bottom + screenBound.Top - (formRect.Bottom - formRect.Top)) / 2;

                        var height = formRect.Bottom - formRect.Top;

                        // Each requested check box adds 22 pixels, so a 400-high dialog with both
                        // boxes becomes 444.
                        height += m_bEncrypt ? 22 : 0;
                        height += m_bReadOnly ? 22 : 0;

                        // SWP_NOZORDER keeps the window's stacking order while both position and
                        // size change.
                        SetWindowPos(formHandle,
                                     0,
                                     left,
                                     top,
                                     formRect.Right - formRect.Left,
                                     height,
                                     SWP_NOZORDER);

                        // attach customized control
                        int hInput = GetDlgItem(formHandle, 1089 /*file name input box*/);

                        // The check boxes are placed from the lower-left corner of the file name
                        // box, converted from screen to the dialog's client coordinates because
                        // child windows are positioned in client space.
                        var inputRect = new RECT();
                        GetWindowRect(hInput, ref inputRect);

                        var rcFrame = new POINT { X = inputRect.Left, Y = inputRect.Bottom };
                        ScreenToClient(formHandle, ref rcFrame);

                        // The check boxes take the file name box's font so their text matches the
                        // dialog.
                        int iFontHandle = SendMessage(hInput, WM_GETFONT, 0, 0);

                        if (m_bReadOnly)
                        {
                            // The read-only box sits 11 pixels below the file name box and is 200
                            // by 25 pixels.
                            m_ReadonlyHandle = CreateWindowEx(0, "BUTTON", "read_only", WS_CHILD | WS_VISIBLE | WS_TABSTOP | BS_AUTOCHECKBOX, rcFrame.X, rcFrame.Y + 11,
                                200, 25, formHandle, 0, 0, 0);

                            SetWindowText(m_ReadonlyHandle, Localization.Properties.Resources.g_strSaveAsReadOnly);

                            // lParam 0 sets the font without forcing an immediate redraw.
                            SendMessage(m_ReadonlyHandle, WM_SETFONT, iFontHandle, 0 /*display immediately: 0=>disable*/);
                        }

                        if (m_bEncrypt)
                        {
                            // With both boxes this one goes 31 pixels below the file name box, 20
                            // below the read-only box; alone it takes the 11-pixel slot.
                            m_PasswdHandle = CreateWindowEx(0, "BUTTON", "password_protect", WS_CHILD | WS_VISIBLE | WS_TABSTOP | BS_AUTOCHECKBOX, rcFrame.X, rcFrame.Y + (m_bReadOnly ? 31 : 11),
                                200, 25, formHandle, 0, 0, 0);

                            SetWindowText(m_PasswdHandle, Localization.Properties.Resources.g_strPasswordProtect);

                            SendMessage(m_PasswdHandle, WM_SETFONT, iFontHandle, 0 /*display immediately: 0=>disable*/);
                        }
                        break;
                    }
                case WM_NOTIFY:
                    // lParam points to the notification header; only CDN_FILEOK, sent when the
                    // user confirms a file name, is handled, so the states are read just before
                    // the dialog closes.
                    var nmhdr = Marshal.PtrToStructure(new IntPtr(lParam), typeof (NMHDR));
                    var ofNotify = (NMHDR) nmhdr;
                    if (CDN_FILEOK != ofNotify.Code) break;

                    // BM_GETSTATE returns a bit mask; only the checked bit is tested, so focus or
                    // pressed bits do not affect the result.
                    if (m_bReadOnly)
                        m_bCheckBoxReadOnly = (SendMessage(m_ReadonlyHandle, BM_GETSTATE, 0, 0) & BST_CHECKED) == BST_CHECKED;

                    if (m_bEncrypt)
                        m_bCheckBoxEncrypt = (SendMessage(m_PasswdHandle, BM_GETSTATE, 0, 0) & BST_CHECKED) == BST_CHECKED;

                    break;
                case WM_DESTROY:
                    // Destroying and zeroing the handles means a later WM_DESTROY or a reused
                    // instance finds no stale handle.
                    if (0 != m_ReadonlyHandle)
                    {
                        DestroyWindow(m_ReadonlyHandle);
                        m_ReadonlyHandle = 0;
                    }

                    if (0 != m_PasswdHandle)
                    {
                        DestroyWindow(m_PasswdHandle);
                        m_PasswdHandle = 0;
                    }

                    break;
            }

            // Returning 0 leaves default handling of every message to the dialog.
            return 0;
        }

        private struct RECT 
        {
            public int Left;
            public int Top;
            public int Right;
            public int Bottom;
        }

        private struct POINT 
        {
            public int X;
            public int Y;
        }

        //
        // Creates the Win32 structure, fills it in, and uses the Win32
        // call GetSaveFileName() to prompt the user for a file name to save
        //
        public DialogResult ShowDialog()
        {
            //get data struct size
            OPENFILENAME ofn = new OPENFILENAME();
            
            // The size is taken from the full structure and shortened below for systems outside
            // the NT family. Filter must be set before this method, since its '|' separators are
            // replaced by null characters with one more null appended.
            ofn.lStructSize = Marshal.SizeOf(ofn);
   
            //file types that will be allowed
            ofn.lpstrFilter = this.Filter.Replace('|', '\0') + '\0';
            //new buffer allocated for file name to be returned
            ofn.lpstrFile = this.m_FileName + new string(' ', 512);
            // The buffer length counts the seeded name plus 512 padding spaces, so a 20-character
            // name gives nMaxFile 532.
            ofn.nMaxFile = ofn.lpstrFile.Length;
            //new buffer allocated for file title
            ofn.lpstrFileTitle = Path.GetFileName(this.m_FileName) + new string(' ', 512);
            ofn.nMaxFileTitle = ofn.lpstrFileTitle.Length;
            //window caption, initial path and flags
            ofn.lpstrTitle = m_Title;
            ofn.lpstrDefExt = m_DefaultExt;

            // With an active form the dialog is owned by it and centred on that form's screen;
            // otherwise it has no owner and is centred on the primary screen.
            if (null != Form.ActiveForm)
            {
                ofn.hwndOwner = Form.ActiveForm.Handle;
                m_ActiveScreen = Screen.FromControl(Form.ActiveForm);
            }
            else
            {
                m_ActiveScreen = Screen.PrimaryScreen;
            }

            // The dialog asks before overwriting, requires an existing folder, does not
            // test-create the file, uses the Explorer style, calls the hook and hides the built-in
            // read-only box.
            ofn.Flags = OFN_OVERWRITEPROMPT | OFN_PATHMUSTEXIST | OFN_NOTESTFILECREATE | OFN_EXPLORER | OFN_ENABLEHOOK | OFN_HIDEREADONLY;

            // The hook is a bound method, so during the call it reads and writes this instance's
            // fields.
            ofn.lpfnHook = HookProc;

            var os = Environment.OSVersion;
            // systems outside the NT family expect the structure without the trailing reserved fields
            if (os.Platform != PlatformID.Win32NT)
            {
                ofn.lStructSize = ofn.lStructSize - 12;
            }

            // Call the Win32 GetSaveFileName() - through DLLImport'ed function
            if (!GetSaveFileName(ref ofn))
            {
                // A false return with error code 0 means the user closed the dialog without
                // choosing; any other code is thrown as an exception.
                int iErr = CommDlgExtendedError();

                if (0 != iErr)
                {
                    throw new ApplicationException("Couldn't show file open dialog - " + iErr);
                }

                return DialogResult.Cancel;
            }

            // The chosen path is kept so FileName returns it and the next ShowDialog starts from
            // it.
            m_FileName = ofn.lpstrFile;
            return DialogResult.OK;
        }
    }
}
