' Tests PictureBoxPlus on the four-quadrant 40×30 PNG from TempImageFolder: loading and cutting
' regions, the back buffer, drawing at zoom and scroll, the lens and thumbnail windows, zoom and
' scroll properties, and mouse tracking. Protected handlers such as OnMouseMove and OnResizeEnd
' are called through reflection in place of window input. Lens and thumbnail tests show a host
' form first, because OwnedBox finds their picture boxes among that form's owned forms.
Imports System.Reflection

Public Class PictureBoxPlusTests
    Inherits TempImageFolder

    <Fact>
    Public Sub LoadImageSetsFileAndSizeAndGetFreeImageCutsRegion()
        Using pb As New PictureBoxPlus()
            Dim file As String = MakePng()
            pb.LoadImage(file)
            Assert.Equal(file, pb.ImageFileName)
            Assert.Equal(New Size(40, 30), pb.ImageSize)
            ' From (20, 15) a 20×15 region is exactly the yellow quadrant, so both of its corners
            ' read yellow.
            Using img As ImgFreeimage = pb.GetFreeImage(20, 15, 20, 15)
                Assert.Equal(New Size(20, 15), img.GetSize())
                Using part As Bitmap = img.GetBitmap(New Rectangle(0, 0, 20, 15))
                    Assert.Equal(Color.Yellow.ToArgb(), part.GetPixel(0, 0).ToArgb())
                    Assert.Equal(Color.Yellow.ToArgb(), part.GetPixel(19, 14).ToArgb())
                End Using
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub GetImageReturnsTheVisibleBuffer()
        Using pb As New PictureBoxPlus()
            pb.Size = New Size(50, 40)
            ' Drawing straight into the BufferedGraphics shows that GetImage copies that buffer;
            ' the untouched corner reads white.
            pb.BufferedGraphics.Graphics.FillRectangle(Brushes.Red, 10, 10, 5, 5)
            Using bmp As Bitmap = pb.GetImage()
                Assert.Equal(New Size(50, 40), bmp.Size)
                Assert.Equal(Color.Red.ToArgb(), bmp.GetPixel(12, 12).ToArgb())
                Assert.Equal(Color.White.ToArgb(), bmp.GetPixel(0, 0).ToArgb())
            End Using
        End Using
    End Sub

    ' The view shows the quadrants where they are in the image: whole at zoom 1, and at zoom 2
    ' scrolled by (20, 10) zoomed pixels, image pixels 10..30 by 5..20 over the 40×30 control.
    <Fact>
    Public Sub DrawImageShowsTheImageAtZoomAndScroll()
        Using pb As New PictureBoxPlus()
            pb.Size = New Size(40, 30)
            pb.LoadImage(MakePng())
            pb.DrawImage()
            ' At zoom 1 the 40×30 image fills the 40×30 control, so the points (10, 7) and (30,
            ' 22) fall in the four quadrants.
            AssertQuadrants(pb.GetImage(), New Point(10, 7), New Point(30, 22))
            pb.ZoomFactor = 2
            pb.ScrollPosition = New Point(20, 10)
            pb.DrawImage()
            ' Control pixel x shows image x 10 + x/2 and y shows 5 + y/2, so (5, 5) lands on image
            ' (12.5, 7.5), red, and (35, 25) on (27.5, 17.5), yellow, with blue and green at the
            ' mixed corners.
            AssertQuadrants(pb.GetImage(), New Point(5, 5), New Point(35, 25))
        End Using
    End Sub

    ' The lens stretches the 10×10 image pixels around the mouse over its box; the thumbnail is the
    ' whole image scaled to its box.
    <Fact>
    Public Sub LensAndThumbnailShowTheImage()
        Using form As New Form(), pb As New PictureBoxPlus()
            pb.Size = New Size(40, 30)
            form.Controls.Add(pb)
            form.Show()
            pb.LoadImage(MakePng())
            pb.OpenLens()
            ' (20, 15) is the image centre, so the 10×10 area around it spans the four quadrants
            ' equally.
            MoveMouse(pb, 20, 15)
            AssertQuadrants(Shown(OwnedBox(form, "picLens")))
            pb.OpenThumbnail()
            AssertQuadrants(Shown(OwnedBox(form, "picThumbnail")))
            pb.CloseLens()
            pb.CloseThumbnail()
        End Using
    End Sub

    ' The mouse moving over the control, as the host's window would report it.
    Private Shared Sub MoveMouse(pb As PictureBoxPlus, x As Integer, y As Integer)
        GetType(Control).GetMethod("OnMouseMove", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(pb, New Object() {New MouseEventArgs(MouseButtons.None, 0, x, y, 0)})
    End Sub

    Private Shared Function OwnedBox(form As Form, name As String) As PictureBox
        ' Controls(name) gives Nothing on owned forms without such a box, which OfType drops; Last
        ' then takes the most recent match.
        Return form.OwnedForms.Select(Function(f) f.Controls(name)).OfType(Of PictureBox)().Last()
    End Function

    Private Shared Function Shown(box As PictureBox) As Bitmap
        Dim bmp As New Bitmap(box.Width, box.Height)
        ' DrawToBitmap renders the box into a bitmap directly, so nothing is read from the screen.
        box.DrawToBitmap(bmp, New Rectangle(Point.Empty, bmp.Size))
        Return bmp
    End Function

    ' Red top left, blue top right, green bottom left, yellow bottom right; by default sampled at
    ' a quarter of the way in from each corner.
    Private Shared Sub AssertQuadrants(bmp As Bitmap, Optional topLeft As Point = Nothing, Optional bottomRight As Point = Nothing)
        ' The bitmap is disposed here, so callers hand it over, as the inline GetImage and Shown
        ' calls do.
        Using bmp
            ' A Point left at Nothing is (0, 0), which IsEmpty detects; an explicit top-left of
            ' (0, 0) would therefore also fall back to the quarter points.
            If topLeft.IsEmpty Then
                ' Integer division gives (10, 7) and (30, 22) for a 40×30 bitmap.
                topLeft = New Point(bmp.Width \ 4, bmp.Height \ 4)
                bottomRight = New Point(bmp.Width * 3 \ 4, bmp.Height * 3 \ 4)
            End If
            Assert.Equal(Color.Red.ToArgb(), bmp.GetPixel(topLeft.X, topLeft.Y).ToArgb())
            Assert.Equal(Color.Blue.ToArgb(), bmp.GetPixel(bottomRight.X, topLeft.Y).ToArgb())
            Assert.Equal(Color.Lime.ToArgb(), bmp.GetPixel(topLeft.X, bottomRight.Y).ToArgb())
            Assert.Equal(Color.Yellow.ToArgb(), bmp.GetPixel(bottomRight.X, bottomRight.Y).ToArgb())
        End Using
    End Sub

    <Fact>
    Public Sub GetFreeImageWithNoImageThrowsNoImageLoaded()
        Using pb As New PictureBoxPlus()
            ' With no image loaded, GetFreeImage throws the library's NoImageLoaded message.
            Dim ex As Exception = Assert.Throws(Of Exception)(Function() pb.GetFreeImage(0, 0, 1, 1))
            Assert.Equal(Message("NoImageLoaded"), ex.Message)
        End Using
    End Sub

    <Fact>
    Public Sub ClearImageDropsImageAndZoom()
        Using pb As New PictureBoxPlus()
            pb.LoadImage(MakePng())
            pb.ZoomFactor = 2
            pb.ClearImage()
            ' Clearing resets the file name to an empty string, the size to empty and the zoom
            ' back to 1.
            Assert.Equal("", pb.ImageFileName)
            Assert.Equal(Size.Empty, pb.ImageSize)
            Assert.Equal(1.0, pb.ZoomFactor)
        End Using
    End Sub

    <Fact>
    Public Sub ZoomChangedOnlyWhenZoomChanges()
        Using pb As New PictureBoxPlus()
            Dim raised As Integer = 0
            AddHandler pb.ZoomChanged, Sub(s, e) raised += 1
            pb.ZoomFactor = 2
            ' Setting the same value again raises nothing, so the count stays 1.
            pb.ZoomFactor = 2
            Assert.Equal(1, raised)
        End Using
    End Sub

    <Fact>
    Public Sub ScrollPositionClampsAtZero()
        Using pb As New PictureBoxPlus()
            ' A negative X is clamped to 0 while the positive Y is kept.
            pb.ScrollPosition = New Point(-5, 7)
            Assert.Equal(New Point(0, 7), pb.ScrollPosition)
        End Using
    End Sub

    <Fact>
    Public Sub MouseMoveKeepsTheImagePixelUnderTheMouse()
        Using pb As New PictureBoxPlus()
            pb.ZoomFactor = 2
            pb.ScrollPosition = New Point(10, 20)
            ' With zoom 2 and scroll (10, 20), (30 + 10) / 2 = 20 and (40 + 20) / 2 = 30, so the
            ' private field mCurrentMouse, read through reflection, holds (20, 30).
            MoveMouse(pb, 30, 40)
            Assert.Equal(New Point(20, 30), GetType(PictureBoxPlus).GetField("mCurrentMouse", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(pb))
        End Using
    End Sub

    <Fact>
    Public Sub LensOpensAndRaisesClosed()
        Using form As New Form(), pb As New PictureBoxPlus()
            form.Controls.Add(pb)
            form.Show()
            Dim closed As Boolean = False
            AddHandler pb.LensHasBeenClosed, Sub(s, e) closed = True
            pb.OpenLens()
            ' Opening needs the control inside a shown form, and closing raises LensHasBeenClosed.
            Assert.True(pb.IsOpenLens())
            pb.CloseLens()
            Assert.True(closed)
            Assert.False(pb.IsOpenLens())
        End Using
    End Sub

    <Fact>
    Public Sub ThumbnailWithNoImageOpensAndRaisesClosed()
        Using form As New Form(), pb As New PictureBoxPlus()
            form.Controls.Add(pb)
            form.Show()
            Dim closed As Boolean = False
            AddHandler pb.ThumbnailHasBeenClosed, Sub(s, e) closed = True
            pb.OpenThumbnail()
            Assert.True(pb.IsOpenThumbnail())
            ' Moving the empty thumbnail ends in ResizeEnd, and a click in it redraws it.
            Dim box As PictureBox = OwnedBox(form, "picThumbnail")
            ' OnResizeEnd on the thumbnail's form stands for the end of a move and OnMouseDown on
            ' its box for a click; with no image loaded both must run without throwing.
            GetType(Form).GetMethod("OnResizeEnd", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box.FindForm(), New Object() {EventArgs.Empty})
            GetType(Control).GetMethod("OnMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, New Object() {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
            pb.CloseThumbnail()
            Assert.True(closed)
            Assert.False(pb.IsOpenThumbnail())
        End Using
    End Sub

End Class
