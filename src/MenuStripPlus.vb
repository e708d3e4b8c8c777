' Adds lookup helpers to a menu strip that find one menu entry anywhere in its tree, by item name,
' by displayed text, or by a dotted path of positions. Each public method passes the strip to a
' private overload that scans its top-level Items. That overload passes every ToolStripMenuItem to
' a twin overload that scans DropDownItems and calls itself for deeper levels. The search is
' depth-first: an item is tested before its children, the first match ends the search, and Nothing
' comes back when nothing in the tree matches.
Namespace WinForm
Public Class MenuStripPlus

    Public Sub New()
        MyBase.New()

        'Chiamata necessaria per Progettazione Windows Form.
        InitializeComponent()

        'Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().

    End Sub

    ''' <summary>
    ''' Restituisce il menu in base al nome
    ''' </summary>
    ''' <param name="name">nome menu/sottomenu da trovare</param>
    <System.ComponentModel.Description("Restituisce il menu in base al nome")> _
    Public Function GetToolStripItemByName(ByVal name As String) As ToolStripItem
        ' Both sides go through UCase, so case is ignored and "mnuFile" matches "MNUFILE"; when
        ' two items share a name, the one met first in the depth-first walk wins.
        Return GetToolStripItemByNameItem(Me, name)
    End Function
    ''' <summary>
    ''' Restituisce il menu in base al nome
    ''' </summary>
    ''' <param name="name">nome menu/sottomenu da trovare</param>
    Private Function GetToolStripItemByNameItem(ByVal menuStrip As MenuStripPlus, ByVal name As String) As ToolStripItem
        Dim itm As ToolStripItem
        ' Only the strip's top-level Items are scanned here; submenus are searched by the
        ' ToolStripMenuItem overload below, which overload resolution picks from the argument
        ' type.
        For Each itm In menuStrip.Items
            If UCase(itm.Name) = UCase(name) Then
                Return itm
            End If

            ' Children are searched only under ToolStripMenuItem entries; other item types are
            ' tested themselves but never descended into.
            If TypeOf itm Is ToolStripMenuItem Then
                Dim item As ToolStripMenuItem = itm
                Dim ts As ToolStripItem
                ts = GetToolStripItemByNameItem(item, name)
                ' Nothing from a branch means no match there, so the loop goes on to the next
                ' sibling instead of returning.
                If ts IsNot Nothing Then
                    Return ts
                End If
            End If
        Next
        Return Nothing
    End Function

    Private Function GetToolStripItemByNameItem(ByVal toolStripMenuItem As ToolStripMenuItem, ByVal itmName As String) As ToolStripItem
        Dim itm As ToolStripItem

        ' This is the same walk as the strip overload, but over DropDownItems, and it recurses
        ' into itself for any depth.
        For Each itm In toolStripMenuItem.DropDownItems
            If UCase(itm.Name) = UCase(itmName) Then
                Return itm
            End If

            If TypeOf itm Is ToolStripMenuItem Then
                Dim item As ToolStripMenuItem = itm
                Dim ts As ToolStripItem
                ts = GetToolStripItemByNameItem(item, itmName)
                If ts IsNot Nothing Then
                    Return ts
                End If
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Restituisce il menu in base al testo
    ''' </summary>
    ''' <param name="text">testo menu/sottomenu da trovare</param>
    <System.ComponentModel.Description("Restituisce il menu in base al testo")> _
    Public Function GetToolStripItemByText(ByVal text As String) As ToolStripItem
        ' The Text property is compared as stored, with case ignored, so an ampersand marking an
        ' access key is part of the text that must match.
        Return GetToolStripItemByTextItem(Me, text)
    End Function
    ''' <summary>
    ''' Restituisce il menu in base al testo
    ''' </summary>
    ''' <param name="text">testo menu/sottomenu da trovare</param>
    Private Function GetToolStripItemByTextItem(ByVal menuStrip As MenuStripPlus, ByVal text As String) As ToolStripItem
        Dim itm As ToolStripItem
        For Each itm In menuStrip.Items
            If UCase(itm.Text) = UCase(text) Then
                Return itm
            End If

            If TypeOf itm Is ToolStripMenuItem Then
                Dim item As ToolStripMenuItem = itm
                Dim ts As ToolStripItem
                ts = GetToolStripItemByTextItem(item, text)
                If ts IsNot Nothing Then
                    Return ts
                End If
            End If
        Next
        Return Nothing
    End Function

    Private Function GetToolStripItemByTextItem(ByVal toolStripMenuItem As ToolStripMenuItem, ByVal text As String) As ToolStripItem
        Dim itm As ToolStripItem

        ' This overload walks DropDownItems and recurses into itself, mirroring the name search.
        For Each itm In toolStripMenuItem.DropDownItems
            If UCase(itm.Text) = UCase(text) Then
                Return itm
            End If

            If TypeOf itm Is ToolStripMenuItem Then
                Dim item As ToolStripMenuItem = itm
                Dim ts As ToolStripItem
                ts = GetToolStripItemByTextItem(item, text)
                If ts IsNot Nothing Then
                    Return ts
                End If
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Restituisce il menu in base all'indice dell'albero (es. 1.4.5)
    ''' </summary>
    <System.ComponentModel.Description("Restituisce il menu in base all'indice dell'albero (es. 1.4.5)")> _
    Public Function GetToolStripItemByIndex(ByVal indexString As String) As ToolStripItem
        ' Positions are zero-based and joined with dots: "0" is the first top-level item, and
        ' "0.2" is the third entry under it.
        Return GetToolStripItemByIndexItem(Me, indexString)
    End Function

    'private function di gestione del menu in base alla stringa
    ''' <summary>
    ''' Restituisce il menu in base all'indice dell'albero (es. 1.4.5)
    ''' </summary>
    Private Function GetToolStripItemByIndexItem(ByVal menuStrip As MenuStripPlus, ByVal indexString As String, Optional ByRef idx As String = "") As ToolStripItem
        ' ndx starts at -1 so that the increment at the top of the loop gives 0 to the first item.
        Dim ndx As Integer = -1, item As ToolStripItem
        For Each item In menuStrip.Items
            ndx += 1
            ' Str puts a leading space before a non-negative number, which Trim removes; the
            ' parent path and a dot are prepended only when there is a parent, so top-level keys
            ' have no leading dot.
            Dim key As String = idx & IIf(idx = "", "", ".") & Trim(Str(ndx))
            ' The key must equal the argument exactly, so padded forms such as "0.02" or "0. 2"
            ' never match.
            If key = UCase(indexString) Then
                Return item
            End If

            If TypeOf item Is ToolStripMenuItem Then
                Dim tmi As ToolStripMenuItem = item
                Dim ts As ToolStripItem
                ' This item's key becomes the prefix for its children, so "0" gives them "0.0",
                ' "0.1" and so on.
                ts = GetToolStripItemByIndexItem(tmi, indexString, key)
                If ts IsNot Nothing Then
                    Return ts
                End If
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Restituisce il menu in base all'indice dell'albero (es. 1.4.5)
    ''' </summary>
    Private Function GetToolStripItemByIndexItem(ByVal toolStripMenuItem As ToolStripMenuItem, ByVal indexString As String, Optional ByRef idx As String = "") As ToolStripItem
        Dim ndx As Integer = -1, item As ToolStripItem
        For Each item In toolStripMenuItem.DropDownItems
            ' Counting restarts at zero in every submenu, because ndx is local to each call.
            ndx += 1
            Dim key As String = idx & IIf(idx = "", "", ".") & Trim(Str(ndx))
            If key = UCase(indexString) Then
                Return item
            End If

            If TypeOf item Is ToolStripMenuItem Then
                Dim tmi As ToolStripMenuItem = item
                Dim ts As ToolStripItem
                ts = GetToolStripItemByIndexItem(tmi, indexString, key)
                If ts IsNot Nothing Then
                    Return ts
                End If
            End If
        Next
        Return Nothing
    End Function
End Class
End Namespace
