''' <summary>
''' Drives frmEdit through its public fields, controls and menu items: Open sets the caption, text
''' and read-only flag before showing the form, and each test checks case conversion and saving,
''' read-only state, or that font, colour, size and place survive a close and reopen. Closing the
''' form writes a settings file and a layout file under the user's local app data. The constructor
''' and Dispose both delete them, so every test sees a first open with nothing saved.
''' </summary>
Public Class FrmEditTests
    Implements IDisposable

    ' Closing writes these two files; each test starts and ends without them.
    Private ReadOnly settingsFile As String = Application.LocalUserAppDataPath & "\frmEdit_Settings.xml"
    Private ReadOnly layoutFile As String = Application.LocalUserAppDataPath & "\frmEdit_Layout.xml"

    Public Sub New()
        ' Deleting here as well as in Dispose also clears files left by an earlier run, since
        ' File.Delete does nothing when a file is absent.
        Dispose()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(settingsFile)
        File.Delete(layoutFile)
    End Sub

    ''' <summary>
    ''' The fields are set before Show, and the first test checks that the caption and text box show
    ''' them afterwards; the caller owns the returned form and must close it.
    ''' </summary>
    Private Function Open(ByVal text As String, Optional ByVal readOnlyMode As Boolean = False) As frmEdit
        Dim f As New frmEdit
        f.mFormText = "Note"
        f.mTextValue = text
        f.mReadOnly = readOnlyMode
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub ChangesCaseOfTheSelectionAndSaveHandsTheTextBack()
        Dim f As frmEdit = Open("uno due tre")
        Assert.Equal("Note", f.Text)
        Assert.Equal("uno due tre", f.txtTesto.Text)
        ' Select(4, 7) covers "due tre"; lower-casing (0, 7) then turns only "uno DUE" back, and
        ' title case on 4..10 gives "uno Due Tre".
        f.txtTesto.Select(4, 7)
        f.mnuMaiuscole.PerformClick()
        Assert.Equal("uno DUE TRE", f.txtTesto.Text)
        f.txtTesto.Select(0, 7)
        f.mnuMinuscole.PerformClick()
        Assert.Equal("uno due TRE", f.txtTesto.Text)
        f.txtTesto.Select(4, 7)
        f.mnuInizialiMaiuscole.PerformClick()
        Assert.Equal("uno Due Tre", f.txtTesto.Text)
        ' Save closes and disposes the form yet leaves the edited text in mTextValue for the
        ' caller.
        f.mnuSalva.PerformClick()
        Assert.True(f.IsDisposed)
        Assert.Equal("uno Due Tre", f.mTextValue)
    End Sub

    <Fact>
    Public Sub KeepsFontAndColourBetweenOpens()
        Dim f As frmEdit = Open("")
        f.txtTesto.Font = New Font(FontFamily.GenericSerif, 14, FontStyle.Bold Or FontStyle.Italic)
        f.txtTesto.ForeColor = Color.Red
        f.Close()
        ' The second open reads back what the first close wrote to the settings file.
        f = Open("")
        Try
            Assert.Equal(FontFamily.GenericSerif.Name, f.txtTesto.Font.Name)
            Assert.Equal(14.0F, f.txtTesto.Font.Size)
            Assert.Equal(FontStyle.Bold Or FontStyle.Italic, f.txtTesto.Font.Style)
            ' ToArgb is compared because Color equality also weighs whether a colour is named,
            ' which a restored value need not keep.
            Assert.Equal(Color.Red.ToArgb, f.txtTesto.ForeColor.ToArgb)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ReadOnlyModeDisablesEditing()
        Dim f As frmEdit = Open("fisso", True)
        Try
            Assert.True(f.txtTesto.ReadOnly)
            Assert.False(f.mnuSalva.Enabled)
            Assert.False(f.btnMaiuscole.Enabled)
            ' Copying stays enabled in read-only mode while saving and case buttons are off.
            Assert.True(f.mnuCopyToClipboard.Enabled)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub KeepsSizeAndPlaceBetweenOpens()
        Using g As New frmEdit
            ' No close has run yet in this test, so there is no layout file and LoadLayout reports
            ' False.
            Assert.False(g.LoadLayout())
        End Using
        Dim f As frmEdit = Open("")
        f.Location = New Point(37, 41)
        f.Size = New Size(430, 290)
        f.Close()
        f = Open("")
        Try
            Assert.Equal(New Point(37, 41), f.Location)
            Assert.Equal(New Size(430, 290), f.Size)
        Finally
            f.Close()
        End Try
    End Sub

End Class
