' Implements a Windows Forms line-chart control that draws everything into an off-screen
' BufferedGraphics and copies it to the screen on Paint. InitializeGraphSheet must run first. It
' allocates the buffer at the control's current size, paints the gradient, title, grid and axis
' labels, and fixes the pixel scale. Each DrawGraph call then maps data points through that scale,
' draws one series on top and registers an ellipse hit area per point. MouseMove hit-tests those
' areas to show a tip label and raise MousePoint, and GetImage, ClipboardImage and SaveImage
' replay the Paint handler into a bitmap, throwing until an initialization has succeeded.
Imports System.ComponentModel

Namespace WinForm
Partial Public Class LineGraph

#Region "Enumerations"
    ''' <summary>
    ''' Chooses how DrawGraph joins the points: Curve passes them to Graphics.DrawCurve as a
    ''' smoothed spline through every point, and any other value goes to DrawLines as straight
    ''' segments.
    ''' </summary>
    Public Enum PlotType
        LineGraph
        Curve
    End Enum
    ''' <summary>
    ''' Axis label format: Number prints the step value as it is, while Minutes reads it as a count
    ''' of minutes and prints hours:minutes, for example 90 as 1:30.
    ''' </summary>
    Public Enum MeasureUnit
        Number
        Minutes
    End Enum
#End Region

#Region "Types"
    ''' <summary>
    ''' One input point for DrawGraph. The point field is in data units, not pixels, and is mapped
    ''' through the current axis scale. The tip field is the hover text for its hit area, and an
    ''' empty tip shows no label. The comment field, when not empty and MarginComments is above
    ''' zero, is drawn rotated in the band above the plot.
    ''' </summary>
    Public Structure PointType
        Public point As PointF
        Public tip As String
        Public comment As String
    End Structure
#End Region

#Region "Properties"

#Region "--- Standard ---"

    ''' <summary>
    ''' Each property setter here only stores the value and nothing is redrawn, so changes show only
    ''' after InitializeGraphSheet and DrawGraph run again.
    ''' </summary>
    <Description("Il colore 1 del gradiente dello sfondo")> _
    Public Property GradientTopColor() As Color
        Get
            Return mGradientTopColor
        End Get
        Set(ByVal value As Color)
            mGradientTopColor = value
        End Set
    End Property
    Private mGradientTopColor As Color = Color.FromArgb(135, 206, 250)

    <Description("Il colore 2 del gradiente dello sfondo")> _
    Public Property GradientBottomColor() As Color
        Get
            Return mGradientBottomColor
        End Get
        Set(ByVal value As Color)
            mGradientBottomColor = value
        End Set
    End Property
    Private mGradientBottomColor As Color = Color.FromArgb(244, 164, 96)


    <Description("Il titolo del grafico"), DefaultValueAttribute("Title")> _
    Public Property Title() As String
        Get
            Return mTitle
        End Get
        Set(ByVal value As String)
            mTitle = value
        End Set
    End Property
    Private mTitle As String = "Title"

    <Description("Il font del titolo")> _
    Public Property TitleFont() As Font
        Get
            Return mTitleFont
        End Get
        Set(ByVal value As Font)
            mTitleFont = value
        End Set
    End Property
    Private mTitleFont As Font = New Font("Arial", 10)

    <Description("Il colore del titolo")> _
    Public Property TitleColor() As Color
        Get
            Return mTitleColor
        End Get
        Set(ByVal value As Color)
            mTitleColor = value
        End Set
    End Property
    Private mTitleColor As Color = Color.Black

    <Description("Il colore della griglia")> _
    Public Property GridColor() As Color
        Get
            Return mGridColor
        End Get
        Set(ByVal value As Color)
            mGridColor = value
        End Set
    End Property
    Private mGridColor As Color = Color.FromArgb(0, 100, 0)

    <Description("Lo spessore delle linee della griglia"), DefaultValueAttribute(1)> _
    Public Property GridLineWidth() As Single
        Get
            Return mGridLineWidth
        End Get
        Set(ByVal value As Single)
            mGridLineWidth = value
        End Set
    End Property
    Private mGridLineWidth As Single = 1.0F

    <Description("Il font della scala dei valori")> _
    Public Property UnitFont() As Font
        Get
            Return mUnitFont
        End Get
        Set(ByVal value As Font)
            mUnitFont = value
        End Set
    End Property
    Private mUnitFont As Font = New Font("Arial", 8)

    <Description("Il colore della scala dei valori")> _
    Public Property UnitColor() As Color
        Get
            Return mUnitColor
        End Get
        Set(ByVal value As Color)
            mUnitColor = value
        End Set
    End Property
    Private mUnitColor As Color = Color.FromArgb(0, 100, 0)

    <Description("Il colore delle linee dei commenti")> _
    Public Property CommentsLineColor() As Color
        Get
            Return mCommentsLineColor
        End Get
        Set(ByVal value As Color)
            mCommentsLineColor = value
        End Set
    End Property
    Private mCommentsLineColor As Color = Color.Black

    <Description("Lo spessore delle linee dei commenti"), DefaultValueAttribute(2)> _
    Public Property CommentsLineWidth() As Single
        Get
            Return mCommentsLineWidth
        End Get
        Set(ByVal value As Single)
            mCommentsLineWidth = value
        End Set
    End Property
    Private mCommentsLineWidth As Single = 2.0F

    <Description("Il font dei commenti")> _
    Public Property CommentsFont() As Font
        Get
            Return mCommentsFont
        End Get
        Set(ByVal value As Font)
            mCommentsFont = value
        End Set
    End Property
    Private mCommentsFont As Font = New Font("Arial", 8)

    <Description("Il colore dei commenti")> _
    Public Property CommentsColor() As Color
        Get
            Return mCommentsColor
        End Get
        Set(ByVal value As Color)
            mCommentsColor = value
        End Set
    End Property
    Private mCommentsColor As Color = Color.Black

    ''' <summary>
    ''' Sizes the rotated comment box as this many measured line heights, minus one pixel per row;
    ''' it also sets how far each comment is raised to center it on its leader.
    ''' </summary>
    <Description("Il numero delle righe di ciascun commento"), DefaultValueAttribute(1)> _
    Public Property CommentsRows() As Integer
        Get
            Return mCommentsRows
        End Get
        Set(ByVal value As Integer)
            mCommentsRows = value
        End Set
    End Property
    Private mCommentsRows As Integer = 1

    <Description("L'unità di misura dell'asse X"), DefaultValueAttribute(0)> _
    Public Property XMeasureUnit() As MeasureUnit
        Get
            Return mXMeasureUnit
        End Get
        Set(ByVal value As MeasureUnit)
            mXMeasureUnit = value
        End Set
    End Property
    Private mXMeasureUnit As MeasureUnit


    <Description("L'unità di misura dell'asse Y"), DefaultValueAttribute(0)> _
    Public Property YMeasureUnit() As MeasureUnit
        Get
            Return mYMeasureUnit
        End Get
        Set(ByVal value As MeasureUnit)
            mYMeasureUnit = value
        End Set
    End Property
    Private mYMeasureUnit As MeasureUnit

    ''' <summary>
    ''' Step between grid lines in data units. InitializeGraphSheet divides the axis range by it, so
    ''' zero makes initialization fail, and a step that does not divide the range evenly is rounded
    ''' to a whole number of steps.
    ''' </summary>
    <Description("Il valore dei passi dell'asse X"), DefaultValueAttribute(1)> _
    Public Property XScaleUnits() As Integer
        Get
            Return mXScaleUnits
        End Get
        Set(ByVal value As Integer)
            mXScaleUnits = value
        End Set
    End Property
    Private mXScaleUnits As Integer = 1

    <Description("Il valore dei passi dell'asse Y"), DefaultValueAttribute(1)> _
    Public Property YScaleUnits() As Integer
        Get
            Return mYScaleUnits
        End Get
        Set(ByVal value As Integer)
            mYScaleUnits = value
        End Set
    End Property
    Private mYScaleUnits As Integer = 1

    <Description("Il valore minimo dell'asse X"), DefaultValueAttribute(0)> _
    Public Property XScaleMin() As Long
        Get
            Return mXScaleMin
        End Get
        Set(ByVal value As Long)
            mXScaleMin = value
        End Set
    End Property
    Private mXScaleMin As Long = 0

    <Description("Il valore minimo dell'asse Y"), DefaultValueAttribute(0)> _
    Public Property YScaleMin() As Long
        Get
            Return mYScaleMin
        End Get
        Set(ByVal value As Long)
            mYScaleMin = value
        End Set
    End Property
    Private mYScaleMin As Long = 0

    ''' <summary>
    ''' With the default range 0 to 3 and step 1, the X axis has 3 steps and 4 grid lines.
    ''' </summary>
    <Description("Il valore massimo dell'asse X"), DefaultValueAttribute(3)> _
    Public Property XScaleMax() As Long
        Get
            Return mXScaleMax
        End Get
        Set(ByVal value As Long)
            mXScaleMax = value
        End Set
    End Property
    Private mXScaleMax As Long = 3

    <Description("Il valore massimo dell'asse Y"), DefaultValueAttribute(3)> _
    Public Property YScaleMax() As Long
        Get
            Return mYScaleMax
        End Get
        Set(ByVal value As Long)
            mYScaleMax = value
        End Set
    End Property
    Private mYScaleMax As Long = 3

    ''' <summary>
    ''' Height of the title band. Zero or less means InitializeGraphSheet measures the title and
    ''' writes that height back here, so the measured value then stays fixed for later calls even if
    ''' the title or font changes.
    ''' </summary>
    <Description("Il margine dedicato al titolo (0=Auto)"), DefaultValueAttribute(0)> _
    Public Property MarginTitle() As Integer
        Get
            Return mMarginTitle
        End Get
        Set(ByVal value As Integer)
            mMarginTitle = value
        End Set
    End Property
    Private mMarginTitle As Integer = 0

    ''' <summary>
    ''' Height of the band between title and plot that holds rotated point comments. DrawGraph also
    ''' makes the comment box 1.3 times this wide, and draws no comments when it is zero or less.
    ''' </summary>
    <Description("Il margine dedicato ai commenti dei punti"), _
    DefaultValue(60)> _
    Public Property MarginComments() As Integer
        Get
            Return mMarginComments
        End Get
        Set(ByVal value As Integer)
            mMarginComments = value
        End Set
    End Property
    Private mMarginComments As Integer = 60

    ''' <summary>
    ''' DrawGraph also uses this value as the diagonal run of each comment leader, which steps up
    ''' and right by this many pixels.
    ''' </summary>
    <Description("Il margine sopra al grafico"), DefaultValueAttribute(10)> _
    Public Property MarginTop() As Integer
        Get
            Return mMarginTop
        End Get
        Set(ByVal value As Integer)
            mMarginTop = value
        End Set
    End Property
    Private mMarginTop As Integer = 10

    <Description("Il margine a destra del grafico"), DefaultValueAttribute(10)> _
    Public Property MarginRight() As Integer
        Get
            Return mMarginRight
        End Get
        Set(ByVal value As Integer)
            mMarginRight = value
        End Set
    End Property
    Private mMarginRight As Integer = 10

    <Description("Il margine sotto al grafico"), DefaultValueAttribute(10)> _
    Public Property MarginBottom() As Integer
        Get
            Return mMarginBottom
        End Get
        Set(ByVal value As Integer)
            mMarginBottom = value
        End Set
    End Property
    Private mMarginBottom As Integer = 10

    <Description("Il margine a sinistra del grafico"), DefaultValueAttribute(10)> _
    Public Property MarginLeft() As Integer
        Get
            Return mMarginLeft
        End Get
        Set(ByVal value As Integer)
            mMarginLeft = value
        End Set
    End Property
    Private mMarginLeft As Integer = 10

    ''' <summary>
    ''' Zero or less is replaced in InitializeGraphSheet by the measured width of the YScaleMax text
    ''' in UnitFont, and the measured value is kept in the field.
    ''' </summary>
    <Description("Il margine per i valori di scala dell'asse Y (0=Auto)"), DefaultValueAttribute(0)> _
    Public Property MarginLeftUnits() As Integer
        Get
            Return mMarginLeftUnits
        End Get
        Set(ByVal value As Integer)
            mMarginLeftUnits = value
        End Set
    End Property
    Private mMarginLeftUnits As Integer = 0

    ''' <summary>
    ''' Zero or less is replaced in InitializeGraphSheet by the measured height of the XScaleMax
    ''' text in UnitFont, and the measured value is kept in the field.
    ''' </summary>
    <Description("Il margine per i valori di scala dell'asse X (0=Auto)"), DefaultValueAttribute(0)> _
    Public Property MarginBottomUnits() As Integer
        Get
            Return mMarginBottomUnits
        End Get
        Set(ByVal value As Integer)
            mMarginBottomUnits = value
        End Set
    End Property
    Private mMarginBottomUnits As Integer = 0

    <Description("Indicatore se visualizzare i valori di scala dell'asse X"), DefaultValueAttribute(True)> _
    Public Property XDisplayUnits() As Boolean
        Get
            Return mXDisplayUnits
        End Get
        Set(ByVal value As Boolean)
            mXDisplayUnits = value
        End Set
    End Property
    Private mXDisplayUnits As Boolean = True

    <Description("Indicatore se visualizzare i valori di scala dell'asse Y"), DefaultValueAttribute(True)> _
    Public Property YDisplayUnits() As Boolean
        Get
            Return mYDisplayUnits
        End Get
        Set(ByVal value As Boolean)
            mYDisplayUnits = value
        End Set
    End Property
    Private mYDisplayUnits As Boolean = True

    ''' <summary>
    ''' Controls only the grid lines; axis labels still follow XDisplayUnits and YDisplayUnits.
    ''' </summary>
    <Description("Indicatore se visualizzare le linee della griglia ed i valori di scala"), DefaultValueAttribute(True)> _
    Public Property ShowGridLines() As Boolean
        Get
            Return mShowGridLines
        End Get
        Set(ByVal value As Boolean)
            mShowGridLines = value
        End Set
    End Property
    Private mShowGridLines As Boolean = True

#End Region


#End Region

#Region "Events"
    ''' <summary>
    ''' Raised from MouseMove with the index of the hovered hit area, or -1 when none is hit. The
    ''' index counts across every series drawn since the last InitializeGraphSheet.
    ''' </summary>
    <Description("Scatta quando l'utente muove il mouse e restituisce eventualmentre l'indice del punto del grafico")> _
    Public Event MousePoint(ByVal sender As Object, ByVal index As Integer)

#End Region

#Region "Methods"

#Region "--- Costruttore ---"


    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' User painting with double buffering lets the Paint handler copy the prepared buffer
        ' without flicker. The context taken from BufferedGraphicsManager.Current is kept for
        ' CreateBufferedGraphicsImage to allocate from.
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint _
                    Or ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        Me.SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        Me.UpdateStyles()
        mBufferedGraphicsContextImage = BufferedGraphicsManager.Current
    End Sub

    ''' <summary>
    ''' Releases the off-screen buffer allocated by CreateBufferedGraphicsImage when the control is
    ''' disposed.
    ''' </summary>
    Private Sub LineGraph_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        If Not mBufferedGraphicsImage Is Nothing Then
            mBufferedGraphicsImage.Dispose()
            mBufferedGraphicsImage = Nothing
        End If
        GC.Collect()
    End Sub


#End Region

#Region "--- Disegno ---"

    ''' <summary>
    ''' Builds the empty chart and fixes the geometry that DrawGraph depends on. If any step throws,
    ''' for example a zero step unit or a range that rounds to zero steps, it returns False and
    ''' clears the initialized flag.
    ''' </summary>
    <Description("Inizializza il grafico")> _
    Public Function InitializeGraphSheet() As Boolean

        Try
            ' Creo l'immagine
            CreateBufferedGraphicsImage()

            ' Azzero le aree attive
            mAree = Nothing
            ' Clearing the hit areas here is what removes series from earlier DrawGraph calls from
            ' mouse tracking, because DrawGraph only appends to these arrays.
            mAreeDescr = Nothing


            ' Disegno lo sfondo in gradiente
            Dim brush = New System.Drawing.Drawing2D.LinearGradientBrush( _
                   New Point(0, 0), _
                   New Point(0, Me.Height), _
                   mGradientTopColor, _
                   mGradientBottomColor)

            ' The gradient runs vertically over the control height, with the top color at y 0.
            mBufferedGraphicsImage.Graphics.FillRectangle(brush, Me.ClientRectangle)

            ' Aggiusto i margini
            If mMarginTitle <= 0 Then
                ' The measured height is stored in the field itself, so the next call finds a
                ' positive margin and skips measuring.
                mMarginTitle = TextRenderer.MeasureText(mTitle, mTitleFont).Height
            End If
            If mMarginLeftUnits <= 0 Then
                mMarginLeftUnits = TextRenderer.MeasureText(mYScaleMax.ToString, mUnitFont).Width
            End If
            If mMarginBottomUnits <= 0 Then
                mMarginBottomUnits = TextRenderer.MeasureText(mXScaleMax.ToString, mUnitFont).Height
            End If

            ' Numero intero di punti nell'asse X
            mXPoints = (mXScaleMax - mXScaleMin) / mXScaleUnits
            ' Numero intero di punti nell'asse Y
            mYPoints = (mYScaleMax - mYScaleMin) / mYScaleUnits
            ' La distanza tra due punti dell'asse X in pixel
            mXAxisScale = Math.Max(1, CDec((Me.Width - mMarginLeft - mMarginLeftUnits - mMarginRight) / mXPoints))
            ' La distanza tra due punti dell'asse Y in pixel
            mYAxisScale = Math.Max(1, CDec((Me.Height - mMarginTitle - _
                        mMarginComments - mMarginTop - mMarginBottom - mMarginBottomUnits) / mYPoints))

            ' Scrivo il titolo
            If mTitle <> "" Then
                ' The title is drawn inside the title band. With an auto margin, the margin equals
                ' the text height, so its top lands at y 2; a larger MarginTitle pushes it down.
                mBufferedGraphicsImage.Graphics.DrawString(mTitle, mTitleFont, New SolidBrush(mTitleColor), mMarginLeft, mMarginTitle - TextRenderer.MeasureText(mTitle, mTitleFont).Height + 2)
            End If

            '--- Asse x ---
            ' Imposto i valori X
            Dim x, y1, y2 As Single
            Dim valoreX As Integer
            Dim valoreTempo As TimeSpan
            Dim valoreTempoStr As String
            ' mXPoints is the axis range divided by XScaleUnits, rounded to a whole Int16, and
            ' mXAxisScale is the usable width divided by mXPoints, at least one pixel. With range
            ' 0 to 3, step 1, Width 400, MarginLeft and MarginRight 10 and a 10-pixel unit margin,
            ' that gives 3 steps of 123.33 pixels. This loop then draws 4 vertical lines at x 20,
            ' 143.3, 266.7 and 390.
            For i As Integer = 0 To mXPoints

                ' La coordinata x di un punto dell'asse X
                x = i * mXAxisScale + mMarginLeft + mMarginLeftUnits
                ' La coordinata y dei punti dell'asse x
                y1 = mMarginTitle + mMarginComments + mMarginTop
                ' Max keeps the plot bottom at or below the plot top when the control is too short
                ' for its margins.
                y2 = Math.Max(y1, Me.Height - mMarginBottom - mMarginBottomUnits)

                ' Disegno le linee verticali della griglia
                If mShowGridLines Then
                    mBufferedGraphicsImage.Graphics.DrawLine(New Pen(mGridColor, mGridLineWidth), x, y2, x, y1)
                End If

                ' Disegno il valore numerico o temporale
                If mXDisplayUnits Then
                    ' Labels are computed from the step index rather than from pixel positions, so
                    ' they do not depend on how the pixel scale was rounded.
                    valoreX = mXScaleMin + i * mXScaleUnits

                    ' Se è in minuti, faccio la conversione in Ore:Minuti
                    If mXMeasureUnit = MeasureUnit.Minutes Then
                        valoreTempo = New TimeSpan(0, valoreX, 0)
                        ' Only the Hours and Minutes parts of the TimeSpan are shown. So 90 gives
                        ' 1:30, and a value of a full day or more wraps, for example 1500 gives
                        ' 1:00.
                        valoreTempoStr = valoreTempo.Hours.ToString & ":" & Format(valoreTempo.Minutes, "00")
                    Else
                        valoreTempoStr = valoreX.ToString
                    End If

                    ' The label is centered under its grid line, shifted 2 pixels right, and
                    ' placed 2 pixels below the plot bottom.
                    mBufferedGraphicsImage.Graphics.DrawString(valoreTempoStr, mUnitFont, _
                                                  New SolidBrush(mUnitColor), x - (TextRenderer.MeasureText(valoreTempoStr, mUnitFont).Width / 2) + 2, y2 + 2)
                End If
            Next

            '--- Asse y ---
            'Imposto i valori della y
            Dim valoreY As Integer
            Dim x1, x2 As Single
            ' Y runs top-down: line j sits j steps of mYAxisScale below the top of the plot area
            ' and is labeled YScaleMax minus j steps. So the top line shows the maximum, and with
            ' the default range 0 to 3 the bottom line shows 0.
            For j As Integer = 0 To mYPoints
                ' Scrivo i valori a sinistra dell'asse y
                x1 = mMarginLeft + mMarginLeftUnits
                ' Horizontal lines span from the end of the unit margin to MarginRight pixels from
                ' the right edge; Max keeps them from running backwards on a narrow control.
                x2 = Math.Max(x1, Me.Width - mMarginRight)

                ' La coordinata y dei punti dell'asse y
                y1 = j * mYAxisScale + mMarginTitle + mMarginComments + mMarginTop

                ' Disegno le linee orizzontali della griglia
                If mShowGridLines Then
                    mBufferedGraphicsImage.Graphics.DrawLine(New Pen(mGridColor, mGridLineWidth), x1, y1, x2, y1)
                End If

                ' Disegno il valore numerico o temporale
                If mYDisplayUnits Then
                    valoreY = mYScaleMax - j * mYScaleUnits

                    ' Se è in minuti, faccio la conversione in Ore:Minuti
                    If mYMeasureUnit = MeasureUnit.Minutes Then
                        valoreTempo = New TimeSpan(0, valoreY, 0)
                        valoreTempoStr = valoreTempo.Hours.ToString & ":" & Format(valoreTempo.Minutes, "00")
                    Else
                        valoreTempoStr = valoreY.ToString
                    End If

                    ' Y labels start at MarginLeft, inside the unit margin, and are vertically
                    ' centered on their grid line.
                    mBufferedGraphicsImage.Graphics.DrawString(valoreTempoStr, mUnitFont, _
                                                  New SolidBrush(mUnitColor), mMarginLeft, _
                                                  y1 - (TextRenderer.MeasureText(valoreTempoStr, mUnitFont).Height / 2))
                End If
            Next

        Catch ex As Exception
            ' Any failure leaves the flag False, so InternalDrawGraph and the export methods
            ' refuse to run until a later call succeeds.
            mInitializedGraph = False
            Return mInitializedGraph
        End Try

        mInitializedGraph = True
        Return mInitializedGraph
    End Function

    ''' <summary>
    ''' Draws one series without a point color; the Nothing passed for PointColor arrives as the
    ''' default, empty Color value.
    ''' </summary>
    <Description("Disegna il grafico")> _
    Public Function DrawGraph(ByVal Points() As PointType, ByVal PlotType As PlotType, _
                        ByVal LineColor As Color, ByVal LineWidth As Single, _
                        ByVal PointSize As Single) As Boolean

        Return InternalDrawGraph(Points, PlotType, LineColor, LineWidth, PointSize, Nothing)
    End Function
    ''' <summary>
    ''' Draws one series and fills each point's marker ellipse with PointColor.
    ''' </summary>
    <Description("Disegna il grafico con i punti")> _
    Public Function DrawGraph(ByVal Points() As PointType, ByVal PlotType As PlotType, _
                        ByVal LineColor As Color, ByVal LineWidth As Single, _
                        ByVal PointSize As Single, ByVal PointColor As Color) As Boolean

        Return InternalDrawGraph(Points, PlotType, LineColor, LineWidth, PointSize, PointColor)
    End Function

    ''' <summary>
    ''' Maps the data points to pixels with the scale fixed by InitializeGraphSheet, then draws the
    ''' line, the point markers and, for non-empty comments, a leader line with rotated text. It
    ''' appends one hit area per point. Any exception, including a Nothing Points array, returns
    ''' False; otherwise the control is invalidated so Paint shows the result.
    ''' </summary>
    Private Function InternalDrawGraph(ByVal Points() As PointType, ByVal PlotType As PlotType, _
                        ByVal LineColor As Color, ByVal LineWidth As Single, _
                        ByVal PointSize As Single, ByVal PointColor As Color) As Boolean


        Try
            ' Throwing here sends an uninitialized control into the Catch, so the caller gets
            ' False rather than an exception.
            If Not mInitializedGraph Then
                Throw New Exception(My.Resources.Messages.GrapNotIni)
            End If

            ' Stabilisco i punti
            Dim count As Integer = Points.Length
            ' Punti
            ReDim mPoints(count - 1)
            ' Tips dei punti
            ReDim mPointsTip(count - 1)
            ' Commenti dei punti
            ReDim mPointsComment(count - 1)

            For i As Integer = 0 To count - 1
                ' X maps linearly from XScaleMin at the left plot edge. With XScaleMin 0, step 1,
                ' 123.33 pixels per step and a 20-pixel left offset, x 2 lands at 2 * 123.33 + 20
                ' = 266.7. Values outside the axis range are not clamped and land outside the
                ' grid.
                mPoints(i).X = (Points(i).point.X - mXScaleMin) / mXScaleUnits * mXAxisScale + mMarginLeft + mMarginLeftUnits
                ' Y is measured down from YScaleMax, so larger values sit higher, and a value
                ' equal to YScaleMax lands on the top grid line at MarginTitle + MarginComments +
                ' MarginTop.
                mPoints(i).Y = (mYScaleMax - Points(i).point.Y) / mYScaleUnits * mYAxisScale + mMarginTitle + mMarginComments + mMarginTop
                ' mPoints, mPointsTip and mPointsComment hold only the latest series, because each
                ' call reallocates them.
                mPointsTip(i) = Points(i).tip
                mPointsComment(i) = Points(i).comment
            Next

            ' Disegno le linee del grafico
            If PlotType = LineGraph.PlotType.Curve Then
                ' Tracciati a curva
                mBufferedGraphicsImage.Graphics.DrawCurve(New Pen(LineColor, LineWidth), mPoints)
            Else
                ' Tracciati semplici
                mBufferedGraphicsImage.Graphics.DrawLines(New Pen(LineColor, LineWidth), mPoints)
            End If

            ' Disegno i punti
            Dim x, y As Single
            Dim p As Drawing2D.GraphicsPath
            Dim penComment As Pen
            Dim pointComment As PointF
            Dim rect As RectangleF
            ' Hit areas from earlier series are kept: startArea is the number already stored, and
            ' ReDim Preserve grows both parallel arrays by count. So the second of two 5-point
            ' series fills slots 5 to 9, and MousePoint reports those indices.
            Dim startArea As Integer = 0
            If Not IsNothing(mAree) Then
                startArea = mAree.Length
            End If
            ReDim Preserve mAree(startArea + count - 1)
            ReDim Preserve mAreeDescr(mAree.Length - 1)

            For i As Integer = 0 To count - 1
                ' The marker and its hit area are the same PointSize circle, centered on the
                ' mapped point.
                x = mPoints(i).X - (PointSize / 2)
                y = mPoints(i).Y - (PointSize / 2)

                'Definisco le aree dei punti (ellissi)
                p = New System.Drawing.Drawing2D.GraphicsPath
                p.AddEllipse(x, y, PointSize, PointSize)
                mAree(startArea + i) = p
                mAreeDescr(startArea + i) = mPointsTip(i)

                ' Se definito il colore del punto, dipingo il punto
                If Not IsNothing(PointColor) Then
                    mBufferedGraphicsImage.Graphics.FillEllipse(New SolidBrush(PointColor), x, y, PointSize, PointSize)
                End If

                ' Scrivo i commenti
                If mMarginComments > 0 And Not mPointsComment(i) = "" Then
                    ' The leader runs straight up from the point to the top of the plot area. It
                    ' then goes diagonally up and right by MarginTop pixels in each direction,
                    ' ending at the bottom of the comment band where the text starts.
                    penComment = New Pen(mCommentsLineColor, mCommentsLineWidth)

                    ' Primo segmento della linea
                    mBufferedGraphicsImage.Graphics.DrawLine(penComment, mPoints(i).X, mPoints(i).Y, _
                                        mPoints(i).X, mMarginTitle + mMarginComments + mMarginTop)

                    ' Secondo segmento della linea
                    mBufferedGraphicsImage.Graphics.DrawLine(penComment, mPoints(i).X, _
                                      mMarginTitle + mMarginComments + mMarginTop, _
                                      mPoints(i).X + mMarginTop, mMarginTitle + mMarginComments)

                    ' Scrivo il commento
                    pointComment = New PointF(mPoints(i).X + mMarginTop, mMarginTitle + mMarginComments - ((TextRenderer.MeasureText(mPointsComment(i), mCommentsFont).Height * mCommentsRows) / 2))

                    ' Scrivo il punto con una matrice diversa
                    Dim matrix As New Drawing2D.Matrix

                    ' Ruoto la matrice
                    matrix.RotateAt(-45, pointComment)
                    ' The text origin is raised by half the text block height, which is the line
                    ' height times CommentsRows. The transform then rotates by -45 degrees around
                    ' that origin, so the comment reads upward to the right from the leader's end;
                    ' the ResetTransform call below keeps later drawing unrotated.
                    mBufferedGraphicsImage.Graphics.Transform = matrix

                    ' Scrivo il valore
                    rect = New RectangleF(pointComment, New SizeF( _
                               mMarginComments * 1.3D, _
                               (mCommentsRows * TextRenderer.MeasureText(mPointsComment(i), mCommentsFont).Height) - mCommentsRows))
                    ' The layout box is 1.3 times MarginComments wide and CommentsRows line
                    ' heights tall minus one pixel per row, so longer text wraps inside it.
                    mBufferedGraphicsImage.Graphics.DrawString( _
                            mPointsComment(i), mCommentsFont, _
                            New SolidBrush(mCommentsColor), rect)

                    ' Resetto la trasformazione
                    mBufferedGraphicsImage.Graphics.ResetTransform()

                End If
            Next

        Catch ex As Exception
            ' Whatever was drawn before the failure stays in the buffer, and the control is not
            ' invalidated.
            Return False
        End Try

        ' Refresho il thread del control
        Me.Invalidate()

        Return True

    End Function

    ''' <summary>
    ''' Returns a new Bitmap of the control's size in the given pixel format, painted from the
    ''' buffer through GetBitmap.
    ''' </summary>
    <Description("Restituisce l'immagine")> _
    Public Function GetImage(Optional ByVal imageFormat As Imaging.PixelFormat = Imaging.PixelFormat.Format32bppPArgb) As Bitmap
        If Not mInitializedGraph Then
            Throw New Exception(My.Resources.Messages.GrapNotIni)
        End If
        Return GetBitmap(imageFormat)
    End Function
    ''' <summary>
    ''' Puts the same bitmap that GetImage would return on the clipboard.
    ''' </summary>
    <Description("Copia l'immagine nella clipboard")> _
    Public Sub ClipboardImage(Optional ByVal imageFormat As Imaging.PixelFormat = Imaging.PixelFormat.Format32bppPArgb)
        If Not mInitializedGraph Then
            Throw New Exception(My.Resources.Messages.GrapNotIni)
        End If
        My.Computer.Clipboard.SetImage(GetBitmap(imageFormat))
    End Sub

    ''' <summary>
    ''' The encoder is chosen from the ending of the file name, and any ending not listed is saved
    ''' as JPEG; imageFormat only sets the pixel format of the bitmap being encoded.
    ''' </summary>
    <Description("Salva l'immagine su file")> _
    Public Sub SaveImage(ByVal filename As String, Optional ByVal imageFormat As Imaging.PixelFormat = Imaging.PixelFormat.Format32bppPArgb)
        If Not mInitializedGraph Then
            Throw New Exception(My.Resources.Messages.GrapNotIni)
        End If

        ' Estraggo il formato dell'immagine in base all'estensione del file
        Dim fImmagine As System.Drawing.Imaging.ImageFormat
        If LCase(filename).EndsWith(".bmp") Then
            fImmagine = Drawing.Imaging.ImageFormat.Bmp
        ElseIf LCase(filename).EndsWith(".emf") Then
            fImmagine = Drawing.Imaging.ImageFormat.Emf
        ElseIf LCase(filename).EndsWith(".gif") Then
            fImmagine = Drawing.Imaging.ImageFormat.Gif
        ElseIf LCase(filename).EndsWith(".jpg") OrElse filename.EndsWith(".jpeg") Then
            fImmagine = Drawing.Imaging.ImageFormat.Jpeg
        ElseIf LCase(filename).EndsWith(".png") Then
            fImmagine = Drawing.Imaging.ImageFormat.Png
        ElseIf LCase(filename).EndsWith(".tif") OrElse LCase(filename).EndsWith(".tiff") Then
            fImmagine = Drawing.Imaging.ImageFormat.Tiff
        ElseIf LCase(filename).EndsWith(".wmf") Then
            fImmagine = Drawing.Imaging.ImageFormat.Wmf
        Else
            fImmagine = Drawing.Imaging.ImageFormat.Jpeg
        End If

        GetBitmap(imageFormat).Save(filename, fImmagine)
    End Sub

#End Region

#Region "--- Dichiarazioni ---"
    ''' <summary>
    ''' Supplies the memory for mBufferedGraphicsImage; it is taken from
    ''' BufferedGraphicsManager.Current in the constructor.
    ''' </summary>
    Private mBufferedGraphicsContextImage As BufferedGraphicsContext
    ''' <summary>
    ''' The off-screen surface that all drawing goes to. It is Nothing until
    ''' CreateBufferedGraphicsImage allocates it, and the Paint handler skips rendering while it is
    ''' Nothing.
    ''' </summary>
    Private mBufferedGraphicsImage As BufferedGraphics
    ''' <summary>
    ''' Pixel coordinates of the latest series, matching mPointsTip and mPointsComment by index.
    ''' </summary>
    Private mPoints As PointF()
    Private mPointsTip As String()
    Private mPointsComment As String()
    ''' <summary>
    ''' Hit ellipses for every point drawn since the last InitializeGraphSheet, matching mAreeDescr
    ''' by index, whose entries are the tips for those points.
    ''' </summary>
    Private mAree As Drawing2D.GraphicsPath()
    Private mAreeDescr As String()

    ''' <summary>
    ''' Set only by InitializeGraphSheet; it gates DrawGraph and the export methods.
    ''' </summary>
    Private mInitializedGraph As Boolean = False

    ''' <summary>
    ''' Whole number of steps on each axis, rounded from the range divided by the step unit.
    ''' </summary>
    Private mXPoints As Int16
    Private mYPoints As Int16
    ''' <summary>
    ''' Pixels per step, at least 1, so a control too small for its margins still gets increasing
    ''' coordinates, though they may fall outside it.
    ''' </summary>
    Private mXAxisScale As Decimal
    Private mYAxisScale As Decimal

#End Region

#Region "--- Buffer ---"

    ''' <summary>
    ''' Allocates a fresh buffer the size of the control at the moment of the call, so after a
    ''' resize the chart keeps its old size until InitializeGraphSheet runs again. Without a context
    ''' it returns and leaves the current buffer as it is.
    ''' </summary>
    Private Sub CreateBufferedGraphicsImage()
        'make sure the context exists
        If IsNothing(mBufferedGraphicsContextImage) Then
            Return
        End If

        'set the size of the primary graphics buffer
        'of the buffered graphics context
        mBufferedGraphicsContextImage.MaximumBuffer = New Size(Me.Width + 1, Me.Height + 1)

        ' dispose the current buffered graphics so that 
        'the code renders to the correct size
        If mBufferedGraphicsImage IsNot Nothing Then
            mBufferedGraphicsImage.Dispose()
            mBufferedGraphicsImage = Nothing
        End If

        'make sure the GC has collected the old buffer
        GC.Collect()

        ' The buffer is allocated for this control's Graphics at the full control size and cleared
        ' to BackColor, before InitializeGraphSheet paints the gradient over it.
        mBufferedGraphicsImage = mBufferedGraphicsContextImage.Allocate(Me.CreateGraphics, _
                        New Rectangle(0, 0, Me.Width, Me.Height))
        mBufferedGraphicsImage.Graphics.Clear(Me.BackColor)

    End Sub

    ''' <summary>
    ''' Copies the buffer to the screen, or into the bitmap's Graphics when GetBitmap invokes this
    ''' handler. Render errors are swallowed, so a failed paint leaves the target as it was.
    ''' </summary>
    Private Sub LineGraph_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Try
            If Not IsNothing(mBufferedGraphicsImage) Then
                'On the Server side Render method has little sense and can 
                'throw exceptions
                mBufferedGraphicsImage.Render(e.Graphics)
            End If
        Catch ex As Exception
            Return
        End Try
    End Sub

#End Region

#Region " --- eventi mouse --- "
    ''' <summary>
    ''' Tests each stored ellipse against the pointer, shows the first one with a non-empty tip in
    ''' lblTip and raises MousePoint with its index. A hit only counts while lblTip is hidden;
    ''' otherwise the loop goes on. Every pass that does not return raises MousePoint with -1 and
    ''' hides the label.
    ''' </summary>
    Private Sub LineGraph_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Try

            ' Scorro le aree dei punti
            If Not IsNothing(mAree) Then
                For i As Integer = 0 To UBound(mAree)
                    If Not IsNothing(mAree(i)) Then
                        If Not mAree(i).IsVisible(e.X, e.Y) Then
                            Continue For
                        End If

                        ' Recupero la tip
                        Dim tip As String = mAreeDescr(i)
                        If tip = "" Then
                            Continue For
                        End If

                        ' Se il label non è visibile lo apro
                        If lblTip.Visible = False Then
                            lblTip.Text = tip
                            ' The label is placed at the pointer and flipped to the other side
                            ' when it would cross the right or bottom edge. With Width 300, a
                            ' label 80 wide and e.X 250, 330 exceeds 300, so lx is 250 - 80 + 1 =
                            ' 171.
                            Dim lx As Integer = IIf(e.X + lblTip.Width > Me.Width, e.X - lblTip.Width + 1, e.X - 1)
                            Dim ly As Integer = IIf(e.Y + lblTip.Height > Me.Height, e.Y - lblTip.Height + 1, e.Y - 1)
                            lblTip.Location = New Point(lx, ly)
                            lblTip.Visible = True
                            RaiseEvent MousePoint(Me, i)
                            Return
                        End If

                    End If
                Next
            End If
            RaiseEvent MousePoint(Me, -1)
            lblTip.Visible = False

        Catch ex As Exception
            Return
        End Try

    End Sub

  
#End Region

#Region "Bitmap"

    ''' <summary>
    ''' Paints the control into a new bitmap by calling the Paint handler with a Graphics on that
    ''' bitmap, so the result is a copy of the buffer at the control's Width and Height. Failures
    ''' are rethrown as a plain Exception carrying only the message.
    ''' </summary>
    Private Function GetBitmap(ByVal imageFormat As Imaging.PixelFormat) As Bitmap
        Dim result As Bitmap = Nothing
        Try
            ' Creo il bitmap manualmente
            result = New Bitmap(Width, Height, imageFormat)

            ' Disegno l'immagine
            Dim gfx As Graphics = Graphics.FromImage(result)
            Dim rect As New Rectangle(Point.Empty, result.Size)
            Dim pea As New PaintEventArgs(gfx, rect)
            Me.InvokePaint(Me, pea)
        Catch ex As Exception
            Throw New Exception(ex.Message)
        End Try

        Return result
    End Function

#End Region

#End Region

End Class
End Namespace
