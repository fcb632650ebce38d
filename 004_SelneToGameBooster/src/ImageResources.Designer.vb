'''<summary>
'''  A strongly-typed resource class, for looking up localized strings, etc.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "17.0.0.0"),  _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
Friend Module ImageResources
    
    Private resourceMan As Global.System.Resources.ResourceManager
    
    Private resourceCulture As Global.System.Globalization.CultureInfo
    
    '''<summary>
    '''  Returns the cached ResourceManager instance used by this class.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("GameBooster.Resources", GetType(ImageResources).Assembly)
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
    Friend Property Culture() As Global.System.Globalization.CultureInfo
        Get
            Return resourceCulture
        End Get
        Set
            resourceCulture = value
        End Set
    End Property
    
    Friend ReadOnly Property Image001() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image001", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image002() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image002", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Icon001() As System.Drawing.Icon
        Get
            Dim obj As Object = ResourceManager.GetObject("Icon001", resourceCulture)
            Return CType(obj,System.Drawing.Icon)
        End Get
    End Property
    
    Friend ReadOnly Property Image003() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image003", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image004() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image004", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image005() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image005", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image006() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image006", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image007() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image007", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image008() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image008", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image009() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image009", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image010() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image010", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image011() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image011", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image012() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image012", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image013() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image013", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image014() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image014", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image015() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image015", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image016() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image016", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image017() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image017", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image018() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image018", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image019() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image019", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image020() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image020", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image021() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image021", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image022() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image022", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image023() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image023", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image024() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image024", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image025() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image025", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image026() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image026", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image027() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image027", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image028() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image028", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image029() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image029", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image030() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image030", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image031() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image031", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image032() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image032", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image033() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image033", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image034() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image034", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image035() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image035", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image036() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image036", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image037() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image037", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image038() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image038", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image039() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image039", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image040() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image040", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image041() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image041", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image042() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image042", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image043() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image043", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image044() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image044", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image045() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image045", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image046() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image046", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image047() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image047", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image048() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image048", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image049() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image049", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image050() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image050", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image051() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image051", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image052() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image052", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image053() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image053", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image054() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image054", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image055() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image055", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image056() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image056", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image057() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image057", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image058() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image058", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image059() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image059", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image060() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image060", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image061() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image061", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image062() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image062", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image063() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image063", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image064() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image064", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image065() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image065", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image066() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image066", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image067() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image067", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image068() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image068", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image069() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image069", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image070() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image070", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image071() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image071", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image072() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image072", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image073() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image073", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image074() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image074", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Stream001() As System.IO.UnmanagedMemoryStream
        Get
            Return ResourceManager.GetStream("Stream001", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property Image075() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image075", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image076() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image076", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image077() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image077", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image078() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image078", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image079() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image079", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image080() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image080", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image081() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image081", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image082() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image082", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image083() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image083", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image084() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image084", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image085() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image085", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Text001() As String
        Get
            Return ResourceManager.GetString("Text001", resourceCulture)
        End Get
    End Property
    
    Friend ReadOnly Property Image086() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image086", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image087() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image087", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image088() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image088", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image089() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image089", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image090() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image090", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image091() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image091", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image092() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image092", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image093() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image093", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image094() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image094", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image095() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image095", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image096() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image096", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image097() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image097", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image098() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image098", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image099() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image099", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image100() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image100", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image101() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image101", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image102() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image102", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image103() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image103", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image104() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image104", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image105() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image105", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image106() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image106", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image107() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image107", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image108() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image108", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image109() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image109", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image110() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image110", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image111() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image111", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image112() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image112", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image113() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image113", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image114() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image114", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image115() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image115", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image116() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image116", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image117() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image117", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image118() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image118", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image119() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image119", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image120() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image120", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image121() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image121", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image122() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image122", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image123() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image123", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image124() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image124", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image125() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image125", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image126() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image126", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image127() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image127", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image128() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image128", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image129() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image129", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image130() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image130", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image131() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image131", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image132() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image132", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
    
    Friend ReadOnly Property Image133() As System.Drawing.Bitmap
        Get
            Dim obj As Object = ResourceManager.GetObject("Image133", resourceCulture)
            Return CType(obj,System.Drawing.Bitmap)
        End Get
    End Property
End Module
