' Extends the WinForms DataGridView with per-user layout persistence, print preview and printing,
' CSV/HTML export, multi-column sorting through a bound BindingSource, row numbers, and an info
' corner cell with a tooltip. Print and Export first gather the visible column header texts and
' show an options dialog, then copy the chosen options into private fields that the print event
' handlers or the export writers read afterwards. Columns are matched to the user's selection by
' HeaderText throughout, so columns that share a header text are included or skipped together.
' Custom sort state lives in the BindingSource.Sort string, which LoadLayout, SaveLayout,
' GetSortDescription and the header-click handler all read or rewrite. The overridden On* handlers
' adjust painting, keyboard and mouse behaviour and then, in most paths, call the base handler.
Imports System.ComponentModel

Namespace WinForm
Public Class DataGridViewPlus
    Inherits DataGridView

    ''' <summary>
    ''' Holds the settings object built by the most recent LoadLayout or SaveLayout; each call
    ''' replaces it with a new instance.
    ''' </summary>
    Private mDataGridViewSetting As DataGridViewSettings

    'Variabili non esposte
    Private mShowRowNumber As Boolean = True
    Private mShowInformation As Boolean = True
    Private mColumnReadOnlyColored As Boolean = True
    Private mColumnReadOnlyColor As Color = Drawing.Color.LightGray
    Private mCaption As String = ""
    Private mConfirmOnDelete As Boolean = True
    Private mZoomEdit As Boolean = True
    Private mSortCustom As Boolean = True
    ''' <summary>
    ''' Number of sort terms the header-click handler keeps in custom mode; kept within 1 to 10 by
    ''' the property setter.
    ''' </summary>
    Private mSortMaxFields As Integer = 3
    ''' <summary>
    ''' Shared by OnRowPostPaint for drawing row numbers; its alignment is set again on each paint.
    ''' </summary>
    Private mStrFormatRow As New Drawing.StringFormat

    '---------------------------------------------------------------
    'Proprietà
    '---------------------------------------------------------------
    <Description("Descrizione del contenuto della grid"), Browsable(True), Category("Layout"), Localizable(True)> _
    Public Property Caption() As String
        Get
            Return mCaption
        End Get
        Set(ByVal value As String)
            mCaption = value
        End Set
    End Property

    <Browsable(True), Description("Indica se visualizzare o meno i numeri di riga"), Category("Layout"), DefaultValue(True)> _
    Public Property ShowRowNumber() As Boolean
        Get
            Return mShowRowNumber
        End Get
        Set(ByVal value As Boolean)
            mShowRowNumber = value
        End Set
    End Property

    <Browsable(True), Category("Layout"), DefaultValue(True), Description("Indica se visualizzare o meno il suggerimento con le informazioni della grid")> _
    Public Property ShowInformation() As Boolean
        Get
            Return mShowInformation
        End Get
        Set(ByVal value As Boolean)
            mShowInformation = value
        End Set
    End Property

    <Category("Layout"), Browsable(True), Description("Indica se colorare le celle appartenenti a colonne read only"), DefaultValue(True)> _
    Public Property ColumnReadOnlyColored() As Boolean
        Get
            Return mColumnReadOnlyColored
        End Get
        Set(ByVal value As Boolean)
            mColumnReadOnlyColored = value
        End Set
    End Property

    <Description("Colore delle celle appartenenti a colonne read only"), Category("Layout"), Browsable(True)> _
    Public Property ColumnReadOnlyColor() As Drawing.Color
        Get
            Return mColumnReadOnlyColor
        End Get
        Set(ByVal value As Drawing.Color)
            mColumnReadOnlyColor = value
        End Set
    End Property

    <Browsable(True), DefaultValue(True), Category("Behavior"), Description("Richiede la conferma della cancellazione da parte dell'utente")> _
    Public Property ConfirmOnDelete() As Boolean
        Get
            Return mConfirmOnDelete
        End Get
        Set(ByVal value As Boolean)
            mConfirmOnDelete = value
        End Set
    End Property

    <Category("Behavior"), Browsable(True), Description("Attiva o meno la visualizzazione della form di edit su pressione del tasto Shift+F2"), DefaultValue(True)> _
    Public Property ZoomEdit() As Boolean
        Get
            Return mZoomEdit
        End Get
        Set(ByVal value As Boolean)
            mZoomEdit = value
        End Set
    End Property

    <Description("Attiva o meno il sort in modalità custom (più colonne)"), Category("Behavior"), DefaultValue(True), Browsable(True)> _
    Public Property SortCustom() As Boolean
        Get
            Return mSortCustom
        End Get
        Set(ByVal value As Boolean)
            mSortCustom = value
        End Set
    End Property

    <Description("Numero massimo di colonne su cui attivate il sort in modalità custom (1-10)"), Category("Behavior"), Browsable(True), DefaultValue(3)> _
    Public Property SortMaxFields() As Integer
        Get
            Return mSortMaxFields
        End Get
        Set(ByVal value As Integer)
            ' Any out-of-range value falls back to 3 rather than being clamped: 0 or 11 both give
            ' 3, while 5 is kept as 5.
            If value < 1 Or value > 10 Then
                mSortMaxFields = 3
            Else
                mSortMaxFields = value
            End If
        End Set
    End Property

    '---------------------------------------------------------------
    'Eventi
    '---------------------------------------------------------------
    <Description("Scatta quando l'utente fa click sull'immagine del combo in un DataGridViewCustomComboColumn")> _
    Public Event CustomComboClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)

    '---------------------------------------------------------------
    'Metodi
    '---------------------------------------------------------------
    <Description("Ripristina il layout del DataGridView (posizione e larghezza colonne)")> _
    Public Function LoadLayout(Optional ByVal key As String = "") As Boolean
        Dim res As Boolean
        ' The file name joins the form name, the grid name and the optional key, so a grid "dgv"
        ' on form "frmMain" with key "a" maps to frmMain_dgv_a.xml in the per-user application
        ' data folder. SaveLayout builds the same path, so both calls must use the same key.
        Dim settingFile As String = Application.LocalUserAppDataPath & "\" & FindForm.Name & "_" & Name & IIf(key = "", "", "_" & key).ToString & ".xml"

        ' A fresh settings object is loaded on every call, so nothing from an earlier load or save
        ' is carried over.
        mDataGridViewSetting = New DataGridViewSettings
        If mDataGridViewSetting.LoadDataGridViewSettings(settingFile) Then
            Try
                ' Saved styles are applied by position: entry i goes to Columns(i). If the grid
                ' has fewer columns than were saved, the index fails and the Catch below turns the
                ' whole load into False.
                For i As Integer = 0 To mDataGridViewSetting.DataGridViewStyle.DataGridViewColumnsStyles.Length - 1
                    Columns(i).DisplayIndex = mDataGridViewSetting.DataGridViewStyle.DataGridViewColumnsStyles(i).DisplayIndex
                    Columns(i).Width = mDataGridViewSetting.DataGridViewStyle.DataGridViewColumnsStyles(i).Width
                Next
                ' In custom mode SortedColumn holds a full BindingSource sort expression such as
                ' "Name desc, City", as written by SaveLayout.
                If mSortCustom AndAlso Not IsNothing(TryCast(DataSource, BindingSource)) Then
                    'sort custom
                    Dim oldSort As String = CType(DataSource, BindingSource).Sort
                    Try
                        CType(DataSource, BindingSource).Sort = mDataGridViewSetting.SortedColumn
                    Catch ex As Exception
                        ' A saved expression that the data source rejects, for example one naming
                        ' a field that no longer exists, leaves the previous sort in place.
                        CType(DataSource, BindingSource).Sort = oldSort
                    End Try
                Else
                    'sort legacy
                    If Not String.IsNullOrEmpty(mDataGridViewSetting.SortedColumn) Then
                        Select Case mDataGridViewSetting.SortOrder
                            Case SortOrder.Ascending
                                Sort(Columns(mDataGridViewSetting.SortedColumn), System.ComponentModel.ListSortDirection.Ascending)
                            Case SortOrder.Descending
                                Sort(Columns(mDataGridViewSetting.SortedColumn), System.ComponentModel.ListSortDirection.Descending)
                        End Select
                    End If
                End If
                res = True
            Catch ex As Exception
                res = False
            End Try
        Else
            ' The settings file could not be loaded, so the columns are left as they are.
            Return False
        End If

        Return res
    End Function

    <Description("Salva il layout del DataGridView (posizione e larghezza colonne)")> _
    Public Function SaveLayout(Optional ByVal key As String = "") As Boolean
        Dim settingFile As String = Application.LocalUserAppDataPath & "\" & FindForm.Name & "_" & Name & IIf(key = "", "", "_" & key).ToString & ".xml"

        ' The layout is captured from scratch: one entry per column, in column-index order,
        ' matching the positional apply loop in LoadLayout.
        mDataGridViewSetting = New DataGridViewSettings

        For i As Integer = 0 To Columns.Count - 1
            mDataGridViewSetting.Add(Columns(i).DisplayIndex, Columns(i).Width)
        Next
        ' Cleared first so that, when there is no bound BindingSource and no sorted column, an
        ' empty value is saved and LoadLayout applies no legacy sort.
        mDataGridViewSetting.SortedColumn = ""
        ' Records the grid's own SortOrder. LoadLayout reads it only for the legacy sort.
        mDataGridViewSetting.SortOrder = SortOrder
        If mSortCustom AndAlso Not IsNothing(TryCast(DataSource, BindingSource)) Then
            mDataGridViewSetting.SortedColumn = CType(DataSource, BindingSource).Sort
        ElseIf Not IsNothing(SortedColumn) Then
            mDataGridViewSetting.SortedColumn = SortedColumn.Name
        End If
        mDataGridViewSetting.SaveDataGridViewSettings(settingFile)

        ' Returns True whenever no exception escapes; the result of SaveDataGridViewSettings is
        ' not checked.
        Return True
    End Function

    '*******************************************************************************************

    'Stampa
    <Description("Crea una anteprima di stampa della griglia")> _
    Public Function Print() As Boolean
        'Estrai nome colonne
        Dim allFields As New List(Of String)
        allFields.Clear()
        ' Only visible columns are offered in the options dialog; BeginPrint and PrintPage apply
        ' the same visibility filter again.
        For Each col As DataGridViewColumn In Me.Columns
            If Not col.Visible Then Continue For
            allFields.Add(col.HeaderText)
        Next

        'Dialog dei setup stampa
        mPrintDoc = New System.Drawing.Printing.PrintDocument()
        Dim PrintOptionsForm As New frmGridPrintOptions

        PrintOptionsForm.PrintDoc = mPrintDoc
        PrintOptionsForm.AvailableFields = allFields
        PrintOptionsForm.GridTitle = Me.Caption
        PrintOptionsForm.AllRows = True
        PrintOptionsForm.FitToPageWidth = True
        PrintOptionsForm.PrintDateTime = True
        PrintOptionsForm.PrintPageNumbers = True

        ' Cancelling the options dialog returns False before any printing state is changed.
        If PrintOptionsForm.ShowDialog() <> Windows.Forms.DialogResult.OK Then
            Return False
        Else
            ' The dialog's choices are copied into fields because the print event handlers read
            ' them later, during both the preview's rendering run and the real print run.
            mPrintDoc = PrintOptionsForm.PrintDoc
            mSelectedColumns = PrintOptionsForm.AvailableFields
            mGridTitle = PrintOptionsForm.GridTitle
            mAllRows = PrintOptionsForm.AllRows
            mFitToPageWidth = PrintOptionsForm.FitToPageWidth
            mPrintDateTime = PrintOptionsForm.PrintDateTime
            mPrintPageNumbers = PrintOptionsForm.PrintPageNumbers

            PrintOptionsForm.Dispose()
            PrintOptionsForm = Nothing
        End If

        'Dialog di anteprima di stampa
        Dim PrintPreview As New PrintPreviewDialog
        PrintPreview.Document = mPrintDoc
        PrintPreview.Top = 100
        PrintPreview.Left = 100
        PrintPreview.Width = 840
        PrintPreview.Height = 600
        ' Zoom 1 shows the preview at 100 percent.
        PrintPreview.PrintPreviewControl.Zoom = 1
        ' The document is printed only when the preview dialog closes with OK. Mono's preview
        ' leaves its own controller on the document, so the one it had is put back to print.
        Dim printController As System.Drawing.Printing.PrintController = mPrintDoc.PrintController
        If PrintPreview.ShowDialog() <> Windows.Forms.DialogResult.OK Then
            Return False
        End If

        'Stampa
        mPrintDoc.PrintController = printController
        mPrintDoc.Print()

        Return True
    End Function

    'Variabili private stampa
    Private WithEvents mPrintDoc As System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' Header texts the user chose to print or export; compared against each column's HeaderText.
    ''' </summary>
    Private mSelectedColumns As List(Of String)
    Private mGridTitle As String
    Private mAllRows As Boolean
    Private mFitToPageWidth As Boolean
    Private mPrintDateTime As Boolean
    Private mPrintPageNumbers As Boolean

    Private mStrFormat As StringFormat
    Private mStrFormatComboBox As StringFormat
    ''' <summary>
    ''' Per printed column, in grid column order: left edge, printed width and column type. These
    ''' lists are filled on page 1 and indexed by the same visible-and-selected filter order during
    ''' every later page.
    ''' </summary>
    Private mColumnLefts As New ArrayList()
    Private mColumnWidths As New ArrayList()
    Private mColumnTypes As New ArrayList()
    Private mCellHeight As Integer = 0
    Private mTotalWidth As Integer = 0
    Private mPagesTot As Integer = 0
    Private mRowsTot As Integer = 0
    ''' <summary>
    ''' One-based page currently being drawn; DrawFooter prints it as "n of total".
    ''' </summary>
    Private mPageNo As Integer = 1
    ''' <summary>
    ''' Index into Rows of the next row to print. It carries over between PrintPage calls so each
    ''' page resumes where the previous one stopped.
    ''' </summary>
    Private mRowPos As Integer = 0
    ''' <summary>
    ''' True when the next printed row must be preceded by the page header and the column header
    ''' strip.
    ''' </summary>
    Private mNewPage As Boolean = True
    ''' <summary>
    ''' Height of the column header strip; it also seeds the per-page height total when pages are
    ''' counted.
    ''' </summary>
    Private mHeaderHeight As Single = 0

    ''' <summary>
    ''' Reusable controls, rendered to bitmaps to draw button, check box and combo cells the way the
    ''' screen shows them.
    ''' </summary>
    Private mCellButton As Button
    Private mCellCheckBox As CheckBox
    Private mCellComboBox As ComboBox

    Private Sub mPrintDoc_BeginPrint(ByVal sender As Object, _
        ByVal e As System.Drawing.Printing.PrintEventArgs) Handles mPrintDoc.BeginPrint

        'Reset variabili
        ' Every print run starts here, the preview's run and the print after it alike.
        mCellHeight = 0
        mTotalWidth = 0
        mPagesTot = 0
        mRowsTot = 0
        mPageNo = 1
        mRowPos = 0
        mHeaderHeight = 0
        mNewPage = True

        mStrFormat = New StringFormat
        mStrFormat.Alignment = StringAlignment.Near
        mStrFormat.LineAlignment = StringAlignment.Center
        mStrFormat.Trimming = StringTrimming.EllipsisCharacter

        mStrFormatComboBox = New StringFormat
        mStrFormatComboBox.LineAlignment = StringAlignment.Center
        mStrFormatComboBox.FormatFlags = StringFormatFlags.NoWrap
        mStrFormatComboBox.Trimming = StringTrimming.EllipsisCharacter

        mColumnLefts.Clear()
        mColumnWidths.Clear()
        mColumnTypes.Clear()
        mCellButton = New Button
        mCellCheckBox = New CheckBox
        mCellComboBox = New ComboBox

        For Each col As DataGridViewColumn In Me.Columns
            If Not col.Visible Then Continue For
            If Not mSelectedColumns.Contains(col.HeaderText) Then Continue For
            ' The total width of the selected visible columns is the denominator for the
            ' fit-to-page scaling in PrintPage.
            mTotalWidth += col.Width
        Next

        ' mRowsTot is computed here but PrintPage decides which rows to print from mAllRows and
        ' each row's Selected flag instead.
        If mAllRows Then
            If Me.Rows.Item(Me.Rows.Count - 1).IsNewRow Then
                mRowsTot = Me.Rows.Count - 2
            Else
                mRowsTot = Me.Rows.Count - 1
            End If
        Else
            mRowsTot = Me.SelectedRows.Count
        End If
    End Sub

    Private Sub mPrintDoc_PrintPage(ByVal sender As Object, _
        ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles mPrintDoc.PrintPage

        Dim top As Integer = e.MarginBounds.Top
        Dim left As Integer = e.MarginBounds.Left

        ' Column geometry and the page count are computed once per print run, on the first page.
        If mPageNo = 1 Then
            For Each column As DataGridViewColumn In Me.Columns
                If Not column.Visible Then Continue For
                If Not mSelectedColumns.Contains(column.HeaderText) Then Continue For

                Dim width As Integer
                If mFitToPageWidth Then
                    ' The expression reduces to column.Width * page width / total width. For
                    ' example, a 100-wide column out of a 400 total on a 700-unit margin prints
                    ' 175 wide, and the selected columns together fill the margin width.
                    width = Math.Floor(column.Width / mTotalWidth * mTotalWidth * (e.MarginBounds.Width / mTotalWidth))
                Else
                    width = column.Width
                End If

                ' The extra 11 units are padding around the header text. Mono's column InheritedStyle
                ' is the column's own style alone, so a missing font or colour is the grid's.
                mHeaderHeight = e.Graphics.MeasureString(column.HeaderText, If(column.InheritedStyle.Font, DefaultCellStyle.Font), width).Height + 11
                ' Columns are laid out left to right from the left margin, each starting where the
                ' previous one ended.
                mColumnLefts.Add(left)
                mColumnWidths.Add(width)
                mColumnTypes.Add(column.GetType)
                left += width
            Next

            Dim ch As Integer = 0
            Dim i As Integer = 0
            ' Rows are counted using the same skip rules as the drawing loop below: the new-row
            ' placeholder is never printed, and when mAllRows is False only selected rows are.
            While i <= Me.Rows.Count - 1
                Dim row As DataGridViewRow = Me.Rows(i)
                If row.IsNewRow OrElse (Not mAllRows AndAlso Not row.Selected) Then
                    i += 1
                    Continue While
                End If
                ' ch is the height used on the page being counted, its header row included. A page
                ' is counted on the first row and wherever the loop below breaks (row past the
                ' margin), and only rows that will really print are summed, so the count matches.
                If mPagesTot = 0 OrElse ch + row.Height >= e.MarginBounds.Height Then
                    mPagesTot += 1
                    ch = CInt(mHeaderHeight)
                End If
                ch += row.Height
                i += 1
            End While
        End If

        While mRowPos <= Me.Rows.Count - 1
            Dim row As DataGridViewRow = Me.Rows(mRowPos)
            If row.IsNewRow OrElse (Not mAllRows AndAlso Not row.Selected) Then
                mRowPos += 1
                Continue While
            End If

            mCellHeight = row.Height
            ' The row would cross the bottom margin. mRowPos is not advanced, so this same row
            ' becomes the first one on the next page. The footer is drawn before returning, and
            ' mNewPage makes the next page redraw its headers.
            If top + mCellHeight >= e.MarginBounds.Height + e.MarginBounds.Top Then
                DrawFooter(e)
                mNewPage = True
                mPageNo += 1
                e.HasMorePages = True
                Return
            End If

            If mNewPage Then
                ' The title and date are drawn above the top margin, and the column header strip
                ' then starts at the margin top.
                DrawHeader(e)
                top = e.MarginBounds.Top
                Dim i As Integer = 0
                For Each column As DataGridViewColumn In Me.Columns
                    If Not column.Visible Then Continue For
                    If Not mSelectedColumns.Contains(column.HeaderText) Then Continue For

                    ' i indexes the geometry lists and follows the same column filter used when
                    ' they were filled, so it stays aligned with mColumnLefts and mColumnWidths.
                    e.Graphics.FillRectangle(New SolidBrush(Drawing.Color.LightGray), New Rectangle(mColumnLefts(i), top, mColumnWidths(i), mHeaderHeight))
                    e.Graphics.DrawRectangle(Pens.Black, New Rectangle(mColumnLefts(i), top, mColumnWidths(i), mHeaderHeight))
                    e.Graphics.DrawString(column.HeaderText, If(column.InheritedStyle.Font, DefaultCellStyle.Font), New SolidBrush(If(column.InheritedStyle.ForeColor.IsEmpty, DefaultCellStyle.ForeColor, column.InheritedStyle.ForeColor)), New RectangleF(mColumnLefts(i), top, mColumnWidths(i), mHeaderHeight), mStrFormat)
                    i += 1
                Next
                top += CInt(mHeaderHeight)
                mNewPage = False
            End If


            ' j walks the geometry lists in step with the row's cells, which are visited in column
            ' order under the same visible-and-selected filter.
            Dim j As Integer = 0
            For Each cell As DataGridViewCell In row.Cells
                If Not cell.OwningColumn.Visible Then Continue For
                If Not mSelectedColumns.Contains(cell.OwningColumn.HeaderText) Then Continue For

                If mColumnTypes(j) Is GetType(DataGridViewButtonColumn) Then
                    mCellButton.Text = cell.FormattedValue.ToString()
                    ' The reused button is resized to the cell's size and drawn through a bitmap,
                    ' so its caption is the cell's formatted value.
                    mCellButton.Size = New Size(mColumnWidths(j), mCellHeight)
                    Dim btnBitmap As New Bitmap(mCellButton.Width, mCellButton.Height)
                    mCellButton.DrawToBitmap(btnBitmap, New Rectangle(0, 0, btnBitmap.Width, btnBitmap.Height))
                    e.Graphics.DrawImage(btnBitmap, New Point(mColumnLefts(j), top))

                ElseIf mColumnTypes(j) Is GetType(DataGridViewCheckBoxColumn) Then
                    ' The check box is drawn at a fixed 14x14 and centred in a white bitmap the
                    ' size of the cell. For example, a 60x22 cell places it at (23, 4).
                    mCellCheckBox.Size = New Size(14, 14)
                    mCellCheckBox.Checked = CBool(cell.FormattedValue)
                    Dim chBitmap As New Bitmap(mColumnWidths(j), mCellHeight)
                    Dim chGraph As Graphics = Graphics.FromImage(chBitmap)
                    chGraph.FillRectangle(Brushes.White, New Rectangle(0, 0, chBitmap.Width, chBitmap.Height))
                    'non riesce a disegnare la checkbox se va in overflow: basta controllare con Math.Max
                    mCellCheckBox.DrawToBitmap(chBitmap, New Rectangle(Math.Max(CInt((chBitmap.Width - mCellCheckBox.Width) / 2.0), 0), Math.Max(CInt((chBitmap.Height - mCellCheckBox.Height) / 2.0), 0), mCellCheckBox.Width, mCellCheckBox.Height))
                    e.Graphics.DrawImage(chBitmap, New Point(mColumnLefts(j), top))

                ElseIf mColumnTypes(j) Is GetType(DataGridViewComboBoxColumn) Or mColumnTypes(j) Is GetType(DataGridViewCustomComboColumn) Then
                    ' The combo control is drawn first to get the frame and drop-down arrow. The
                    ' text is then drawn over it, starting 1 unit in and 16 units narrower, so it
                    ' does not cover the arrow area.
                    mCellComboBox.Size = New Size(mColumnWidths(j), mCellHeight)
                    Dim cbBitmap As New Bitmap(mCellComboBox.Width, mCellComboBox.Height)
                    mCellComboBox.DrawToBitmap(cbBitmap, New Rectangle(0, 0, cbBitmap.Width, cbBitmap.Height))
                    e.Graphics.DrawImage(cbBitmap, New Point(mColumnLefts(j), top))
                    e.Graphics.DrawString(cell.FormattedValue.ToString(), cell.InheritedStyle.Font, New SolidBrush(cell.InheritedStyle.ForeColor), New RectangleF(mColumnLefts(j) + 1, top, mColumnWidths(j) - 16, mCellHeight), mStrFormatComboBox)

                ElseIf mColumnTypes(j) Is GetType(DataGridViewImageColumn) Or mColumnTypes(j) Is GetType(DataGridViewCustomImageComboColumn) Then
                    Dim imgRectangle As New Rectangle(CInt(mColumnLefts(j)), top, CInt(mColumnWidths(j)), mCellHeight)
                    ' The formatted value must be an Image. It is drawn at its own size, centred
                    ' in the cell, and is not scaled to fit.
                    Dim imgSize As Size = CType(cell.FormattedValue, Image).Size
                    e.Graphics.DrawImage(CType(cell.FormattedValue, Image), New Rectangle(CInt(mColumnLefts(j)) + CInt((imgRectangle.Width - imgSize.Width) / 2), top + CInt((imgRectangle.Height - imgSize.Height) / 2), CType(cell.FormattedValue, Image).Width, CType(cell.FormattedValue, Image).Height))

                Else
                    ' All other column types print their formatted value as text, with an ellipsis
                    ' when it does not fit.
                    e.Graphics.DrawString(cell.FormattedValue.ToString(), cell.InheritedStyle.Font, New SolidBrush(cell.InheritedStyle.ForeColor), New RectangleF(mColumnLefts(j), top, mColumnWidths(j), mCellHeight), mStrFormat)

                End If
                ' Each cell gets a black border; adjacent cells share edges because each column
                ' starts where the previous one ends.
                e.Graphics.DrawRectangle(Pens.Black, New Rectangle(mColumnLefts(j), top, mColumnWidths(j), mCellHeight))
                j += 1
            Next

            ' Moves down one row; the next row's fit against the bottom margin is checked at the
            ' top of the loop.
            top += mCellHeight
            mRowPos += 1
        End While

        ' No printable rows were counted, so no footer is drawn and HasMorePages stays False.
        If mPagesTot = 0 Then Return
        DrawFooter(e)
        e.HasMorePages = False

    End Sub

    Private Sub DrawHeader(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim tmpString As String
        If mGridTitle <> "" Then
            ' The title sits left-aligned with its bottom 13 units above the top margin, using a
            ' bold version of the grid's font.
            e.Graphics.DrawString(mGridTitle, New Font(Font, FontStyle.Bold), Brushes.Black, e.MarginBounds.Left, e.MarginBounds.Top - e.Graphics.MeasureString(mGridTitle, New Font(Font, FontStyle.Bold), e.MarginBounds.Width).Height - 13)
        End If
        If mPrintDateTime Then
            tmpString = Now.ToLongDateString() & " " & Now.ToShortTimeString
            ' The date is right-aligned against the margin. Its vertical position is computed from
            ' the title's measured height, so it lines up on the same line as the title.
            e.Graphics.DrawString(tmpString, New Font(Font, FontStyle.Bold), Brushes.Black, e.MarginBounds.Left + (e.MarginBounds.Width - e.Graphics.MeasureString(tmpString, New Font(Font, FontStyle.Bold), e.MarginBounds.Width).Width), e.MarginBounds.Top - e.Graphics.MeasureString(mGridTitle, New Font(New Font(Font, FontStyle.Bold), FontStyle.Bold), e.MarginBounds.Width).Height - 13)
        End If
    End Sub

    Private Sub DrawFooter(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        If mPrintPageNumbers Then
            ' Builds the page label from the current page number and the total counted on page 1,
            ' such as "2 di 5".
            Dim PageNumStr As String = mPageNo.ToString() & " di " & mPagesTot.ToString()
            ' The label is centred horizontally, 31 units below the bottom margin.
            e.Graphics.DrawString(PageNumStr, Font, Brushes.Black, e.MarginBounds.Left + (e.MarginBounds.Width - e.Graphics.MeasureString(PageNumStr, Font, e.MarginBounds.Width).Width) / 2, e.MarginBounds.Top + e.MarginBounds.Height + 31)
        End If
    End Sub


    '*******************************************************************************************
    'Export
    <Description("Esporta la griglia in diversi formati")> _
    Public Function Export() As String

        'Estrai nome colonne
        Dim allFields As New List(Of String)
        allFields.Clear()
        For Each col As DataGridViewColumn In Me.Columns
            If Not col.Visible Then Continue For
            allFields.Add(col.HeaderText)
        Next

        Dim ExportForm As New frmGridExportOptions

        ExportForm.AvailableFields = allFields
        ' CSV is the preselected format; the user may switch to HTML in the dialog.
        ExportForm.ExportFormat = ExportFormatType.Csv
        ExportForm.GridTitle = Me.Caption
        ExportForm.AllRows = True

        If ExportForm.ShowDialog() <> Windows.Forms.DialogResult.OK Then
            Return ""
        Else
            ' Export shares mSelectedColumns, mGridTitle and mAllRows with printing, so running an
            ' export overwrites the values the last print used.
            mSelectedColumns = ExportForm.AvailableFields
            mExportFormat = ExportForm.ExportFormat
            mGridTitle = ExportForm.GridTitle
            mAllRows = ExportForm.AllRows

            ExportForm.Dispose()
            ExportForm = Nothing
        End If

        Dim dlg As New SaveFileDialog()
        dlg.Title = Caption
        dlg.CheckFileExists = False
        dlg.CheckPathExists = True
        dlg.OverwritePrompt = True
        dlg.ValidateNames = True
        ' The save dialog opens in the user's documents folder, with the grid's caption as the
        ' suggested file name.
        dlg.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        dlg.FileName = Caption
        Select Case mExportFormat
            Case ExportFormatType.Csv
                dlg.Filter = "CSV file (*.csv)|*.csv|All Files|*.*"
            Case ExportFormatType.Html
                dlg.Filter = "HTML file (*.htm;*.html)|*.htm;*.html|All Files|*.*"
        End Select
        If dlg.ShowDialog() <> Windows.Forms.DialogResult.OK Then
            Return ""
        End If

        Dim res As Boolean = False
        Select Case mExportFormat
            Case ExportFormatType.Csv
                res = ExportCsv(dlg.FileName)
            Case ExportFormatType.Html
                res = ExportHtml(dlg.FileName)
        End Select

        If res Then
            Return dlg.FileName
        Else
            Return ""
        End If

    End Function

    Private Function ExportCsv(ByVal FileName As String) As Boolean
        'Apre lo stream
        Dim fs As System.IO.FileStream = Nothing
        Try
            ' FileMode.Create replaces any existing file. The overwrite prompt in the save dialog
            ' is the only confirmation the user gets.
            fs = New System.IO.FileStream(FileName, IO.FileMode.Create, IO.FileAccess.Write, IO.FileShare.None)
        Catch ex As Exception
            MessageBox.Show(ex.Message, FindForm.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Return False
        End Try

        'Scrive l'intestazione del file
        Dim s As New System.IO.StreamWriter(fs, System.Text.Encoding.Default)
        s.Write("""" & mGridTitle & """" & Chr(13) & Chr(10))

        'Scrive i campi
        For Each col As DataGridViewColumn In Me.Columns
            If Not col.Visible Then Continue For
            If Not mSelectedColumns.Contains(col.HeaderText) Then Continue For

            ' Every field is enclosed in double quotes and followed by a semicolon, including the
            ' last one, so each line ends with ";" before CRLF.
            s.Write("""" & col.HeaderText & """;")
        Next
        s.Write(Chr(13) & Chr(10))

        'Scrive i dati
        For rowIndex As Integer = 0 To Me.Rows.Count - 1
            Dim row As DataGridViewRow = Me.Rows(rowIndex)
            If row.IsNewRow Then Continue For
            ' The row filter matches printing: the new-row placeholder is always skipped, and only
            ' selected rows are written unless all rows were chosen.
            If Not mAllRows AndAlso Not row.Selected Then Continue For

            For Each cell As DataGridViewCell In row.Cells
                If Not cell.Visible Then Continue For
                If Not mSelectedColumns.Contains(cell.OwningColumn.HeaderText) Then Continue For

                ' A null or DBNull value is written as an empty quoted field (""), while any other
                ' value is written as its formatted text.
                If IsNothing(cell.Value) OrElse IsDBNull(cell.Value) Then
                    s.Write("""""" & ";")
                Else
                    s.Write("""" & cell.FormattedValue.ToString() & """" & ";")
                End If
            Next
            s.Write(Chr(13) & Chr(10))
        Next

        'Chiude lo stream
        s.Close()

        'Ritorna il controllo
        Return True
    End Function


    Private Function ExportHtml(ByVal FileName As String) As Boolean
        'Apre lo stream
        Dim fs As System.IO.FileStream = Nothing
        Try
            fs = New System.IO.FileStream(FileName, IO.FileMode.Create, IO.FileAccess.Write, IO.FileShare.None)
        Catch ex As Exception
            MessageBox.Show(ex.Message, FindForm.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            Return False
        End Try

        'Scrive i dati
        Dim s As New System.IO.StreamWriter(fs, System.Text.Encoding.Default)
        s.Write("<html>" & Chr(13) & Chr(10))
        s.Write("  <head>" & Chr(13) & Chr(10))
        s.Write("    <title>" & mGridTitle & "</title>" & Chr(13) & Chr(10))
        s.Write("  </head>" & Chr(13) & Chr(10))
        s.Write("  <body>" & Chr(13) & Chr(10))
        s.Write("    <h1>" & mGridTitle & "</h1>" & Chr(13) & Chr(10))
        s.Write("    <table border='1'>" & Chr(13) & Chr(10))

        s.Write("      <tr>" & Chr(13) & Chr(10))
        For Each col As DataGridViewColumn In Me.Columns
            If Not col.Visible Then Continue For
            If Not mSelectedColumns.Contains(col.HeaderText) Then Continue For

            s.Write("        <th>" & col.HeaderText & "</th>" & Chr(13) & Chr(10))
        Next
        s.Write("      </tr>" & Chr(13) & Chr(10))

        For rowIndex As Integer = 0 To Me.Rows.Count - 1
            Dim row As DataGridViewRow = Me.Rows(rowIndex)
            If row.IsNewRow Then Continue For
            If Not mAllRows AndAlso Not row.Selected Then Continue For

            s.Write("      <tr>" & Chr(13) & Chr(10))
            For Each cell As DataGridViewCell In row.Cells
                If Not cell.Visible Then Continue For
                If Not mSelectedColumns.Contains(cell.OwningColumn.HeaderText) Then Continue For

                Dim styles As String = ""
                ' A background style is emitted only for a set colour that is not pure white. For
                ' example, LightGray (211,211,211) produces
                ' style='background-color:rgb(211,211,211)', while White produces none.
                If Not cell.InheritedStyle.BackColor.IsEmpty And (cell.InheritedStyle.BackColor.R <> 255 Or cell.InheritedStyle.BackColor.G <> 255 Or cell.InheritedStyle.BackColor.B <> 255) Then
                    styles = " style='background-color:rgb(" & cell.InheritedStyle.BackColor.R.ToString & "," & cell.InheritedStyle.BackColor.G.ToString & "," & cell.InheritedStyle.BackColor.B.ToString & ")'"
                End If

                If IsNothing(cell.Value) OrElse IsDBNull(cell.Value) Then
                    ' Empty values become &nbsp; so the table cell is still drawn with its border.
                    s.Write("        <td" & styles & ">&nbsp;</td>" & Chr(13) & Chr(10))
                Else
                    s.Write("        <td" & styles & ">" & cell.FormattedValue.ToString() & "</td>" & Chr(13) & Chr(10))
                End If
            Next
            s.Write("      </tr>" & Chr(13) & Chr(10))
        Next

        s.Write("    </table>" & Chr(13) & Chr(10))
        s.Write("  </body>" & Chr(13) & Chr(10))
        s.Write("</html>")

        'Chiude lo stream
        s.Close()

        'Ritorna il controllo
        Return True
    End Function


    '*******************************************************************************************

    'Sort
    Enum ExportFormatType
        Csv
        Html
    End Enum
    ''' <summary>
    ''' Format chosen in the export dialog; read by Export to pick the file filter and the writer.
    ''' </summary>
    Dim mExportFormat As ExportFormatType

    <Description("Restituisce la descrizione dell'ordinamento corrente")> _
    Public Function GetSortDescription() As String
        Dim Sort As String = ""
        Dim bds As BindingSource = TryCast(DataSource, BindingSource)
        ' Legacy mode reports the grid's own sorted column. A descending sort gets the " (-)"
        ' marker.
        If Not mSortCustom OrElse IsNothing(bds) Then
            If Not IsNothing(SortedColumn) Then
                Sort = SortedColumn.HeaderText
                If SortedColumn.HeaderCell.SortGlyphDirection = SortOrder.Descending Then Sort &= " (-)"
            End If

        ElseIf bds.Sort = "" Then
            'niente

        Else
            ' Each comma-separated term is split into a field name and an optional direction. For
            ' example, "Name desc, City" becomes "Nome (-), Città" when those are the columns'
            ' header texts.
            Dim sortDef() As String = bds.Sort.Split(",")
            For i As Integer = 0 To sortDef.Length - 1
                sortDef(i) = sortDef(i).Trim
                Dim spaceSplitted() As String = sortDef(i).Split(" ")
                If spaceSplitted.Length = 1 Then
                    Sort &= GetHeaderTextByDataProperty(spaceSplitted(0).Trim) & ", "
                ElseIf spaceSplitted(1).Trim.ToLower = "desc" Then
                    Sort &= GetHeaderTextByDataProperty(spaceSplitted(0).Trim) & " (-), "
                Else
                    Sort &= GetHeaderTextByDataProperty(spaceSplitted(0).Trim) & ", "
                End If
            Next
            ' Removes the trailing ", " left after the last term.
            Sort = Sort.Substring(0, Sort.Length - 2)

        End If

        Return Sort
    End Function

    <Description("Restituisce la descrizione della colonna in base al data property")> _
    Public Function GetHeaderTextByDataProperty(ByVal DataPropertyName As String) As String
        ' Falls back to the property name itself when no column binds to it. The first matching
        ' column wins.
        Dim headerText As String = DataPropertyName
        For i As Integer = 0 To Columns.Count - 1
            If Columns(i).DataPropertyName = DataPropertyName Then
                headerText = Columns(i).HeaderText
                Exit For
            End If
        Next
        Return headerText
    End Function

    '*******************************************************************************************
    Protected Overrides Sub OnRowPostPaint(ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs)
        If mShowRowNumber AndAlso Not Rows(e.RowIndex).IsNewRow Then
            Dim rc As Integer = RowCount
            ' The placeholder row for new entries is not counted, so with 100 rows plus the
            ' placeholder the width is measured for "100".
            If AllowUserToAddRows Then rc -= 1

            Dim sizeOfRowNumber = e.Graphics.MeasureString(rc.ToString(), Font)
            ' The row header column only grows here, to the width of the largest number plus 20,
            ' and never shrinks.
            If RowHeadersWidth < sizeOfRowNumber.Width + 20 Then RowHeadersWidth = CInt(sizeOfRowNumber.Width) + 20

            mStrFormatRow.Alignment = StringAlignment.Far
            mStrFormatRow.LineAlignment = StringAlignment.Near
            ' With Far alignment the number's right edge is anchored at 30 units from the row's
            ' left edge. It is centred vertically in the row and shows RowIndex + 1.
            e.Graphics.DrawString((e.RowIndex + 1).ToString(), Font, SystemBrushes.ControlText, e.RowBounds.Location.X + 30, e.RowBounds.Location.Y + (e.RowBounds.Height - sizeOfRowNumber.Height) / 2, mStrFormatRow)
        End If
        MyBase.OnRowPostPaint(e)
    End Sub

    Protected Overrides Sub OnCellPainting(ByVal e As DataGridViewCellPaintingEventArgs)

        ' Row -1, column -1 is the top-left corner cell. It is painted normally, the info icon is
        ' drawn centred over it, and Handled stops the default painting from covering it.
        If mShowInformation AndAlso e.RowIndex = -1 And e.ColumnIndex = -1 Then
            e.Paint(e.ClipBounds, DataGridViewPaintParts.All)

            Dim bmp As Bitmap = My.Resources.gridInfo
            bmp.MakeTransparent(SystemColors.Control)

            e.Graphics.DrawImage(bmp, New PointF(e.CellBounds.Location.X + (e.CellBounds.Size.Width - My.Resources.gridInfo.Width) / 2, e.CellBounds.Location.Y + (e.CellBounds.Size.Height - My.Resources.gridInfo.Height) / 2))
            e.Handled = True
        End If
        MyBase.OnCellPainting(e)
    End Sub

    '--------------------------
    'Start Kb Delete Key event
    '--------------------------
    Protected Overrides Sub OnKeyDown(ByVal e As System.Windows.Forms.KeyEventArgs)
        ' This applies only when whole rows are selected. Answering No suppresses the key and skips
        ' the base grid's handler, which under Mono deletes even a handled key. The default button
        ' is No.
        If mConfirmOnDelete AndAlso e.KeyCode = Keys.Delete AndAlso AllowUserToDeleteRows AndAlso SelectedRows.Count > 0 Then
            If MessageBox.Show(My.Resources.Messages.ConfirmDelete, FindForm.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.No Then
                e.SuppressKeyPress = True
                Return
            End If
        End If

        ' Zoom editing applies only to the current cell of a text box column, opened with
        ' Shift+F2.
        If mZoomEdit AndAlso e.Shift AndAlso e.KeyCode = Keys.F2 AndAlso Not IsNothing(CurrentCell) AndAlso CurrentCell.ColumnIndex >= 0 AndAlso CurrentCell.RowIndex >= 0 AndAlso
            Columns(CurrentCell.ColumnIndex).CellType.Name = "DataGridViewTextBoxCell" Then
            Dim frmEdit As New frmEdit
            frmEdit.mFormText = Columns(CurrentCell.ColumnIndex).HeaderText
            frmEdit.mTextValue = Convert.ToString(CurrentCell.Value)
            frmEdit.mTextMaxInputLength = CType(Columns(CurrentCell.ColumnIndex), DataGridViewTextBoxColumn).MaxInputLength
            ' The dialog is read-only when either the whole grid or the current cell is read-only.
            frmEdit.mReadOnly = (Me.ReadOnly Or CurrentCell.ReadOnly)
            frmEdit.ShowDialog()
            ' The dialog's text is written back to the cell however the dialog was closed, and the
            ' cell is then put into edit mode.
            CurrentCell.Value = frmEdit.mTextValue
            BeginEdit(False)
            frmEdit.Dispose()
            frmEdit = Nothing
        End If
        MyBase.OnKeyDown(e)
    End Sub
    '--------------------------
    'End Kb Delete Key event
    '--------------------------

    '--------------------------
    'Start Mouse Down event
    '--------------------------
    Protected Overrides Sub OnCellMouseDown(ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs)
        ' A right-click on a data cell makes it the current cell before the base handler runs, so
        ' a context menu acts on the clicked cell.
        If e.Button = MouseButtons.Right AndAlso e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            Try
                ' Any exception from changing the current cell is swallowed, so the click still
                ' reaches the base handler.
                CurrentCell = Item(e.ColumnIndex, e.RowIndex)
            Catch ex As System.Exception
            End Try
        End If
        MyBase.OnCellMouseDown(e)
    End Sub
    '--------------------------
    'End Mouse Down event
    '--------------------------


    '--------------------------
    'Start RowErrorText Needed event
    '--------------------------
    Protected Overrides Sub OnRowErrorTextNeeded(ByVal e As System.Windows.Forms.DataGridViewRowErrorTextNeededEventArgs)
        ' Only the error text is lower-cased before the comparison, so the resource message must
        ' be stored in lower case to match. Matching errors are cleared so no error icon is shown.
        If e.ErrorText.ToLower.StartsWith(My.Resources.Messages.IndexDoesNotHaveAValue) Then
            e.ErrorText = String.Empty
        End If
        MyBase.OnRowErrorTextNeeded(e)
    End Sub
    '--------------------------
    'End RowErrorText Needed event
    '--------------------------


    '--------------------------
    'Start Cell Formatting event
    '--------------------------
    Protected Overrides Sub OnCellFormatting(ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        ' Runs only when the grid is unbound or its bound list has items, the indexes point at a
        ' real cell, and read-only colouring is on.
        If (Me.DataSource Is Nothing OrElse Me.BindingContext(Me.DataSource, Me.DataMember).Count > 0) And (e.RowIndex >= 0 And e.ColumnIndex >= 0) And e.RowIndex <= Me.Rows.Count - 1 And e.ColumnIndex <= Me.Columns.Count - 1 AndAlso mColumnReadOnlyColored Then
            If Me.ReadOnly Or Me.Rows(e.RowIndex).ReadOnly Or Me.Rows(e.RowIndex).Cells(e.ColumnIndex).ReadOnly Then
                ' The colour is written into the cell's own Style, so it stays set and is reset to
                ' the default back colour once the cell stops being read-only.
                Me.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.BackColor = mColumnReadOnlyColor
            Else
                Me.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.BackColor = DefaultCellStyle.BackColor
            End If
        End If
        MyBase.OnCellFormatting(e)
    End Sub
    '--------------------------
    'End Cell Formatting event
    '--------------------------

    '--------------------------
    'Start Data Error event ( Ignore Row Error )
    '--------------------------
    Protected Overrides Sub OnDataError(ByVal displayErrorDialogIfNoHandler As Boolean, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs)
        If Not IsNothing(e.Exception) Then
            ' The exception message becomes the row's error text, and cancelling with
            ' ThrowException False suppresses the default error dialog.
            Me.Rows(e.RowIndex).ErrorText = e.Exception.Message
            e.Cancel = True
            e.ThrowException = False
        Else
            MyBase.OnDataError(displayErrorDialogIfNoHandler, e)
        End If
    End Sub
    '--------------------------
    'End Data Error event ( Ignore Row Error )
    '--------------------------


    '--------------------------
    'Start Mouse Click event ( Custom Combo )
    '--------------------------
    Protected Overrides Sub OnCellMouseClick(ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs)
        If e.RowIndex >= 0 And e.ColumnIndex >= 0 And e.RowIndex <= Me.Rows.Count - 1 And e.ColumnIndex <= Me.Columns.Count - 1 Then
            Dim celType As String = Me.Columns(e.ColumnIndex).CellType.Name
            If celType = "DataGridViewCustomComboCell" OrElse celType = "DataGridViewCustomImageComboCell" Then
                ' Clicks on a read-only grid, column or cell never raise the event.
                If Not Me.ReadOnly And Not Columns(e.ColumnIndex).ReadOnly And Not Rows(e.RowIndex).Cells(e.ColumnIndex).ReadOnly Then
                    ' The hit-test works in cell-relative coordinates, matching e.X and e.Y. For
                    ' example, with a 100x22 cell and a 16x16 icon, clicks inside x 81 to 96 and y
                    ' 2 to 17 raise CustomComboClick.
                    Dim celRect As New Rectangle(0, 0, Rows(e.RowIndex).Cells(e.ColumnIndex).Size.Width, Rows(e.RowIndex).Cells(e.ColumnIndex).Size.Height)
                    Dim imgRect As New Rectangle(celRect.X + celRect.Width - My.Resources.combo.Width - 3, celRect.Y + 2, My.Resources.combo.Width, My.Resources.combo.Height)

                    If imgRect.Contains(e.X, e.Y) Then
                        RaiseEvent CustomComboClick(Me, New DataGridViewCellEventArgs(e.ColumnIndex, e.RowIndex))
                    End If
                End If
            End If
        End If
        MyBase.OnCellMouseClick(e)
    End Sub
    '--------------------------
    'End Mouse Click event ( Custom Combo )
    '--------------------------

    '--------------------------
    'Start Column Header Mouse Click event
    '--------------------------
    Protected Overrides Sub OnColumnHeaderMouseClick(ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs)
        Dim BindingSrc As BindingSource = TryCast(DataSource, BindingSource)
        ' Custom sorting needs a bound BindingSource and a column with a data property that is not
        ' marked NotSortable.
        If mSortCustom AndAlso Not IsNothing(BindingSrc) AndAlso Columns(e.ColumnIndex).DataPropertyName <> "" AndAlso Columns(e.ColumnIndex).SortMode <> DataGridViewColumnSortMode.NotSortable Then
            'Gestione perzonalizzata sort
            Columns(e.ColumnIndex).SortMode = DataGridViewColumnSortMode.Programmatic
            ' Sort may be Nothing. In VB, Nothing compares equal to "", so the first branch also
            ' covers an unsorted source.
            Dim sortDef() As String = If(BindingSrc.Sort, "").Split(",")
            Dim newSort As String = ""

            If BindingSrc.Sort = "" Then
                'è nullo: imposta su colonna corrente ASC
                Columns(e.ColumnIndex).HeaderCell.SortGlyphDirection = SortOrder.Ascending
                newSort = Columns(e.ColumnIndex).DataPropertyName
            ElseIf sortDef.Length > 0 AndAlso sortDef(0).Trim.Split(" ")(0) = Columns(e.ColumnIndex).DataPropertyName Then
                'c'è una definizione: se è la colonna corrente
                'impostala su (-) se era ASC o a ASC e la posiziona 1°
                For i As Integer = 0 To sortDef.Length - 1
                    sortDef(i) = sortDef(i).Trim
                    If i = 0 Then
                        Dim spaceSplitted As String() = sortDef(i).Split(" ")
                        If spaceSplitted.Length = 1 Then
                            Columns(e.ColumnIndex).HeaderCell.SortGlyphDirection = SortOrder.Descending
                            newSort &= spaceSplitted(0).Trim & " desc"
                        ElseIf spaceSplitted(1).Trim.ToLower = "desc" Then
                            Columns(e.ColumnIndex).HeaderCell.SortGlyphDirection = SortOrder.Ascending
                            newSort &= spaceSplitted(0).Trim
                        Else
                            Columns(e.ColumnIndex).HeaderCell.SortGlyphDirection = SortOrder.Descending
                            newSort &= spaceSplitted(0).Trim & " desc"
                        End If
                    Else
                        newSort &= ", " & sortDef(i)
                    End If
                Next

            Else
                'non è nullo, ma l'utente clicca su un'altra colonna
                Columns(e.ColumnIndex).HeaderCell.SortGlyphDirection = SortOrder.Ascending
                ' A click on another column puts it first, ascending. The loop keeps at most
                ' SortMaxFields - 1 of the old terms, so with a maximum of 3, "Name, City desc,
                ' Zip" becomes "Date, Name, City desc".
                newSort = Columns(e.ColumnIndex).DataPropertyName
                'la colonna corrente la imposto in testa, altrimenti prende SortMaxFields-2 righe
                For i As Integer = 0 To Math.Min(sortDef.Length - 1, mSortMaxFields - 2)
                    newSort &= ", " & sortDef(i).Trim
                Next
            End If

            'aggiorna l'ordinamento della bind
            BindingSrc.Sort = newSort
            MyBase.OnColumnHeaderMouseClick(e)
        Else
            'Gestione standard sort
            MyBase.OnColumnHeaderMouseClick(e)

        End If
    End Sub
    '--------------------------
    'End Column Header Mouse Click event
    '--------------------------

    '--------------------------
    'Start Cell Mouse Enter event
    '--------------------------
    Protected Overrides Sub OnCellMouseEnter(ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        ' The hand cursor over the corner cell signals that it can be clicked.
        If e.RowIndex = -1 And e.ColumnIndex = -1 Then
            Me.Cursor = Cursors.Hand
        Else
            Me.Cursor = Cursors.Default
        End If
        MyBase.OnCellMouseEnter(e)
    End Sub
    '--------------------------
    'End Cell Mouse Enter event
    '--------------------------

    '--------------------------
    'Start ToolTip Text Needed event
    '--------------------------
    Protected Overrides Sub OnCellToolTipTextNeeded(ByVal e As System.Windows.Forms.DataGridViewCellToolTipTextNeededEventArgs)
        If e.RowIndex = -1 And e.ColumnIndex = -1 Then
            ' Shows 0 when there is no current row; otherwise the current row's one-based
            ' position.
            Dim cRow As Integer = If(IsNothing(CurrentRow), 0, CurrentRow.Index + 1)
            Dim tRow As Integer = RowCount
            ' The new-row placeholder is not counted. For example, 10 rows including the
            ' placeholder with the current index at 3 give "4" of "9". Zero rows are clamped to 0.
            If AllowUserToAddRows Then tRow -= 1
            If tRow < 0 Then tRow = 0
            Dim Sort As String = GetSortDescription()
            ' The {0} and {1} placeholders in the resource strings are replaced with plain string
            ' substitution. The sort line is added only when a sort exists, and the select-all
            ' hint only when MultiSelect is on.
            e.ToolTipText = Caption & vbCrLf & _
                My.Resources.Messages.ElementOfElements.Replace("{0}", cRow.ToString).Replace("{1}", tRow.ToString) & _
                            If(Sort = "", "", vbCrLf & My.Resources.Messages.OrderBy.Replace("{0}", Sort)) & _
                            If(MultiSelect, vbCrLf & My.Resources.Messages.ClickHereToSelectAllRows, "")
        End If
        MyBase.OnCellToolTipTextNeeded(e)
    End Sub
    '--------------------------
    'End ToolTip Text Needed event
    '--------------------------


    '--------------------------
    'Start Process Data Grid View Key event (fix bug AddedNew row)
    '--------------------------

    Protected Overrides Function ProcessDataGridViewKey(ByVal e As System.Windows.Forms.KeyEventArgs) As Boolean
        'Use the Escape key to reset the added row
        If e.KeyCode = Keys.Escape AndAlso NewRowIndex = 1 AndAlso RowCount = 2 Then
            e.Handled = True
            Return True
        End If
        Return MyBase.ProcessDataGridViewKey(e)
    End Function

    '--------------------------
    'End Process Data Grid View Key event (fix bug AddedNew row)
    '--------------------------

End Class
End Namespace
