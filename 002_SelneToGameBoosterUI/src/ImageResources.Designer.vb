Option Strict On
Option Explicit On


'''<summary>
'''  A strongly-typed resource class, for looking up localized strings, etc.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "17.0.0.0"), _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
 Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
 Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
Friend Module ImageResources
    
    Private ResourceMan As Global.System.Resources.ResourceManager
    
    Private resourceCulture As Global.System.Globalization.CultureInfo
    
    '''<summary>
    '''  Returns the cached ResourceManager instance used by this class.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(ResourceMan, Nothing) Then
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("My.Resources.R", GetType(ImageResources).Assembly)
                ResourceMan = temp
            End If
            Return ResourceMan
        End Get
    End Property
    
    '''<summary>
    '''  Overrides the current thread's CurrentUICulture property for all
    '''  resource lookups using this strongly typed resource class.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend Property Culture() As Global.System.Globalization.CultureInfo
        Get
            Return resourceCulture
        End Get
        Set
            resourceCulture = value
        End Set
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ResourceBitmap00() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("3", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icon).
    '''</summary>
    Friend ReadOnly Property ResourceIcon() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("app", resourceCulture)
            Return CType(obj,System.Drawing.Icon)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ResourceBitmap02() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("arrowleft", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ResourceBitmap03() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("arrowright", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ResourceBitmap04() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Background", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ResourceBitmap05() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("bad", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ResourceBitmap06() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("boost", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ResourceBitmap07() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("bullet", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ResourceBitmap08() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Bullets", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ResourceBitmap09() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("cleaning", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ResourceBitmap10() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Connected", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ResourceBitmap11() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Disconnected", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ResourceBitmap12() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("error", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ResourceBitmap13() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("feedback", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ResourceBitmap14() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("game", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ResourceBitmap15() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Gamer2", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ResourceBitmap16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("info", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ResourceBitmap17() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("joystick", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ResourceBitmap18() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("key", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ResourceBitmap19() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("logo", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ResourceBitmap20() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("medieval_knight", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ResourceBitmap21() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Minimize", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ResourceBitmap22() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("money", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ResourceBitmap23() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("monitor", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ResourceBitmap24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("non_gaming", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ResourceBitmap25() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("OpadGame_icon", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ResourceBitmap26() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Optimize_All", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ResourceBitmap27() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Optimize_All_2", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ResourceBitmap28() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Optimize_Network", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ResourceBitmap29() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Paste", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ResourceBitmap30() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("popin", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ResourceBitmap31() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("question", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ResourceBitmap32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("registry_cleaner", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ResourceBitmap33() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Restore_Defaults", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ResourceBitmap34() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("revert", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ResourceBitmap35() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("scalar", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ResourceBitmap36() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("SegoeFabricsPro", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ResourceBitmap37() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("shadow_on", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ResourceBitmap38() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Smart_Idle_Detection", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ResourceBitmap39() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("spinner1", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ResourceBitmap40() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("spinner11", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ResourceBitmap41() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("SSD_Trim", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ResourceBitmap42() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("stopwatch", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ResourceBitmap43() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("storage", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    '''<summary>
    '''  Looks up a localized resource of type System.Drawing.Bitmap.
    '''</summary>
    Friend ReadOnly Property ResourceBitmap44() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("symbol_check_circle", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
End Module
