''' <summary>
''' Tests ToolStripPlus on a strip named tsTest holding buttons a and b, a separator and button c,
''' shown in a form. SaveLayout writes item order and visibility to a file named after the strip
''' under the local app data folder, and LoadLayout applies that file to another strip of the same
''' name. The customize dialog is driven by a timer, and items are found by tag and name. Dispose
''' closes the form and deletes the layout file, so no test sees another's layout.
''' </summary>
Public Class ToolStripPlusTests
    Implements IDisposable

    Private ReadOnly host As New Form
    Private ReadOnly strip As New ToolStripPlus With {.Name = "tsTest"}
    ''' <summary>
    ''' The file is named after the strip, which lets a second strip named tsTest read what this one
    ''' saved.
    ''' </summary>
    Private ReadOnly layoutFile As String = Application.LocalUserAppDataPath & "\tsTest.xml"

    ''' <summary>
    ''' A strip with buttons a, b, c and a separator, shown in a form, as items of a hidden strip
    ''' count as hidden.
    ''' </summary>
    Public Sub New()
        strip.Items.Add(New ToolStripButton("A") With {.Name = "a", .Tag = "tagA"})
        strip.Items.Add(New ToolStripButton("B") With {.Name = "b"})
        strip.Items.Add(New ToolStripSeparator)
        strip.Items.Add(New ToolStripButton("C") With {.Name = "c"})
        host.Controls.Add(strip)
        host.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        host.Close()
        File.Delete(layoutFile)
    End Sub

    ''' <summary>
    ''' The shown items in order, separators as "|".
    ''' </summary>
    Private Function Shown(ByVal s As ToolStrip) As String
        ' Available is read, not Visible, as Visible is False for every item of a strip that is
        ' not shown, such as the unshown second strip.
        Return String.Join(",", s.Items.Cast(Of ToolStripItem).Where(Function(i) i.Available) _
                           .Select(Function(i) If(TypeOf i Is ToolStripSeparator, "|", i.Name)))
    End Function

    <Fact>
    Public Sub SaveLayoutAndLoadLayoutKeepOrderAndShownFlags()
        Dim c As ToolStripItem = strip.Items("c")
        strip.Items.Remove(c)
        ' Moving c to the front and hiding b saves the order c, a, b, separator with b hidden.
        strip.Items.Insert(0, c)
        strip.Items("b").Visible = False
        strip.SaveLayout()

        Dim other As New ToolStripPlus With {.Name = "tsTest"}
        other.Items.Add(New ToolStripButton("A") With {.Name = "a"})
        other.Items.Add(New ToolStripButton("B") With {.Name = "b"})
        other.Items.Add(New ToolStripButton("C") With {.Name = "c"})
        ' The second strip has no separator yet shows one after a, so loading recreates separators
        ' as well as hiding b.
        Assert.True(other.LoadLayout())
        Assert.Equal("c,a,|", Shown(other))
        ' A name with no saved file gives False.
        Assert.False(other.LoadLayout("none"))
    End Sub

    <Fact>
    Public Sub LoadLayoutReadsAnEmptyLayoutAndLetsGoOfABadFile()
        Dim empty As New ToolStripPlus With {.Name = "tsTest"}
        ' A strip with no items saves and reloads without error.
        empty.SaveLayout()
        Assert.True(empty.LoadLayout())

        File.WriteAllText(layoutFile, "<Other />")
        ' A well-formed file of another shape makes LoadLayout throw InvalidOperationException.
        Assert.Throws(Of InvalidOperationException)(Function() strip.LoadLayout())
        ' Writing the file again only succeeds if the failed load has closed it.
        File.WriteAllText(layoutFile, "")
    End Sub

    <Fact>
    Public Sub UserCustomizeReordersAndHidesItems()
        ' Drives the modal dialog: c up to the top, b out, a separator after c, then OK.
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               Dim dlg = Application.OpenForms.OfType(Of frmToolStripCustomize).SingleOrDefault(Function(f) f.Visible)
                               If dlg Is Nothing Then Return
                               t.Stop()
                               ' Three moves take c from last place (a, b, separator, c) to the
                               ' top, and the separator button adds one after c, giving c,
                               ' separator, a, b, separator.
                               dlg.lstCurrentItems.Items("c").Selected = True
                               dlg.btnMoveUp.PerformClick()
                               dlg.btnMoveUp.PerformClick()
                               dlg.btnMoveUp.PerformClick()
                               dlg.btnSeparator.PerformClick()
                               ' The selection is cleared first, so only b is removed and c stays.
                               dlg.lstCurrentItems.SelectedItems.Clear()
                               dlg.lstCurrentItems.Items("b").Selected = True
                               dlg.btnRemove.PerformClick()
                               dlg.btnOK.PerformClick()
                           End Sub
        t.Start()
        Assert.Equal(DialogResult.OK, strip.UserCustomize())
        t.Dispose()
        Assert.Equal("c,|,a,|", Shown(strip))
        ' b is still in the strip but unavailable, so removing it in the dialog hides it instead
        ' of deleting it.
        Assert.False(strip.Items("b").Available)
    End Sub

    <Fact>
    Public Sub FindsItemsByTagAndByName()
        ' The tag search matches the Tag string "tagA"; both searches give Nothing when nothing
        ' matches.
        Assert.Same(strip.Items("a"), strip.GetToolStripItemByTag("tagA"))
        Assert.Same(strip.Items("c"), strip.GetToolStripItemByName("c"))
        Assert.Null(strip.GetToolStripItemByTag("none"))
        Assert.Null(strip.GetToolStripItemByName("none"))
    End Sub

End Class
