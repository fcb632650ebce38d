' Central table of the folders and files the program reads and writes: data, logs, backups, the
' thumbnail, cover, game-icon and app-icon folders, the updater cache, the game mode report and
' log, user configuration, the game list, custom items and exclusion lists. Every path is a Shared
' ReadOnly field, so it can only be assigned in the class's shared initialisation and then stays
' fixed for the life of the process. The exclusion lists come in two parallel sets, one per user
' and one for all users, each covering processes, services, scheduled tasks, and the Lv and Vendor
' lists.
Public NotInheritable Class FileSystem

    ''' <summary>
    ''' Specifies the path to the directory that contains the program's data.
    ''' </summary>
    Public Shared ReadOnly DirSystem As String

    ''' <summary>
    ''' Paired with DirAllUsersData. The FileUser and FileAllUsers exclusion paths below follow
    ''' the same per-user and all-users split.
    ''' </summary>
    Public Shared ReadOnly DirCurrentUserData As String

    Public Shared ReadOnly DirAllUsersData As String

    ''' <summary>
    ''' Specifies the path to the directory that contains the logging data.
    ''' </summary>
    Public Shared ReadOnly DirLogs As String

    ''' <summary>
    ''' Specifies the path to the directory that contains the program backups.
    ''' </summary>
    Public Shared ReadOnly DirBackup As String

    ''' <summary>
    ''' Specifies the path to the directory that contains the program's thumbnails.
    ''' </summary>
    Public Shared ReadOnly DirGameThumbnails As String

    ''' <summary>
    ''' Covers are kept apart from DirGameThumbnails, matching the separate CoverImage and
    ''' ThumbnailImage fields of MyGameInfo.
    ''' </summary>
    Public Shared ReadOnly DirGameCovers As String

    ''' <summary>
    ''' Specifies the path to the directory that contains the game icons.
    ''' </summary>
    Public Shared ReadOnly DirGameIcons As String

    ''' <summary>
    ''' Specifies the path to the directory that contains the installation package files
    ''' and related data of the latest version of the program.
    ''' </summary>
    Public Shared ReadOnly DirUpdaterCache As String

    ''' <summary>
    ''' Specifies the path to the directory that contains the application icons.
    ''' </summary>
    Public Shared ReadOnly DirAppIcons As String

    ''' <summary>
    ''' Specifies the path to the file that contains the game mode report.
    ''' </summary>
    Public Shared ReadOnly FileGameMode As String

    ''' <summary>
    ''' Companion to FileGameMode, so a game mode run produces a report file and a separate log
    ''' file.
    ''' </summary>
    Public Shared ReadOnly FileGameModeLog As String

    ''' <summary>
    ''' Specifies the path to the file that contains the program user configuration.
    ''' </summary>
    Public Shared ReadOnly FileUserConfig As String

    Public Shared ReadOnly FileAppsCache As String

    ''' <summary>
    ''' One file per kind of custom item: services here, then processes and scheduled tasks in
    ''' the next two fields.
    ''' </summary>
    Public Shared ReadOnly FileCustomSvcs As String

    Public Shared ReadOnly FileCustomPrcs As String

    Public Shared ReadOnly FileCustomSchTasks As String

    ''' <summary>
    ''' Specifies the path to the file that contains the list of installed games.
    ''' </summary>
    Public Shared ReadOnly FileMyGames As String

    ''' <summary>
    ''' Specifies the path to the file that contains the list of processes excluded by gamemode slow optimization.
    ''' </summary>
    Public Shared ReadOnly FileUserPrcsExceptions As String

    ''' <summary>
    ''' Specifies the path to the file that contains the list of services excluded by gamemode slow optimization.
    ''' </summary>
    Public Shared ReadOnly FileUserSvcExceptions As String


    ''' <summary>
    ''' Specifies the path to the file that contains the list of scheduled tasks excluded by optimization process.
    ''' </summary>
    Public Shared ReadOnly FileUserSchTaskExceptions As String

    ''' <summary>
    ''' Per-user Lv and Vendor exclusion files; FileAllUsersLvExceptions and
    ''' FileAllUsersVendorExceptions hold their all-users counterparts.
    ''' </summary>
    Public Shared ReadOnly FileUserLvExceptions As String

    Public Shared ReadOnly FileUserVendorExceptions As String

    ''' <summary>
    ''' Specifies the path to the file that contains the list of processes excluded by gamemode slow optimization.
    ''' </summary>
    Public Shared ReadOnly FileAllUsersPrcsExceptions As String

    ''' <summary>
    ''' Specifies the path to the file that contains the list of services excluded by gamemode slow optimization.
    ''' </summary>
    Public Shared ReadOnly FileAllUsersSvcExceptions As String

    ''' <summary>
    ''' Specifies the path to the file that contains the list of scheduled tasks excluded by optimization process.
    ''' </summary>
    Public Shared ReadOnly FileAllUsersSchTaskExceptions As String

    Public Shared ReadOnly FileAllUsersLvExceptions As String

    Public Shared ReadOnly FileAllUsersVendorExceptions As String

    ''' <summary>
    ''' Specifies the path to the file that contains the defragmentation program.
    ''' </summary>
    Public Shared ReadOnly FileDefragEngine As String

End Class
