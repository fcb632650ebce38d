Option Strict On
Option Explicit On

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "17.0.0.0"),  _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
Friend Class TextResources
    
    Private Shared resourceMan As Global.System.Resources.ResourceManager
    
    Private Shared resourceCulture As Global.System.Globalization.CultureInfo
    
    '''<summary>
    '''  Mengembalikan instance ResourceManager yang telah di-cache digunakan oleh kelas ini.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("GameBoosterTray.LanguageSupport", GetType(TextResources).Assembly)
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
    Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
        Get
            Return resourceCulture
        End Get
        Set
            resourceCulture = value
        End Set
    End Property
    
    Friend Shared ReadOnly Property TextResource01() As String
        Get
            Return ResourceManager.GetString("TextResource01", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource02() As String
        Get
            Return ResourceManager.GetString("TextResource02", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource03() As String
        Get
            Return ResourceManager.GetString("TextResource03", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource04() As String
        Get
            Return ResourceManager.GetString("TextResource04", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource05() As String
        Get
            Return ResourceManager.GetString("TextResource05", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource06() As String
        Get
            Return ResourceManager.GetString("TextResource06", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource07() As String
        Get
            Return ResourceManager.GetString("TextResource07", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource08() As String
        Get
            Return ResourceManager.GetString("TextResource08", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource09() As String
        Get
            Return ResourceManager.GetString("TextResource09", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource10() As String
        Get
            Return ResourceManager.GetString("TextResource10", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource11() As String
        Get
            Return ResourceManager.GetString("TextResource11", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource12() As String
        Get
            Return ResourceManager.GetString("TextResource12", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource13() As String
        Get
            Return ResourceManager.GetString("TextResource13", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource14() As String
        Get
            Return ResourceManager.GetString("TextResource14", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource15() As String
        Get
            Return ResourceManager.GetString("TextResource15", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource16() As String
        Get
            Return ResourceManager.GetString("TextResource16", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource17() As String
        Get
            Return ResourceManager.GetString("TextResource17", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource18() As String
        Get
            Return ResourceManager.GetString("TextResource18", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource19() As String
        Get
            Return ResourceManager.GetString("TextResource19", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource20() As String
        Get
            Return ResourceManager.GetString("TextResource20", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource21() As String
        Get
            Return ResourceManager.GetString("TextResource21", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource22() As String
        Get
            Return ResourceManager.GetString("TextResource22", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource23() As String
        Get
            Return ResourceManager.GetString("TextResource23", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource24() As String
        Get
            Return ResourceManager.GetString("TextResource24", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource25() As String
        Get
            Return ResourceManager.GetString("TextResource25", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource26() As String
        Get
            Return ResourceManager.GetString("TextResource26", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource27() As String
        Get
            Return ResourceManager.GetString("TextResource27", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource28() As String
        Get
            Return ResourceManager.GetString("TextResource28", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource29() As String
        Get
            Return ResourceManager.GetString("TextResource29", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource30() As String
        Get
            Return ResourceManager.GetString("TextResource30", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource31() As String
        Get
            Return ResourceManager.GetString("TextResource31", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource32() As String
        Get
            Return ResourceManager.GetString("TextResource32", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource33() As String
        Get
            Return ResourceManager.GetString("TextResource33", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource34() As String
        Get
            Return ResourceManager.GetString("TextResource34", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource35() As String
        Get
            Return ResourceManager.GetString("TextResource35", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource36() As String
        Get
            Return ResourceManager.GetString("TextResource36", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource37() As String
        Get
            Return ResourceManager.GetString("TextResource37", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource38() As String
        Get
            Return ResourceManager.GetString("TextResource38", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource39() As String
        Get
            Return ResourceManager.GetString("TextResource39", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource40() As String
        Get
            Return ResourceManager.GetString("TextResource40", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource41() As String
        Get
            Return ResourceManager.GetString("TextResource41", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource42() As String
        Get
            Return ResourceManager.GetString("TextResource42", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource43() As String
        Get
            Return ResourceManager.GetString("TextResource43", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource44() As String
        Get
            Return ResourceManager.GetString("TextResource44", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource45() As String
        Get
            Return ResourceManager.GetString("TextResource45", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource46() As String
        Get
            Return ResourceManager.GetString("TextResource46", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource47() As String
        Get
            Return ResourceManager.GetString("TextResource47", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource48() As String
        Get
            Return ResourceManager.GetString("TextResource48", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource49() As String
        Get
            Return ResourceManager.GetString("TextResource49", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource50() As String
        Get
            Return ResourceManager.GetString("TextResource50", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource51() As String
        Get
            Return ResourceManager.GetString("TextResource51", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource52() As String
        Get
            Return ResourceManager.GetString("TextResource52", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource53() As String
        Get
            Return ResourceManager.GetString("TextResource53", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource54() As String
        Get
            Return ResourceManager.GetString("TextResource54", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource55() As String
        Get
            Return ResourceManager.GetString("TextResource55", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource56() As String
        Get
            Return ResourceManager.GetString("TextResource56", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource57() As String
        Get
            Return ResourceManager.GetString("TextResource57", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource58() As String
        Get
            Return ResourceManager.GetString("TextResource58", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource59() As String
        Get
            Return ResourceManager.GetString("TextResource59", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource60() As String
        Get
            Return ResourceManager.GetString("TextResource60", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource61() As String
        Get
            Return ResourceManager.GetString("TextResource61", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource62() As String
        Get
            Return ResourceManager.GetString("TextResource62", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource63() As String
        Get
            Return ResourceManager.GetString("TextResource63", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource64() As String
        Get
            Return ResourceManager.GetString("TextResource64", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource65() As String
        Get
            Return ResourceManager.GetString("TextResource65", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource66() As String
        Get
            Return ResourceManager.GetString("TextResource66", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource67() As String
        Get
            Return ResourceManager.GetString("TextResource67", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource68() As String
        Get
            Return ResourceManager.GetString("TextResource68", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource69() As String
        Get
            Return ResourceManager.GetString("TextResource69", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource70() As String
        Get
            Return ResourceManager.GetString("TextResource70", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource71() As String
        Get
            Return ResourceManager.GetString("TextResource71", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource72() As String
        Get
            Return ResourceManager.GetString("TextResource72", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource73() As String
        Get
            Return ResourceManager.GetString("TextResource73", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource74() As String
        Get
            Return ResourceManager.GetString("TextResource74", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource75() As String
        Get
            Return ResourceManager.GetString("TextResource75", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource76() As String
        Get
            Return ResourceManager.GetString("TextResource76", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TextResource77() As String
        Get
            Return ResourceManager.GetString("TextResource77", resourceCulture)
        End Get
    End Property
End Class
