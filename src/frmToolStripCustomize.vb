Namespace WinForm
''' <summary>
''' Dialog of ToolStripPlus.UserCustomize. ToolStripPlus fills lstCurrentItems with the shown items
''' in toolbar order and lstAvailableItems with the hidden buttons; on OK it reads lstCurrentItems
''' back in order and finds its items by each entry's Name.
''' </summary>
Public Class frmToolStripCustomize
    Inherits FormPlus

    ''' <summary>
    ''' The Name ToolStripPlus gives separator entries and turns back into separators on OK.
    ''' </summary>
    Private Const cSeparatorName As String = "ToolStripSeparator"
    Private Const cSeparatorText As String = "----------"

    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ToolStripPlus adds separator entries with a Name only, so they get a text to be seen.
        For Each lItem As ListViewItem In Me.lstCurrentItems.Items
            If lItem.Name = cSeparatorName And lItem.Text = "" Then lItem.Text = cSeparatorText
        Next
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If Me.lstAvailableItems.SelectedItems.Count = 0 Then Return
        Dim lItem As ListViewItem = Me.lstAvailableItems.SelectedItems(0)
        Me.lstAvailableItems.Items.Remove(lItem)
        Me.InsertCurrentItem(lItem)
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        If Me.lstCurrentItems.SelectedItems.Count = 0 Then Return
        Dim lItem As ListViewItem = Me.lstCurrentItems.SelectedItems(0)
        Me.lstCurrentItems.Items.Remove(lItem)
        ' A separator is only dropped, as the available list holds buttons only.
        If lItem.Name <> cSeparatorName Then Me.lstAvailableItems.Items.Add(lItem)
    End Sub

    Private Sub btnSeparator_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSeparator.Click
        Dim lItem As New ListViewItem(cSeparatorText)
        lItem.Name = cSeparatorName
        Me.InsertCurrentItem(lItem)
    End Sub

    Private Sub btnMoveUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMoveUp.Click
        Me.MoveCurrentItem(-1)
    End Sub

    Private Sub btnMoveDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMoveDown.Click
        Me.MoveCurrentItem(1)
    End Sub

    ''' <summary>
    ''' Puts the entry after the selected one of the current list, or at its end when none is
    ''' selected, and selects it.
    ''' </summary>
    Private Sub InsertCurrentItem(ByVal lItem As ListViewItem)
        Dim lIndex As Integer = Me.lstCurrentItems.Items.Count
        If Me.lstCurrentItems.SelectedItems.Count > 0 Then lIndex = Me.lstCurrentItems.SelectedItems(0).Index + 1
        Me.lstCurrentItems.SelectedItems.Clear()
        Me.lstCurrentItems.Items.Insert(lIndex, lItem)
        lItem.Selected = True
    End Sub

    ''' <summary>
    ''' Moves the selected entry of the current list by lStep places; nothing moves past either end.
    ''' </summary>
    Private Sub MoveCurrentItem(ByVal lStep As Integer)
        If Me.lstCurrentItems.SelectedItems.Count = 0 Then Return
        Dim lItem As ListViewItem = Me.lstCurrentItems.SelectedItems(0)
        Dim lIndex As Integer = lItem.Index + lStep
        If lIndex < 0 Or lIndex >= Me.lstCurrentItems.Items.Count Then Return
        Me.lstCurrentItems.Items.Remove(lItem)
        Me.lstCurrentItems.Items.Insert(lIndex, lItem)
        lItem.Selected = True
    End Sub

End Class
End Namespace
