Namespace WinForm
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGridPrintOptions
    Inherits FormPlus

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.txtTitle = New System.Windows.Forms.TextBox()
        Me.lblFields = New System.Windows.Forms.Label()
        Me.chkFields = New System.Windows.Forms.CheckedListBox()
        Me.grpRows = New System.Windows.Forms.GroupBox()
        Me.rdoAllRows = New System.Windows.Forms.RadioButton()
        Me.rdoSelectedRows = New System.Windows.Forms.RadioButton()
        Me.chkFitToPageWidth = New System.Windows.Forms.CheckBox()
        Me.chkPrintDateTime = New System.Windows.Forms.CheckBox()
        Me.chkPrintPageNumbers = New System.Windows.Forms.CheckBox()
        Me.btnPrinter = New System.Windows.Forms.Button()
        Me.btnPageSetup = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.grpRows.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Location = New System.Drawing.Point(12, 15)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Text = "Titolo:"
        '
        'txtTitle
        '
        Me.txtTitle.Location = New System.Drawing.Point(80, 12)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Size = New System.Drawing.Size(298, 20)
        '
        'lblFields
        '
        Me.lblFields.AutoSize = True
        Me.lblFields.Location = New System.Drawing.Point(12, 44)
        Me.lblFields.Name = "lblFields"
        Me.lblFields.Text = "Colonne da stampare:"
        '
        'chkFields
        '
        Me.chkFields.CheckOnClick = True
        Me.chkFields.Location = New System.Drawing.Point(12, 62)
        Me.chkFields.Name = "chkFields"
        Me.chkFields.Size = New System.Drawing.Size(190, 154)
        '
        'grpRows
        '
        Me.grpRows.Controls.Add(Me.rdoAllRows)
        Me.grpRows.Controls.Add(Me.rdoSelectedRows)
        Me.grpRows.Location = New System.Drawing.Point(214, 56)
        Me.grpRows.Name = "grpRows"
        Me.grpRows.Size = New System.Drawing.Size(164, 70)
        Me.grpRows.Text = "Righe"
        '
        'rdoAllRows
        '
        Me.rdoAllRows.AutoSize = True
        Me.rdoAllRows.Location = New System.Drawing.Point(10, 20)
        Me.rdoAllRows.Name = "rdoAllRows"
        Me.rdoAllRows.Text = "Tutte"
        '
        'rdoSelectedRows
        '
        Me.rdoSelectedRows.AutoSize = True
        Me.rdoSelectedRows.Location = New System.Drawing.Point(10, 44)
        Me.rdoSelectedRows.Name = "rdoSelectedRows"
        Me.rdoSelectedRows.Text = "Solo le selezionate"
        '
        'chkFitToPageWidth
        '
        Me.chkFitToPageWidth.AutoSize = True
        Me.chkFitToPageWidth.Location = New System.Drawing.Point(224, 136)
        Me.chkFitToPageWidth.Name = "chkFitToPageWidth"
        Me.chkFitToPageWidth.Text = "Adatta alla pagina"
        '
        'chkPrintDateTime
        '
        Me.chkPrintDateTime.AutoSize = True
        Me.chkPrintDateTime.Location = New System.Drawing.Point(224, 160)
        Me.chkPrintDateTime.Name = "chkPrintDateTime"
        Me.chkPrintDateTime.Text = "Data e ora"
        '
        'chkPrintPageNumbers
        '
        Me.chkPrintPageNumbers.AutoSize = True
        Me.chkPrintPageNumbers.Location = New System.Drawing.Point(224, 184)
        Me.chkPrintPageNumbers.Name = "chkPrintPageNumbers"
        Me.chkPrintPageNumbers.Text = "Numeri di pagina"
        '
        'btnPrinter
        '
        Me.btnPrinter.Location = New System.Drawing.Point(12, 228)
        Me.btnPrinter.Name = "btnPrinter"
        Me.btnPrinter.Size = New System.Drawing.Size(110, 23)
        Me.btnPrinter.Text = "Stampante..."
        '
        'btnPageSetup
        '
        Me.btnPageSetup.Location = New System.Drawing.Point(128, 228)
        Me.btnPageSetup.Name = "btnPageSetup"
        Me.btnPageSetup.Size = New System.Drawing.Size(110, 23)
        Me.btnPageSetup.Text = "Imposta pagina..."
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(222, 266)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(303, 266)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.Text = "Annulla"
        '
        'frmGridPrintOptions
        '
        Me.AcceptButton = Me.btnOK
        Me.CancelButton = Me.btnCancel
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(390, 301)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.txtTitle)
        Me.Controls.Add(Me.lblFields)
        Me.Controls.Add(Me.chkFields)
        Me.Controls.Add(Me.grpRows)
        Me.Controls.Add(Me.chkFitToPageWidth)
        Me.Controls.Add(Me.chkPrintDateTime)
        Me.Controls.Add(Me.chkPrintPageNumbers)
        Me.Controls.Add(Me.btnPrinter)
        Me.Controls.Add(Me.btnPageSetup)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGridPrintOptions"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Opzioni di stampa"
        Me.grpRows.ResumeLayout(False)
        Me.grpRows.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents txtTitle As System.Windows.Forms.TextBox
    Friend WithEvents lblFields As System.Windows.Forms.Label
    Friend WithEvents chkFields As System.Windows.Forms.CheckedListBox
    Friend WithEvents grpRows As System.Windows.Forms.GroupBox
    Friend WithEvents rdoAllRows As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSelectedRows As System.Windows.Forms.RadioButton
    Friend WithEvents chkFitToPageWidth As System.Windows.Forms.CheckBox
    Friend WithEvents chkPrintDateTime As System.Windows.Forms.CheckBox
    Friend WithEvents chkPrintPageNumbers As System.Windows.Forms.CheckBox
    Friend WithEvents btnPrinter As System.Windows.Forms.Button
    Friend WithEvents btnPageSetup As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button

End Class
End Namespace
