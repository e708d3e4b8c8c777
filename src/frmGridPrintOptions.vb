Imports System.Drawing.Printing

Namespace WinForm
''' <summary>
''' Print options of DataGridViewPlus.Print: the caller fills the properties before ShowDialog and
''' reads them back after OK.
''' </summary>
Public Class frmGridPrintOptions
    Inherits FormPlus

    Private mPrintDoc As PrintDocument

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The printer and page setup picked through the two buttons are written into this document.
    ''' </summary>
    Public Property PrintDoc() As PrintDocument
        Get
            Return mPrintDoc
        End Get
        Set(ByVal value As PrintDocument)
            mPrintDoc = value
        End Set
    End Property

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

    Public Property GridTitle() As String
        Get
            Return txtTitle.Text
        End Get
        Set(ByVal value As String)
            txtTitle.Text = value
        End Set
    End Property

    ''' <summary>
    ''' False prints only the selected rows.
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

    Public Property FitToPageWidth() As Boolean
        Get
            Return chkFitToPageWidth.Checked
        End Get
        Set(ByVal value As Boolean)
            chkFitToPageWidth.Checked = value
        End Set
    End Property

    Public Property PrintDateTime() As Boolean
        Get
            Return chkPrintDateTime.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPrintDateTime.Checked = value
        End Set
    End Property

    Public Property PrintPageNumbers() As Boolean
        Get
            Return chkPrintPageNumbers.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPrintPageNumbers.Checked = value
        End Set
    End Property

    Private Sub btnPrinter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrinter.Click
        ' On OK the dialog writes the chosen printer into PrintDoc.PrinterSettings.
        Dim dlg As New PrintDialog
        dlg.Document = mPrintDoc
        dlg.ShowDialog(Me)
        dlg.Dispose()
    End Sub

    Private Sub btnPageSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPageSetup.Click
        ' On OK the dialog writes paper, orientation and margins into PrintDoc.DefaultPageSettings.
        Dim dlg As New PageSetupDialog
        dlg.Document = mPrintDoc
        dlg.ShowDialog(Me)
        dlg.Dispose()
    End Sub

End Class
End Namespace
