Namespace WinForm
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGridExportOptions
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
        Me.grpFormat = New System.Windows.Forms.GroupBox()
        Me.rdoCsv = New System.Windows.Forms.RadioButton()
        Me.rdoHtml = New System.Windows.Forms.RadioButton()
        Me.grpRows = New System.Windows.Forms.GroupBox()
        Me.rdoAllRows = New System.Windows.Forms.RadioButton()
        Me.rdoSelectedRows = New System.Windows.Forms.RadioButton()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.grpFormat.SuspendLayout()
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
        Me.lblFields.Text = "Colonne da esportare:"
        '
        'chkFields
        '
        Me.chkFields.CheckOnClick = True
        Me.chkFields.Location = New System.Drawing.Point(12, 62)
        Me.chkFields.Name = "chkFields"
        Me.chkFields.Size = New System.Drawing.Size(190, 154)
        '
        'grpFormat
        '
        Me.grpFormat.Controls.Add(Me.rdoCsv)
        Me.grpFormat.Controls.Add(Me.rdoHtml)
        Me.grpFormat.Location = New System.Drawing.Point(214, 56)
        Me.grpFormat.Name = "grpFormat"
        Me.grpFormat.Size = New System.Drawing.Size(164, 70)
        Me.grpFormat.Text = "Formato"
        '
        'rdoCsv
        '
        Me.rdoCsv.AutoSize = True
        Me.rdoCsv.Location = New System.Drawing.Point(10, 20)
        Me.rdoCsv.Name = "rdoCsv"
        Me.rdoCsv.Text = "CSV"
        '
        'rdoHtml
        '
        Me.rdoHtml.AutoSize = True
        Me.rdoHtml.Location = New System.Drawing.Point(10, 44)
        Me.rdoHtml.Name = "rdoHtml"
        Me.rdoHtml.Text = "HTML"
        '
        'grpRows
        '
        Me.grpRows.Controls.Add(Me.rdoAllRows)
        Me.grpRows.Controls.Add(Me.rdoSelectedRows)
        Me.grpRows.Location = New System.Drawing.Point(214, 136)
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
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(222, 228)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(303, 228)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.Text = "Annulla"
        '
        'frmGridExportOptions
        '
        Me.AcceptButton = Me.btnOK
        Me.CancelButton = Me.btnCancel
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(390, 263)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.txtTitle)
        Me.Controls.Add(Me.lblFields)
        Me.Controls.Add(Me.chkFields)
        Me.Controls.Add(Me.grpFormat)
        Me.Controls.Add(Me.grpRows)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGridExportOptions"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Opzioni di esportazione"
        Me.grpFormat.ResumeLayout(False)
        Me.grpFormat.PerformLayout()
        Me.grpRows.ResumeLayout(False)
        Me.grpRows.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents txtTitle As System.Windows.Forms.TextBox
    Friend WithEvents lblFields As System.Windows.Forms.Label
    Friend WithEvents chkFields As System.Windows.Forms.CheckedListBox
    Friend WithEvents grpFormat As System.Windows.Forms.GroupBox
    Friend WithEvents rdoCsv As System.Windows.Forms.RadioButton
    Friend WithEvents rdoHtml As System.Windows.Forms.RadioButton
    Friend WithEvents grpRows As System.Windows.Forms.GroupBox
    Friend WithEvents rdoAllRows As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSelectedRows As System.Windows.Forms.RadioButton
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button

End Class
End Namespace
