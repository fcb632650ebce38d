' The Windows app activation COM interface that ApplicationActivationManager implements, with the
' signatures that class gives; a ComImport interface is called by slot position, so the order stays.
Imports System.Runtime.InteropServices

<ComImport>
<Guid("2e941141-7f97-4756-ba1d-9decde894a3d")>
<InterfaceType(ComInterfaceType.InterfaceIsIUnknown)>
Public Interface IApplicationActivationManager
    Function ActivateApplication(<[In]> appUserModelId As String, <[In]> arguments As String, <[In]> options As ActivateOptions, <Out> ByRef processId As Integer) As IntPtr
    Function ActivateForFile(<[In]> appUserModelId As String, <[In]> itemArray As IntPtr, <[In]> verb As String, <Out> ByRef processId As Integer) As IntPtr
    Function ActivateForProtocol(<[In]> appUserModelId As String, <[In]> itemArray As IntPtr, <Out> ByRef processId As Integer) As IntPtr
End Interface
