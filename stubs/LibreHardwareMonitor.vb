' Stand-in for LibreHardwareMonitorLib (LibreHardwareMonitor.Hardware), which no registry serves:
' the files only create a Computer and call none of its members.
Namespace LibreHardwareMonitor.Hardware

    Public Class Computer
    End Class

End Namespace
