' Holds the token-privilege and working-set quota constants used for process management, and the
' window show states with their Win32 ShowWindow values.
Imports System.Security.Permissions
Imports System.ServiceProcess
Imports SelneTo.GameBooster.Core.PCGames.Collections
Imports SelneTo.GameBooster.Core.SharedPreferences
Imports C = SelneTo.GameBooster.Core.Win32API.Constants

Namespace ProcessHelper
    Public NotInheritable Class ProcessManager
        Private Const SE_INCREASE_QUOTA_NAME As String = "SeIncreaseQuotaPrivilege"
        ' ------------------------------------------------------
        ' DWORD
        ' ------------------------------------------------------
        Private Const SE_PRIVILEGE_ENABLED As Long = 2L
        ''' <summary>
        ''' This has the same value 2 as the Long form, sized to fit a 32-bit DWORD attribute field.
        ''' </summary>
        Private Const SE_PRIVILEGE_ENABLED_ATTRIBUTE As Integer = 2
        ''' <summary>
        ''' 32 is the access right needed when opening a token to adjust its privileges.
        ''' </summary>
        Private Const TOKEN_ADJUST_PRIVILEGES As Integer = 32
        ''' <summary>
        ''' The minimum working-set enable (1) and disable (2) flags are mutually exclusive.
        ''' </summary>
        Private Const QUOTA_LIMITS_HARDWS_MIN_DISABLE As Integer = 2
        Private Const QUOTA_LIMITS_HARDWS_MIN_ENABLE As Integer = 1
        ''' <summary>
        ''' This gives one entry in a TOKEN_PRIVILEGES privilege array.
        ''' </summary>
        Private Const PRIVILEGE_COUNT As Integer = 1
    End Class

    ''' <summary>
    ''' The members are stored as Short and are listed out of numeric order (7 before 4), so use
    ''' names rather than positions.
    ''' </summary>
    Public Enum ShowWindowState As Short
        SW_HIDE = 0
        SW_SHOWNORMAL = 1
        SW_SHOWMINIMIZED = 2
        SW_SHOWMAXIMIZED = 3
        SW_SHOWMINNOACTIVE = 7
        SW_SHOWNOACTIVATE = 4
    End Enum
End Namespace
