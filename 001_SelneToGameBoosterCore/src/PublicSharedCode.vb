' Shared module holding the app's version and four window show states numbered 0 to 3.
Imports System.Drawing.Imaging

Public Module PublicSharedCode

    Public ReadOnly MyAppVersion As Version

    ''' <summary>
    ''' The values match the Win32 show commands SW_HIDE, SW_SHOWNORMAL, SW_SHOWMINIMIZED and
    ''' SW_SHOWMAXIMIZED.
    ''' </summary>
    Public Enum ShowWindowCommands
        Hide = 0
        Normal = 1
        Minimized = 2
        Maximized = 3
    End Enum

End Module
