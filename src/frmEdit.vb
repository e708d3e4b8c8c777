' Text editor form: Load copies the caller-set fields into the textbox and enables or disables the
' editing commands according to mReadOnly, and Closing stores the textbox font and color. Save
' writes the textbox back into mTextValue before closing, while Undo reloads from it, so
' mTextValue holds the initial or last saved text. Toolbar clicks are routed by item name to the
' same handlers the menu uses. Font settings go to a per-user XML file through EditSettings, read
' at load and written on close.
Namespace WinForm
Public Class frmEdit
    Inherits FormPlus

    ''' <summary>
    ''' Form_Load reads these, so the caller sets them before the form loads: caption, initial text,
    ''' textbox max length and read-only mode.
    ''' </summary>
    Friend mFormText As String
    Friend mTextValue As String
    Friend mTextMaxInputLength As Integer
    Friend mReadOnly As Boolean
    ''' <summary>
    ''' Holds font name, size, style flags and ARGB color, read from and written to the settings XML
    ''' file.
    ''' </summary>
    Private editSetting As New EditSettings

    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.LoadLayout("")
        ' Runs after LoadLayout; if LoadEditSettings reports failure, the textbox keeps its
        ' current font and color.
        Me.LoadEditLayout()
        Me.Text = mFormText
        Me.txtTesto.Text = mTextValue
        Me.txtTesto.ReadOnly = mReadOnly
        Me.txtTesto.MaxLength = mTextMaxInputLength

        ' In read-only mode both the menu items and the matching toolbar buttons are disabled, so
        ' neither path can change the text.
        Me.mnuSalva.Enabled = Not mReadOnly
        Me.mnuUndo.Enabled = Not mReadOnly
        Me.mnuMaiuscole.Enabled = Not mReadOnly
        Me.mnuMinuscole.Enabled = Not mReadOnly
        Me.mnuInizialiMaiuscole.Enabled = Not mReadOnly

        Me.btnSalva.Enabled = Not mReadOnly
        Me.btnUndo.Enabled = Not mReadOnly
        Me.btnMaiuscole.Enabled = Not mReadOnly
        Me.btnMinuscole.Enabled = Not mReadOnly
        Me.btnInizialiMaiuscole.Enabled = Not mReadOnly
    End Sub

    Private Sub Form_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Edit settings are written before the base layout, on every close, including the one
        ' triggered by Save.
        Me.SaveEditLayout()
        Me.SaveLayout("")
    End Sub

    Private Sub mnuSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSalva.Click
        ErrorProvider1.Clear()
        ' The committed text is what Undo later restores and what remains in mTextValue after
        ' Close.
        Me.mTextValue = Me.txtTesto.Text
        Me.Close()
    End Sub

    Private Sub mnuUndo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuUndo.Click
        ' Undo discards every edit since load or the last save, not only the most recent one.
        Me.txtTesto.Text = Me.mTextValue
    End Sub

    Private Sub mnuMaiuscole_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMaiuscole.Click
        ' Rebuilds Text from three slices: before the selection, the uppercased selection, and
        ' after it; e.g. "hello world" with SelectionStart 6 and SelectionLength 5 gives "hello
        ' WORLD". With no selection the text is unchanged.
        Me.txtTesto.Text = Me.txtTesto.Text.Substring(0, Me.txtTesto.SelectionStart) + _
                           Me.txtTesto.Text.Substring(Me.txtTesto.SelectionStart, Me.txtTesto.SelectionLength).ToUpper() + _
                           Me.txtTesto.Text.Substring(Me.txtTesto.SelectionStart + Me.txtTesto.SelectionLength)
    End Sub

    Private Sub mnuMinuscole_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMinuscole.Click
        ' Same slicing as the uppercase handler, lowercasing only the selected span.
        Me.txtTesto.Text = Me.txtTesto.Text.Substring(0, Me.txtTesto.SelectionStart) + _
                           Me.txtTesto.Text.Substring(Me.txtTesto.SelectionStart, Me.txtTesto.SelectionLength).ToLower() + _
                           Me.txtTesto.Text.Substring(Me.txtTesto.SelectionStart + Me.txtTesto.SelectionLength)
    End Sub

    Private Sub mnuInizialiMaiuscole_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuInizialiMaiuscole.Click
        ' ProperCase capitalizes the first letter of each word and lowers the rest, e.g. a
        ' selected "hELLO world" becomes "Hello World".
        Me.txtTesto.Text = Me.txtTesto.Text.Substring(0, Me.txtTesto.SelectionStart) + _
                           StrConv(Me.txtTesto.Text.Substring(Me.txtTesto.SelectionStart, Me.txtTesto.SelectionLength), VbStrConv.ProperCase) + _
                           Me.txtTesto.Text.Substring(Me.txtTesto.SelectionStart + Me.txtTesto.SelectionLength)
    End Sub

    Private Sub mnuFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFont.Click
        'permette di selezionare il font lo stile e la dimensione

        FontDialog1.AllowScriptChange = False
        FontDialog1.AllowSimulations = False
        FontDialog1.AllowVectorFonts = False
        FontDialog1.AllowVerticalFonts = False
        FontDialog1.FontMustExist = True
        FontDialog1.ScriptsOnly = True
        FontDialog1.ShowApply = True
        FontDialog1.ShowColor = True
        FontDialog1.ShowEffects = True
        FontDialog1.ShowHelp = False
        ' Seeding the dialog with the current font and color makes it open on the textbox's
        ' present look.
        FontDialog1.Font = Me.txtTesto.Font 'default
        FontDialog1.Color = Me.txtTesto.ForeColor

        FontDialog1.ShowDialog()
        Me.txtTesto.Font = FontDialog1.Font
        Me.txtTesto.ForeColor = FontDialog1.Color
    End Sub

    Private Sub mnuCopyToClipboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCopyToClipboard.Click
        'copia il testo contenuto nel textbox nella clipboard
        If Me.txtTesto.Text <> "" Then
            ' The empty check matters because Clipboard.SetText rejects an empty string.
            Clipboard.SetText(Me.txtTesto.Text)
        End If
    End Sub

    Private Sub ToolStrip_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ToolStrip1.ItemClicked
        ' Dispatching by item name lets toolbar buttons reuse the menu handlers.
        Me.ToolStripItemClicked(e.ClickedItem.Name)
    End Sub

    Private Sub ToolStripItemClicked(ByVal clickedItemName As String)
        ' Names not listed fall through and do nothing.
        Select Case clickedItemName
            Case btnSalva.Name
                Me.mnuSalva_Click(mnuSalva, New System.EventArgs())
            Case btnUndo.Name
                Me.mnuUndo_Click(mnuUndo, New System.EventArgs())
            Case btnMaiuscole.Name
                Me.mnuMaiuscole_Click(mnuMaiuscole, New System.EventArgs())
            Case btnMinuscole.Name
                Me.mnuMinuscole_Click(mnuMinuscole, New System.EventArgs())
            Case btnInizialiMaiuscole.Name
                Me.mnuInizialiMaiuscole_Click(mnuInizialiMaiuscole, New System.EventArgs())
            Case btnFont.Name
                Me.mnuFont_Click(mnuFont, New System.EventArgs())
            Case btnCopyToClipboard.Name
                Me.mnuCopyToClipboard_Click(mnuCopyToClipboard, New System.EventArgs())

        End Select
    End Sub

    Private Function LoadEditLayout(Optional ByVal key As String = "") As Boolean
        ' e.g. Name "frmEdit" with key "" gives frmEdit_Settings.xml in the local user app data
        ' folder; key "A" gives frmEdit_Settings_A.xml.
        Dim fName As String = Application.LocalUserAppDataPath + "\" + Me.Name + "_Settings" + IIf(key = "", "", "_" + key).ToString + ".xml"
        If editSetting.LoadEditSettings(fName) = True Then
            ' Starts at 0 (Regular) and ORs in one flag for each stored boolean that is True.
            Dim style As FontStyle = New FontStyle
            If editSetting.FontBold = True Then
                style = style Or FontStyle.Bold
            End If
            If editSetting.FontItalic = True Then
                style = style Or FontStyle.Italic
            End If
            If editSetting.FontUnderline = True Then
                style = style Or FontStyle.Underline
            End If
            If editSetting.FontStrikeout = True Then
                style = style Or FontStyle.Strikeout
            End If

            Me.txtTesto.Font = New Font(editSetting.FontName, editSetting.FontSize, style)
            ' The color is stored as a packed ARGB integer, so FromArgb restores alpha as well.
            Me.txtTesto.ForeColor = Color.FromArgb(editSetting.FontColor)
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub SaveEditLayout(Optional ByVal key As String = "")
        ' Must build the same file name as LoadEditLayout for the same key, or the saved settings
        ' are not found on the next load.
        Dim fName As String = Application.LocalUserAppDataPath + "\" + Me.Name + "_Settings" + IIf(key = "", "", "_" + key).ToString + ".xml"
        editSetting.FontName = Me.txtTesto.Font.Name
        editSetting.FontSize = Me.txtTesto.Font.Size
        editSetting.FontBold = Me.txtTesto.Font.Bold
        editSetting.FontItalic = Me.txtTesto.Font.Italic
        editSetting.FontUnderline = Me.txtTesto.Font.Underline
        editSetting.FontStrikeout = Me.txtTesto.Font.Strikeout
        ' ToArgb packs the color into the single integer that LoadEditLayout expects.
        editSetting.FontColor = Me.txtTesto.ForeColor.ToArgb
        editSetting.SaveEditSettings(fName)
    End Sub
End Class
End Namespace
