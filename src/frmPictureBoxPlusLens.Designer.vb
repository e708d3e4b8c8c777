Namespace WinForm
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPictureBoxPlusLens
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
        Me.picLens = New System.Windows.Forms.PictureBox()
        CType(Me.picLens, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picLens
        '
        Me.picLens.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picLens.Location = New System.Drawing.Point(0, 0)
        Me.picLens.Name = "picLens"
        Me.picLens.Size = New System.Drawing.Size(200, 200)
        Me.picLens.TabIndex = 0
        Me.picLens.TabStop = False
        '
        'frmPictureBoxPlusLens
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(200, 200)
        Me.Controls.Add(Me.picLens)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "frmPictureBoxPlusLens"
        Me.ShowInTaskbar = False
        Me.Text = "Lente"
        CType(Me.picLens, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents picLens As System.Windows.Forms.PictureBox
End Class
End Namespace
