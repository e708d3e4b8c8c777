' Keeps an ordered list of toolbar item names, each with a shown flag, and persists it as XML
' through XmlSerializer. Add appends one entry, Clear empties the list, and SaveToolStripSettings
' serializes the whole object to a file. LoadToolStripSettings deserializes a separate instance
' and copies its entries in with Add, replacing the current ones.
Imports System.Xml.Serialization
Imports System.Windows.Forms
Imports System.IO

Namespace WinForm
Public Class ToolStripSettings

    'Version 3.29

    Structure ToolStripItemSetting
        Dim ToolStripItemName As String
        Dim ToolStripItemVisible As Boolean
    End Structure

    ''' <summary>
    ''' This field is Nothing when the list is empty, not a zero-length array, so callers check for
    ''' Nothing before reading it.
    ''' </summary>
    Private mToolStripItemSettings() As ToolStripItemSetting

    ''' <summary>
    ''' The property is public so that XmlSerializer writes and reads the entries through it; the
    ''' private field itself is not serialized.
    ''' </summary>
    Public Property ToolStripItemSettings() As ToolStripItemSetting()
        Get
            Return mToolStripItemSettings
        End Get
        Set(ByVal value As ToolStripItemSetting())
            mToolStripItemSettings = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer needs a public parameterless constructor to create instances while reading.
    ''' </summary>
    Public Sub New()

    End Sub

    Public Sub Add(ByVal lToolStripItemName As String, ByVal lToolStripItemVisible As Boolean)
        Dim lToolStripItem As New ToolStripItemSetting
        lToolStripItem.ToolStripItemName = lToolStripItemName
        lToolStripItem.ToolStripItemVisible = lToolStripItemVisible
        If IsNothing(mToolStripItemSettings) Then
            ReDim mToolStripItemSettings(0)
        Else
            ' Grows the array by one while keeping the existing entries, so the new entry lands at
            ' the last index. For example, 2 entries (UBound 1) become 3, with the new one at
            ' index 2.
            ReDim Preserve mToolStripItemSettings(UBound(mToolStripItemSettings) + 1)
        End If
        mToolStripItemSettings(UBound(mToolStripItemSettings)) = lToolStripItem
    End Sub

    Public Sub Clear()
        mToolStripItemSettings = Nothing
    End Sub

    Friend Function SaveToolStripSettings(ByVal settingsFile As String) As Boolean
        Dim m As StreamWriter = Nothing
        Dim x As XmlSerializer = Nothing
        x = New XmlSerializer(GetType(ToolStripSettings))
        ' False means overwrite, so the file holds only the latest list.
        m = New StreamWriter(settingsFile, False)
        x.Serialize(m, Me)
        If Not m Is Nothing Then m.Close()
        Return True
    End Function

    Friend Function LoadToolStripSettings(ByVal settingsFile As String) As Boolean
        Dim blnExisting As Boolean
        Dim x As XmlSerializer = Nothing
        x = New XmlSerializer(GetType(ToolStripSettings))
        Dim fi As New  _
            IO.FileInfo(settingsFile)
        blnExisting = False
        If fi.Exists Then
            Using s As FileStream = fi.OpenRead
                ' Use the Deserialize method to read the stream and construct
                ' the object.
                Dim lReadSetting As ToolStripSettings = _
                    CType(x.Deserialize(s), ToolStripSettings)
                ' The entries are cleared only after a successful read, so a failing Deserialize
                ' throws before the current entries are touched.
                Clear()
                If Not IsNothing(lReadSetting.mToolStripItemSettings) Then
                    For I As Integer = 0 To _
                        lReadSetting.mToolStripItemSettings.Count - 1
                        Add(lReadSetting.mToolStripItemSettings(I).ToolStripItemName, lReadSetting.mToolStripItemSettings(I).ToolStripItemVisible)
                    Next
                End If
                blnExisting = True
            End Using
        End If
        ' Returns True only when the file existed and was read. A missing file returns False and
        ' keeps the current entries.
        Return blnExisting
    End Function

End Class

End Namespace
