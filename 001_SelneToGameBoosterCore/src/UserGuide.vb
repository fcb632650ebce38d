' Links each screen of the app to its page in the online manual. Every page constant is the base
' address joined to a file name at compile time, so changing BaseUrl moves all the pages at once.
Public NotInheritable Class UserGuide

#Region " PRIVATE CONSTANTS "

    ''' <summary>
    ''' Ends with a slash, so each page name can be appended directly.
    ''' </summary>
    Private Const BaseUrl As String = "https://www.selneto.com/product-manuals/game-booster/"

#End Region

#Region " PUBLIC CONSTANTS "

    Public Const PAGE_WELCOME As String = BaseUrl + "welcome.html"

    Public Const PAGE_MY_GAMES As String = BaseUrl + "my-games.html"

    ''' <summary>
    ''' Page file names do not always follow the constant names. PAGE_SYSTEM_PERFORMANCE opens
    ''' the system status page, PAGE_SYSTEM_OPTIMIZER the game adviser page, and
    ''' PAGE_LIVE_OPTIMIZATION the live gaming mode page.
    ''' </summary>
    Public Const PAGE_SYSTEM_PERFORMANCE As String = BaseUrl + "system-status.html"

    ''' <summary>
    ''' Opens the files defragment page.
    ''' </summary>
    Public Const PAGE_GAMES_DEFRAG As String = BaseUrl + "files-defragment.html"

    Public Const PAGE_SYSTEM_OPTIMIZER As String = BaseUrl + "game-adviser.html"

    Public Const PAGE_SYSTEM_DIAGNOSTICS As String = BaseUrl + "diagnostic-report.html"

    Public Const PAGE_LICENSE_MANAGER As String = BaseUrl + "license-activation.html"

    Public Const PAGE_SETTINGS As String = BaseUrl + "settings.html"

    ''' <summary>
    ''' Specifies the web page about the gaming mode.
    ''' </summary>
    Public Const PAGE_LIVE_OPTIMIZATION As String = BaseUrl + "live-gaming-mode.html"

    Public Const PAGE_SETTINGS_EDITOR As String = BaseUrl + "settings-editor.html"

    Public Const PAGE_LIVE_UPDATE As String = BaseUrl + "update-check.html"

    Public Const PAGE_DEFENDER_TAMPER_PROTECT As String = BaseUrl + "tamper-protection.html"

    Public Const PAGE_ABOUT_DIALOG As String = BaseUrl + "about-dialog.html"

#End Region

End Class
