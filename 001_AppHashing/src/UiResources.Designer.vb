Option Strict On
Option Explicit On

'''<summary>
'''  A strongly-typed resource class, for looking up localized strings, etc.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
Friend Module UiResources
    
    Private resourceMan As Global.System.Resources.ResourceManager
    
    Private resourceCulture As Global.System.Globalization.CultureInfo
    
    '''<summary>
    '''  Returns the cached ResourceManager instance used by this class.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("App.Hashing.UiResources", GetType(UiResources).Assembly)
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
    Friend Property CultureInfo() As Global.System.Globalization.CultureInfo
        Get
            Return resourceCulture
        End Get
        Set
            resourceCulture = value
        End Set
    End Property
    
    Friend ReadOnly Property PasteHS() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("PasteHS", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property folder16() As Global.System.Drawing.Bitmap
        Get
            Return CType(ResourceManager.GetObject("folder16", resourceCulture), Global.System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property PasteClipboard() As String
        Get
            Return ResourceManager.GetString("PasteClipboard", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property SelectFile() As String
        Get
            Return ResourceManager.GetString("SelectFile", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property HashDoesMatch() As String
        Get
            Return ResourceManager.GetString("HashDoesMatch", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property HashDoesNotMatch() As String
        Get
            Return ResourceManager.GetString("HashDoesNotMatch", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property AboutInformation() As String
        Get
            Return ResourceManager.GetString("AboutInformation", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property NoUpdateAvailable() As String
        Get
            Return ResourceManager.GetString("NoUpdateAvailable", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property NewUpdateAvailable() As String
        Get
            Return ResourceManager.GetString("NewUpdateAvailable", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property UpdateServerUnavailableString() As String
        Get
            Return ResourceManager.GetString("UpdateServerUnavailableString", resourceCulture)
        End Get
    End Property
End Module
