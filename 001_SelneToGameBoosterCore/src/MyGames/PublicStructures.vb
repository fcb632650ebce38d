' Declares the data shapes used for the game library and for taskbar thumbnail buttons. MyGameInfo
' describes one game in the collection. Its identity fields, such as Id, Platform, Title,
' Publisher, Source and InstallLocation, are ReadOnly and so can only be set in a constructor,
' while play history, images, launch parameters and visibility are writable after creation.
' GameScannerGame is a value type holding one scanner result and is entirely ReadOnly. Thumbbutton
' is laid out for passing to the native thumbnail-button calls of ITaskbarList3, which is why
' System.Runtime.InteropServices is imported.
Imports System.Runtime.InteropServices

Namespace MyGames
    ''' <summary>
    ''' Represents information about a game.
    ''' </summary>
    Public Class MyGameInfo
        ''' <summary>
        ''' Identifies the game through an assigned ID.
        ''' </summary>
        Public ReadOnly Id As Integer

        ''' <summary>
        ''' Specifies the platform of the game (Steam, Ubisoft, Epic Games...).
        ''' </summary>
        Public ReadOnly Platform As GamePlatform

        ''' <summary>
        ''' Specifies the code name of the game.
        ''' </summary>
        Public ReadOnly Title As String

        ''' <summary>
        ''' Short description that provides information on the game.
        ''' </summary>
        Public ReadOnly Description As String

        ''' <summary>
        ''' Specifies the genre of the game.
        ''' </summary>
        Public ReadOnly Genre As GameGenre

        ''' <summary>
        ''' Specifies the application URI that is used to launch the game (for Steam and Microsoft Store).
        ''' </summary>
        Public ReadOnly LauncherUri As Uri

        ''' <summary>
        ''' Specifies the game publisher.
        ''' </summary>
        Public ReadOnly Publisher As String

        ''' <summary>
        ''' Specifies the release version of the game.
        ''' </summary>
        Public Version As String

        ''' <summary>
        ''' Specifies the command line arguments to use when launching the game.
        ''' </summary>
        Public Parameters As String

        ''' <summary>
        ''' Specifies the directory in which the game is installed.
        ''' </summary>
        Public ReadOnly InstallLocation As String

        ''' <summary>
        ''' Writable, unlike PlayCount, so it can be set after construction; while unset it holds
        ''' Date.MinValue.
        ''' </summary>
        Public LastPlayed As Date

        Public LastPlayedDateTime As Date

        ''' <summary>
        ''' ReadOnly, so a changed play count needs a new MyGameInfo object rather than an update in
        ''' place.
        ''' </summary>
        Public ReadOnly PlayCount As Integer

        ''' <summary>
        ''' Specifies how the game is offered (offline or online).
        ''' </summary>
        Public ReadOnly [Type] As GameType

        ''' <summary>
        ''' Records how the entry was found, which is separate from Platform. The two enums are
        ''' numbered differently: GameSource.Steam is 1 while GamePlatform.Steam is 2, so a direct
        ''' cast between them gives the wrong member.
        ''' </summary>
        Public ReadOnly Source As GameSource

        ''' <summary>
        ''' Specifies the thumbnail color.
        ''' </summary>
        Public ThumbnailColor As Color

        ''' <summary>
        ''' Specifies the small image (thumbnail) that represents the game.
        ''' </summary>
        Public ThumbnailImage As System.Drawing.Image

        ''' <summary>
        ''' A System.Drawing.Image holds GDI+ resources until it is disposed, as does
        ''' ThumbnailImage.
        ''' </summary>
        Public CoverImage As System.Drawing.Image

        ''' <summary>
        ''' Gets or sets a value that specifies whether the file or folder specified
        ''' in the LauncherPath property has been set to be always run with administrative privileges.
        ''' </summary>
        Public IsElevationRequired As Boolean

        ''' <summary>
        ''' Specifies the game is not visible in the UI.
        ''' </summary>
        Public IsHidden As Boolean

        ''' <summary>
        ''' Specifies additional information about the game (info URL).
        ''' </summary>
        Public InfoUrl As Uri

        ''' <summary>
        ''' Specifies the date the game is added to the collection.
        ''' </summary>
        Public AdditionDate As Date

        ''' <summary>
        ''' Specifies the date the game information was last updated.
        ''' </summary>
        Public LastInfoUpdate As Date

        ''' <summary>
        ''' Specifies the path and the name of the game's icon file.
        ''' </summary>
        Public IconFilePath As String

        ''' <summary>
        ''' Zero while no process id has been stored, because Integer fields default to 0.
        ''' </summary>
        Public ProcessId As Integer

        ''' <summary>
        ''' Contains the AUMID of the app.
        ''' </summary>
        Public AppUserModelId As String

        ''' <summary>
        ''' Specifies the image path of the game.
        ''' </summary>
        Public ImagePath As String

    End Class

    ''' <summary>
    ''' Being a Structure with only ReadOnly fields, a default instance has Id 0, Nothing for every
    ''' string, Genre Other, Source User and IsElevationRequired False. Each assignment copies the
    ''' whole value.
    ''' </summary>
    Public Structure GameScannerGame

        ''' <summary>
        ''' Gets the possible ID of a previous installed game.
        ''' </summary>
        Public ReadOnly Id As Integer

        ''' <summary>
        ''' Specifies the genre of the game.
        ''' </summary>
        Public ReadOnly Genre As GameGenre

        ''' <summary>
        ''' Gets or sets a value that specifies whether the file or folder specified
        ''' in the LauncherPath property has been set to be always run with administrative privileges.
        ''' </summary>
        Public ReadOnly IsElevationRequired As Boolean

        ''' <summary>
        ''' Gets the user-friendly name of the game.
        ''' </summary>
        Public ReadOnly DisplayName As String

        ''' <summary>
        ''' Specifies the path or installation folder of the game.
        ''' </summary>
        Public ReadOnly LauncherPath As String

        ''' <summary>
        ''' Specifies the parameters to pass to the Start() method or launcher file.
        ''' </summary>
        Public ReadOnly Params As String

        ''' <summary>
        ''' Gets the source used to collect information about the game.
        ''' </summary>
        Public ReadOnly Source As GameSource

    End Structure

End Namespace

''' <summary>
''' Mirrors the native THUMBBUTTON structure field by field, laid out sequentially with a Unicode
''' tip, so field order and types must stay as they are for the array passed to ThumbBarAddButtons
''' and ThumbBarUpdateButtons.
''' </summary>
<StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Unicode)>
Public Structure Thumbbutton
    Private mask As ThumbButtonMask
    Private id As UInteger
    Private bitmap As UInteger
    Private icon As IntPtr
    ''' <summary>
    ''' Marshalled as a fixed inline buffer of 260 wide characters. A longer tip is truncated so
    ''' that it fits, including its terminating null.
    ''' </summary>
    <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=260)>
    Public SzTip As String
    Private flags As ThumbButtonFlags
End Structure
