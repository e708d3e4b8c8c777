''' <summary>
''' A temp folder per test, deleted afterwards, with a 40x30 PNG of four coloured quadrants: red top
''' left, blue top right, green bottom left, yellow bottom right.
''' </summary>
Public MustInherit Class TempImageFolder
    Implements IDisposable

    Protected ReadOnly Folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName

    Protected Function MakePng() As String
        Dim file As String = Path.Combine(Folder, "quad.png")
        Using bmp As New Bitmap(40, 30), g As Graphics = Graphics.FromImage(bmp)
            g.FillRectangle(Brushes.Red, 0, 0, 20, 15)
            g.FillRectangle(Brushes.Blue, 20, 0, 20, 15)
            g.FillRectangle(Brushes.Lime, 0, 15, 20, 15)
            g.FillRectangle(Brushes.Yellow, 20, 15, 20, 15)
            bmp.Save(file, Imaging.ImageFormat.Png)
        End Using
        Return file
    End Function

    ' A string of the library's Messages resources, which are Friend to it.
    Protected Shared Function Message(name As String) As String
        Return New Resources.ResourceManager("WinForm.Messages", GetType(ImgFreeimage).Assembly).GetString(name)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(Folder, True)
    End Sub

End Class
