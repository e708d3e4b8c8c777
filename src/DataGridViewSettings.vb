Imports System.Xml.Serialization
Imports System.Windows.Forms
Imports System.IO

Namespace WinForm
''' <summary>
''' Display index and width of every grid column, in column order, with the grid's sort, written
''' and read whole by XmlSerializer.
''' </summary>
Public Class DataGridViewSettings

    Structure DataGridViewColumnStyle
        Dim DisplayIndex As Integer
        Dim Width As Integer
    End Structure

    ''' <summary>
    ''' The column list; it starts empty, never Nothing, so callers can read its Length.
    ''' </summary>
    Class DataGridViewStyleSetting
        Public DataGridViewColumnsStyles() As DataGridViewColumnStyle = New DataGridViewColumnStyle() {}
    End Class

    Private mDataGridViewStyle As New DataGridViewStyleSetting
    Private mSortedColumn As String = ""
    Private mSortOrder As SortOrder = Windows.Forms.SortOrder.None

    ''' <summary>
    ''' XmlSerializer reads and writes the settings through these public properties, not the private fields.
    ''' </summary>
    Public Property DataGridViewStyle() As DataGridViewStyleSetting
        Get
            Return mDataGridViewStyle
        End Get
        Set(ByVal value As DataGridViewStyleSetting)
            mDataGridViewStyle = value
        End Set
    End Property

    ''' <summary>
    ''' A column name, or a whole BindingSource sort string when the grid sorts in custom mode.
    ''' </summary>
    Public Property SortedColumn() As String
        Get
            Return mSortedColumn
        End Get
        Set(ByVal value As String)
            mSortedColumn = value
        End Set
    End Property

    Public Property SortOrder() As SortOrder
        Get
            Return mSortOrder
        End Get
        Set(ByVal value As SortOrder)
            mSortOrder = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer needs this public parameterless constructor.
    ''' </summary>
    Public Sub New()

    End Sub

    Public Sub Add(ByVal lDisplayIndex As Integer, ByVal lWidth As Integer)
        Dim lColumnStyle As New DataGridViewColumnStyle
        lColumnStyle.DisplayIndex = lDisplayIndex
        lColumnStyle.Width = lWidth
        ' ReDim Preserve copies the array on every call, keeping entries in the order they were
        ' added.
        ReDim Preserve mDataGridViewStyle.DataGridViewColumnsStyles(mDataGridViewStyle.DataGridViewColumnsStyles.Length)
        mDataGridViewStyle.DataGridViewColumnsStyles(UBound(mDataGridViewStyle.DataGridViewColumnsStyles)) = lColumnStyle
    End Sub

    Friend Function SaveDataGridViewSettings(ByVal settingsFile As String) As Boolean
        Dim m As StreamWriter = Nothing
        Dim x As XmlSerializer = Nothing
        x = New XmlSerializer(GetType(DataGridViewSettings))
        ' False means an existing file is overwritten, not appended to.
        m = New StreamWriter(settingsFile, False)
        x.Serialize(m, Me)
        If Not m Is Nothing Then m.Close()
        Return True
    End Function

    Friend Function LoadDataGridViewSettings(ByVal settingsFile As String) As Boolean
        Dim blnExisting As Boolean
        Dim x As XmlSerializer = Nothing
        x = New XmlSerializer(GetType(DataGridViewSettings))
        Dim fi As New  _
            IO.FileInfo(settingsFile)
        blnExisting = False
        If fi.Exists Then
            Using s As FileStream = fi.OpenRead
                ' Use the Deserialize method to read the stream and construct
                ' the object.
                Dim lReadSetting As DataGridViewSettings = _
                    CType(x.Deserialize(s), DataGridViewSettings)
                ' The contents are replaced, not merged.
                mDataGridViewStyle = lReadSetting.mDataGridViewStyle
                mSortedColumn = lReadSetting.mSortedColumn
                mSortOrder = lReadSetting.mSortOrder
                blnExisting = True
            End Using
        End If
        Return blnExisting
    End Function

End Class

End Namespace
