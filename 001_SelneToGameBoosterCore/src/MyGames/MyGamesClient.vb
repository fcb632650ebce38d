' Defines the string labels for game sources, game types, lookup sites and launcher URI schemes.
' It also holds read-only references to the Steam, Uplay and Epic Games clients. Finally, it
' declares the Windows Shell COM interface and class that start packaged apps by their
' AppUserModelID.
Imports Microsoft.Win32.TaskScheduler
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports SelneTo.GameBooster.Core.Compatibilities.MyGames.Epic.Models
Imports SelneTo.GameBooster.Core.Compatibilities.MyGames.Steam
Imports SelneTo.GameBooster.Core.Compatibilities.MyGames.Uplay
Imports SelneTo.GameBooster.Core.PCGames.Collections
Imports SelneTo.GameBooster.Core.ProcessHelper
Imports SelneTo.GameBooster.Core.VDF
Imports System.Runtime.InteropServices
Imports System.Windows.Forms

Namespace MyGames

    Public NotInheritable Class MyGamesClient

#Region "Constants"
        Public Const GAME_SRC_Epic_Games As String = "Epic Games"
        ''' <summary>
        ''' The Ubisoft label's value is "Uplay", so compare stored sources against this constant
        ''' rather than against the word Ubisoft.
        ''' </summary>
        Public Const GAME_SRC_Ubisoft As String = "Uplay"
        Public Const GAME_SRC_STEAM As String = "Steam"
        Public Const GAME_SRC_USER As String = "User"
        Public Const GAME_SRC_GAMESCANNER As String = "Game Scanner"
        Public Const GAME_SRC_GAMEEXPLORER As String = "Game Explorer"

        Public Const GAME_TYPE_LOCAL As String = "Local"
        Public Const GAME_TYPE_ONLINE As String = "Online"

        Public Const CHEATENGINE_IGN As String = "ign.com"
        Public Const CHEATENGINE_GAMEFAQS As String = "gamefaqs.com"

        ''' <summary>
        ''' Scheme names carry no "://" suffix, and the Epic Games one is a dotted reverse-domain
        ''' scheme rather than a single word.
        ''' </summary>
        Public Const URI_SCHEME_STEAM As String = "steam"
        Public Const URI_SCHEME_UPLAY As String = "uplay"
        Public Const URI_SCHEME_EPIC_GAMES As String = "com.epicgames.launcher"

#End Region

        ''' <summary>
        ''' Being ReadOnly, these client fields can be assigned only in a field initializer or a
        ''' constructor of this class.
        ''' </summary>
        Private ReadOnly _steamClient As SteamClient
        Private ReadOnly _uplayClient As UplayClient
        Private ReadOnly _epicGamesClient As EpicGamesClient

        ''' <summary>
        ''' An IUnknown-based interface is called by vtable slot position, so these methods must
        ''' keep this order and these signatures; reordering them would call the wrong native
        ''' method.
        ''' </summary>
        <ComImport(),
        Guid("2e941141-7f97-4756-ba1d-9decde894a3d"),
        InterfaceType(ComInterfaceType.InterfaceIsIUnknown)>
        Private Interface IApplicationActivationManager
#Disable Warning IDE1006 ' Naming Styles
            ''' <summary>
            ''' appUserModelId names the packaged app to start, and processId receives the ID of the
            ''' process that was started.
            ''' </summary>
            Function ActivateApplication(ByVal appUserModelId As String,
            <[In]> ByVal arguments As String,
            <[In]> ByVal options As ActivateOptions,
            <Out> ByRef processId As UInteger) As Integer

            Function ActivateForFile(ByVal appUserModelId As String,
            ByVal itemArray As IntPtr,
            <[In]> ByVal verb As String,
            <Out> ByRef processId As UInteger) As Integer

            Function ActivateForProtocol(ByVal appUserModelId As String,
            <[In]> ByVal itemArray As IntPtr,
            <Out> ByRef processId As UInteger) As Integer
        End Interface
#Enable Warning IDE1006 ' Naming Styles

        ''' <summary>
        ''' Because this class has ComImport and a Guid, New ApplicationActivationManager creates
        ''' the COM object by that class ID, which is then cast to IApplicationActivationManager.
        ''' </summary>
        <ComImport, Guid("45BA127D-10A8-46EA-8AB7-56EA9078943C")>
        Private Class ApplicationActivationManager
        End Class

    End Class

End Namespace
