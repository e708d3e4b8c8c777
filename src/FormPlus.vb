Imports System.Xml.Serialization
Imports System.IO

Namespace WinForm
''' <summary>
''' Base form that can keep its place, size and window state between openings. Nothing is saved
''' or restored unless the derived form calls SaveLayout and LoadLayout.
''' </summary>
Public Class FormPlus
    Inherits Form

    ''' <summary>
    ''' What SaveLayout writes and LoadLayout reads back, through XmlSerializer.
    ''' </summary>
    Public Class FormLayout
        Public Location As Point
        Public Size As Size
        Public WindowState As FormWindowState
    End Class

    ''' <summary>
    ''' For example, Name "frmEdit" with key "a" gives frmEdit_Layout_a.xml, and an empty key gives
    ''' frmEdit_Layout.xml, beside frmEdit_Settings.xml of the edit form.
    ''' </summary>
    Private Function LayoutFileName(ByVal key As String) As String
        Return Application.LocalUserAppDataPath & "\" & Me.Name & "_Layout" & IIf(key = "", "", "_" & key).ToString & ".xml"
    End Function

    <System.ComponentModel.Description("Ripristina posizione, dimensione e stato della finestra")> _
    Public Function LoadLayout(Optional ByVal key As String = "") As Boolean
        Dim fi As New FileInfo(LayoutFileName(key))
        If Not fi.Exists Then Return False
        Dim lLayout As FormLayout
        Using s As FileStream = fi.OpenRead
            lLayout = CType(New XmlSerializer(GetType(FormLayout)).Deserialize(s), FormLayout)
        End Using
        ' Manual, or the start position set in the designer would override the saved place.
        Me.StartPosition = FormStartPosition.Manual
        Me.Location = lLayout.Location
        Me.Size = lLayout.Size
        Me.WindowState = lLayout.WindowState
        Return True
    End Function

    <System.ComponentModel.Description("Salva posizione, dimensione e stato della finestra")> _
    Public Sub SaveLayout(Optional ByVal key As String = "")
        Dim lLayout As New FormLayout
        lLayout.WindowState = Me.WindowState
        ' A maximized or minimized form keeps the place and size it had before, to go back to.
        If Me.WindowState = FormWindowState.Normal Then
            lLayout.Location = Me.Location
            lLayout.Size = Me.Size
        Else
            lLayout.Location = Me.RestoreBounds.Location
            lLayout.Size = Me.RestoreBounds.Size
        End If
        Using m As New StreamWriter(LayoutFileName(key), False)
            Dim x As New XmlSerializer(GetType(FormLayout))
            x.Serialize(m, lLayout)
        End Using
    End Sub

End Class

End Namespace
