Imports System.Xml.Serialization
Imports System.IO

Namespace WinForm
''' <summary>
''' The font and colour of frmEdit's text box, written and read whole by XmlSerializer.
''' </summary>
Public Class EditSettings

    Public FontName As String
    Public FontSize As Single
    Public FontBold As Boolean
    Public FontItalic As Boolean
    Public FontUnderline As Boolean
    Public FontStrikeout As Boolean
    ''' <summary>
    ''' The colour as Color.ToArgb, so Color.FromArgb gives it back with its alpha.
    ''' </summary>
    Public FontColor As Integer

    Friend Function SaveEditSettings(ByVal settingsFile As String) As Boolean
        Dim m As StreamWriter = Nothing
        Dim x As XmlSerializer = Nothing
        x = New XmlSerializer(GetType(EditSettings))
        ' False means an existing file is overwritten, not appended to.
        m = New StreamWriter(settingsFile, False)
        x.Serialize(m, Me)
        If Not m Is Nothing Then m.Close()
        Return True
    End Function

    Friend Function LoadEditSettings(ByVal settingsFile As String) As Boolean
        Dim blnExisting As Boolean
        Dim x As XmlSerializer = Nothing
        x = New XmlSerializer(GetType(EditSettings))
        Dim fi As New IO.FileInfo(settingsFile)
        blnExisting = False
        If fi.Exists Then
            Using s As FileStream = fi.OpenRead
                Dim lReadSetting As EditSettings = _
                    CType(x.Deserialize(s), EditSettings)
                ' The values are copied from the deserialized instance into this one.
                FontName = lReadSetting.FontName
                FontSize = lReadSetting.FontSize
                FontBold = lReadSetting.FontBold
                FontItalic = lReadSetting.FontItalic
                FontUnderline = lReadSetting.FontUnderline
                FontStrikeout = lReadSetting.FontStrikeout
                FontColor = lReadSetting.FontColor
                blnExisting = True
            End Using
        End If
        Return blnExisting
    End Function

End Class

End Namespace
