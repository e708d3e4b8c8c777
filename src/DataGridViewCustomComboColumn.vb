Imports System.Windows.Forms

Namespace WinForm
''' <summary>
''' Text column whose cells show the combo image at their right edge. DataGridViewPlus raises
''' CustomComboClick when the image is clicked; the host opens its own list.
''' </summary>
Public Class DataGridViewCustomComboColumn
    Inherits DataGridViewColumn

    Public Sub New()
        MyBase.New(New DataGridViewCustomComboCell)
    End Sub

End Class

''' <summary>
''' Image column whose cells show the combo image at their right edge, as DataGridViewCustomComboColumn.
''' </summary>
Public Class DataGridViewCustomImageComboColumn
    Inherits DataGridViewColumn

    Public Sub New()
        MyBase.New(New DataGridViewCustomImageComboCell)
    End Sub

End Class

Public Class DataGridViewCustomComboCell
    Inherits DataGridViewTextBoxCell

    Protected Overrides Sub Paint(ByVal graphics As Graphics, ByVal clipBounds As Rectangle, ByVal cellBounds As Rectangle, ByVal rowIndex As Integer, ByVal cellState As DataGridViewElementStates, ByVal value As Object, ByVal formattedValue As Object, ByVal errorText As String, ByVal cellStyle As DataGridViewCellStyle, ByVal advancedBorderStyle As DataGridViewAdvancedBorderStyle, ByVal paintParts As DataGridViewPaintParts)
        MyBase.Paint(graphics, clipBounds, cellBounds, rowIndex, cellState, value, formattedValue, errorText, cellStyle, advancedBorderStyle, paintParts)
        ' The same place DataGridViewPlus tests for the click: image width plus 3 from the right
        ' edge, 2 from the top.
        graphics.DrawImage(My.Resources.combo, cellBounds.Right - My.Resources.combo.Width - 3, cellBounds.Y + 2, My.Resources.combo.Width, My.Resources.combo.Height)
    End Sub

End Class

Public Class DataGridViewCustomImageComboCell
    Inherits DataGridViewImageCell

    Protected Overrides Sub Paint(ByVal graphics As Graphics, ByVal clipBounds As Rectangle, ByVal cellBounds As Rectangle, ByVal rowIndex As Integer, ByVal cellState As DataGridViewElementStates, ByVal value As Object, ByVal formattedValue As Object, ByVal errorText As String, ByVal cellStyle As DataGridViewCellStyle, ByVal advancedBorderStyle As DataGridViewAdvancedBorderStyle, ByVal paintParts As DataGridViewPaintParts)
        MyBase.Paint(graphics, clipBounds, cellBounds, rowIndex, cellState, value, formattedValue, errorText, cellStyle, advancedBorderStyle, paintParts)
        graphics.DrawImage(My.Resources.combo, cellBounds.Right - My.Resources.combo.Width - 3, cellBounds.Y + 2, My.Resources.combo.Width, My.Resources.combo.Height)
    End Sub

End Class

End Namespace
