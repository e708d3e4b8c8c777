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
            pb.BufferedGraphics.Graphics.FillRectangle(Brushes.Red, 10, 10, 5, 5)
            Using bmp As Bitmap = pb.GetImage()
                Assert.Equal(New Size(50, 40), bmp.Size)
                Assert.Equal(Color.Red.ToArgb(), bmp.GetPixel(12, 12).ToArgb())
                Assert.Equal(Color.White.ToArgb(), bmp.GetPixel(0, 0).ToArgb())
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub GetFreeImageWithNoImageThrowsNoImageLoaded()
        Using pb As New PictureBoxPlus()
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
            pb.ZoomFactor = 2
            Assert.Equal(1, raised)
        End Using
    End Sub

    <Fact>
    Public Sub ScrollPositionClampsAtZero()
        Using pb As New PictureBoxPlus()
            pb.ScrollPosition = New Point(-5, 7)
            Assert.Equal(New Point(0, 7), pb.ScrollPosition)
        End Using
    End Sub

    <Fact>
    Public Sub MouseMoveKeepsTheImagePixelUnderTheMouse()
        Using pb As New PictureBoxPlus()
            pb.ZoomFactor = 2
            pb.ScrollPosition = New Point(10, 20)
            GetType(Control).GetMethod("OnMouseMove", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(pb, New Object() {New MouseEventArgs(MouseButtons.None, 0, 30, 40, 0)})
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
            pb.CloseThumbnail()
            Assert.True(closed)
            Assert.False(pb.IsOpenThumbnail())
        End Using
    End Sub

End Class
