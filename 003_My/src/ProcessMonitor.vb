' The process monitor that MainForm holds; no member of it is called.
Namespace SelneTo.GameBooster.MonitorEngine

    Friend NotInheritable Class ProcessMonitor
    End Class

End Namespace
