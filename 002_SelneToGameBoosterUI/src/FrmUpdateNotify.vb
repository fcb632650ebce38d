' Dialog that announces an update. It keeps the selected edition and exposes debug log text
' through IDebugLoggable.
Imports System.ComponentModel

Public NotInheritable Class FrmUpdateNotify
    Implements IDebugLoggable

    Private ReadOnly SelectedEdition As Core.SharedPreferences.EditionType

    Public ReadOnly Property DebuggerLog As String Implements IDebugLoggable.DebuggerLog
End Class
