' Declares the Windows taskbar button COM interface, so the app can show progress, overlay icons,
' thumbnail buttons and tooltips on its taskbar entry. Methods are listed in the vtable order of
' the native interface, including those inherited from ITaskbarList and ITaskbarList2. An
' IUnknown-based ComImport interface is called by slot position, so reordering or removing a
' method calls the wrong native function.
Imports System.Runtime.InteropServices

<ComImport>
<Guid("ea1afb91-9e28-4b86-90e9-9e9f8a5eefaf")>
<InterfaceType(ComInterfaceType.InterfaceIsIUnknown)>
Friend Interface ITaskbarList3
    ''' <summary>
    ''' Must be called once on a new taskbar object before any other method.
    ''' </summary>
    Sub HrInit()
    Sub AddTab(hWnd As IntPtr)
    Sub DeleteTab(hWnd As IntPtr)
    Sub ActivateTab(hWnd As IntPtr)
    Sub SetActiveAlt(hWnd As IntPtr)
    Sub MarkFullscreenWindow(hWnd As IntPtr, fFullscreen As Integer)
    ''' <summary>
    ''' The bar shows ullCompleted out of ullTotal; for example, 30 of 120 fills a quarter of the
    ''' button.
    ''' </summary>
    Sub SetProgressValue(hWnd As IntPtr, ullCompleted As ULong, ullTotal As ULong)
    Sub SetProgressState(hWnd As IntPtr, tbpFlags As TBPFLAG)
    Sub RegisterTab(hWndTab As IntPtr, hWndMdi As IntPtr)
    Sub UnregisterTab(hWndTab As IntPtr)
    Sub SetTabOrder(hWndTab As IntPtr, hWndInsertBefore As IntPtr)
    Sub SetTabActive(hWndTab As IntPtr, hWndMdi As IntPtr, tbatFlags As UInteger)
    ''' <summary>
    ''' cButtons must match the array length, and the native call accepts at most seven buttons.
    ''' </summary>
    Sub ThumbBarAddButtons(hWnd As IntPtr, cButtons As UInteger, <MarshalAs(UnmanagedType.LPArray)> pButton As Thumbbutton())
    Sub ThumbBarUpdateButtons(hWnd As IntPtr, cButtons As UInteger, <MarshalAs(UnmanagedType.LPArray)> pButton As Thumbbutton())
    Sub ThumbBarSetImageList(hWnd As IntPtr, himl As IntPtr)
    Sub SetOverlayIcon(hWnd As IntPtr, hIcon As IntPtr, pszDescription As String)
    Sub SetThumbnailTooltip(hWnd As IntPtr, pszTip As String)
    Sub SetThumbnailClip(hWnd As IntPtr, prcClip As IntPtr)
End Interface
