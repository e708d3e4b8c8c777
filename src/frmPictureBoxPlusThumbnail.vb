Namespace WinForm
''' <summary>
''' Tool window of PictureBoxPlus, which opens it, draws into picThumbnail and handles its events. The
''' caption is assumed to be 22 px high.
''' </summary>
Public Class frmPictureBoxPlusThumbnail
    Inherits FormPlus

End Class
End Namespace
