Namespace WinForm
Partial Class PictureBoxPlus
    Inherits System.Windows.Forms.PictureBox

    'UserControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents AxNCSRendererInfo As AxNCSECWLib.AxNCSRenderer
    Friend WithEvents AxNCSRendererImage As AxNCSECWLib.AxNCSRenderer
    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PictureBoxPlus))
        Me.AxNCSRendererImage = New AxNCSECWLib.AxNCSRenderer
        Me.AxNCSRendererInfo = New AxNCSECWLib.AxNCSRenderer
        CType(Me.AxNCSRendererImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxNCSRendererInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AxNCSRendererImage
        '
        Me.AxNCSRendererImage.Enabled = True
        Me.AxNCSRendererImage.Location = New System.Drawing.Point(100, 165)
        Me.AxNCSRendererImage.Name = "AxNCSRendererImage"
        Me.AxNCSRendererImage.OcxState = CType(resources.GetObject("AxNCSRendererImage.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxNCSRendererImage.Size = New System.Drawing.Size(142, 71)
        Me.AxNCSRendererImage.TabIndex = 1
        '
        'AxNCSRendererInfo
        '
        Me.AxNCSRendererInfo.Enabled = True
        Me.AxNCSRendererInfo.Location = New System.Drawing.Point(100, 165)
        Me.AxNCSRendererInfo.Name = "AxNCSRendererInfo"
        Me.AxNCSRendererInfo.OcxState = CType(resources.GetObject("AxNCSRendererInfo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxNCSRendererInfo.Size = New System.Drawing.Size(142, 71)
        Me.AxNCSRendererInfo.TabIndex = 1
        '
        'PictureBoxPlus
        '
        Me.Controls.Add(Me.AxNCSRendererImage)
        Me.Controls.Add(Me.AxNCSRendererInfo)
        Me.Size = New System.Drawing.Size(264, 256)
        CType(Me.AxNCSRendererImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxNCSRendererInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
