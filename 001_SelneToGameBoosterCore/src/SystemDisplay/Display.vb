' Declares the display rotation choices and the result codes of a display-mode change. The result
' values follow the Win32 ChangeDisplaySettings codes: negative for failure, zero for success and
' one when a restart is needed.
Imports SelneTo.GameBooster.Core.PCGames.Collections
Imports System.Runtime.InteropServices
Imports C = SelneTo.GameBooster.Core.Win32API.Constants

Namespace SystemDisplay

    ''' <summary>
    ''' These are numbered 0 to 3 with each a further quarter turn, so the value times 90 gives the
    ''' angle, for example Clockwise270 = 3 gives 270.
    ''' </summary>
    Public Enum DisplayOrientation
        [Default]
        Clockwise90
        Clockwise180
        Clockwise270
    End Enum

    ''' <summary>
    ''' A native return value can be cast straight to this enum; an unlisted code such as 2 still
    ''' converts but matches no member.
    ''' </summary>
    Public Enum DisplayChangeResult

        ''' <summary>
        ''' The settings change was unsuccessful because the system is DualView capable.
        ''' </summary>
        BadDualView = -6

        ''' <summary>
        ''' The DEVMODE structure contained an invalid value for the display device.
        ''' </summary>
        BadParam = -5

        ''' <summary>
        ''' Windows XP/2000:  One of the flags in the dwflags parameter is invalid.
        ''' </summary>
        BadFlags = -4

        ''' <summary>
        ''' The graphics mode for the current screen cannot be changed.
        ''' </summary>
        NotUpdated = -3

        ''' <summary>
        ''' The specified display mode is not supported by this computer.
        ''' </summary>
        BadMode = -2

        ''' <summary>
        ''' An error occurred while trying to restart in the new graphics mode.
        ''' </summary>
        Failed = -1

        ''' <summary>
        ''' The graphics mode for the current screen has been successfully changed.
        ''' </summary>
        Successful = 0

        ''' <summary>
        ''' The computer must be restarted for the graphics mode to work.
        ''' </summary>
        Restart = 1
    End Enum

End Namespace
