' Wraps one native FreeImage bitmap and keeps its handle in mImage. A constructor fills it by
' loading a file whose extension passes GetLoadExtensions, by allocating a blank bitmap, or by
' copying a GDI+ Bitmap or another FIBITMAP. Rescale, Rotate and ConvertToGreyscale each build a
' new bitmap, unload the current one and store a clone of the result, so handles and pointers
' taken earlier stop being valid. Dispose unloads the bitmap. Save retries briefly before giving
' up.
Imports System.ComponentModel
Imports FreeImageAPI
Imports WinForm.FunctionsFreeimage

Namespace WinForm

    Public Class ImgFreeimage
        Implements IDisposable

#Region "Variables"

        ''' <summary>
        ''' The native bitmap owned by this instance. It is replaced by every transform and released
        ''' by Dispose.
        ''' </summary>
        Private mImage As New FIBITMAP
        Private disposedValue As Boolean = False

#End Region

#Region "Creator"

        ''' <summary> Initializes a new instance of the <see cref="ImgFreeimage"/> class. </summary>
        Public Sub New(filename As String)
            ' FileInfo.Extension includes the leading dot, hence the "." prefix in the comparison
            ' below.
            Dim fileinfo As New IO.FileInfo(filename)

            'verifica estensione supportata
            Dim supported As Boolean = False
            ' Because addEcw defaults to True, ".ecw" passes this check, and whether it really
            ' loads is decided by Load.
            Dim aExt As String() = GetLoadExtensions()

            For i As Integer = 0 To aExt.Length - 1
                ' Both sides are lower-cased, so "map.TIF" gives ".tif" and matches "tif".
                If fileinfo.Extension.ToLower = "." & aExt(i).ToLower Then
                    supported = True
                    Exit For
                End If
            Next

            If Not supported Then
                Throw New Exception(My.Resources.Messages.NotSuppExt.Replace("{0}", fileinfo.Extension))
            End If

            Try
                ' The format is chosen from the file name, not from the file content.
                mImage = FreeImageAPI.FreeImage.Load(FreeImageAPI.FreeImage.GetFIFFromFilename(filename), filename, FREE_IMAGE_LOAD_FLAGS.DEFAULT)

                ' A zero width or height counts as an unreadable image. Or evaluates both calls.
                If CInt(FreeImageAPI.FreeImage.GetWidth(mImage)) = 0 Or CInt(FreeImageAPI.FreeImage.GetHeight(mImage)) = 0 Then
                    'se non riesce a leggere le dimensioni considera l'immagine non valida
                    UnloadImage(mImage)
                    mImage = Nothing
                    ' This is thrown inside the Try, so the Catch below replaces it with an
                    ' exception carrying the same message. Load errors are reported the same way,
                    ' without an inner exception.
                    Throw New Exception(My.Resources.Messages.InvalidImage.Replace("{0}", filename))
                End If
            Catch ex As Exception
                UnloadImage(mImage)
                Throw New Exception(My.Resources.Messages.InvalidImage.Replace("{0}", filename))
            End Try

        End Sub

        ''' <summary> Initializes a new instance of the <see cref="ImgFreeimage"/> class.
        ''' per ora lo usiamo solo per i tif multipage ma si potrebbe estendere il discorso
        ''' </summary>
        Public Sub New(width As Integer, height As Integer, Optional bpp As Integer = 32)
            mImage = FreeImageAPI.FreeImage.Allocate(width, height, bpp)

            ' A palette is written only for 1, 4 or 8 bpp, so the default 32 bpp bitmap gets none.
            SetPaletteGreyScale(mImage)
        End Sub

        Public Sub New(bitmap As System.Drawing.Bitmap)
            ' The pixels are copied into a new native bitmap, and the caller keeps ownership of
            ' the Bitmap passed in.
            mImage = FreeImage.CreateFromBitmap(bitmap)
        End Sub

        Public Sub New(fibitmap As FIBITMAP)
            ' Cloning gives this instance its own bitmap, so disposing it never unloads the
            ' caller's handle.
            mImage = FreeImage.Clone(fibitmap)
        End Sub

#End Region

#Region "Methods"

        ''' <summary> Salva l'immagine su file </summary>
        <Description("Salva l'immagine su file")>
        Public Function Save(filename As String) As Boolean
            ' Up to ten attempts are made, with 10 ms between them, so a save that keeps failing
            ' returns False after roughly 100 ms of waiting.
            Dim ris As Boolean = False
            For i As Integer = 1 To 10
                ' With FIF_UNKNOWN, SaveEx picks the output format from the file name.
                ris = FreeImageAPI.FreeImage.SaveEx(mImage, filename, FREE_IMAGE_FORMAT.FIF_UNKNOWN)

                If ris Then Exit For

                Threading.Thread.Sleep(10)
            Next
            Return ris
        End Function

        ''' <summary> Salva l'immagine su file con qualità </summary>
        <Description("Salva l'immagine su file")>
        Public Function Save(filename As String, quality As Integer) As Boolean
            Dim ris As Boolean = False
            For i As Integer = 1 To 10
                ' The integer is cast straight to the save flags, so its meaning depends on the
                ' target format's flag values.
                ris = FreeImageAPI.FreeImage.SaveEx(mImage, filename, FREE_IMAGE_FORMAT.FIF_UNKNOWN, CType(quality, FREE_IMAGE_SAVE_FLAGS))

                If ris Then Exit For

                Threading.Thread.Sleep(10)
            Next
            Return ris
        End Function

#End Region

#Region "Functions"

        ''' <summary> Restituisce le dimensioni dell'immagine </summary>
        <Description("Restituisce le dimensioni dell'immagine")>
        Public Function GetSize() As Size
            Return New Size(FreeImageAPI.FreeImage.GetWidth(mImage), FreeImageAPI.FreeImage.GetHeight(mImage))
        End Function

        ''' <summary> Restituisce bits per StretchDIBits </summary>
        <Description("Restituisce bits per StretchDIBits")>
        Public Function GetBits() As IntPtr
            ' The pointer is into mImage and becomes invalid after Rescale, Rotate,
            ' ConvertToGreyscale or Dispose unload it.
            Return FreeImageAPI.FreeImage.GetBits(mImage)
        End Function

        ''' <summary> Restituisce info per StretchDIBits </summary>
        <Description("Restituisce info per StretchDIBits")>
        Public Function GetInfo() As IntPtr
            ' Like GetBits, the pointer stays valid only while the current mImage is alive.
            Return FreeImageAPI.FreeImage.GetInfo(mImage)
        End Function

        ''' <summary> Restituisce una porzione dell'immagine </summary>
        <Description("Restituisce una porzione dell'immagine")>
        Public Function GetBitmap(rectangle As System.Drawing.Rectangle) As System.Drawing.Bitmap
            ' Copy takes left, top, right and bottom, so the size is added to the origin: a
            ' rectangle (10, 20, 100, 50) gives right 110 and bottom 70.
            Dim lImage As FIBITMAP = FreeImage.Copy(mImage, rectangle.X, rectangle.Y, rectangle.X + rectangle.Width, rectangle.Y + rectangle.Height)
            ' The temporary copy is turned into a managed Bitmap and then unloaded.
            GetBitmap = FreeImage.GetBitmap(lImage)
            UnloadImage(lImage)
        End Function

        ''' <summary> Imposta una porzione dell'immagine </summary>
        <Description("Imposta una porzione dell'immagine")>
        Public Function SetBitmap(bitmap As System.Drawing.Bitmap, srcRect As Rectangle, destPoint As Point, Optional alpha As Integer = 256) As Boolean
            ' Cropping to 32-bit premultiplied ARGB first gives the conversion a known source
            ' format.
            Dim lClone As System.Drawing.Bitmap = bitmap.Clone(srcRect, System.Drawing.Imaging.PixelFormat.Format32bppPArgb)
            Dim lImage As FIBITMAP = FreeImageAPI.FreeImage.CreateFromBitmap(lClone)
            lClone.Dispose()
            Dim bpp_lImage As UInteger = FreeImageAPI.FreeImage.GetBPP(lImage)
            Dim bpp_mImage As UInteger = FreeImageAPI.FreeImage.GetBPP(mImage)
            ' Only a deeper source is reduced; a shallower source is pasted as it is. For 1, 4 and
            ' 8 bpp targets the image is made greyscale before its depth is reduced.
            If bpp_lImage > bpp_mImage Then
                Select Case bpp_mImage
                    Case 1
                        ' SwapImage frees the previous bitmap unless the conversion returned the
                        ' same handle.
                        lImage = SwapImage(lImage, FreeImageAPI.FreeImage.ConvertToGreyscale(lImage))
                        lImage = SwapImage(lImage, FreeImageAPI.FreeImage.ConvertColorDepth(lImage, FREE_IMAGE_COLOR_DEPTH.FICD_01_BPP))
                    Case 4
                        lImage = SwapImage(lImage, FreeImageAPI.FreeImage.ConvertToGreyscale(lImage))
                        lImage = SwapImage(lImage, FreeImageAPI.FreeImage.ConvertColorDepth(lImage, FREE_IMAGE_COLOR_DEPTH.FICD_04_BPP))
                    Case 8
                        lImage = SwapImage(lImage, FreeImageAPI.FreeImage.ConvertToGreyscale(lImage))
                        lImage = SwapImage(lImage, FreeImageAPI.FreeImage.ConvertColorDepth(lImage, FREE_IMAGE_COLOR_DEPTH.FICD_08_BPP))
                    Case 16
                        lImage = SwapImage(lImage, FreeImageAPI.FreeImage.ConvertColorDepth(lImage, FREE_IMAGE_COLOR_DEPTH.FICD_16_BPP))
                    Case 24
                        lImage = SwapImage(lImage, FreeImageAPI.FreeImage.ConvertColorDepth(lImage, FREE_IMAGE_COLOR_DEPTH.FICD_24_BPP))
                    Case 32
                        lImage = SwapImage(lImage, FreeImageAPI.FreeImage.ConvertColorDepth(lImage, FREE_IMAGE_COLOR_DEPTH.FICD_32_BPP))
                End Select
            End If
            ' The result is Paste's own success flag. The default alpha of 256 is above the 0–255
            ' blend range.
            SetBitmap = FreeImageAPI.FreeImage.Paste(mImage, lImage, destPoint.X, destPoint.Y, alpha)
            UnloadImage(lImage)
            GC.Collect()
        End Function

        ''' <summary> Ridimensiona l'immagine </summary>
        <Description("Ridimensiona l'immagine")>
        Public Sub Rescale(scale As Integer, Optional imageFilter As ImageFilter = ImageFilter.Bilinear)
            ' At 100 percent the size would not change, so no work is done.
            If scale = 100 Then Exit Sub

            ' If imageFilter is outside the listed members, filter keeps the default value of
            ' FREE_IMAGE_FILTER.
            Dim filter As FREE_IMAGE_FILTER
            Select Case imageFilter
                Case ImageFilter.Box
                    filter = FREE_IMAGE_FILTER.FILTER_BOX
                Case ImageFilter.Bilinear
                    filter = FREE_IMAGE_FILTER.FILTER_BILINEAR
                Case ImageFilter.BSpline
                    filter = FREE_IMAGE_FILTER.FILTER_BSPLINE
                Case ImageFilter.BiCubic
                    filter = FREE_IMAGE_FILTER.FILTER_BICUBIC
                Case ImageFilter.CatmullRom
                    filter = FREE_IMAGE_FILTER.FILTER_CATMULLROM
                Case ImageFilter.Lanczos
                    filter = FREE_IMAGE_FILTER.FILTER_LANCZOS3
            End Select

            Dim lImage As New FIBITMAP
            ' Multiplying in Long avoids Integer overflow, then / divides in floating point and
            ' CInt rounds to even: width 1001 at 50 percent gives 500.5, which becomes 500.
            lImage = FreeImage.Rescale(mImage, CInt(CLng(FreeImage.GetWidth(mImage)) * scale / 100), CInt(CLng(FreeImage.GetHeight(mImage)) * scale / 100), filter)
            UnloadImage(mImage)
            ' The result is cloned into mImage and the temporary is unloaded, so only one bitmap
            ' stays owned.
            mImage = FreeImage.Clone(lImage)
            UnloadImage(lImage)
        End Sub

        ''' <summary> Ruota l'immagine (rotation è in gradi decimali) </summary>
        <Description("Ruota l'immagine (rotation è in gradi decimali)")>
        Public Sub Rotate(rotation As Double)
            ' A zero angle leaves the image untouched.
            If rotation = 0 Then Exit Sub
            Dim backgroundColor As RGBQUAD
            ' White fills the areas that the rotated image does not cover.
            backgroundColor.Color = Color.White
            Dim lImage As New FIBITMAP
            lImage = FreeImageAPI.FreeImage.Rotate(mImage, rotation, backgroundColor)
            UnloadImage(mImage)
            mImage = FreeImage.Clone(lImage)
            UnloadImage(lImage)
        End Sub

        ''' <summary> Restituisce la profondità del colore dell'immagine </summary>
        <Description("Restituisce la profondità del colore dell'immagine")>
        Public Function GetBpp() As UInteger
            Return FreeImage.GetBPP(mImage)
        End Function

        ''' <summary> Converte l'immagine in scala di grigi </summary>
        <Description("Converte l'immagine in scala di grigi")>
        Public Sub ConvertToGreyscale()
            Dim lImage As New FIBITMAP
            ' Follows the same swap as Rescale: the new bitmap replaces mImage and the
            ' intermediate is unloaded.
            lImage = FreeImage.ConvertToGreyscale(mImage)
            UnloadImage(mImage)
            mImage = FreeImage.Clone(lImage)
            UnloadImage(lImage)
        End Sub

#End Region

#Region "Private methods"

        ''' <summary>
        ''' FIBITMAP is passed ByVal, so setting it to Nothing changes only the local copy. Callers
        ''' must reassign their own variable, as Rescale and Rotate do with mImage. A collection is
        ''' forced on every call.
        ''' </summary>
        Private Sub UnloadImage(ByVal lImage As FIBITMAP)
            If Not IsNothing(lImage) Then
                FreeImageAPI.FreeImage.Unload(lImage)
            End If
            lImage = Nothing
            GC.Collect()
        End Sub

        Private Function SwapImage(oldImage As FIBITMAP, newImage As FIBITMAP) As FIBITMAP
            ' Converters may return the input handle when no change is needed. Unloading it then
            ' would free the bitmap being returned.
            If Not newImage.Equals(oldImage) Then
                UnloadImage(oldImage)
            End If
            Return newImage
        End Function

        Private Sub SetPaletteGreyScale(lImage As FIBITMAP)
            ' Palettes are written only for 1, 4 and 8 bpp, and other depths are left unchanged.
            Dim n As UInteger = FreeImage.GetBPP(lImage)

            Select Case n
                Case 1
                    ' Two four-byte entries give index 0 as black and index 1 as white, both
                    ' opaque.
                    Dim paletteData(7) As Byte
                    paletteData(0) = 0 'R
                    paletteData(1) = 0 ' G
                    paletteData(2) = 0 'B
                    paletteData(3) = 255 'A

                    paletteData(4) = 255 'R
                    paletteData(5) = 255 'G
                    paletteData(6) = 255 'B
                    paletteData(7) = 255 'A

                    Dim ptr As IntPtr = FreeImage.GetPalette(lImage)
                    System.Runtime.InteropServices.Marshal.Copy(paletteData, 0, ptr, 8)
                Case 4
                    Dim paletteData(63) As Byte
                    For i As Integer = 0 To 16 - 1
                        ' Steps of 16 give entry 0 the level 0 and entry 15 the level 240.
                        paletteData(i * 4) = i * &H10
                        paletteData(i * 4 + 1) = i * &H10
                        paletteData(i * 4 + 2) = i * &H10
                        paletteData(i * 4 + 3) = &HFF
                    Next
                    Dim ptr As IntPtr = FreeImage.GetPalette(lImage)
                    System.Runtime.InteropServices.Marshal.Copy(paletteData, 0, ptr, 16 * 4)
                Case 8
                    Dim paletteData(1023) As Byte
                    For i As Integer = 0 To 256 - 1
                        ' Entry i gets grey level i, from 0 up to 255, fully opaque.
                        paletteData(i * 4) = i
                        paletteData(i * 4 + 1) = i
                        paletteData(i * 4 + 2) = i
                        paletteData(i * 4 + 3) = &HFF
                    Next

                    Dim ptr As IntPtr = FreeImage.GetPalette(lImage)
                    System.Runtime.InteropServices.Marshal.Copy(paletteData, 0, ptr, 256 * 4)
            End Select
        End Sub

#End Region

#Region "IDisposable Support"

        ' IDisposable
        Protected Overridable Sub Dispose(disposing As Boolean)
            ' The flag ensures the bitmap is unloaded at most once, and only on the disposing
            ' path.
            If Not Me.disposedValue Then
                If disposing Then
                    UnloadImage(mImage)
                End If
            End If
            Me.disposedValue = True
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Dispose(True)
            ' Calling Dispose(True) here releases the native bitmap, and SuppressFinalize skips
            ' finalization for this instance.
            GC.SuppressFinalize(Me)
        End Sub

#End Region

    End Class

End Namespace
