' A Windows Forms control that shows a raster image, either loaded through FreeImage or streamed
' as an ECW file through the AxNCSRendererImage renderer, scaled by a zoom factor and offset by a
' scroll position kept in zoomed pixels. Each surface (main view, magnifier lens window, thumbnail
' window) draws into its own BufferedGraphics, and its Paint handler only renders that buffer, so
' callers must call DrawImage after LoadImage, a zoom or a scroll and then invalidate the control.
' The lens follows the mouse position converted to image pixels. The thumbnail shows the whole
' image with a red rectangle for the visible area, and a left click there sets ScrollPosition. The
' two child windows are created by OpenLens and OpenThumbnail, and their buffers live from the
' window's Load to its Closing.
Imports System.ComponentModel
Imports FreeImageAPI

Namespace WinForm
Public Class PictureBoxPlus

    '#Region "Unmanaged functions"
    Private Const BLACKONWHITE As Integer = 1
    Private Const WHITEONBLACK As Integer = 2
    Private Const COLORONCOLOR As Integer = 3
    ''' <summary>
    ''' Stretch modes for SetStretchBltMode; every StretchDIBits call here sets HALFTONE first, for
    ''' smoother scaling when the image is shrunk or enlarged.
    ''' </summary>
    Private Const HALFTONE As Integer = 4

    ''' <summary>
    ''' GDI raster-operation codes for the dwRop argument of StretchDIBits; the drawing code passes
    ''' SRCCOPY, which copies source pixels unchanged.
    ''' </summary>
    Private Const BLACKNESS As Integer = &H42
    Private Const DSTINVERT As Integer = &H550009
    Private Const CAPTUREBLT As Integer = &H40000000
    Private Const MERGECOPY As Integer = &HC000CA
    Private Const MERGEPAINT As Integer = &HBB0226
    Private Const NOMIRRORBITMAP As Integer = &H80000000
    Private Const NOTSRCCOPY As Integer = &H330008
    Private Const NOTSRCERASE As Integer = &H1100A6
    Private Const PATCOPY As Integer = &HF00021
    Private Const PATINVERT As Integer = &H5A0049
    Private Const PATPAINT As Integer = &HFB0A09
    Private Const SRCCOPY As Integer = &HCC0020
    Private Const SRCAND As Integer = &H8800C6
    Private Const SRCERASE As Integer = &H440328
    Private Const SRCINVERT As Integer = &H660046
    Private Const SRCPAINT As Integer = &HEE0086
    Private Const WHITENESS As Integer = &HFF0062

    ''' <summary>
    ''' The two caption heights are added to the window heights when the lens and thumbnail windows
    ''' are resized. cLensPixels is the side, in image pixels, of the square the lens magnifies.
    ''' cSizeIconFinderLens is the full length of each crosshair line.
    ''' </summary>
    Private Const cThumbCaptionHeight As Integer = 22
    Private Const cLensCaptionHeight As Integer = 22
    Private Const cLensPixels As Integer = 10
    Private Const cSizeIconFinderLens As Integer = 14

    ''' <summary>
    ''' Sets how the device context scales bitmaps; it has to be called on the same HDC just before
    ''' StretchDIBits.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("Gdi32.dll")> _
    Private Shared Function SetStretchBltMode(ByVal HDC As IntPtr, ByVal iStretchMode As Integer) As Integer
    End Function
    ''' <summary>
    ''' Copies a rectangle of a device-independent bitmap onto an HDC and scales it to the
    ''' destination rectangle. For the bottom-up bitmaps FreeImage stores, YSrc counts rows from the
    ''' bottom of the image, which is why every caller here flips the source Y. iUsage 0 means the
    ''' colour table holds RGB values.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("Gdi32.dll")> _
    Private Shared Function StretchDIBits( _
        ByVal HDC As IntPtr, _
        ByVal XDest As Integer, _
        ByVal YDest As Integer, _
        ByVal nDestWidth As Integer, _
        ByVal nDestHeight As Integer, _
        ByVal XSrc As Integer, _
        ByVal YSrc As Integer, _
        ByVal nSrcWidth As Integer, _
        ByVal nSrcHeight As Integer, _
        ByVal lpBits As IntPtr, _
        ByVal lpBitsInfo As IntPtr, _
        ByVal iUsage As Integer, _
        ByVal dwRop As Integer _
        ) As Integer
    End Function

    '#End Region

    '===================================================
    ' GDI DOUBLE BUFFERING CLASS
    '===================================================
    Private mBufferedGraphicsContextImage As BufferedGraphicsContext
    ''' <summary>
    ''' All three contexts are set from BufferedGraphicsManager.Current, so they point to the same
    ''' shared context, and each MaximumBuffer assignment replaces the previous one.
    ''' </summary>
    Private mBufferedGraphicsContextThumbnail As BufferedGraphicsContext
    Private mBufferedGraphicsContextLens As BufferedGraphicsContext
    '===================================================
    ' BUFFER GRAFICI
    '===================================================
    Private mBufferedGraphicsImage As BufferedGraphics
    ''' <summary>
    ''' Each buffer is sized to its target (the control, picLens or picThumbnail) and is
    ''' reallocated, and cleared to white, whenever that target's size changes.
    ''' </summary>
    Private mBufferedGraphicsThumbnail As BufferedGraphics
    Private mBufferedGraphicsLens As BufferedGraphics
    '===================================================
    ' VARIABILI
    '===================================================
    Private mImage As New FreeImageAPI.FIBITMAP
    ''' <summary>
    ''' Pixel data and BITMAPINFO pointers into mImage, taken in LoadImage and passed to
    ''' StretchDIBits; they only stay valid while mImage is still loaded.
    ''' </summary>
    Private mBits As IntPtr
    Private mInfo As IntPtr
    ''' <summary>
    ''' Rescaled copy of mImage at the exact picThumbnail size. mImageThumbnailLoaded marks it as
    ''' built, so it is created once and then reused until a resize or a close releases it.
    ''' </summary>
    Private mImageThumbnail As New FreeImageAPI.FIBITMAP
    Private mImageThumbnailLoaded As Boolean = False
    Private mImageFileName As String = ""
    Private mImageSize As Size = New Size
    ''' <summary>
    ''' Scale from image pixels to screen pixels: 2.0 shows each image pixel as 2×2 screen pixels.
    ''' </summary>
    Private mZoomFactor As Double
    Private mExtension As String = ""
    ''' <summary>
    ''' Top-left corner of the view in zoomed pixels, not image pixels; dividing it by mZoomFactor
    ''' gives the image pixel.
    ''' </summary>
    Private mScrollPosition As Point
    ''' <summary>
    ''' Last mouse position in image pixels, set by the MouseMove handler and used only by DrawLens.
    ''' </summary>
    Private mCurrentMouse As Point
    '===================================================
    ' FORM
    '===================================================
    Private WithEvents frmPictureBoxPlusLens As frmPictureBoxPlusLens = Nothing
    Private WithEvents frmPictureBoxPlusThumbnail As frmPictureBoxPlusThumbnail = Nothing
    '============================================================
    ' Penne e font
    '============================================================
    Private penLens As New Pen(Color.Red, 1)
    Private penThumb As New Pen(Color.Red, 1)
    ''' <summary>
    ''' Used to write the "creating thumbnail" text while a thumbnail is being built.
    ''' </summary>
    Private fonPending As New Font(New FontFamily("Arial"), 10)
    Private bruPending As Brush = Brushes.Blue

    ''' <summary>
    ''' picLens and picThumbnail sizes saved at ResizeBegin, so ResizeEnd can skip reallocating the
    ''' buffer when the drag left the size unchanged.
    ''' </summary>
    Private mLensSize As Size
    Private mThumbnailSize As Size
    ''' <summary>
    ''' Band indices 0..n-1 for the main view, so SetView gets every band of the ECW file.
    ''' </summary>
    Private mBands As Integer()
    ''' <summary>
    ''' True while AxNCSRendererImage has a file open from LoadImage, so ClearImage knows to close
    ''' it.
    ''' </summary>
    Private mEcwOpen As Boolean = False
    Private mLensBands As Integer()
    ''' <summary>
    ''' World-coordinate corners of the area shown in the lens, worked out in DrawLens from the
    ''' mouse position.
    ''' </summary>
    Private mLensWorldTLX As Double
    Private mLensWorldTLY As Double
    Private mLensWorldBRX As Double
    Private mLensWorldBRY As Double
    Private mThumbBands As Integer()
    ''' <summary>
    ''' World-coordinate corners of the whole ECW image, used by DrawThumbnail.
    ''' </summary>
    Private mThumbWorldTLX As Double
    Private mThumbWorldTLY As Double
    Private mThumbWorldBRX As Double
    Private mThumbWorldBRY As Double

    ''' <summary>
    ''' Georeferencing values read by GetEcwInfo for a file without opening it in the main view.
    ''' </summary>
    Public Structure EcwInfo
        Dim Projection As String
        Dim Datum As String
        Dim ImageWidth As Integer
        Dim ImageHeight As Integer
        Dim OriginX As Double
        Dim OriginY As Double
        Dim CellIncrementX As Double
        Dim CellIncrementY As Double
        Dim GetCellUnits As GetCellUnitsEnum
    End Structure
    ''' <summary>
    ''' Mirrors the NCS cell-size units; GetEcwInfo maps each one to the value of the same name.
    ''' </summary>
    Public Enum GetCellUnitsEnum
        Invalid = 0
        Meters = 1
        Feet = 2
        Degrees = 3
    End Enum

    ''' <summary>
    ''' InitializeMyComponent must run after InitializeComponent, because it sets the styles and
    ''' allocates the image buffer at the size the control has by then.
    ''' </summary>
    Public Sub New()
        Call InitializeComponent()
        Call InitializeMyComponent()
        AddHandler Me.MouseMove, AddressOf PictureBoxPlus_MouseMove
    End Sub

    '
    ' PROPRIETA'
    '

    <Description("Il buffer grafico per il drawing"), Category("Aspetto"), Browsable(False)> _
    Public Overloads Property BufferedGraphics() As BufferedGraphics
        Get
            Return Me.mBufferedGraphicsImage
        End Get
        Set(ByVal value As BufferedGraphics)
            ' A buffer set here is disposed by the next Resize when CreateBufferedGraphicsImage
            ' replaces it.
            mBufferedGraphicsImage = value
        End Set
    End Property
    <Description("Restituisce il nome del file dell'immagine del pannello"), _
      Category("Aspetto"), Browsable(False)> _
      Public ReadOnly Property ImageFileName() As String
        Get
            Return Me.mImageFileName
        End Get
    End Property
    <Description("Restituisce la dimensione dell'immagine del pannello"), Category("Aspetto"), Browsable(False)> _
      Public ReadOnly Property ImageSize() As Size
        Get
            Return mImageSize
        End Get
    End Property
    <Description("Restituisce la dimensione dell'immagine del thumbnail"), Category("Aspetto"), Browsable(False)> _
      Public ReadOnly Property ThumbnailSize() As Size
        Get
            If mImageThumbnailLoaded Then
                Return New Size(FreeImage.GetWidth(mImageThumbnail), FreeImage.GetHeight(mImageThumbnail))
            Else
                ' Nothing for a Size gives Size.Empty (0×0), so callers get a zero size while no
                ' thumbnail is built.
                Return Nothing
            End If
        End Get
    End Property
    <Description("Fattore di zoom dell'immagine"), _
      Category("Aspetto")> _
      <DefaultValue(1)> _
      Public Property ZoomFactor() As Double
        Get
            Return Me.mZoomFactor
        End Get
        Set(ByVal Value As Double)
            ' ZoomChanged fires only when the value really differs, and nothing is redrawn here. Callers must keep the value above zero, because DrawImage
            ' and the thumbnail code divide by it.
            Dim changed As Boolean = False
            If Me.mZoomFactor <> Value Then
                changed = True
            End If
            Me.mZoomFactor = Value
            If changed Then
                RaiseEvent ZoomChanged(Me, New System.EventArgs)
            End If
        End Set
    End Property

    <Description("La posizione delle barre di scorrimento"), Category("Layout")> _
      <DefaultValue(0)> _
      Public Property ScrollPosition() As Point
        Get
            Return Me.mScrollPosition
        End Get
        Set(ByVal value As Point)
            ' Negative values become 0, but there is no upper limit here, no redraw and no event;
            ' ThumbnailMouseDown applies both bounds before it sets this.
            mScrollPosition.X = CType(IIf(value.X < 0, 0, value.X), Integer)
            mScrollPosition.Y = CType(IIf(value.Y < 0, 0, value.Y), Integer)
        End Set
    End Property

    '
    ' EVENTI
    '

    Event ScrollPositionChanged ( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs)
    ''' <summary>
    ''' Raised by the ZoomFactor setter only when the value changes.
    ''' </summary>
    Event ZoomChanged ( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs)
    ''' <summary>
    ''' Raised after a left click on the thumbnail has moved ScrollPosition; the main view is not
    ''' redrawn, so the handler has to call DrawImage.
    ''' </summary>
    Event ThumbnailPositionChanged ( _
            ByVal sender As Object, _
            ByVal e As System.EventArgs)
    ''' <summary>
    ''' Raised from the Closed event of each child window, after its layout has been saved and its
    ''' buffer released in Closing.
    ''' </summary>
    Event ThumbnailHasBeenClosed ( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs)
    Event LensHasBeenClosed ( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs)

    '
    ' METODI PUBBLICI
    '

    Sub InitializeMyComponent()

        'PictureBoxPlus
        Me.SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint, True)
        ' Painting happens only in the Paint handler, which renders the off-screen buffer, so the
        ' control does not flicker.
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        Me.SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        Me.UpdateStyles()

        ' The zoom is set to 1 directly on the field, so ZoomChanged is not raised during
        ' construction.
        mBufferedGraphicsContextImage = BufferedGraphicsManager.Current
        CreateBufferedGraphicsImage()

        Me.mZoomFactor = 1.0

    End Sub
    ''' <summary>
    ''' Releases the FreeImage bitmap and the main buffer. The lens and thumbnail buffers are
    ''' released separately, when their windows close.
    ''' </summary>
    Private Sub PictureBoxPlus_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        If Not IsNothing(mImage) Then
            FreeImage.Unload(mImage)
        End If
        mImage = New FIBITMAP
        If Not mBufferedGraphicsImage Is Nothing Then
            mBufferedGraphicsImage.Dispose()
            mBufferedGraphicsImage = Nothing
        End If
        GC.Collect()
    End Sub
    ''' <summary>
    ''' Draws into the off-screen buffer only; the caller must invalidate the control to have Paint
    ''' show it. Does nothing when no file is loaded.
    ''' </summary>
    <Description("Disegna l'immagine")> Public Sub DrawImage()

        If String.IsNullOrEmpty(mImageFileName) Then Exit Sub

        If IsEcwImage() Then

            ' Limits the ECW request to the control size, and to one pixel less than the image
            ' size in each direction.
            Dim w As Integer = Math.Min(Me.Width, mImageSize.Width - 1)
            Dim h As Integer = Math.Min(Me.Height, mImageSize.Height - 1)
            ' Converts the scroll position into world coordinates: image pixel = scroll / zoom,
            ' then origin + pixel × cell increment. Example: scroll X 200, zoom 2, origin 1000 and
            ' increment 0.5 give pixel 100 and world X 1050.
            Dim wxSource1 As Double = Me.AxNCSRendererImage.OriginX + (mScrollPosition.X / mZoomFactor) * Me.AxNCSRendererImage.CellIncrementX
            Dim wySource1 As Double = Me.AxNCSRendererImage.OriginY + (mScrollPosition.Y / mZoomFactor) * Me.AxNCSRendererImage.CellIncrementY
            Dim wxSource2 As Double = wxSource1 + ((w / mZoomFactor) * Me.AxNCSRendererImage.CellIncrementX)
            Dim wySource2 As Double = wySource1 + ((h / mZoomFactor) * Me.AxNCSRendererImage.CellIncrementY)

            ' If the renderer rejects the view, the method returns and the buffer keeps its
            ' previous image; the thumbnail is not redrawn either.
            Try
                Me.AxNCSRendererImage.SetView(Me.AxNCSRendererImage.NumberOfBands, mBands, w, h, wxSource1, wySource1, wxSource2, wySource2)
            Catch ex As Exception
                Exit Sub
            End Try
            Me.AxNCSRendererImage.ReadImage(wxSource1, wySource1, wxSource2, wySource2, w, h)

            ' The renderer draws straight onto the buffer's HDC, which has to be released before
            ' the Graphics object can be used again.
            Dim pointer As IntPtr = mBufferedGraphicsImage.Graphics.GetHdc()
            Me.AxNCSRendererImage.DrawImage(pointer.ToInt32(), 0, 0, w, h, wxSource1, wySource1, wxSource2, wySource2)
            mBufferedGraphicsImage.Graphics.ReleaseHdc(pointer)

        Else

            If Not IsNothing(mImage) Then

                ' The DIB is bottom-up, so the source Y is measured from the bottom. Example:
                ' image height 1000, control height 400, scroll Y 200, zoom 2 give YSrc 1000 −
                ' 600/2 = 700 and a source height of 200 rows, which is image rows 100 to 300
                ' counted from the top, stretched to 400 screen rows. The Double arguments are
                ' converted implicitly to Integer with rounding.
                Dim hdc As IntPtr = mBufferedGraphicsImage.Graphics.GetHdc()
                Dim iSetStretchBltModeResult As Integer = SetStretchBltMode(hdc, HALFTONE) ' nuovo
                Dim iStretchDIBits As Integer = StretchDIBits( _
                    hdc, _
                    0, _
                    0, _
                    Me.Width, _
                    Me.Height, _
                    mScrollPosition.X / mZoomFactor, _
                    mImageSize.Height - (Me.Height + mScrollPosition.Y) / mZoomFactor, _
                    Me.Width / mZoomFactor, _
                    Me.Height / mZoomFactor, _
                    mBits, _
                    mInfo, _
                    0, _
                    SRCCOPY _
                    )
                ' A failure to release the HDC is ignored, so the fill steps below still run.
                Try
                    mBufferedGraphicsImage.Graphics.ReleaseHdc(hdc)
                Catch ex As Exception
                End Try

                'if width x zoom < this.width
                If CType(mImageSize.Width * mZoomFactor, Integer) < Me.Width Then
                    ' When the zoomed image is narrower than the control, the area to its right is
                    ' painted in the system control colour instead of the stretched leftovers.
                    ' Example: width 300 at zoom 1 in a 500-wide control fills from x 300. The
                    ' rectangle runs past the edge and is clipped.
                    Using br As New SolidBrush(SystemColors.Control)
                        Dim rec As Rectangle = New Rectangle( _
                            CType(mImageSize.Width * mZoomFactor, Integer), _
                            0, _
                            Me.Width, _
                            Me.Height)
                        mBufferedGraphicsImage.Graphics.FillRectangle(br, rec)
                    End Using
                End If

                'if height x zoom < this.height
                If CType(mImageSize.Height * mZoomFactor, Integer) < Me.Height Then
                    ' Same as above for the strip below a zoomed image that is shorter than the
                    ' control.
                    Using br As New SolidBrush(SystemColors.Control)
                        Dim rec As Rectangle = New Rectangle( _
                            0, _
                            CType(mImageSize.Height * mZoomFactor, Integer), _
                            Me.Width, _
                            Me.Height)
                        mBufferedGraphicsImage.Graphics.FillRectangle(br, rec)
                    End Using
                End If

            End If

        End If

        ' Redraws the thumbnail so its rectangle follows the new scroll position and zoom.
        If IsOpenThumbnail() Then
            Call DrawThumbnail()
        End If

    End Sub
    ''' <summary>
    ''' Closes the ECW view if one is open and unloads any FreeImage bitmap. The zoom goes back to 1
    ''' without raising ZoomChanged, and ScrollPosition is kept as it was.
    ''' </summary>
    <Description("Cancella l'immagine")> Public Sub ClearImage()

        If mEcwOpen Then
            AxNCSRendererImage.Close(True)
            mEcwOpen = False
        End If

        UnloadImage()

        ' Setting the field directly skips the ZoomChanged event.
        mZoomFactor = 1.0

    End Sub
    ''' <summary>
    ''' Chooses the ECW or FreeImage path from the file extension, compared case-insensitively, and
    ''' stores the extension that IsEcwImage checks later.
    ''' </summary>
    <Description("Carica l'immagine")> Public Sub LoadImage(ByVal fileName As String)

        ' Only sets the image; the caller then calls DrawImage, as after a zoom or scroll.
        ClearImage()

        Dim fileInfo As New IO.FileInfo(fileName)
        If fileInfo.Extension.ToLower = ".ecw" Then
            Me.AxNCSRendererImage.Open(fileName, False)
            mEcwOpen = True
            ' Lists every band index so the whole image, in all its bands, is requested.
            ReDim mBands(Me.AxNCSRendererImage.NumberOfBands - 1)
            For i As Integer = 0 To Me.AxNCSRendererImage.NumberOfBands - 1
                mBands(i) = i
            Next
            mImageSize = New Size(Me.AxNCSRendererImage.ImageWidth, Me.AxNCSRendererImage.ImageHeight)
        Else
            ' As in ImgFreeimage, the format is taken from the file name.
            mImage = FreeImage.Load(FreeImage.GetFIFFromFilename(fileName), fileName, FREE_IMAGE_LOAD_FLAGS.DEFAULT)
            ' mBits and mInfo are taken once here and reused by every StretchDIBits call until the
            ' image is unloaded.
            mBits = FreeImage.GetBits(mImage)
            mInfo = FreeImage.GetInfo(mImage)
            mImageSize = New Size(FreeImage.GetWidth(mImage), FreeImage.GetHeight(mImage))
        End If

        ' The file name is set last, so DrawImage and GetFreeImage still see "no image" if a load
        ' step above throws.
        mImageFileName = fileName
        mExtension = fileInfo.Extension

    End Sub
    ''' <summary>
    ''' x, y, width and height are in image pixels, not zoomed ones. The result is a new
    ''' ImgFreeimage built from a temporary FreeImage bitmap that is released before returning.
    ''' </summary>
    <Description("Restituisce una porzione dell'immagine caricata")> Public Function GetFreeImage(ByVal x As Integer, ByVal y As Integer, ByVal width As Integer, ByVal height As Integer) As ImgFreeimage

        If String.IsNullOrEmpty(mImageFileName) Then
            Throw New Exception(My.Resources.Messages.NoImageLoaded)
        End If

        If IsEcwImage() Then

            ' As in DrawImage, the size is capped at one pixel less than the image; the FreeImage
            ' path below has no such cap.
            Dim w As Integer = Math.Min(width, mImageSize.Width - 1)
            Dim h As Integer = Math.Min(height, mImageSize.Height - 1)
            Dim bm As New Bitmap(w, h, Imaging.PixelFormat.Format32bppPArgb)
            Dim g As Graphics = Graphics.FromImage(bm)
            ' Example: x 100 with origin 1000 and increment 0.5 gives world X 1050; the far corner
            ' adds w × increment.
            Dim wxSource1 As Double = Me.AxNCSRendererImage.OriginX + x * Me.AxNCSRendererImage.CellIncrementX
            Dim wySource1 As Double = Me.AxNCSRendererImage.OriginY + y * Me.AxNCSRendererImage.CellIncrementY
            Dim wxSource2 As Double = wxSource1 + (w * Me.AxNCSRendererImage.CellIncrementX)
            Dim wySource2 As Double = wySource1 + (h * Me.AxNCSRendererImage.CellIncrementY)

            Me.AxNCSRendererImage.SetView(Me.AxNCSRendererImage.NumberOfBands, mBands, w, h, wxSource1, wySource1, wxSource2, wySource2)
            Me.AxNCSRendererImage.ReadImage(wxSource1, wySource1, wxSource2, wySource2, w, h)

            Dim pointer As IntPtr = g.GetHdc()
            Me.AxNCSRendererImage.DrawImage(pointer.ToInt32(), 0, 0, w, h, wxSource1, wySource1, wxSource2, wySource2)
            g.ReleaseHdc(pointer)

            ' The renderer's output, drawn into a 32-bit GDI+ bitmap, is converted to a FreeImage
            ' bitmap for ImgFreeimage.
            Dim fi As FreeImageAPI.FIBITMAP = FreeImage.CreateFromBitmap(bm)

            Dim img As New ImgFreeimage(fi)

            ' The temporary handle is released and the variable reset to a null handle.
            FreeImage.Unload(fi)
            fi = New FIBITMAP

            g.Dispose()
            g = Nothing
            bm.Dispose()
            bm = Nothing

            GC.Collect()
            Return img

        Else

            ' Guards against a file name that is set while the FreeImage handle is null.
            If mImage.IsNull Then
                Throw New Exception(My.Resources.Messages.NoImageLoaded)
            End If

            ' FreeImage.Copy takes left, top, right and bottom, so right is x + width. Example: x
            ' 10 and width 50 copy columns 10 to 59.
            Dim fi As FIBITMAP = FreeImage.Copy(mImage, x, y, x + width, y + height)
            Dim img As New ImgFreeimage(fi)
            FreeImage.Unload(fi)
            fi = New FIBITMAP
            GC.Collect()
            Return img

        End If

    End Function
    ''' <summary>
    ''' Captures what the control shows by sending its own Paint handler a Graphics on a new bitmap
    ''' of the control's size, so the current buffer, not the image file, is what gets copied.
    ''' </summary>
    <Description("Restituisce l'immagine visibile del pannello")> _
      Public Function GetImage(Optional ByVal imageFormat As Imaging.PixelFormat = Imaging.PixelFormat.Format32bppPArgb) As Bitmap

        Dim bmp As Bitmap = Nothing

        Try
            bmp = New Bitmap(Me.Width, Me.Height, imageFormat)
            Dim gr As Graphics = Graphics.FromImage(bmp)
            Dim clipRectangle As Rectangle = New Rectangle(Point.Empty, bmp.Size)
            Dim paintArgs As PaintEventArgs = New PaintEventArgs(gr, clipRectangle)
            ' InvokePaint raises Paint, so PictureBoxPlus_Paint renders mBufferedGraphicsImage
            ' into the bitmap.
            InvokePaint(Me, paintArgs)
        Catch ex As Exception
            ' Any failure is rethrown as a plain Exception that keeps only the message.
            Throw New System.Exception(ex.Message)
        End Try

        Return bmp

    End Function
    ''' <summary>
    ''' Reads the depth of mImage, which is the null handle while an ECW file is shown.
    ''' </summary>
    <Description("Restituisce la profondità del colore dell'immagine")> Public Function GetBpp() As UInteger
        Return FreeImage.GetBPP(mImage)
    End Function
    ''' <summary>
    ''' The extension is cleared by UnloadImage, so this is False when no image is loaded.
    ''' </summary>
    <Description("Restituisce se l'immagine è in formato ecw")> Function IsEcwImage() As Boolean
        Return (Me.mExtension.ToLower = ".ecw")
    End Function
    ''' <summary>
    ''' Creates a new lens window on each call. Its Load handler, which runs during Show, allocates
    ''' the lens buffer before any DrawLens. The control must be on a form, since FindForm is used
    ''' to make the window owned.
    ''' </summary>
    <Description("Apre la form lente")> Public Sub OpenLens()
        Me.frmPictureBoxPlusLens = New frmPictureBoxPlusLens
        ' An owned window stays above its owner and is minimized and closed with it.
        Me.FindForm.AddOwnedForm(Me.frmPictureBoxPlusLens)
        Me.frmPictureBoxPlusLens.Show()
        ' Gives focus back to the control so it keeps getting the mouse moves that drive the lens.
        Me.Focus()
        ' Paint shows the lens buffer; a click there just returns focus to the control.
        AddHandler Me.frmPictureBoxPlusLens.picLens.Paint, AddressOf LensPaint
        AddHandler Me.frmPictureBoxPlusLens.picLens.MouseDown, AddressOf LensMouseDown
        AddHandler Me.frmPictureBoxPlusLens.Closed, AddressOf LensClosed
    End Sub
    ''' <summary>
    ''' Requires OpenLens to have been called. The closed form stays referenced, and IsOpenLens then
    ''' reports False because it is no longer visible.
    ''' </summary>
    <Description("Chiude la form lente")> Public Sub CloseLens()
        Me.frmPictureBoxPlusLens.Close()
    End Sub
    ''' <summary>
    ''' Visibility is checked as well, because the field keeps pointing to the window after it
    ''' closes.
    ''' </summary>
    <Description("Determina se la form lente è aperta")> Public Function IsOpenLens() As Boolean
        If IsNothing(Me.frmPictureBoxPlusLens) Then
            Return False
        End If
        If Not Me.frmPictureBoxPlusLens.Visible Then
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Opens the thumbnail window the same way as OpenLens. It then drops any cached thumbnail, so
    ''' a new one is built at the current picThumbnail size.
    ''' </summary>
    <Description("Apre la form thumbnail")> Public Sub OpenThumbnail()

        Me.frmPictureBoxPlusThumbnail = New frmPictureBoxPlusThumbnail
        Me.FindForm.AddOwnedForm(Me.frmPictureBoxPlusThumbnail)
        Me.frmPictureBoxPlusThumbnail.Show()
        Me.Focus()
        AddHandler Me.frmPictureBoxPlusThumbnail.picThumbnail.Paint, AddressOf ThumbnailPaint
        AddHandler Me.frmPictureBoxPlusThumbnail.picThumbnail.MouseDown, AddressOf ThumbnailMouseDown
        AddHandler Me.frmPictureBoxPlusThumbnail.Closed, AddressOf ThumbnailClosed

        If mImageThumbnailLoaded Then
            If Not IsNothing(mImageThumbnail) Then
                FreeImage.Unload(mImageThumbnail)
            End If
            mImageThumbnail = New FIBITMAP
            mImageThumbnailLoaded = False
        End If

        ' With an image available, shows the pending text and forces it on screen with Invalidate
        ' plus Update before the rescale, which can take a while on a large image.
        If Not mImage.IsNull Or mEcwOpen Then
            mBufferedGraphicsThumbnail.Graphics.Clear(Color.White)
            mBufferedGraphicsThumbnail.Graphics.DrawString(My.Resources.Messages.CreatingThumbnail, fonPending, bruPending, 10, 10)
            Me.frmPictureBoxPlusThumbnail.picThumbnail.Invalidate()
            Me.frmPictureBoxPlusThumbnail.picThumbnail.Update()
            Call DrawThumbnail()
        End If

    End Sub
    ''' <summary>
    ''' Requires OpenThumbnail to have been called; the Closing handler saves the layout and
    ''' releases the cached thumbnail and the buffer.
    ''' </summary>
    <Description("Chiude la form thumbnail")> Public Sub CloseThumbnail()
        Me.frmPictureBoxPlusThumbnail.Close()
    End Sub
    <Description("Determina se la form thumbnail è aperta")> Public Function IsOpenThumbnail() As Boolean
        If IsNothing(Me.frmPictureBoxPlusThumbnail) Then
            Return False
        End If
        If Not Me.frmPictureBoxPlusThumbnail.Visible Then
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Uses the separate AxNCSRendererInfo renderer, so the file open in the main view is not
    ''' affected; the file is opened, read and closed within this call.
    ''' </summary>
    <Description("Restituisce le informazioni dell'immagine ecw")> Public Function GetEcwInfo(ByVal ecwFileName As String) As EcwInfo
        AxNCSRendererInfo.Open(ecwFileName, False)
        Dim m_EcwInfo As EcwInfo = New EcwInfo()
        m_EcwInfo.Projection = AxNCSRendererInfo.Projection
        m_EcwInfo.Datum = AxNCSRendererInfo.Datum
        m_EcwInfo.ImageWidth = AxNCSRendererInfo.ImageWidth
        m_EcwInfo.ImageHeight = AxNCSRendererInfo.ImageHeight
        m_EcwInfo.OriginX = AxNCSRendererInfo.OriginX
        m_EcwInfo.OriginY = AxNCSRendererInfo.OriginY
        m_EcwInfo.CellIncrementX = AxNCSRendererInfo.CellIncrementX
        m_EcwInfo.CellIncrementY = AxNCSRendererInfo.CellIncrementY
        ' A unit that matches none of the four cases leaves the default value, Invalid (0).
        Select Case (AxNCSRendererInfo.GetCellUnits)
            Case NCSECWLib.NCSCellSizeUnits.NCSCSU_INVALID
                m_EcwInfo.GetCellUnits = GetCellUnitsEnum.Invalid
            Case NCSECWLib.NCSCellSizeUnits.NCSCSU_METERS
                m_EcwInfo.GetCellUnits = GetCellUnitsEnum.Meters
            Case NCSECWLib.NCSCellSizeUnits.NCSCSU_FEET
                m_EcwInfo.GetCellUnits = GetCellUnitsEnum.Feet
            Case NCSECWLib.NCSCellSizeUnits.NCSCSU_DEGREES
                m_EcwInfo.GetCellUnits = GetCellUnitsEnum.Degrees
        End Select
        AxNCSRendererInfo.Close(True)
        Return m_EcwInfo
    End Function

    '
    ' METODI PRIVATI
    '

    Private Sub PictureBoxPlus_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' The mouse position in image pixels, which DrawLens centres the lens on.
        mCurrentMouse = New Point( _
            CType((e.X + mScrollPosition.X) / mZoomFactor, Integer), _
            CType((e.Y + mScrollPosition.Y) / mZoomFactor, Integer))
        ' The lens is only redrawn while its window is visible, which is also while its buffer
        ' exists.
        If IsOpenLens() Then
            Call DrawLens()
        End If
    End Sub
    ''' <summary>
    ''' Each resize reallocates the main buffer cleared to white, so the image stays blank until
    ''' DrawImage is called again.
    ''' </summary>
    Private Sub PictureBoxPlus_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        CreateBufferedGraphicsImage()
    End Sub
    ''' <summary>
    ''' Allocates the main buffer at the control's size and releases the previous one first.
    ''' </summary>
    Private Sub CreateBufferedGraphicsImage()

        ' Resize can arrive from InitializeComponent before InitializeMyComponent sets the
        ' context.
        If IsNothing(mBufferedGraphicsContextImage) Then Exit Sub
        ' One pixel larger than the control, so a buffer the size of the control fits in the
        ' context's reusable buffer.
        mBufferedGraphicsContextImage.MaximumBuffer = New Size(Me.Width + 1, Me.Height + 1)

        If Not mBufferedGraphicsImage Is Nothing Then
            mBufferedGraphicsImage.Dispose()
            mBufferedGraphicsImage = Nothing
        End If
        GC.Collect()

        ' The buffer is tied to a Graphics for this control and covers the whole client area from
        ' 0,0.
        mBufferedGraphicsImage = mBufferedGraphicsContextImage.Allocate(Me.CreateGraphics, New Rectangle(0, 0, Me.Width, Me.Height))
        mBufferedGraphicsImage.Graphics.Clear(Color.White)

    End Sub
    ''' <summary>
    ''' Only copies the finished buffer to the screen; any rendering error is ignored, so a Paint
    ''' never throws.
    ''' </summary>
    Private Sub PictureBoxPlus_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Try
            If Not IsNothing(mBufferedGraphicsImage) Then
                mBufferedGraphicsImage.Render(e.Graphics)
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Resets the file name, extension and size as well, so IsEcwImage returns False and DrawImage
    ''' exits early until the next LoadImage.
    ''' </summary>
    Private Sub UnloadImage()

        If Not IsNothing(mImage) Then
            FreeImage.Unload(mImage)
        End If
        mImage = New FreeImageAPI.FIBITMAP
        mImageFileName = ""
        mExtension = ""
        mImageSize = New Size
        GC.Collect()

    End Sub

    '
    ' FORM OWNER
    '

    Private Sub frmPictureBoxPlusLens_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles frmPictureBoxPlusLens.Load
        ' Restores the saved layout before the buffer is sized, so the buffer matches the restored
        ' picLens size.
        Me.frmPictureBoxPlusLens.LoadLayout("")
        mBufferedGraphicsContextLens = BufferedGraphicsManager.Current
        Call CreateBufferedGraphicsLens()
    End Sub
    ''' <summary>
    ''' Disposes the lens buffer here, before Closed raises LensHasBeenClosed.
    ''' </summary>
    Private Sub frmPictureBoxPlusLens_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles frmPictureBoxPlusLens.Closing
        Me.frmPictureBoxPlusLens.SaveLayout("")
        If Not mBufferedGraphicsLens Is Nothing Then
            mBufferedGraphicsLens.Dispose()
            mBufferedGraphicsLens = Nothing
        End If
        GC.Collect()
    End Sub
    Private Sub frmPictureBoxPlusLens_ResizeBegin(ByVal sender As Object, ByVal e As EventArgs) Handles frmPictureBoxPlusLens.ResizeBegin
        ' Saves the starting size for the comparison in ResizeEnd.
        mLensSize = frmPictureBoxPlusLens.picLens.Size
    End Sub
    ''' <summary>
    ''' sender is the lens window. After the height is forced, the buffer is only rebuilt and the
    ''' lens redrawn when picLens really changed size.
    ''' </summary>
    Private Sub frmPictureBoxPlusLens_ResizeEnd(ByVal sender As Object, ByVal e As EventArgs) Handles frmPictureBoxPlusLens.ResizeEnd
        With CType(sender, Control)
            ' Forces the window height to its width plus the caption, so the lens box stays about
            ' square.
            .Size = New Size(.Size.Width, .Size.Width + cLensCaptionHeight)
            If mLensSize.Width = Me.frmPictureBoxPlusLens.picLens.Size.Width And mLensSize.Height = Me.frmPictureBoxPlusLens.picLens.Size.Height Then
                ' niente
            Else
                CreateBufferedGraphicsLens()
                If Not IsNothing(mImage) Then
                    Call DrawLens()
                End If
            End If
            Me.Focus()
        End With
    End Sub
    ''' <summary>
    ''' Clicking the lens returns focus to the main control, so the lens keeps following the mouse.
    ''' </summary>
    Private Sub LensMouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.Focus()
    End Sub
    ''' <summary>
    ''' Forwards the window's Closed event as LensHasBeenClosed.
    ''' </summary>
    Private Sub LensClosed(ByVal sender As Object, ByVal e As EventArgs)
        RaiseEvent LensHasBeenClosed(Me, New EventArgs)
    End Sub

    '
    ' GESTIONE DELLA LENTE
    '

    Private Sub CreateBufferedGraphicsLens()

        ' Returns without a buffer if called before the lens window's Load has set the context.
        If IsNothing(mBufferedGraphicsContextLens) Then Exit Sub
        ' As for the main buffer, one pixel of margin over picLens.
        mBufferedGraphicsContextLens.MaximumBuffer = New Size(Me.frmPictureBoxPlusLens.picLens.Width + 1, Me.frmPictureBoxPlusLens.picLens.Height + 1)

        If Not mBufferedGraphicsLens Is Nothing Then
            mBufferedGraphicsLens.Dispose()
            mBufferedGraphicsLens = Nothing
        End If
        GC.Collect()

        ' Allocates the buffer for picLens's Graphics, covering the whole box.
        mBufferedGraphicsLens = mBufferedGraphicsContextLens.Allocate(Me.frmPictureBoxPlusLens.picLens.CreateGraphics, New Rectangle(0, 0, Me.frmPictureBoxPlusLens.picLens.Width, Me.frmPictureBoxPlusLens.picLens.Height))
        mBufferedGraphicsLens.Graphics.Clear(Color.White)

    End Sub
    ''' <summary>
    ''' Renders the lens buffer into picLens; errors are ignored.
    ''' </summary>
    Private Sub LensPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        Try
            If Not IsNothing(mBufferedGraphicsLens) Then
                mBufferedGraphicsLens.Render(e.Graphics)
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Magnifies a cLensPixels × cLensPixels patch centred on mCurrentMouse to fill picLens, then
    ''' draws a crosshair at the centre and invalidates picLens so LensPaint shows it.
    ''' </summary>
    Private Sub DrawLens()

        mBufferedGraphicsLens.Graphics.Clear(Color.White)
        Dim armLength As Integer, centerX As Integer, i As Integer

        If IsEcwImage() Then

            ' The main renderer reopens the file on every call and gets a view set to the lens
            ' area, so the next DrawImage sets its own view again.
            Me.AxNCSRendererImage.Open(mImageFileName, False)
            ReDim mLensBands(Me.AxNCSRendererImage.NumberOfBands - 1)
            For i = 0 To Me.AxNCSRendererImage.NumberOfBands - 1
                mLensBands(i) = i
            Next
            ' The ±5 pixels give the same 10-pixel square as cLensPixels. Example: mouse X 300,
            ' increment 0.5 and origin 1000 give 1147.5 to 1152.5.
            Me.mLensWorldTLX = ((mCurrentMouse.X - 5) * Me.AxNCSRendererImage.CellIncrementX) + Me.AxNCSRendererImage.OriginX
            Me.mLensWorldTLY = ((mCurrentMouse.Y - 5) * Me.AxNCSRendererImage.CellIncrementY) + Me.AxNCSRendererImage.OriginY
            Me.mLensWorldBRX = ((mCurrentMouse.X + 5) * Me.AxNCSRendererImage.CellIncrementX) + Me.AxNCSRendererImage.OriginX
            Me.mLensWorldBRY = ((mCurrentMouse.Y + 5) * Me.AxNCSRendererImage.CellIncrementY) + Me.AxNCSRendererImage.OriginY
            Me.AxNCSRendererImage.SetView(Me.AxNCSRendererImage.NumberOfBands, mLensBands, Me.frmPictureBoxPlusLens.picLens.Size.Width, Me.frmPictureBoxPlusLens.picLens.Size.Height, Me.mLensWorldTLX, Me.mLensWorldTLY, Me.mLensWorldBRX, Me.mLensWorldBRY)
            Me.AxNCSRendererImage.ReadImage(Me.mLensWorldTLX, Me.mLensWorldTLY, Me.mLensWorldBRX, Me.mLensWorldBRY, Me.frmPictureBoxPlusLens.picLens.Size.Width, Me.frmPictureBoxPlusLens.picLens.Size.Height)
            Dim pointer As IntPtr = mBufferedGraphicsLens.Graphics.GetHdc()
            Me.AxNCSRendererImage.DrawImage(pointer.ToInt32, 0, 0, Me.frmPictureBoxPlusLens.picLens.Size.Width, Me.frmPictureBoxPlusLens.picLens.Size.Height, Me.mLensWorldTLX, Me.mLensWorldTLY, Me.mLensWorldBRX, Me.mLensWorldBRY)
            mBufferedGraphicsLens.Graphics.ReleaseHdc(pointer)
        Else
            ' In the FreeImage path the source square starts 5 pixels left of the mouse, and its Y
            ' is flipped for the bottom-up DIB. Example: image height 1000 and mouse Y 300 give
            ' YSrc 695, which is top rows 295 to 305. A 200-pixel box enlarges it 20 times.
            If Not mImage.IsNull Then
                Dim pointerD As IntPtr = mBufferedGraphicsLens.Graphics.GetHdc()
                Dim iSetStretchBltModeResult As Integer = SetStretchBltMode(pointerD, HALFTONE) ' nuovo
                Dim iStretchDIBits As Integer = StretchDIBits( _
                    pointerD, _
                    0, _
                    0, _
                    Me.frmPictureBoxPlusLens.picLens.Width, _
                    Me.frmPictureBoxPlusLens.picLens.Height, _
                    mCurrentMouse.X - 5, _
                    mImageSize.Height - (mCurrentMouse.Y + 5), _
                    cLensPixels, _
                    cLensPixels, _
                    mBits, _
                    mInfo, _
                    0, _
                    SRCCOPY _
                    )
                mBufferedGraphicsLens.Graphics.ReleaseHdc(pointerD)
            End If
        End If

        '
        ' disegno antimirino
        '

        armLength = cSizeIconFinderLens \ 2
        ' Each arm is 7 px. Example: a 200 px wide box gives a horizontal line from 93 to 107.
        centerX = CType((Me.frmPictureBoxPlusLens.picLens.Width / 2), Integer)
        Dim centerY As Integer = CType((Me.frmPictureBoxPlusLens.picLens.Height / 2), Integer)

        mBufferedGraphicsLens.Graphics.DrawLine(penLens, New Point(centerX - armLength, centerY), New Point(centerX + armLength, centerY))
        mBufferedGraphicsLens.Graphics.DrawLine(penLens, New Point(centerX, centerY - armLength), New Point(centerX, centerY + armLength))

        ' Invalidating picLens makes LensPaint copy the new buffer to the screen.
        Me.frmPictureBoxPlusLens.picLens.Invalidate()

    End Sub

    '
    ' THUMBNAILS
    '

    Private Sub frmPictureBoxPlusThumbnail_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles frmPictureBoxPlusThumbnail.Load
        Me.frmPictureBoxPlusThumbnail.LoadLayout("")
        ' Height is set so the window keeps the image aspect ratio, plus the caption. Example: a
        ' 2000×1000 image with a 300 px wide window gives 150 + 22 = 172. With no image the window
        ' keeps its size, because Infinity or NaN from the Double division would make the Integer
        ' conversion throw.
        If Me.ImageSize.Width > 0 Then
            Me.frmPictureBoxPlusThumbnail.Size = New Size( _
                Me.frmPictureBoxPlusThumbnail.Size.Width, _
                CType(CType(Me.ImageSize.Height * Me.frmPictureBoxPlusThumbnail.Size.Width, Double) / CType(Me.ImageSize.Width, Double), Integer) + _
                cThumbCaptionHeight _
                )
        End If
        ' The buffer is allocated after the height adjustment, so it matches the final
        ' picThumbnail size.
        mBufferedGraphicsContextThumbnail = BufferedGraphicsManager.Current
        Call CreateBufferedGraphicsThumbnail()

    End Sub
    ''' <summary>
    ''' Releases the cached thumbnail and the buffer so that a later OpenThumbnail starts afresh.
    ''' </summary>
    Private Sub frmPictureBoxPlusThumbnail_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles frmPictureBoxPlusThumbnail.Closing
        Me.frmPictureBoxPlusThumbnail.SaveLayout("")
        If mImageThumbnailLoaded Then
            If Not IsNothing(mImageThumbnail) Then
                FreeImage.Unload(mImageThumbnail)
            End If
            mImageThumbnail = New FIBITMAP
            mImageThumbnailLoaded = False
        End If
        If Not mBufferedGraphicsThumbnail Is Nothing Then
            mBufferedGraphicsThumbnail.Dispose()
            mBufferedGraphicsThumbnail = Nothing
        End If
        GC.Collect()
    End Sub
    Private Sub frmPictureBoxPlusThumbnail_ResizeBegin(ByVal sender As Object, ByVal e As EventArgs) Handles frmPictureBoxPlusThumbnail.ResizeBegin
        ' Saves the starting size for the comparison in ResizeEnd.
        mThumbnailSize = Me.frmPictureBoxPlusThumbnail.picThumbnail.Size
    End Sub
    Private Sub frmPictureBoxPlusThumbnail_ResizeEnd(ByVal sender As Object, ByVal e As EventArgs) Handles frmPictureBoxPlusThumbnail.ResizeEnd
        ' As on load, with no image the window keeps its size.
        If Me.ImageSize.Width > 0 Then
            Me.frmPictureBoxPlusThumbnail.Size = New Size( _
                Me.frmPictureBoxPlusThumbnail.Size.Width, _
                CType(CType(Me.ImageSize.Height * Me.frmPictureBoxPlusThumbnail.Size.Width, Double) / CType(Me.ImageSize.Width, Double), Integer) + _
                cThumbCaptionHeight _
                )
        End If
        ' Work is done only when picThumbnail really changed size: the cached thumbnail is built
        ' at the exact box size, so a new size needs a new buffer and a new rescale.
        If mThumbnailSize.Width = Me.frmPictureBoxPlusThumbnail.picThumbnail.Size.Width And mThumbnailSize.Height = Me.frmPictureBoxPlusThumbnail.picThumbnail.Size.Height Then
        Else
            CreateBufferedGraphicsThumbnail()
            If mImageThumbnailLoaded Then
                If Not IsNothing(mImageThumbnail) Then
                    FreeImage.Unload(mImageThumbnail)
                End If
                mImageThumbnail = New FIBITMAP
                mImageThumbnailLoaded = False
            End If
            If Not mImage.IsNull Or mEcwOpen Then
                mBufferedGraphicsThumbnail.Graphics.Clear(Color.White)
                mBufferedGraphicsThumbnail.Graphics.DrawString(My.Resources.Messages.CreatingThumbnail, fonPending, bruPending, 10, 10)
                Me.frmPictureBoxPlusThumbnail.picThumbnail.Invalidate()
                Me.frmPictureBoxPlusThumbnail.picThumbnail.Update()
                Call DrawThumbnail()
            End If
            Me.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Only the left button moves the view. The click is mapped from thumbnail pixels to zoomed
    ''' image pixels and offset by half the control size, so the view centres on that point.
    ''' </summary>
    Private Sub ThumbnailMouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        If e.Button = Windows.Forms.MouseButtons.Left Then

            ' Example: image 2000 wide, zoom 1, thumbnail 200 wide, control 500 wide, click at x
            ' 100 gives 100 × 2000 / 200 − 250 = 750.
            Dim iposizioneNew As New Point( _
                CType(e.X * Math.Abs(Me.ImageSize.Width * Me.mZoomFactor) / Me.frmPictureBoxPlusThumbnail.picThumbnail.Size.Width - Me.Size.Width / 2, Integer), _
                CType(e.Y * Math.Abs(Me.ImageSize.Height * Me.mZoomFactor) / Me.frmPictureBoxPlusThumbnail.picThumbnail.Size.Height - Me.Size.Height / 2, Integer) _
                )
            ' Image size at the current zoom, used for the upper bounds below.
            Dim iImageSize As New Size( _
                CType(Me.ImageSize.Width * Me.mZoomFactor, Integer), _
                CType(Me.ImageSize.Height * Me.mZoomFactor, Integer) _
                )

            '
            ' Controlli sui limiti
            '

            If iposizioneNew.X > (iImageSize.Width - Me.Width) Then iposizioneNew.X = iImageSize.Width - Me.Width
            ' The upper bound is applied first, then 0. When the zoomed image is smaller than the
            ' control, the upper bound goes negative and the position ends at 0. In the example
            ' the X range is 0 to 1500.
            If iposizioneNew.X < 0 Then iposizioneNew.X = 0
            If iposizioneNew.Y > (iImageSize.Height - Me.Height) Then iposizioneNew.Y = iImageSize.Height - Me.Height
            If iposizioneNew.Y < 0 Then iposizioneNew.Y = 0

            ' Goes through the property, which raises no event and does not redraw the main view.
            Me.ScrollPosition = iposizioneNew
            If Not mImage.IsNull Or mEcwOpen Then Call DrawThumbnail()
            ' Raised after the thumbnail's rectangle has already moved.
            RaiseEvent ThumbnailPositionChanged(Me, New System.EventArgs)

            Me.Focus()

        End If

    End Sub
    ''' <summary>
    ''' Forwards the window's Closed event as ThumbnailHasBeenClosed.
    ''' </summary>
    Private Sub ThumbnailClosed(ByVal sender As Object, ByVal e As EventArgs)
        RaiseEvent ThumbnailHasBeenClosed(Me, New EventArgs)
    End Sub

    '
    ' GESTIONE DEI THUMBNAILS
    '
    Private Sub CreateBufferedGraphicsThumbnail()

        ' Returns early if called before the thumbnail window's Load has set the context.
        If IsNothing(mBufferedGraphicsContextThumbnail) Then Exit Sub
        mBufferedGraphicsContextThumbnail.MaximumBuffer = New Size(Me.frmPictureBoxPlusThumbnail.picThumbnail.Width + 1, Me.frmPictureBoxPlusThumbnail.picThumbnail.Height + 1)

        If Not mBufferedGraphicsThumbnail Is Nothing Then
            mBufferedGraphicsThumbnail.Dispose()
            mBufferedGraphicsThumbnail = Nothing
        End If
        GC.Collect()

        mBufferedGraphicsThumbnail = mBufferedGraphicsContextThumbnail.Allocate(Me.frmPictureBoxPlusThumbnail.picThumbnail.CreateGraphics, New Rectangle(0, 0, Me.frmPictureBoxPlusThumbnail.picThumbnail.Width, Me.frmPictureBoxPlusThumbnail.picThumbnail.Height))
        mBufferedGraphicsThumbnail.Graphics.Clear(Color.White)

    End Sub
    ''' <summary>
    ''' Renders the thumbnail buffer into picThumbnail; errors are ignored.
    ''' </summary>
    Private Sub ThumbnailPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        Try
            If Not IsNothing(mBufferedGraphicsThumbnail) Then
                mBufferedGraphicsThumbnail.Render(e.Graphics)
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Draws the whole image into the thumbnail buffer, then the red rectangle for the visible
    ''' area, and invalidates picThumbnail. ImageSize must be non-zero because it is a divisor; each
    ''' caller here first checks that an image is loaded.
    ''' </summary>
    Private Sub DrawThumbnail()

        mBufferedGraphicsThumbnail.Graphics.Clear(Color.White)

        If Me.IsEcwImage() Then

            'apro come in versione image / thumbnail
            Me.AxNCSRendererImage.Open(mImageFileName, False)
            ' The main renderer is reopened with a view of the whole image, so the next DrawImage
            ' has to set its own view again.
            ReDim mThumbBands(Me.AxNCSRendererImage.NumberOfBands - 1)

            Dim i As Integer
            For i = 0 To Me.AxNCSRendererImage.NumberOfBands - 1
                mThumbBands(i) = i
            Next
            ' The full extent runs from the origin to origin + size × cell increment on each axis.
            Me.mThumbWorldTLX = Me.AxNCSRendererImage.OriginX
            Me.mThumbWorldTLY = Me.AxNCSRendererImage.OriginY
            Me.mThumbWorldBRX = Me.mThumbWorldTLX + Me.ImageSize.Width * Me.AxNCSRendererImage.CellIncrementX
            Me.mThumbWorldBRY = Me.mThumbWorldTLY + Me.ImageSize.Height * Me.AxNCSRendererImage.CellIncrementY
            Me.AxNCSRendererImage.SetView(Me.AxNCSRendererImage.NumberOfBands, mThumbBands, Me.frmPictureBoxPlusThumbnail.picThumbnail.Size.Width, Me.frmPictureBoxPlusThumbnail.picThumbnail.Size.Height, Me.mThumbWorldTLX, Me.mThumbWorldTLY, Me.mThumbWorldBRX, Me.mThumbWorldBRY)
            Me.AxNCSRendererImage.ReadImage(Me.mThumbWorldTLX, Me.mThumbWorldTLY, Me.mThumbWorldBRX, Me.mThumbWorldBRY, Me.frmPictureBoxPlusThumbnail.picThumbnail.Size.Width, Me.frmPictureBoxPlusThumbnail.picThumbnail.Size.Height)
            Dim pointer As IntPtr = mBufferedGraphicsThumbnail.Graphics.GetHdc()
            Me.AxNCSRendererImage.DrawImage(pointer.ToInt32, 0, 0, Me.frmPictureBoxPlusThumbnail.picThumbnail.Size.Width, Me.frmPictureBoxPlusThumbnail.picThumbnail.Size.Height, Me.mThumbWorldTLX, Me.mThumbWorldTLY, Me.mThumbWorldBRX, Me.mThumbWorldBRY)
            mBufferedGraphicsThumbnail.Graphics.ReleaseHdc(pointer)

        Else

            If Not IsNothing(mImage) Then
                If Not mImageThumbnailLoaded Then
                    ' The rescale runs only when nothing is cached, so a scroll or a zoom reuses
                    ' the existing thumbnail.
                    mImageThumbnail = FreeImage.Rescale(mImage, Me.frmPictureBoxPlusThumbnail.picThumbnail.Width, Me.frmPictureBoxPlusThumbnail.picThumbnail.Height, FREE_IMAGE_FILTER.FILTER_BICUBIC)
                    mImageThumbnailLoaded = True
                End If
                ' The cached bitmap already has the box size, so it is copied 1:1 with source
                ' origin 0,0.
                Dim bits As IntPtr = FreeImage.GetBits(mImageThumbnail)
                Dim info As IntPtr = FreeImage.GetInfo(mImageThumbnail)
                Dim hdc As IntPtr = mBufferedGraphicsThumbnail.Graphics.GetHdc()
                Dim iSetStretchBltModeResult As Integer = SetStretchBltMode(hdc, HALFTONE) ' nuovo
                Dim iStretchDIBits As Integer = StretchDIBits( _
                    hdc, _
                    0, _
                    0, _
                    Me.frmPictureBoxPlusThumbnail.picThumbnail.Width, _
                    Me.frmPictureBoxPlusThumbnail.picThumbnail.Height, _
                    0, _
                    0, _
                    Me.frmPictureBoxPlusThumbnail.picThumbnail.Width, _
                    Me.frmPictureBoxPlusThumbnail.picThumbnail.Height, _
                    bits, _
                    info, _
                    0, _
                    SRCCOPY _
                    )
                mBufferedGraphicsThumbnail.Graphics.ReleaseHdc(hdc)

            End If

        End If

        ' Scroll and size are divided by the zoom to get image pixels, then scaled by box / image.
        ' Example: scroll X 750, zoom 1, box 200, image 2000 give left 75, and a 500-wide control
        ' gives a width of 50.
        mBufferedGraphicsThumbnail.Graphics.DrawRectangle(penThumb, New Rectangle( _
            CType(Me.ScrollPosition.X * Me.frmPictureBoxPlusThumbnail.picThumbnail.Size.Width / Me.ImageSize.Width / Me.mZoomFactor, Integer), _
            CType(Me.ScrollPosition.Y * Me.frmPictureBoxPlusThumbnail.picThumbnail.Size.Height / Me.ImageSize.Height / Me.mZoomFactor, Integer), _
            CType(Me.Size.Width * Me.frmPictureBoxPlusThumbnail.picThumbnail.Size.Width / Me.ImageSize.Width / Me.mZoomFactor, Integer), _
            CType(Me.Size.Height * Me.frmPictureBoxPlusThumbnail.picThumbnail.Size.Height / Me.ImageSize.Height / Me.mZoomFactor, Integer) _
            ))

        ' Invalidating picThumbnail makes ThumbnailPaint show the updated buffer.
        Me.frmPictureBoxPlusThumbnail.picThumbnail.Invalidate()

    End Sub


End Class
End Namespace
