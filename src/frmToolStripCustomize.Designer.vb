Namespace WinForm
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmToolStripCustomize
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
        Me.components = New System.ComponentModel.Container()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.lblAvailableItems = New System.Windows.Forms.Label()
        Me.lstAvailableItems = New System.Windows.Forms.ListView()
        Me.colAvailableItems = New System.Windows.Forms.ColumnHeader()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.btnRemove = New System.Windows.Forms.Button()
        Me.lblCurrentItems = New System.Windows.Forms.Label()
        Me.lstCurrentItems = New System.Windows.Forms.ListView()
        Me.colCurrentItems = New System.Windows.Forms.ColumnHeader()
        Me.btnMoveUp = New System.Windows.Forms.Button()
        Me.btnMoveDown = New System.Windows.Forms.Button()
        Me.btnSeparator = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        '
        'lblAvailableItems
        '
        Me.lblAvailableItems.AutoSize = True
        Me.lblAvailableItems.Location = New System.Drawing.Point(12, 9)
        Me.lblAvailableItems.Name = "lblAvailableItems"
        Me.lblAvailableItems.TabIndex = 0
        Me.lblAvailableItems.Text = "Pulsanti disponibili:"
        '
        'lstAvailableItems
        '
        Me.lstAvailableItems.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colAvailableItems})
        Me.lstAvailableItems.FullRowSelect = True
        Me.lstAvailableItems.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lstAvailableItems.HideSelection = False
        Me.lstAvailableItems.Location = New System.Drawing.Point(12, 28)
        Me.lstAvailableItems.MultiSelect = False
        Me.lstAvailableItems.Name = "lstAvailableItems"
        Me.lstAvailableItems.Size = New System.Drawing.Size(180, 240)
        Me.lstAvailableItems.SmallImageList = Me.ImageList1
        Me.lstAvailableItems.TabIndex = 1
        Me.lstAvailableItems.View = System.Windows.Forms.View.Details
        '
        'colAvailableItems
        '
        Me.colAvailableItems.Width = 155
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(200, 100)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(90, 25)
        Me.btnAdd.TabIndex = 2
        Me.btnAdd.Text = "&Aggiungi ->"
        '
        'btnRemove
        '
        Me.btnRemove.Location = New System.Drawing.Point(200, 131)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(90, 25)
        Me.btnRemove.TabIndex = 3
        Me.btnRemove.Text = "<- &Rimuovi"
        '
        'lblCurrentItems
        '
        Me.lblCurrentItems.AutoSize = True
        Me.lblCurrentItems.Location = New System.Drawing.Point(298, 9)
        Me.lblCurrentItems.Name = "lblCurrentItems"
        Me.lblCurrentItems.TabIndex = 4
        Me.lblCurrentItems.Text = "Pulsanti della barra:"
        '
        'lstCurrentItems
        '
        Me.lstCurrentItems.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colCurrentItems})
        Me.lstCurrentItems.FullRowSelect = True
        Me.lstCurrentItems.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lstCurrentItems.HideSelection = False
        Me.lstCurrentItems.Location = New System.Drawing.Point(298, 28)
        Me.lstCurrentItems.MultiSelect = False
        Me.lstCurrentItems.Name = "lstCurrentItems"
        Me.lstCurrentItems.Size = New System.Drawing.Size(180, 240)
        Me.lstCurrentItems.SmallImageList = Me.ImageList1
        Me.lstCurrentItems.TabIndex = 5
        Me.lstCurrentItems.View = System.Windows.Forms.View.Details
        '
        'colCurrentItems
        '
        Me.colCurrentItems.Width = 155
        '
        'btnMoveUp
        '
        Me.btnMoveUp.Location = New System.Drawing.Point(486, 28)
        Me.btnMoveUp.Name = "btnMoveUp"
        Me.btnMoveUp.Size = New System.Drawing.Size(90, 25)
        Me.btnMoveUp.TabIndex = 6
        Me.btnMoveUp.Text = "Sposta &su"
        '
        'btnMoveDown
        '
        Me.btnMoveDown.Location = New System.Drawing.Point(486, 59)
        Me.btnMoveDown.Name = "btnMoveDown"
        Me.btnMoveDown.Size = New System.Drawing.Size(90, 25)
        Me.btnMoveDown.TabIndex = 7
        Me.btnMoveDown.Text = "Sposta &giù"
        '
        'btnSeparator
        '
        Me.btnSeparator.Location = New System.Drawing.Point(486, 100)
        Me.btnSeparator.Name = "btnSeparator"
        Me.btnSeparator.Size = New System.Drawing.Size(90, 25)
        Me.btnSeparator.TabIndex = 8
        Me.btnSeparator.Text = "S&eparatore"
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(390, 283)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(90, 25)
        Me.btnOK.TabIndex = 9
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(486, 283)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(90, 25)
        Me.btnCancel.TabIndex = 10
        Me.btnCancel.Text = "Annulla"
        '
        'frmToolStripCustomize
        '
        Me.AcceptButton = Me.btnOK
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(588, 320)
        Me.Controls.Add(Me.lblAvailableItems)
        Me.Controls.Add(Me.lstAvailableItems)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnRemove)
        Me.Controls.Add(Me.lblCurrentItems)
        Me.Controls.Add(Me.lstCurrentItems)
        Me.Controls.Add(Me.btnMoveUp)
        Me.Controls.Add(Me.btnMoveDown)
        Me.Controls.Add(Me.btnSeparator)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmToolStripCustomize"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Personalizza barra degli strumenti"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents lblAvailableItems As System.Windows.Forms.Label
    Friend WithEvents lstAvailableItems As System.Windows.Forms.ListView
    Friend WithEvents colAvailableItems As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnRemove As System.Windows.Forms.Button
    Friend WithEvents lblCurrentItems As System.Windows.Forms.Label
    Friend WithEvents lstCurrentItems As System.Windows.Forms.ListView
    Friend WithEvents colCurrentItems As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnMoveUp As System.Windows.Forms.Button
    Friend WithEvents btnMoveDown As System.Windows.Forms.Button
    Friend WithEvents btnSeparator As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button

End Class
End Namespace
