' Adds state to the designer-built form: the theme and assembly version are captured at
' construction, alongside a browser control reference, two flags and a debug-log property.
Imports System.ComponentModel
Imports System.Reflection
Imports System.ServiceProcess
Imports SelneTo.FlatUI
Imports SelneTo.FlatUI.Themes
Imports Microsoft.Web.WebView2.WinForms
Imports SelneTo.GameBooster.Modules
Imports System.Net.NetworkInformation
Imports SelneTo.Services
Imports Newtonsoft.Json.Linq

Partial Public NotInheritable Class FrmUpgrade
    Implements IDebugLoggable

    ''' <summary>
    ''' Captured once, when the form instance is constructed.
    ''' </summary>
    Private ReadOnly _FlatTheme As IFlatControlTheme = FlatThemeManager.GetCurrentTheme
    ''' <summary>
    ''' Version of the assembly containing this form, read through reflection at construction.
    ''' </summary>
    Private ReadOnly _Version As Version = Assembly.GetExecutingAssembly.GetName.Version

    Private _WebView As WebView2

    Private _isUpgrading As Boolean
    Private _DonotClose As Boolean

    Public ReadOnly Property DebuggerLog As String Implements IDebugLoggable.DebuggerLog
End Class
