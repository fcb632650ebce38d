' Keeps one text buffer shared by the whole class and defines three severity levels for log
' entries.
Imports System.Text
Imports Microsoft.Win32

Friend Class DebugLogger
    ' Dedicated StringBuilder for logging
    Private Shared LogBuilder As New StringBuilder()

    ' Example enum for log levels
    Public Enum LogLevel
        [Info]
        [Warning]
        [Error]
    End Enum
End Class
