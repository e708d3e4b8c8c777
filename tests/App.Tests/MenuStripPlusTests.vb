''' <summary>
''' Builds a menu two drop-down levels deep and checks that MenuStripPlus finds items by
''' dot-separated index path, by name ignoring case, and by text, returning Nothing for an unknown
''' name.
''' </summary>
Public Class MenuStripPlusTests

    <Fact>
    Public Sub FindsNestedItemByNameTextAndIndexPath()
        Dim menu As New MenuStripPlus()
        Dim file As New ToolStripMenuItem("File") With {.Name = "mnuFile"}
        Dim edit As New ToolStripMenuItem("Edit") With {.Name = "mnuEdit"}
        menu.Items.AddRange(New ToolStripItem() {file, edit})
        Dim recent As New ToolStripMenuItem("Recent") With {.Name = "mnuRecent"}
        file.DropDownItems.Add(New ToolStripMenuItem("Open") With {.Name = "mnuOpen"})
        file.DropDownItems.Add(New ToolStripMenuItem("Save") With {.Name = "mnuSave"})
        file.DropDownItems.Add(recent)
        Dim first As New ToolStripMenuItem("First.txt") With {.Name = "mnuFirst"}
        recent.DropDownItems.Add(first)

        ' "0.2.0" walks top item 0 (File), its drop-down item 2 (Recent), then Recent's item 0.
        Assert.Same(first, menu.GetToolStripItemByIndex("0.2.0"))
        Assert.Same(recent, menu.GetToolStripItemByName("MNURECENT"))
        Assert.Same(edit, menu.GetToolStripItemByText("Edit"))
        Assert.Null(menu.GetToolStripItemByName("missing"))
    End Sub

End Class
