Option Strict On
Option Explicit On

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "17.0.0.0"),  _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
Friend Module ImageResources
    
    Private resourceMan As Global.System.Resources.ResourceManager
    
    Private resourceCulture As Global.System.Globalization.CultureInfo
    
    '''<summary>
    '''  Mengembalikan instance ResourceManager yang telah di-cache digunakan oleh kelas ini.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("GameBoosterTray.Resources", GetType(ImageResources).Assembly)
                resourceMan = temp
            End If
            Return resourceMan
        End Get
    End Property
    
    '''<summary>
    '''  Menimpa properti CurrentUICulture thread saat ini untuk semua
    '''  pencarian sumber daya menggunakan kelas pencarian sumber daya yang diketik kuat ini.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend Property Culture() As Global.System.Globalization.CultureInfo
        Get
            Return resourceCulture
        End Get
        Set
            resourceCulture = value
        End Set
    End Property
    
    Friend ReadOnly Property AppIcon() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("AppIcon", resourceCulture)
            Return CType(obj,System.Drawing.Icon)
        End Get
    End Property
    
    Friend ReadOnly Property Image01() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image01", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image02() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image02", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image03() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image03", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image04() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image04", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image05() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image05", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image06() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image06", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image07() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image07", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image08() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image08", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image09() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image09", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image10() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image10", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image11() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image11", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image12() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image12", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image13() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image13", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image14() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image14", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image15() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image15", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image16() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image16", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image17() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image17", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image18() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image18", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property RawStream01() As System.IO.UnmanagedMemoryStream
        Get
            Return ResourceManager.GetStream("RawStream01", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property Image19() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image19", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image20() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image20", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image21() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image21", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image22() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image22", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image23() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image23", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Text01() As String
        Get
            Return ResourceManager.GetString("Text01", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property Image24() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("g91IHZgKW0fWyh8G4uVXMOBOXNRmakQ7PJTFruknzb5J", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image25() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("cbvYyheQQ5qDAAOrljD1Yd3pFJbkR5f036TGpz00cqzt", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image26() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image26", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image27() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image27", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image28() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image28", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image29() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image29", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image30() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image30", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image31() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image31", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Icon02() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("Icon02", resourceCulture)
            Return CType(obj,System.Drawing.Icon)
        End Get
    End Property
    
    Friend ReadOnly Property Icon03() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("Icon03", resourceCulture)
            Return CType(obj,System.Drawing.Icon)
        End Get
    End Property
    
    Friend ReadOnly Property Icon04() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("Icon04", resourceCulture)
            Return CType(obj,System.Drawing.Icon)
        End Get
    End Property
    
    Friend ReadOnly Property Image32() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image32", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
End Module
