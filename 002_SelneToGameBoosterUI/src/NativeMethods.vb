' Gathers Win32 imports, together with the constants, enums and structures they take, so that
' managed code can change window styles, scroll bars, list-view groups, DWM frame attributes and
' shell launches, and can query installer data and process I/O counts. Structures are passed by
' reference and marshalled in field order, so each must mirror its native layout field for field,
' and callers fill size fields such as ScrollInfo.Size before a call. Some imports work in pairs:
' a DC from GetWindowDC goes back through ReleaseDC, and a style read with GetWindowLong is
' changed with bit masks and then written with SetWindowLong. Imports marked SetLastError let a
' caller read the failure cause through Marshal.GetLastWin32Error.
Imports System.Runtime.InteropServices
Imports System.Text

''' <summary>
''' Every member is Shared, so no instance is ever needed, and each import is bound to its DLL
''' export by EntryPoint when it is first called.
''' </summary>
Friend Class NativeMethods
    ''' <summary>
    ''' Passed as the index to GetWindowLong or SetWindowLong to reach the style word that the Ws
    ''' constants are bits of.
    ''' </summary>
    Friend Const GwlStyle As Integer = -16
    ''' <summary>
    ''' Style bits are changed with masks, so style And Not WsVScroll clears only the 0x00200000 bit
    ''' and keeps every other style bit.
    ''' </summary>
    Friend Const WsVScroll As Integer = 2097152
    Friend Const WsHScroll As Integer = 1048576
    Friend Const WsBorder As Integer = 8388608
    Friend Const SwpNoZOrder As UInteger = 4UI
    ''' <summary>
    ''' Several of these names share one value: OneUnit, OneFlag, ExtraFlagOne, SingleFlag, FlagUnit
    ''' and SingleMode all equal 1, so they can stand in for one another.
    ''' </summary>
    Friend Const NullFlags As Integer = 0
    Friend Const EmptyFlags As Integer = 0
    Friend Const OneUnit As Integer = 1
    Friend Const OneFlag As Integer = 1
    Friend Const TwoUnits As Integer = 2
    Friend Const LevelTwo As Integer = 2
    Friend Const LevelThree As Integer = 3
    Friend Const ThreeUnits As Integer = 3
    Friend Const SixUnits As Integer = 6
    Friend Const LevelSix As Integer = 6
    Friend Const LevelSeven As Integer = 7
    Friend Const SevenUnits As Integer = 7
    Friend Const LevelEight As Integer = 8
    Friend Const KiloUnit As Integer = 1024
    Friend Const ExtraFlagOne As Integer = 1
    Friend Const Size256 As Integer = 256
    Friend Const SingleFlag As Integer = 1
    ''' <summary>
    ''' Equals four KiloUnit, 4 × 1024 = 4096.
    ''' </summary>
    Friend Const PageSize As Integer = 4096
    Friend Const Code4194 As Integer = 4194
    Friend Const Code4245 As Integer = 4245
    Friend Const Code4188 As Integer = 4188
    Friend Const FlagUnit As Integer = 1
    Friend Const LevelFour As Integer = 4
    Friend Const LevelSixteen As Integer = 16
    Friend Const SingleMode As Integer = 1
    Friend Const LevelZero As Integer = 0
    Friend Const NegativeTwelve As Integer = -12

    ''' <summary>
    ''' Returns an HRESULT that is 0 on success, and attributeSize should be 4, the size of the
    ''' Integer passed by reference; for the dark-mode ids a value of 1 turns dark mode on and 0
    ''' turns it off.
    ''' </summary>
    <DllImport("dwmapi.dll", EntryPoint:="DwmSetWindowAttribute")>
    Public Shared Function DwmSetWindowAttribute(hwnd As IntPtr, attribute As DwmWindowAttribute, ByRef attributeValue As Integer, attributeSize As Integer) As Integer
    End Function

    ''' <summary>
    ''' CharSet.Unicode sends both names as UTF-16, and a Nothing argument is passed as a null
    ''' pointer.
    ''' </summary>
    <DllImport("uxtheme.dll", EntryPoint:="SetWindowTheme", CharSet:=CharSet.Unicode)>
    Public Shared Function SetWindowTheme(hwnd As IntPtr, subAppName As String, subIdList As String) As Integer
    End Function

    ''' <summary>
    ''' A zero return means failure, and SetLastError keeps the cause available through
    ''' Marshal.GetLastWin32Error.
    ''' </summary>
    <DllImport("shell32.dll", EntryPoint:="ShellExecuteEx", SetLastError:=True)>
    Friend Shared Function ShellExecuteEx(ByRef info As ShellExecuteInfo) As Integer
    End Function

    ''' <summary>
    ''' A 0 result can be a real style value, so only the last Win32 error tells a failure apart.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="GetWindowLong", CharSet:=CharSet.Auto, SetLastError:=True)>
    Friend Shared Function GetWindowLong(hwnd As IntPtr, index As Integer) As Integer
    End Function

    ''' <summary>
    ''' Returns the previous value, which lets a caller restore the earlier style after its change.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="SetWindowLong", CharSet:=CharSet.Auto, SetLastError:=True)>
    Friend Shared Function SetWindowLong(hwnd As IntPtr, index As Integer, newValue As Integer) As Integer
    End Function

    <DllImport("user32.dll", EntryPoint:="SetWindowLongPtr", CharSet:=CharSet.Auto, SetLastError:=True)>
    Friend Shared Function SetWindowLongPtr(hwnd As IntPtr, index As Integer, newValue As IntPtr) As IntPtr
    End Function

    ''' <summary>
    ''' Set info.Size to 28, the marshalled size of the seven 4-byte fields, and set Mask to the
    ''' fields to fill before the call.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="GetScrollInfo", SetLastError:=True)>
    Friend Shared Function GetScrollInfo(hwnd As IntPtr, bar As ScrollBarType, ByRef info As ScrollInfo) As Boolean
    End Function

    ''' <summary>
    ''' Takes the bar as a plain Integer, so callers pass CInt(ScrollBarType.SB_VERT) or SB_HORZ,
    ''' and it returns the current thumb position.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="GetScrollPos", CharSet:=CharSet.Auto, SetLastError:=True)>
    Friend Shared Function GetScrollPos(hwnd As IntPtr, bar As Integer) As Integer
    End Function

    ''' <summary>
    ''' Two overloads share this export: this one passes 32-bit wParam and lParam, the next passes
    ''' pointer-sized values, and VB picks between them by argument types.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="SendMessage", SetLastError:=True)>
    Friend Shared Function SendMessage(hwnd As IntPtr, msg As Integer, wParam As Integer, lParam As Integer) As Integer
    End Function

    <DllImport("user32.dll", EntryPoint:="SendMessage", CharSet:=CharSet.Auto)>
    Friend Shared Function SendMessage(hwnd As IntPtr, msg As Integer, wParam As IntPtr, lParam As IntPtr) As IntPtr
    End Function

    ''' <summary>
    ''' The group structure is passed by reference, so the control reads and writes the caller's
    ''' copy in place; its Size and Mask must be set first.
    ''' </summary>
    <DllImport("User32.dll", EntryPoint:="SendMessageW", SetLastError:=True)>
    Friend Shared Function SendMessageW(hwnd As IntPtr, msg As Integer, wParam As Integer, ByRef lParam As ListViewGroup) As Integer
    End Function

    <DllImport("User32.dll", EntryPoint:="SendMessageW", SetLastError:=True)>
    Friend Shared Function SendMessageW(hwnd As IntPtr, msg As Integer, wParam As Integer, ByRef lParam As NativeRect) As Integer
    End Function

    <DllImport("User32.dll", EntryPoint:="SendMessageW", SetLastError:=True)>
    Friend Shared Function SendMessageW(hwnd As IntPtr, msg As Integer, wParam As Integer, lParam As ListViewGroupState) As ListViewGroupState
    End Function

    ''' <summary>
    ''' The DC covers the whole window, frame included, and must be handed back through ReleaseDC
    ''' with the same hwnd.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="GetWindowDC", SetLastError:=True)>
    Friend Shared Function GetWindowDC(hwnd As IntPtr) As IntPtr
    End Function

    <DllImport("user32.dll", EntryPoint:="ReleaseDC", SetLastError:=True)>
    Friend Shared Function ReleaseDC(hwnd As IntPtr, hdc As IntPtr) As Integer
    End Function

    ''' <summary>
    ''' IntPtr.Zero for both updateRect and updateRegion targets the entire window.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="RedrawWindow", SetLastError:=True)>
    Friend Shared Function RedrawWindow(hwnd As IntPtr, updateRect As IntPtr, updateRegion As IntPtr, flags As Integer) As Boolean
    End Function

    ''' <summary>
    ''' bufferLength counts characters and is both the input capacity and the output length, so size
    ''' valueBuffer to match it; a nonzero return is an error code.
    ''' </summary>
    <DllImport("msi.dll", EntryPoint:="MsiGetProductInfo", CharSet:=CharSet.Unicode, SetLastError:=True)>
    Friend Shared Function MsiGetProductInfo(product As String, [property] As String, <Out> valueBuffer As StringBuilder, ByRef bufferLength As Integer) As UInteger
    End Function

    ''' <summary>
    ''' Returns an install state rather than an error code; INSTALLSTATE_MOREDATA means pathBuffer
    ''' was too small, and bufferLength then holds the needed length for a second call.
    ''' </summary>
    <DllImport("msi.dll", EntryPoint:="MsiGetComponentPath", CharSet:=CharSet.Unicode, SetLastError:=True)>
    Friend Shared Function MsiGetComponentPath(product As String, component As String, <Out> pathBuffer As StringBuilder, ByRef bufferLength As UInteger) As InstallState
    End Function

    ''' <summary>
    ''' False signals failure, and the reason is in the last Win32 error.
    ''' </summary>
    <DllImport("kernel32.dll", EntryPoint:="GetProcessIoCounters", SetLastError:=True)>
    Public Shared Function GetProcessIoCounters(processHandle As IntPtr, <Out> ByRef counters As ProcessIoCounters) As Boolean
    End Function

    Friend Enum ScrollBarType As Integer
        SB_HORZ = 0
        SB_VERT = 1
    End Enum

    ''' <summary>
    ''' Negative values mark errors or unavailable states, while INSTALLSTATE_LOCAL (3) means the
    ''' component is on the local disk.
    ''' </summary>
    Friend Enum InstallState As Integer
        INSTALLSTATE_NOTUSED = -7
        INSTALLSTATE_BADCONFIG = -6
        INSTALLSTATE_INCOMPLETE = -5
        INSTALLSTATE_SOURCEABSENT = -4
        INSTALLSTATE_MOREDATA = -3
        INSTALLSTATE_INVALIDARG = -2
        INSTALLSTATE_UNKNOWN = -1
        INSTALLSTATE_BROKEN = 0
        INSTALLSTATE_ADVERTISED = 1
        INSTALLSTATE_REMOVED = 1
        INSTALLSTATE_ABSENT = 2
        INSTALLSTATE_LOCAL = 3
        INSTALLSTATE_SOURCE = 4
        INSTALLSTATE_DEFAULT = 5
    End Enum

    ''' <summary>
    ''' Fields keep the native order and must not be reordered; Process receives a handle only when
    ''' Mask asks for one, and the caller must then close it.
    ''' </summary>
    Friend Structure ShellExecuteInfo
        Friend CbSize As Integer
        Friend Mask As Integer
        Friend Hwnd As IntPtr
        Friend Verb As String
        Friend File As String
        Friend Parameters As String
        Friend Directory As String
        Friend Show As Integer
        Friend InstApp As IntPtr
        Friend IdList As IntPtr
        Friend ClassName As String
        Friend KeyClass As IntPtr
        Friend HotKey As Integer
        Friend Icon As IntPtr
        Friend Process As IntPtr
    End Structure

    ''' <summary>
    ''' Values combine with Or, so CDRF_NOTIFYITEMDRAW Or CDRF_NOTIFYPOSTPAINT gives 32 + 16 = 48
    ''' and asks for both notifications.
    ''' </summary>
    <Flags>
    Friend Enum CustomDrawReturnFlags As Integer
        CDRF_DODEFAULT = 0
        CDRF_NEWFONT = 2
        CDRF_SKIPDEFAULT = 4
        CDRF_DOERASE = 8
        CDRF_SKIPPOSTPAINT = 256
        CDRF_NOTIFYPOSTPAINT = 16
        CDRF_NOTIFYITEMDRAW = 32
        CDRF_NOTIFYSUBITEMDRAW = 32
        CDRF_NOTIFYPOSTERASE = 64
    End Enum

    ''' <summary>
    ''' SIF_ALL is 23 = 1 + 2 + 4 + 16, which covers range, page, position and track position but
    ''' leaves out SIF_DISABLENOSCROLL (8).
    ''' </summary>
    Friend Enum ScrollInfoMask As UInteger
        SIF_RANGE = 1
        SIF_PAGE = 2
        SIF_POS = 4
        SIF_DISABLENOSCROLL = 8
        SIF_TRACKPOS = 16
        SIF_ALL = 23
    End Enum

    ''' <summary>
    ''' Pos is the resting thumb position, while TrackPos is the live position during a drag.
    ''' </summary>
    Friend Structure ScrollInfo
        Public Size As UInteger
        Public Mask As ScrollInfoMask
        Public Min As Integer
        Public Max As Integer
        Public PageSizeValue As UInteger
        Public Pos As Integer
        Public TrackPos As Integer
    End Structure

    ''' <summary>
    ''' Text fields are raw IntPtr buffers, each paired with a length, so the caller allocates that
    ''' memory and frees it.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Unicode)>
    Friend Structure ListViewGroup
        Public Size As UInteger
        Public Mask As UInteger
        Public Header As IntPtr
        Public HeaderLength As Integer
        Public Footer As IntPtr
        Public FooterLength As Integer
        Public GroupId As Integer
        Public StateMask As UInteger
        ''' <summary>
        ''' Only bits set in StateMask apply, so StateMask = 9 with State = 9 (LVGS_COLLAPSED Or
        ''' LVGS_COLLAPSIBLE) sets both bits and leaves the rest unchanged.
        ''' </summary>
        Public State As ListViewGroupState
        Public Align As UInteger
        Public Subtitle As IntPtr
        Public SubtitleLength As UInteger
        Public Task As IntPtr
        Public TaskLength As UInteger
        Public DescriptionTop As IntPtr
        Public DescriptionTopLength As UInteger
        Public DescriptionBottom As IntPtr
        Public DescriptionBottomLength As UInteger
        Public TitleImage As Integer
        Public ExtendedImage As Integer
        Public FirstItem As Integer
        Public ItemCount As UInteger
        Public SubsetTitle As IntPtr
        Public SubsetTitleLength As UInteger
    End Structure

    Friend Structure HitTestInfo
        Public Header As HitTestData
        Public Flags As Integer
        Public HwndFrom As IntPtr
        Public Bounds As NativeRect
        Public IdFrom As IntPtr
        Public Code As UInteger
        Public Extra As IntPtr
    End Structure

    ''' <summary>
    ''' HitTestInfo comes first, so the start of this structure can also be read as a HitTestInfo.
    ''' </summary>
    Friend Structure ItemLayoutInfo
        Public Info As HitTestInfo
        Public Left As Integer
        Public Top As Integer
        Public Right As Integer
        Public Bottom As Integer
        Public Width As Integer
        Public Height As Integer
        Public X As Integer
        Public Y As Integer
        Public LayoutFlags As Integer
        Public Margins As NativeRect
        Public Tag As UInteger
    End Structure

    ''' <summary>
    ''' Item stages are CDDS_ITEM combined with a paint stage: CDDS_ITEMPREPAINT = 65536 + 1 =
    ''' 65537, and a subitem pre-paint arrives as 131072 + 65537 = 196609.
    ''' </summary>
    <Flags>
    Friend Enum CustomDrawStage As Integer
        CDDS_PREPAINT = 1
        CDDS_POSTPAINT = 2
        CDDS_PREERASE = 3
        CDDS_POSTERASE = 4
        CDDS_ITEM = 65536
        CDDS_ITEMPREPAINT = 65537
        CDDS_ITEMPOSTPAINT = 65538
        CDDS_ITEMPREERASE = 65539
        CDDS_ITEMPOSTERASE = 65540
        CDDS_SUBITEM = 131072
    End Enum

    ''' <summary>
    ''' LVGS_ALL (65535) sets all 16 low bits, so as a mask it covers every flag listed above.
    ''' </summary>
    <Flags>
    Friend Enum ListViewGroupState As UInteger
        LVGS_NORMAL = 0
        LVGS_COLLAPSED = 1
        LVGS_HIDDEN = 2
        LVGS_NOHEADER = 4
        LVGS_COLLAPSIBLE = 8
        LVGS_FOCUSED = 16
        LVGS_SELECTED = 32
        LVGS_SUBSETED = 64
        LVGS_SUBSETLINKFOCUSED = 128
        LVGS_ALL = 65535
    End Enum

    ''' <summary>
    ''' Windows Forms adds WM_REFLECT to a reflected message id, so a reflected WM_NOTIFY arrives as
    ''' 8192 + 78 = 8270.
    ''' </summary>
    Friend Enum WindowMessage As Integer
        WM_CREATE = 1
        WM_NCPAINT = 133
        WM_NCLBUTTONDOWN = 161
        WM_PAINT = 15
        WM_MOUSEWHEEL = 522
        WM_NCCALCSIZE = 131
        WM_ERASEBKGND = 20
        WM_SIZE = 5
        WM_PRINTCLIENT = 792
        WM_HSCROLL = 276
        WM_VSCROLL = 277
        WM_SIZING = 532
        WM_LBUTTONUP = 514
        WM_REFLECT = 8192
        WM_NOTIFY = 78
        WM_SHOWWINDOW = 24
        WM_WINDOWPOSCHANGED = 71
        WM_STYLECHANGED = 125
    End Enum

    ''' <summary>
    ''' Right and Bottom are edges rather than sizes: Left 10 and Right 110 give a width of 100.
    ''' </summary>
    Friend Structure NativeRect
        Public Left As Integer
        Public Top As Integer
        Public Right As Integer
        Public Bottom As Integer
    End Structure

    ''' <summary>
    ''' Two pointer-sized fields and then an Integer take 12 bytes in a 32-bit process and 24 in a
    ''' 64-bit process after padding.
    ''' </summary>
    Friend Structure HitTestData
        Public First As IntPtr
        Public Second As IntPtr
        Public Kind As Integer
    End Structure

    ''' <summary>
    ''' Six 8-byte counters, 48 bytes in all; the transfer counts are in bytes and the operation
    ''' counts are numbers of calls.
    ''' </summary>
    Public Structure ProcessIoCounters
        Public ReadOperationCount As ULong
        Public WriteOperationCount As ULong
        Public OtherOperationCount As ULong
        Public ReadTransferCount As ULong
        Public WriteTransferCount As ULong
        Public OtherTransferCount As ULong
    End Structure

    ''' <summary>
    ''' The border, caption and text colour ids take a COLORREF packed as 0x00BBGGRR, so pure red is
    ''' passed as 255.
    ''' </summary>
    Public Enum DwmWindowAttribute As UInteger
        DWMWA_NCRENDERING_ENABLED = 1
        DWMWA_NCRENDERING_POLICY = 2
        DWMWA_TRANSITIONS_FORCEDISABLED = 3
        DWMWA_ALLOW_NCPAINT = 4
        DWMWA_CAPTION_BUTTON_BOUNDS = 5
        DWMWA_NONCLIENT_RTL_LAYOUT = 6
        DWMWA_FORCE_ICONIC_REPRESENTATION = 7
        DWMWA_FLIP3D_POLICY = 8
        DWMWA_EXTENDED_FRAME_BOUNDS = 9
        DWMWA_HAS_ICONIC_BITMAP = 10
        DWMWA_DISALLOW_PEEK = 11
        DWMWA_EXCLUDED_FROM_PEEK = 12
        DWMWA_CLOAK = 13
        DWMWA_CLOAKED = 14
        DWMWA_FREEZE_REPRESENTATION = 15
        DWMWA_PASSIVE_UPDATE_MODE = 16
        DWMWA_USE_HOSTBACKDROPBRUSH = 17
        DWMWA_USE_IMMERSIVE_DARK_MODE_BEFORE_20H1 = 19
        DWMWA_USE_IMMERSIVE_DARK_MODE = 20
        DWMWA_WINDOW_CORNER_PREFERENCE = 33
        DWMWA_BORDER_COLOR = 34
        DWMWA_CAPTION_COLOR = 35
        DWMWA_TEXT_COLOR = 36
        DWMWA_VISIBLE_FRAME_BORDER_THICKNESS = 37
        DWMWA_SYSTEMBACKDROP_TYPE = 38
        DWMWA_LAST = 39
    End Enum

    ''' <summary>
    ''' LVM_SCROLL is LVM_FIRST + 20; it takes the horizontal scroll amount in wParam and the
    ''' vertical amount in lParam.
    ''' </summary>
    Friend Enum ListViewMessage As Integer
        LVM_FIRST = 4096
        LVM_SCROLL = 4116
    End Enum
End Class
