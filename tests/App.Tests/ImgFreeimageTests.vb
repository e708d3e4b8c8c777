''' <summary>
''' Exercises ImgFreeimage on the four-quadrant 40×30 PNG from TempImageFolder: size and bit depth,
''' cutting and pasting regions as Bitmaps, saving to several formats and reloading, rescaling,
''' rotating and greyscale conversion, and the errors for bad input. Every file goes into the test's
''' own temp folder, which the base class deletes afterwards.
''' </summary>
Public Class ImgFreeimageTests
    Inherits TempImageFolder

    <Fact>
    Public Sub LoadsAndCutsAndPastesRegions()
        Using img As New ImgFreeimage(MakePng())
            Assert.Equal(New Size(40, 30), img.GetSize())
            Assert.Equal(32UI, img.GetBpp())
            ' Columns 20..39 of rows 0..14 are the blue quadrant, so both corners of the cut read
            ' blue.
            Using part As Bitmap = img.GetBitmap(New Rectangle(20, 0, 20, 15))
                Assert.Equal(New Size(20, 15), part.Size)
                Assert.Equal(Color.Blue.ToArgb(), part.GetPixel(0, 0).ToArgb())
                Assert.Equal(Color.Blue.ToArgb(), part.GetPixel(19, 14).ToArgb())
            End Using
            Using src As New Bitmap(10, 10), g As Graphics = Graphics.FromImage(src)
                g.Clear(Color.Magenta)
                ' Pastes the 5×5 top-left of the magenta bitmap at (30, 25), inside the yellow
                ' quadrant; the 2×2 read from (29, 24) then has yellow at its outer corner and
                ' magenta at the one inside the paste.
                Assert.True(img.SetBitmap(src, New Rectangle(0, 0, 5, 5), New Point(30, 25)))
            End Using
            Using part As Bitmap = img.GetBitmap(New Rectangle(29, 24, 2, 2))
                Assert.Equal(Color.Yellow.ToArgb(), part.GetPixel(0, 0).ToArgb())
                Assert.Equal(Color.Magenta.ToArgb(), part.GetPixel(1, 1).ToArgb())
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub SavesPngJpgWithQualityAndBmp()
        Using img As New ImgFreeimage(MakePng())
            For Each name As String In New String() {"a.png", "a.bmp"}
                Assert.True(img.Save(Path.Combine(Folder, name)))
            Next
            ' Quality 10 against 95 should make the low-quality JPEG the smaller file, which the
            ' size comparison below checks.
            Assert.True(img.Save(Path.Combine(Folder, "low.jpg"), 10))
            Assert.True(img.Save(Path.Combine(Folder, "high.jpg"), 95))
        End Using
        Assert.True(New FileInfo(Path.Combine(Folder, "low.jpg")).Length < New FileInfo(Path.Combine(Folder, "high.jpg")).Length)
        For Each name As String In New String() {"a.png", "a.bmp", "high.jpg"}
            Using img As New ImgFreeimage(Path.Combine(Folder, name))
                Assert.Equal(New Size(40, 30), img.GetSize())
                Using part As Bitmap = img.GetBitmap(New Rectangle(25, 20, 1, 1))
                    ' Pixel (25, 20) is yellow; JPEG shifts colours, so the check takes strong red
                    ' and little blue instead of an exact value.
                    Assert.True(part.GetPixel(0, 0).B < 64 AndAlso part.GetPixel(0, 0).R > 192, name)
                End Using
            End Using
        Next
        Using jpg As New ImgFreeimage(Path.Combine(Folder, "high.jpg"))
            ' The reloaded JPEG has 24 bits per pixel, without the PNG's alpha channel.
            Assert.Equal(24UI, jpg.GetBpp())
        End Using
    End Sub

    <Fact>
    Public Sub RescalesRotatesAndGreys()
        Using img As New ImgFreeimage(MakePng())
            ' Fifty per cent turns 40×30 into 20×15, and a 90° turn then swaps width and height.
            img.Rescale(50)
            Assert.Equal(New Size(20, 15), img.GetSize())
            img.Rotate(90)
            Assert.Equal(New Size(15, 20), img.GetSize())
            img.ConvertToGreyscale()
            Assert.Equal(8UI, img.GetBpp())
        End Using
    End Sub

    <Fact>
    Public Sub RejectsUnknownExtensionAndNonImage()
        Dim unknown As String = Path.Combine(Folder, "a.xyz")
        Dim fake As String = Path.Combine(Folder, "fake.png")
        File.WriteAllText(unknown, "x")
        File.WriteAllText(fake, "not an image")
        ' The unknown extension is refused, and a .png holding text fails as an invalid image;
        ' both messages come from the library's resources with {0} filled in.
        Dim ex As Exception = Assert.Throws(Of Exception)(Function() New ImgFreeimage(unknown))
        Assert.Equal(Message("NotSuppExt").Replace("{0}", ".xyz"), ex.Message)
        ex = Assert.Throws(Of Exception)(Function() New ImgFreeimage(fake))
        Assert.Equal(Message("InvalidImage").Replace("{0}", fake), ex.Message)
    End Sub

End Class
