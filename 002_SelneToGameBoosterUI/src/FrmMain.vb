' The type under which the parts below the start-up program know its main window: 003's MainForm
' inherits it, and the newest such window is Instance.
Public Class FrmMain
    Inherits Form

    Public Shared Property Instance As FrmMain

    Public Sub New()
        Instance = Me
    End Sub

End Class
