' Extends the WinForms ToolStrip with lookup of items by tag or name, and with a layout (the order
' and shown state of its items) that can be saved, restored or edited by the user. SaveLayout
' records each item's name and shown state in the ToolStripSettings field, which writes them as
' XML under the user's local application data folder. LoadLayout reads that file back into the
' same field. LoadLayout and the OK path of UserCustomize rebuild the strip the same way: they
' hide every item, drop every separator, then append the listed items and new separators in list
' order.
Imports System.Windows.Forms
Imports System.ComponentModel

Namespace WinForm
Public Enum ZoomModeEnum
    ActualSize = 0
    FullPage = 1
    PageWidth = 2
    Pages2 = 3
    Pages3 = 4
    Pages4 = 5
    Pages6 = 6
    Pages15 = 7
    Custom = 8
End Enum

Partial Public Class ToolStripPlus
    Inherits ToolStrip
    ''' <summary>
    ''' Holds the list of names and shown flags. SaveLayout clears and refills it, and LoadLayout
    ''' replaces its contents from the file, so it reflects whichever of the two ran last.
    ''' </summary>
    Private toolStripSetting As New ToolStripSettings
    ''' <summary>
    ''' Every separator is stored and listed under this one name, and this name is the only thing
    ''' that tells separators apart from named items.
    ''' </summary>
    Private Const cSeparatorName As String = "ToolStripSeparator"

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        ' MyClass.New runs this class's parameterless constructor, so InitializeComponent has
        ' already run before the control is added to the container.
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        If (container IsNot Nothing) Then
            container.Add(Me)
        End If

    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()


    End Sub

    <Description("Restituisce il pulsante in funzione del tag")> _
    Public Function GetToolStripItemByTag(ByVal tag As String) As ToolStripItem
        ' Returns the first item in Items order whose Tag text equals tag. Items without a Tag are
        ' skipped, and Nothing is returned when none match.
        For Each lObj As ToolStripItem In Items
            If lObj.Tag IsNot Nothing Then
                If lObj.Tag.ToString = tag Then
                    Return lObj
                End If
            End If
        Next
        Return Nothing
    End Function

    <Description("Restituisce il pulsante in funzione del nome")> _
    Public Function GetToolStripItemByName(ByVal name As String) As ToolStripItem
        ' Returns the first item in Items order with this Name, or Nothing when none match.
        For Each lObj As ToolStripItem In Items
            If lObj.Name IsNot Nothing Then
                If lObj.Name = name Then
                    Return lObj
                End If
            End If
        Next
        Return Nothing
    End Function

    <Description("Ripristina il layout del ToolStrip")> _
    Public Function LoadLayout(Optional ByVal key As String = "") As Boolean
        ' Builds LocalUserAppDataPath\<control name>[_key].xml. For example, Name "tsMain" with
        ' key "Edit" gives ...\tsMain_Edit.xml, and an empty key gives ...\tsMain.xml. IIf returns
        ' Object, hence the ToString.
        Dim lFileName As String = Application.LocalUserAppDataPath & "\" & Me.Name & IIf(key = "", "", "_" & key).ToString & ".xml"
        ' When no file exists for this name and key, the strip is left untouched and False is
        ' returned.
        If toolStripSetting.LoadToolStripSettings(lFileName) Then
            ' Suspending layout makes the many removes and adds below lay out only once, at
            ' ResumeLayout.
            Me.SuspendLayout()
            ' The non-separator items are captured before anything changes; they are the only
            ' candidates that can be re-added by name.
            Dim lListOfToolStripItems As New List(Of ToolStripItem)
            For Each lObj As ToolStripItem In Items
                If Not TypeOf lObj Is ToolStripSeparator Then lListOfToolStripItems.Add(lObj)
            Next
            ' A copy is needed because removing from Items while enumerating Items itself would
            ' break the enumeration.
            Dim lListFullToolStripItems As New List(Of ToolStripItem)
            For Each lObj As ToolStripItem In Items
                lListFullToolStripItems.Add(lObj)
            Next
            ' After this pass no separator remains and every other item is hidden. Items that the
            ' settings do not list as visible stay hidden at their current positions.
            For Each lObj As ToolStripItem In lListFullToolStripItems
                If TypeOf (lObj) Is ToolStripSeparator Then
                    Items.Remove(lObj)
                Else
                    lObj.Visible = False
                End If
            Next
            If Not IsNothing(toolStripSetting.ToolStripItemSettings) Then
                For lCont As Integer = 0 To toolStripSetting.ToolStripItemSettings.Count - 1
                    ' Entries saved as not shown are skipped, so they add nothing back.
                    If toolStripSetting.ToolStripItemSettings(lCont).ToolStripItemVisible Then
                        If toolStripSetting.ToolStripItemSettings(lCont).ToolStripItemName = cSeparatorName Then
                            Dim lSep As New ToolStripSeparator
                            ' Only the plain cSeparatorName is ever saved, so this suffix is never
                            ' read back.
                            lSep.Name = cSeparatorName & New Random().Next.ToString
                            Items.Add(lSep)
                        Else
                            For Each lObj As ToolStripItem In lListOfToolStripItems
                                If toolStripSetting.ToolStripItemSettings(lCont).ToolStripItemName = lObj.Name Then
                                    ' Items(name) looks up by key, which returns the first item
                                    ' with that name.
                                    Dim lOldItem As ToolStripItem = Items(lObj.Name)
                                    lOldItem.Visible = True
                                    ' Removing and re-adding moves the item to the end, so the
                                    ' shown items end up in saved order. For example, a saved list
                                    ' of A, separator, B leaves A | B at the end of the item list.
                                    Items.RemoveByKey(lObj.Name)
                                    Items.Add(lOldItem)
                                End If
                            Next
                        End If
                    End If
                Next
            End If
            Me.ResumeLayout()
            Return True
        End If
        Return False
    End Function

    <Description("Salva il layout del ToolStrip")> _
    Public Sub SaveLayout(Optional ByVal key As String = "")
        ' Uses the same path rule as LoadLayout, so a layout saved with a key is read back only
        ' with that same key.
        Dim lFileName As String = Application.LocalUserAppDataPath & "\" & Me.Name & IIf(key = "", "", "_" & key).ToString & ".xml"
        toolStripSetting.Clear()
        ' Separators are saved under the fixed cSeparatorName, so their own names are not kept.
        For Each lObj As ToolStripItem In Items
            If TypeOf lObj Is ToolStripSeparator Then
                ' Visible can read False for an item placed in the overflow menu, so IsOnOverflow
                ' is ORed in to save that item as shown.
                toolStripSetting.Add(cSeparatorName, lObj.Visible Or lObj.IsOnOverflow)
            Else
                toolStripSetting.Add(lObj.Name, lObj.Visible Or lObj.IsOnOverflow)
            End If
        Next
        toolStripSetting.SaveToolStripSettings(lFileName)
    End Sub

    <Description("Consente all'utente di personalizzare la toolbar")> _
    Public Function UserCustomize() As DialogResult
        Dim lfrmToolBarEdit As New frmToolStripCustomize
        For Each lItem As ToolStripItem In Items
            ' Uses the same shown test as SaveLayout. Shown items, separators included, fill the
            ' current list in strip order; hidden separators are dropped and hidden items go to
            ' the available list.
            If lItem.Visible Or lItem.IsOnOverflow Then
                If TypeOf lItem Is ToolStripSeparator Then
                    Dim ListElement As New ListViewItem
                    ' A separator entry carries only this Name and has no text.
                    ListElement.Name = cSeparatorName
                    lfrmToolBarEdit.lstCurrentItems.Items.Add(ListElement)
                Else
                    Dim ListElement As New ListViewItem
                    ' The label falls back from Text (with & mnemonic markers removed) to
                    ' ToolTipText, then Tag, then Name, so an icon-only button still gets readable
                    ' text.
                    If lItem.Text <> "" Then
                        ListElement.Text = lItem.Text.Replace("&", "")
                    ElseIf lItem.ToolTipText <> "" Then
                        ListElement.Text = lItem.ToolTipText
                    ElseIf Not IsNothing(lItem.Tag) Then
                        ListElement.Text = lItem.Tag.ToString
                    Else
                        ListElement.Text = lItem.Name
                    End If
                    ListElement.Name = lItem.Name
                    If Not lItem.Image Is Nothing Then
                        ' The image is stored in the dialog's ImageList1 under the item's name,
                        ' and the list entry uses that same name as its ImageKey.
                        lfrmToolBarEdit.ImageList1.Images.Add(lItem.Name, lItem.Image)
                        ListElement.ImageKey = lItem.Name
                    End If
                    lfrmToolBarEdit.lstCurrentItems.Items.Add(ListElement)
                End If
            Else
                If Not TypeOf lItem Is ToolStripSeparator Then
                    Dim ListElement As New ListViewItem
                    If lItem.Text <> "" Then
                        ListElement.Text = lItem.Text.Replace("&", "")
                    ElseIf lItem.ToolTipText <> "" Then
                        ListElement.Text = lItem.ToolTipText
                    ElseIf Not IsNothing(lItem.Tag) Then
                        ListElement.Text = lItem.Tag.ToString
                    Else
                        ListElement.Text = lItem.Name
                    End If
                    ListElement.Name = lItem.Name
                    If Not lItem.Image Is Nothing Then
                        lfrmToolBarEdit.ImageList1.Images.Add(lItem.Name, lItem.Image)
                        ListElement.ImageKey = lItem.Name
                    End If
                    lfrmToolBarEdit.lstAvailableItems.Items.Add(ListElement)
                End If
            End If
        Next
        ' The dialog is modal. Only OK changes the strip; Cancel or any other result leaves it as
        ' it was.
        Dim lRet As DialogResult = lfrmToolBarEdit.ShowDialog()
        If lRet = DialogResult.OK Then
            Me.SuspendLayout()
            Dim lListOfToolStripItems As New List(Of ToolStripItem)
            For Each lObj As ToolStripItem In Items
                If Not TypeOf lObj Is ToolStripSeparator Then lListOfToolStripItems.Add(lObj)
            Next
            Dim lListFullToolStripItems As New List(Of ToolStripItem)
            For Each lObj As ToolStripItem In Items
                lListFullToolStripItems.Add(lObj)
            Next
            For Each lObj As ToolStripItem In lListFullToolStripItems
                If TypeOf (lObj) Is ToolStripSeparator Then
                    Items.Remove(lObj)
                Else
                    lObj.Visible = False
                End If
            Next
            ' Rebuilds the strip exactly as LoadLayout does, but takes the order from the dialog's
            ' current list and matches entries to items by Name.
            For Each lElemLst As ListViewItem In lfrmToolBarEdit.lstCurrentItems.Items
                If lElemLst.Name = cSeparatorName Then
                    Dim lSep As New ToolStripSeparator
                    lSep.Name = cSeparatorName & New Random().Next.ToString
                    Items.Add(lSep)
                Else
                    For Each lObj As ToolStripItem In lListOfToolStripItems
                        If lElemLst.Name = lObj.Name Then
                            Dim lOldItem As ToolStripItem = Items(lObj.Name)
                            lOldItem.Visible = True
                            Items.RemoveByKey(lObj.Name)
                            Items.Add(lOldItem)
                        End If
                    Next
                End If
            Next
            Me.ResumeLayout()
        ElseIf lRet = DialogResult.Cancel Then
        End If
        ' ShowDialog does not dispose the form when it closes, so it is disposed here after its
        ' lists have been read.
        lfrmToolBarEdit.Dispose()
        Return lRet
    End Function

End Class
End Namespace
