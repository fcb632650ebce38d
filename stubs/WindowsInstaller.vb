' Stand-in for the COM class WindowsInstaller.Installer: there is no COM here, so this class has
' the full name that the files use, and no member of it is called.
Namespace WindowsInstaller

    Public Class Installer
    End Class

End Namespace
