' Exposes the Windows app activation COM class to managed code, so packaged apps can be started by
' their AppUserModelId. The class is a ComImport stub: its methods have no managed bodies, and the
' runtime forwards each call to the COM object created from the GUID. The methods are marked
' InternalCall for that reason, and their bodies must stay empty.
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices

''' <summary>
''' The GUID is the CLSID of the COM class that New creates for this type.
''' </summary>
<ComImport>
<Guid("45BA127D-10A8-46EA-8AB7-56EA9078943C")>
Public Class ApplicationActivationManager
    Implements IApplicationActivationManager

    ''' <summary>
    ''' Starts the app and returns its process id through the Out parameter. The options combine
    ''' ActivateOptions bits; for example, NoErrorUI Or NoSplashScreen = 6.
    ''' </summary>
    <MethodImpl(MethodImplOptions.InternalCall)>
    Public Function ActivateApplication(<[In]> appUserModelId As String, <[In]> arguments As String, <[In]> options As ActivateOptions, <Out> ByRef processId As Integer) As IntPtr Implements IApplicationActivationManager.ActivateApplication
    End Function

    <MethodImpl(MethodImplOptions.InternalCall)>
    Public Function ActivateForFile(<[In]> appUserModelId As String, <[In]> itemArray As IntPtr, <[In]> verb As String, <Out> ByRef processId As Integer) As IntPtr Implements IApplicationActivationManager.ActivateForFile
    End Function

    <MethodImpl(MethodImplOptions.InternalCall)>
    Public Function ActivateForProtocol(<[In]> appUserModelId As String, <[In]> itemArray As IntPtr, <Out> ByRef processId As Integer) As IntPtr Implements IApplicationActivationManager.ActivateForProtocol
    End Function

End Class
