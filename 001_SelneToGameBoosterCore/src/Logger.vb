' A shared log text buffer and the three log severity levels, Info, Warning and Error, numbered 0
' to 2.
Imports System.Text

Friend Class Logger

    Private Shared logBuilder As StringBuilder

    Public Enum LogType As Integer
        Info = 0
        Warning = 1
        [Error] = 2
    End Enum

End Class
