Namespace WinForm
''' <summary>
''' Export options of DataGridViewPlus.Export: the caller fills the properties before ShowDialog
''' and reads them back after OK.
''' </summary>
Public Class frmGridExportOptions
    Inherits FormPlus

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Set with every header text, all ticked; read back, only the ticked ones in list order.
    ''' </summary>
    Public Property AvailableFields() As List(Of String)
        Get
            Dim fields As New List(Of String)
            For Each field As Object In chkFields.CheckedItems
                fields.Add(field.ToString)
            Next
            Return fields
        End Get
        Set(ByVal value As List(Of String))
            chkFields.Items.Clear()
            For Each field As String In value
                chkFields.Items.Add(field, True)
            Next
        End Set
    End Property

    Public Property ExportFormat() As DataGridViewPlus.ExportFormatType
        Get
            If rdoHtml.Checked Then Return DataGridViewPlus.ExportFormatType.Html
            Return DataGridViewPlus.ExportFormatType.Csv
        End Get
        Set(ByVal value As DataGridViewPlus.ExportFormatType)
            rdoCsv.Checked = (value = DataGridViewPlus.ExportFormatType.Csv)
            rdoHtml.Checked = (value = DataGridViewPlus.ExportFormatType.Html)
        End Set
    End Property

    Public Property GridTitle() As String
        Get
            Return txtTitle.Text
        End Get
        Set(ByVal value As String)
            txtTitle.Text = value
        End Set
    End Property

    ''' <summary>
    ''' False exports only the selected rows.
    ''' </summary>
    Public Property AllRows() As Boolean
        Get
            Return rdoAllRows.Checked
        End Get
        Set(ByVal value As Boolean)
            rdoAllRows.Checked = value
            rdoSelectedRows.Checked = Not value
        End Set
    End Property

End Class
End Namespace
