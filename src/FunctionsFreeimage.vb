' Works out which file extensions the image library can load and which extensions are offered for
' saving, and defines the resize filter choices and an image metadata record. The load list is
' built by asking FreeImage, for each value of its format enum, for that format's comma-separated
' extension list and appending every variant in enum order. Duplicates are kept, and "ecw" can be
' appended at the end. The save list is fixed.
Imports FreeImageAPI

Namespace WinForm

    Public Module FunctionsFreeimage

#Region "Extensions"

        ''' <summary> Array delle estensioni supportate dalla libreria </summary>
        Public Function GetLoadExtensions(Optional addEcw As Boolean = True) As String()
            ' aExt stays Nothing until the first extension arrives, so with no FreeImage
            ' extensions and addEcw False the function returns Nothing, not an empty array.
            Dim aExt As String() = Nothing

            ' The enum names are parsed back into values so that each format can be passed to
            ' GetFIFExtensionList.
            Dim formats As Array = System.Enum.GetNames(GetType(FREE_IMAGE_FORMAT))
            For i As Integer = 0 To formats.Length - 1
                'estre le estensioni per il formato corrente
                Dim ext As String = FreeImage.GetFIFExtensionList(CType(System.Enum.Parse(GetType(FREE_IMAGE_FORMAT), formats.GetValue(i).ToString, True), FREE_IMAGE_FORMAT))

                'estre le varianti dell'estensione
                If Not IsNothing(ext) Then
                    ' A list such as "tif,tiff" yields two entries, and each one grows the array
                    ' by one slot.
                    Dim s As String() = ext.Split(CType(",", Char))

                    'accoda
                    For j As Integer = 0 To s.Length - 1
                        If IsNothing(aExt) Then
                            ReDim aExt(0)
                            aExt(0) = s(j)
                        Else
                            ReDim Preserve aExt(UBound(aExt) + 1)
                            aExt(UBound(aExt)) = s(j)
                        End If
                    Next
                End If
            Next

            ' "ecw" is added whatever FreeImage reports, so whether it can really be loaded is
            ' left to the loader.
            If addEcw Then
                If IsNothing(aExt) Then
                    ReDim aExt(0)
                    aExt(0) = "ecw"
                Else
                    ReDim Preserve aExt(UBound(aExt) + 1)
                    aExt(UBound(aExt)) = "ecw"
                End If
            End If

            Return aExt
        End Function

        Public Function GetSaveExtensions() As String()
            ' The bound of 6 gives exactly these seven entries.
            Return New String(6) {"tif", "jpg", "png", "gif", "bmp", "wmf", "emf"}
        End Function

#End Region

#Region "Enums"

        ''' <summary>
        ''' Rescale maps each member to the FreeImage filter of the same kind, with Lanczos mapped
        ''' to the three-lobe variant.
        ''' </summary>
        Public Enum ImageFilter
            Box
            Bilinear
            BSpline
            BiCubic
            CatmullRom
            Lanczos
        End Enum

#End Region

#Region "Structures"

        Public Structure ImageMetadata
            Public size As Size
            Public title As String
            Public comment As String
            Public author As String
            Public keywords As String
            Public subject As String
            Public equipMake As String
            Public equipModel As String
            Public time As Date
            Public lonRef As String
            Public lon As Decimal
            Public latRef As String
            Public lat As Decimal
            Public datum As String
            Public ele As Decimal
            Public eleRef As SByte
            Public direction As Decimal
            Public directionRef As String
        End Structure

#End Region

    End Module

End Namespace
