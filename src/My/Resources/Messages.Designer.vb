Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, used to look up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class Messages
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("WinForm.Messages", GetType(Messages).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend Shared ReadOnly Property ClickHereToSelectAllRows() As String
            Get
                Return ResourceManager.GetString("ClickHereToSelectAllRows", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ConfirmDelete() As String
            Get
                Return ResourceManager.GetString("ConfirmDelete", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CreatingThumbnail() As String
            Get
                Return ResourceManager.GetString("CreatingThumbnail", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ElementOfElements() As String
            Get
                Return ResourceManager.GetString("ElementOfElements", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property GeoAsciiParamsTagIndexErr() As String
            Get
                Return ResourceManager.GetString("GeoAsciiParamsTagIndexErr", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property GeoAsciiParamsTagNotExists() As String
            Get
                Return ResourceManager.GetString("GeoAsciiParamsTagNotExists", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property GeoDoubleParamsTagIndexErr() As String
            Get
                Return ResourceManager.GetString("GeoDoubleParamsTagIndexErr", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property GeoDoubleParamsTagNotExists() As String
            Get
                Return ResourceManager.GetString("GeoDoubleParamsTagNotExists", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property GeoKeyDirectoryTagLengthErr() As String
            Get
                Return ResourceManager.GetString("GeoKeyDirectoryTagLengthErr", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property GrapNotIni() As String
            Get
                Return ResourceManager.GetString("GrapNotIni", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property IndexDoesNotHaveAValue() As String
            Get
                Return ResourceManager.GetString("IndexDoesNotHaveAValue", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property InvalidImage() As String
            Get
                Return ResourceManager.GetString("InvalidImage", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LoadingImage() As String
            Get
                Return ResourceManager.GetString("LoadingImage", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NoImageLoaded() As String
            Get
                Return ResourceManager.GetString("NoImageLoaded", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NotSuppExt() As String
            Get
                Return ResourceManager.GetString("NotSuppExt", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property OrderBy() As String
            Get
                Return ResourceManager.GetString("OrderBy", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PersToolbar() As String
            Get
                Return ResourceManager.GetString("PersToolbar", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Separator() As String
            Get
                Return ResourceManager.GetString("Separator", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UnableSaveImage() As String
            Get
                Return ResourceManager.GetString("UnableSaveImage", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ZoomOutRange() As String
            Get
                Return ResourceManager.GetString("ZoomOutRange", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
