' Tests LineGraph hosted in a shown form with fixed margins and a 0..4 scale on both axes. Drawing
' only succeeds after InitializeGraphSheet, the image can then be fetched and saved as PNG,
' hovering a point raises MousePoint with its index, and the X labels follow XScaleMin. Each test
' gets a new form and graph, and Dispose closes the form.
Imports System.Reflection

Public Class LineGraphTests
    Implements IDisposable

    Private ReadOnly host As New Form
    Private ReadOnly graph As New LineGraph

    ''' <summary>
    ''' With these margins a step is 65 px across and 36.25 px down, so point (2, 2) of a 0..4
    ''' scale lands at pixel (160, 102.5).
    ''' </summary>
    Public Sub New()
        graph.Size = New Size(300, 200)
        graph.XScaleMax = 4
        graph.YScaleMax = 4
        graph.MarginTitle = 20
        graph.MarginComments = 0
        graph.MarginLeftUnits = 20
        graph.MarginBottomUnits = 15
        host.Controls.Add(graph)
        host.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        host.Close()
    End Sub

    ''' <summary>
    ''' Three points with tips; the middle one, index 1, is (2, 2), which the constructor's note
    ''' places at pixel (160, 102.5).
    ''' </summary>
    Private Function Points() As LineGraph.PointType()
        Return {New LineGraph.PointType With {.point = New PointF(1, 1), .tip = "uno"}, _
                New LineGraph.PointType With {.point = New PointF(2, 2), .tip = "due"}, _
                New LineGraph.PointType With {.point = New PointF(3, 1), .tip = "tre"}}
    End Function

    Private Function Draw() As Boolean
        Return graph.DrawGraph(Points(), LineGraph.PlotType.LineGraph, Color.Blue, 2, 8, Color.Red)
    End Function

    <Fact>
    Public Sub DrawsAndSavesAfterInitializeOnly()
        ' Before InitializeGraphSheet, DrawGraph returns False and GetImage throws the Italian
        ' not-initialized message.
        Assert.False(Draw())
        Dim ex = Assert.ThrowsAny(Of Exception)(Function() graph.GetImage())
        Assert.Equal("Il grafico non è stato inizializzato", ex.Message)

        Assert.True(graph.InitializeGraphSheet())
        Assert.True(Draw())
        Using img As Bitmap = graph.GetImage()
            Assert.Equal(New Size(300, 200), img.Size)
        End Using
        Dim file As String = Path.Combine(Path.GetTempPath(), "LineGraphTests.png")
        Try
            graph.SaveImage(file)
            Using img As Image = Image.FromFile(file)
                ' ImageFormat compares by its GUID, so the loaded file's RawFormat matches
                ' ImageFormat.Png only if it was written as PNG.
                Assert.Equal(Imaging.ImageFormat.Png, img.RawFormat)
            End Using
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    <Fact>
    Public Sub RaisesMousePointOverAPoint()
        ' -2 is neither a point index nor the -1 reported away from points, so any change shows
        ' the event fired.
        Dim index As Integer = -2
        AddHandler graph.MousePoint, Sub(s, i) index = i
        graph.InitializeGraphSheet()
        Draw()
        ' OnMouseMove is protected on Control, so reflection calls it to stand for a real mouse
        ' move.
        Dim move As MethodInfo = GetType(Control).GetMethod("OnMouseMove", BindingFlags.NonPublic Or BindingFlags.Instance)
        ' (160, 102) is half a pixel from point index 1 at (160, 102.5), so it counts as over it;
        ' (10, 10) lies outside the plot and gives -1.
        move.Invoke(graph, {New MouseEventArgs(MouseButtons.None, 0, 160, 102, 0)})
        Assert.Equal(1, index)
        move.Invoke(graph, {New MouseEventArgs(MouseButtons.None, 0, 10, 10, 0)})
        Assert.Equal(-1, index)
    End Sub

    <Fact>
    Public Sub LabelsTheXAxisFromXScaleMin()
        ' Only the X labels tell the two scales apart, as the points are placed from XScaleMin.
        graph.InitializeGraphSheet()
        Dim fromZero As Bitmap = graph.GetImage()
        ' The span stays 4 wide, from 10 to 14, so points would land on the same pixels and only
        ' the labels can differ.
        graph.XScaleMin = 10
        graph.XScaleMax = 14
        graph.InitializeGraphSheet()
        Dim fromTen As Bitmap = graph.GetImage()
        Dim differ As Boolean = False
        ' Every pixel of the two 300×200 images is compared, and a single difference is enough.
        For x As Integer = 0 To 299
            For y As Integer = 0 To 199
                If fromZero.GetPixel(x, y) <> fromTen.GetPixel(x, y) Then differ = True
            Next
        Next
        Assert.True(differ)
    End Sub

End Class
