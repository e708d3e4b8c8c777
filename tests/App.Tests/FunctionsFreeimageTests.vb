''' <summary>
''' Checks the image library's extension lists: loading includes png, jpg and tiff and ends with ecw
''' unless False is passed, while saving gives a fixed seven-entry list in this order.
''' </summary>
Public Class FunctionsFreeimageTests

    <Fact>
    Public Sub ListsLoadAndSaveExtensions()
        Dim load As String() = FunctionsFreeimage.GetLoadExtensions()
        Assert.Contains("png", load)
        Assert.Contains("jpg", load)
        Assert.Contains("tiff", load)
        Assert.Equal("ecw", load.Last())
        Assert.DoesNotContain("ecw", FunctionsFreeimage.GetLoadExtensions(False))
        Assert.Equal(New String() {"tif", "jpg", "png", "gif", "bmp", "wmf", "emf"}, FunctionsFreeimage.GetSaveExtensions())
    End Sub

End Class
