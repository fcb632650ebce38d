' Two window message ids: WM_USER, the start of the private message range, and WM_COPYDATA, used
' to pass data between processes.
Public NotInheritable Class SendMessageHelper

    Public Const WM_USER As Integer = &H400

    Public Const WM_COPYDATA As Integer = &H4A

End Class
