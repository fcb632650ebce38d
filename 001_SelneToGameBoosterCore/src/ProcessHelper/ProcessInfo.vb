' Snapshot of one running process: its id and session, kind, names, publisher, command line, image
' path and arguments, icon, memory, main-window state and handle, priority and app user model id.
Imports System.Drawing


Namespace ProcessHelper
    Public NotInheritable Class ProcessInfo
        ''' <summary>
        ''' Undefined is -1 so it stays distinct from Win32 at 0, which is the value an unassigned
        ''' Type property reads as.
        ''' </summary>
        Public Enum ProcessType As Integer
            Undefined = -1
            Win32 = 0
            PackagedStoreApp = 1
        End Enum

        Public Property ID As Integer

        Public Property SessionId As Integer

        Public Property Type As ProcessType

        Public Property Name As String

        Public Property Description As String

        Public Property ProductName As String

        Public Property Publisher As String

        Public Property CommandLine As String

        Public Property ImagePath As String

        Public Property Arguments As String

        Public Property ImageIcon As Image

        Public Property Memory As Double

        Public Property MainWindowState As PublicSharedCode.ShowWindowCommands

        ''' <summary>
        ''' Reads IntPtr.Zero until a handle is assigned.
        ''' </summary>
        Public Property MainWindowHwnd As IntPtr

        Public Property Priority As ProcessPriorityClass

        Public Property AppUserModelId As String
    End Class
End Namespace
