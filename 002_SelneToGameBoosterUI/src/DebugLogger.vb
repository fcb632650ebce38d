' Keeps one text buffer shared by the whole class and defines three severity levels for log
' entries.
Imports System.Text
Imports Microsoft.Win32

Friend Class DebugLogger
    ' Dedicated StringBuilder for logging
    Private Shared LogBuilder As New StringBuilder()

    ' Severity levels of a log entry
    Public Enum LogLevel
        [Info]
        [Warning]
        [Error]
    End Enum
End Class
