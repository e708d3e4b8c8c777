' Exercises DataGridViewPlus on a shown form whose grid is bound, through a BindingSource, to
' three rows: pera 3, mela 1, kiwi 3. xUnit builds a new instance for each test, so each test
' starts from this fixture, and Dispose closes the form. Protected handlers are called through
' reflection, and modal dialogs are answered by OnDialog. OnDialog must be queued before the call
' that opens the dialog, because that call blocks until the dialog closes. Files written under
' LocalUserAppDataPath are deleted in Finally blocks so later runs start clean.
Imports System.Drawing.Printing
Imports System.Reflection

Public Class DataGridViewPlusTests
    Implements IDisposable

    ''' <summary>
    ''' Text is the caption the delete prompt must show, and Name joins the grid's Name in the
    ''' layout file name frmTest_dgv_test.xml.
    ''' </summary>
    Private ReadOnly mForm As New Form With {.Name = "frmTest", .Text = "Test", .ClientSize = New Size(420, 300)}
    ''' <summary>
    ''' The Caption is the first line of the tooltip and the title of exports.
    ''' </summary>
    Private ReadOnly mGrid As New DataGridViewPlus With {.Name = "dgv", .Dock = DockStyle.Fill, .Caption = "Frutta"}
    Private ReadOnly mSource As New BindingSource

    ''' <summary>
    ''' The two rows with Qty 3 make the tie that the secondary Name sort must break.
    ''' </summary>
    Public Sub New()
        Dim table As New DataTable
        table.Columns.Add("Name", GetType(String))
        table.Columns.Add("Qty", GetType(Integer))
        table.Rows.Add("pera", 3)
        table.Rows.Add("mela", 1)
        table.Rows.Add("kiwi", 3)
        mSource.DataSource = table
        mForm.Controls.Add(mGrid)
        mGrid.DataSource = mSource
        mForm.Show()
        Application.DoEvents()
        ' The header texts Nome and Quantità are what the tooltip, the sort description, the
        ' option lists and the exports are checked against.
        mGrid.Columns("Name").HeaderText = "Nome"
        mGrid.Columns("Qty").HeaderText = "Quantità"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        mForm.Dispose()
    End Sub

    ' Calls a protected handler of the grid the way the base DataGridView calls it.
    Private Sub Raise(ByVal method As String, ByVal e As EventArgs)
        ' The lookup is on DataGridView and matches the exact type of e. Invoke dispatches
        ' virtually, so the DataGridViewPlus overrides run.
        GetType(DataGridView).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, New Type() {e.GetType}, Nothing).Invoke(mGrid, New Object() {e})
    End Sub

    ' A left click at a point of the grid; the grid hit-tests it into cell or header clicks.
    Private Sub ClickAt(ByVal p As Point)
        Raise("OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, p.X, p.Y, 0))
    End Sub

    Private Sub ClickHeader(ByVal column As String)
        ' Row index -1 gives the column header cell, and the point 5 px in and halfway down stays
        ' inside it.
        Dim r As Rectangle = mGrid.GetCellDisplayRectangle(mGrid.Columns(column).Index, -1, False)
        ClickAt(New Point(r.X + 5, r.Y + r.Height \ 2))
    End Sub

    ' Runs the action on the first open modal form of type T (Form: any) once it is up.
    Private Shared Sub OnDialog(Of T As Form)(ByVal action As Action(Of T))
        ' A Forms Timer ticks through the message loop that ShowDialog runs, so the action runs
        ' while the modal form is open. If no matching form ever appears, it keeps ticking.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   ' Requiring DialogResult None skips a dialog that has just been
                                   ' answered and is still closing, so a follow-up OnDialog(Of
                                   ' Form) finds the next one.
                                   Dim dlg As T = Application.OpenForms.OfType(Of T).FirstOrDefault(Function(f) f.Modal AndAlso f.Visible AndAlso f.DialogResult = DialogResult.None)
                                   If dlg Is Nothing Then Return
                                   ' The timer is disposed before the action runs, so it cannot
                                   ' fire again while the action opens another dialog.
                                   timer.Dispose()
                                   action(dlg)
                               End Sub
        timer.Start()
    End Sub

    Private Shared Function Find(Of T As Control)(ByVal owner As Control, ByVal name As String) As T
        ' Searches all nested controls and throws if no control has that name.
        Return CType(owner.Controls.Find(name, True)(0), T)
    End Function

    <Fact>
    Public Sub ShowsRowNumbersInfoTooltipAndReadOnlyColour()
        mGrid.Columns("Qty").ReadOnly = True
        ' A width too narrow for row numbers, which the grid must widen again on refresh.
        mGrid.RowHeadersWidth = 4
        mGrid.Refresh()
        Application.DoEvents()

        Assert.True(mGrid.RowHeadersWidth > 4)
        Assert.Equal(Color.LightGray, mGrid.Rows(0).Cells("Qty").Style.BackColor)
        Assert.NotEqual(Color.LightGray, mGrid.Rows(0).Cells("Name").Style.BackColor)

        ClickHeader("Qty")
        ' The event args have no public constructor, so Activator builds them with non-public
        ' binding.
        Dim e = CType(Activator.CreateInstance(GetType(DataGridViewCellToolTipTextNeededEventArgs), BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public, Nothing, New Object() {"", -1, -1}, Nothing), DataGridViewCellToolTipTextNeededEventArgs)
        Raise("OnCellToolTipTextNeeded", e)
        ' The expected text is the caption, the current row 1 of 3, the header text of the sorted
        ' column, and the select-all hint.
        Assert.Equal("Frutta" & vbCrLf & "Elemento 1 di 3" & vbCrLf & "Ordinato per: Quantità" & vbCrLf & "Fare clic qui per selezionare tutte le righe", e.ToolTipText)
    End Sub

    <Fact>
    Public Sub FormatsTheCellsOfAnUnboundGrid()
        Using form As New Form(), grid As New DataGridViewPlus()
            form.Controls.Add(grid)
            grid.Columns.Add("Name", "Nome")
            grid.Rows.Add("pera")
            ' With no data source, the formatted value is the raw string.
            Assert.Equal("pera", grid.Rows(0).Cells(0).FormattedValue)
        End Using
    End Sub

    <Fact>
    Public Sub AsksBeforeDeletingRows()
        mGrid.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        mGrid.Rows(0).Selected = True
        Dim caption As String = ""
        For Each answer As String In New String() {"No", "Yes"}
            ' Queued anew on each pass. The first pass answers No, so nothing is deleted, and the
            ' second answers Yes, which deletes the selected row pera.
            OnDialog(Of Form)(Sub(dlg)
                         caption = dlg.Text
                         dlg.Controls.OfType(Of Button).First(Function(b) b.Text = answer).PerformClick()
                     End Sub)
            Raise("OnKeyDown", New KeyEventArgs(Keys.Delete))
            Assert.Equal("Test", caption)
        Next
        Assert.Equal(2, mSource.Count)
        ' After deleting pera, two rows remain and mela is first.
        Assert.Equal("mela", CType(mSource(0), DataRowView)("Name"))
    End Sub

    <Fact>
    Public Sub ShowsDataErrorAsRowErrorText()
        mGrid.CurrentCell = mGrid.Rows(1).Cells("Qty")
        mGrid.BeginEdit(True)
        ' Text that is not an integer for Qty makes the grid raise its data error.
        mGrid.EditingControl.Text = "molti"
        mGrid.EndEdit()
        ' The error shows on the row, and the cell stays in edit mode so the user can correct it.
        Assert.NotEqual("", mGrid.Rows(1).ErrorText)
        Assert.True(mGrid.IsCurrentCellInEditMode)
    End Sub

    <Fact>
    Public Sub SortsOnSeveralColumnsByHeaderClicks()
        ClickHeader("Name")
        ClickHeader("Qty")
        ClickHeader("Qty")
        ' A newly clicked column goes to the front of the sort and a second click flips it. Name,
        ' then Qty, then Qty again give Qty desc, Name, so kiwi 3 comes before pera 3.
        Assert.Equal("Qty desc, Name", mSource.Sort)
        Assert.Equal("Quantità (-), Nome", mGrid.GetSortDescription())
        Assert.Equal(SortOrder.Descending, mGrid.Columns("Qty").HeaderCell.SortGlyphDirection)
        Assert.Equal("kiwi", mGrid.Rows(0).Cells("Name").Value)
    End Sub

    <Fact>
    Public Sub LoadLayoutRestoresWidthsAndSort()
        ' No file exists for this key, so nothing is loaded.
        Assert.False(mGrid.LoadLayout("none"))
        mGrid.Columns("Name").Width = 140
        ClickHeader("Qty")
        Assert.True(mGrid.SaveLayout("test"))
        Try
            mGrid.Columns("Name").Width = 60
            mSource.Sort = "Name"
            Assert.True(mGrid.LoadLayout("test"))
            Assert.Equal(140, mGrid.Columns("Name").Width)
            Assert.Equal("Qty", mSource.Sort)
            ' A file that holds no grid layout throws, and is let go for the next save.
            File.WriteAllText(Application.LocalUserAppDataPath & "\frmTest_dgv_test.xml", "<Other />")
            ' The XmlSerializer throws on a root element it does not expect, and the next
            ' SaveLayout can still rewrite the file.
            Assert.Throws(Of InvalidOperationException)(Function() mGrid.LoadLayout("test"))
            Assert.True(mGrid.SaveLayout("test"))
        Finally
            File.Delete(Application.LocalUserAppDataPath & "\frmTest_dgv_test.xml")
        End Try
    End Sub

    <Fact>
    Public Sub PrintsThroughOptionsAndPreview()
        Dim table = CType(mSource.DataSource, DataTable)
        table.Rows.Add("fico", 2)
        table.Rows.Add("uva", 4)
        ' Rows a fifth of the printable height: five fit on a page without the header row, not with it.
        Dim page As PageSettings = New PrintDocument().DefaultPageSettings
        For Each row As DataGridViewRow In mGrid.Rows
            ' Integer division keeps the five row heights within the printable height.
            row.Height = (page.PaperSize.Height - page.Margins.Top - page.Margins.Bottom) \ 5
        Next
        Dim printed As New PreviewPrintController
        Dim runs As Integer = 0
        ' The preview is answered once it has run the document: an earlier answer is lost.
        Dim answerPreview As Action(Of PrintPreviewDialog) = Nothing
        answerPreview = Sub(preview)
                            ' Until the preview has run the document, runs is 0 and the answer is
                            ' queued again.
                            If runs = 0 Then OnDialog(answerPreview) : Return
                            preview.DialogResult = DialogResult.OK
                        End Sub
        OnDialog(Of frmGridPrintOptions)(Sub(options)
                     ' The print goes to printed; the preview runs the document with its own controller.
                     options.PrintDoc.PrintController = printed
                     ' Counts runs of the document: one for the preview and one for the print.
                     AddHandler options.PrintDoc.BeginPrint, Sub() runs += 1
                     Dim fields = Find(Of CheckedListBox)(options, "chkFields")
                     ' Unticking Quantità leaves only Nome to print.
                     fields.SetItemChecked(fields.Items.IndexOf("Quantità"), False)
                     Find(Of Button)(options, "btnOK").PerformClick()
                     OnDialog(answerPreview)
                 End Sub)

        Assert.True(mGrid.Print())
        Assert.True(runs > 1)
        Dim pages = printed.GetPreviewPageInfo()
        Assert.Equal(2, pages.Length)
        ' The grid's private page total must agree with the pages actually produced.
        Assert.Equal(pages.Length, GetType(DataGridViewPlus).GetField("mPagesTot", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(mGrid))
        ' Each page starts with the grey header row at the top margin.
        For Each info As PreviewPageInfo In pages
            ' Five pixels inside the top-left margin corner falls on the header row.
            Assert.Equal(Color.LightGray.ToArgb, CType(info.Image, Bitmap).GetPixel(page.Margins.Left + 5, page.Margins.Top + 5).ToArgb)
        Next
        ' Mono's preview leaves its hidden printing-status window among the open forms.
        For Each leftover As Form In Application.OpenForms.OfType(Of Form).Where(Function(f) Not f.Visible).ToList()
            leftover.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' format is the Name of the radio button to tick. The save dialog queued inside the action is
    ''' accepted with its AcceptButton, and the file Export returns is read and then deleted.
    ''' </summary>
    Private Function ExportTo(ByVal format As String) As String
        OnDialog(Of frmGridExportOptions)(Sub(dlg)
                     Dim fields = Find(Of CheckedListBox)(dlg, "chkFields")
                     fields.SetItemChecked(fields.Items.IndexOf("Quantità"), False)
                     Find(Of RadioButton)(dlg, format).Checked = True
                     Find(Of Button)(dlg, "btnOK").PerformClick()
                     OnDialog(Of Form)(Sub(save) save.AcceptButton.PerformClick())
                 End Sub)
        Dim fileName As String = mGrid.Export()
        Try
            Return File.ReadAllText(fileName, System.Text.Encoding.Default)
        Finally
            File.Delete(fileName)
        End Try
    End Function

    <Fact>
    Public Sub ExportsTickedColumnsToCsvAndHtml()
        mGrid.Caption = "grid-export-test"
        ' Each line is the caption, the ticked header, or a row. Each field is quoted and followed
        ' by a semicolon, and each line ends in CRLF; Quantità is absent because it was unticked.
        Assert.Equal("""grid-export-test""" & vbCrLf & """Nome"";" & vbCrLf & """pera"";" & vbCrLf & """mela"";" & vbCrLf & """kiwi"";" & vbCrLf, ExportTo("rdoCsv"))
        Dim html As String = ExportTo("rdoHtml")
        Assert.Contains("<h1>grid-export-test</h1>", html)
        Assert.Contains("<th>Nome</th>", html)
        Assert.Contains("<td>kiwi</td>", html)
        Assert.DoesNotContain("Quantit", html)
    End Sub

    <Fact>
    Public Sub CustomComboColumnsRaiseClickOnTheirGlyph()
        Dim clicked As DataGridViewCellEventArgs = Nothing
        AddHandler mGrid.CustomComboClick, Sub(sender, e) clicked = e
        ' Both column types are inserted at index 0, and the same clicks are checked on row 1 of
        ' each.
        For Each combo As DataGridViewColumn In New DataGridViewColumn() {New DataGridViewCustomComboColumn With {.DataPropertyName = "Name"}, New DataGridViewCustomImageComboColumn}
            combo.Width = 100
            mGrid.Columns.Insert(0, combo)
            clicked = Nothing
            Dim r As Rectangle = mGrid.GetCellDisplayRectangle(combo.Index, 1, False)
            ' The left side of the cell raises nothing.
            ClickAt(New Point(r.X + 10, r.Y + 5))
            Assert.Null(clicked)
            ' Ten pixels from the right edge falls where the cell draws the combo image, which
            ' raises CustomComboClick with that cell's indexes.
            ClickAt(New Point(r.Right - 10, r.Y + 5))
            Assert.Equal(combo.Index, clicked.ColumnIndex)
            Assert.Equal(1, clicked.RowIndex)
        Next
    End Sub

    <Fact>
    Public Sub ShiftF2EditsTheTextCellInFrmEdit()
        mGrid.CurrentCell = mGrid.Rows(1).Cells("Name")
        Dim shown As String = ""
        OnDialog(Of frmEdit)(Sub(f)
                                 ' The editor's caption is the column header text, and its text
                                 ' box holds the cell value.
                                 shown = f.Text & ": " & f.txtTesto.Text
                                 f.txtTesto.Text = "mela verde"
                                 ' Saving writes the edited text back into the cell.
                                 f.mnuSalva.PerformClick()
                             End Sub)
        Dim empty As String = Nothing
        Try
            Raise("OnKeyDown", New KeyEventArgs(Keys.Shift Or Keys.F2))
            ' A cell with no value, such as the new row's, opens the editor empty.
            mGrid.CurrentCell = mGrid.Rows(mGrid.NewRowIndex).Cells("Name")
            OnDialog(Of frmEdit)(Sub(f)
                                     empty = f.txtTesto.Text
                                     f.mnuSalva.PerformClick()
                                 End Sub)
            Raise("OnKeyDown", New KeyEventArgs(Keys.Shift Or Keys.F2))
        Finally
            ' The editor keeps its font and place in these files on closing.
            File.Delete(Application.LocalUserAppDataPath & "\frmEdit_Settings.xml")
            ' These files are deleted even when a dialog step fails, and the assertions run only
            ' after the cleanup.
            File.Delete(Application.LocalUserAppDataPath & "\frmEdit_Layout.xml")
        End Try
        Assert.Equal("Nome: mela", shown)
        Assert.Equal("mela verde", mGrid.Rows(1).Cells("Name").Value)
        Assert.Equal("", empty)
    End Sub

End Class
