' Declares the enumerations shared across the program, grouped by namespace: app activation flags
' and update actions at the core level; game source, run status, genre, type and platform for the
' game library; update channel, licence status and type, server response codes and update status
' for licensing; and the taskbar progress states. Several enums carry meaning in their numbers and
' not only in their names. Genres are grouped by hundreds, licensing failures are negative
' numbers, and the activation and taskbar flags use one bit per member so they can be combined
' with Or. A stored or compared value is the number itself, so renumbering a member changes what
' existing data means.
''' <summary>
''' Specifies the options to use when activating an application.
''' </summary>
Public Enum ActivateOptions
    ''' <summary>
    ''' No flags set.
    ''' </summary>
    None = &H0

    ''' <summary>
    ''' The application is being activated for design mode, and thus will not be able to
    ''' to create an immersive window. Window creation must be done by design tools which
    ''' load the necessary components by communicating with a designer-specified service on
    ''' the site chain established on the activation manager.  The splash screen normally
    ''' shown when an application is activated will also not appear.  Most activations will
    ''' not use this flag.
    ''' </summary>
    DesignMode = &H1

    ''' <summary>
    ''' Do not show an error dialog if the app fails to activate.
    ''' </summary>
    NoErrorUI = &H2

    ''' <summary>
    ''' Do not show the splash screen when activating the app.
    ''' </summary>
    NoSplashScreen = &H4
End Enum


''' <summary>
''' Specifies an option to update an outdated app when its license is invalid.
''' </summary>
Public Enum AppUpdateAction
    ''' <summary>
    ''' Download and install the new app update.
    ''' </summary>
    DownloadUpdate = 0

    ''' <summary>
    ''' Renew the subscription.
    ''' </summary>
    RenewSubscription

    ''' <summary>
    ''' Fix the application license.
    ''' </summary>
    FixLicense

    ''' <summary>
    ''' No action.
    ''' </summary>
    NoAction
End Enum

Namespace MyGames

    ''' <summary>
    ''' Where a game entry came from. No values are given, so members are numbered 0 to 5 in
    ''' declaration order. User is 0 and is therefore the value of any unset field, and reordering
    ''' the list changes every stored value.
    ''' </summary>
    Public Enum GameSource
        [User]
        [Steam]
        [GameScanner]
        [GameExplorer]
        [Ubisoft]
        [EpicGames]
    End Enum


    ''' <summary>
    ''' Run state of a game, numbered 0 to 3 in declaration order. Unknown is 0, so a new or unset
    ''' field reads as Unknown until a status is assigned.
    ''' </summary>
    Public Enum GameExecutionStatus
        [Unknown]
        [Launched]
        [Running]
        [Stopped]
    End Enum

    ''' <summary>
    ''' Genres are grouped by hundreds: a main genre takes a round value and its subgenres take the
    ''' numbers just after it. Integer division by 100 therefore gives the family. For example,
    ''' ActionShooterFps = 103 gives 103 \ 100 = 1, the Action family, and StrategyTd = 606 gives 6,
    ''' the Strategy family. Other = 0 is the default for an unset field.
    ''' </summary>
    Public Enum GameGenre
        Other = 0
        [Action] = 100
        ActionPlatform = 101
        ActionShooter = 102
        ActionShooterFps = 103
        ActionShooterTps = 104
        ActionFighting = 105
        ActionBeatEmUp = 106
        ActionStealth = 107
        ActionSurvival = 108
        ActionHorror = 109
        ActionRhythm = 110
        ActionBattleRoyale = 111
        ''' <summary>
        ''' ActionAdventure sits at 200, its own family, so the \ 100 test does not place it or its
        ''' Metroidvania subgenre (201) under Action.
        ''' </summary>
        [ActionAdventure] = 200
        [ActionAdventureMetroidvania] = 201
        [Adventure] = 300
        [RPG] = 400
        ''' <summary>
        ''' Members without an explicit value take the previous value plus one, so RpgAction to
        ''' RpgFantasy are 401 to 404.
        ''' </summary>
        [RpgAction]
        [RPGMmo]
        [RpgOpenWorld]
        [RpgFantasy]
        [Simulation] = 500
        ''' <summary>
        ''' Likewise SimulationCms, SimulationLife and SimulationVehicle become 501, 502 and 503.
        ''' </summary>
        [SimulationCms]
        [SimulationLife]
        [SimulationVehicle]
        [Strategy] = 600
        [Strategy4X] = 601
        [StrategyArtillery] = 602
        [StrategyRts] = 603
        [StrategyRtt] = 604
        [StrategyMoba] = 605
        [StrategyTd] = 606
        [StrategyTbs] = 607
        [StrategyTbt] = 608
        [StrategyWar] = 609
        [Sports] = 700
        [SportsRacing] = 701
        [SportsFighting] = 702
        ''' <summary>
        ''' MMOG is a family of its own at 800, separate from RPGMmo at 402, so the two never share
        ''' a family number.
        ''' </summary>
        [MMOG] = 800
        [BoardCard] = 900
        [Education] = 1000
        [Casual] = 1100
        [Logic] = 1200
        [Arcade] = 1300
    End Enum


    ''' <summary>
    ''' Only two values exist. Local = 0 is what any unset GameType field holds.
    ''' </summary>
    Public Enum GameType
        Local = 0
        Online = 1
    End Enum

    ''' <summary>
    ''' Specifies all gaming platforms that are supported by Game Booster.
    ''' </summary>
    Public Enum GamePlatform
        ''' <summary>
        ''' Platform not specified.
        ''' </summary>
        Undefined = 0

        ''' <summary>
        ''' Other source.
        ''' </summary>
        Other = 1

        ''' <summary>
        ''' Steam gaming platform.
        ''' </summary>
        Steam = 2

        ''' <summary>
        ''' Ubisoft game platform.
        ''' </summary>
        Ubisoft = 3

        ''' <summary>
        ''' Epic Games Launcher.
        ''' </summary>
        EpicGames = 4

        ''' <summary>
        ''' Microsoft Store games.
        ''' </summary>
        MicrosoftStore = 5

        ''' <summary>
        ''' Web-based game.
        ''' </summary>
        Web = 6
    End Enum

End Namespace

Namespace LicensingHelper
    ''' <summary>
    ''' Lists the update channels.
    ''' </summary>
    Public Enum UpdateChannel
        ''' <summary>
        ''' The update channel is not defined.
        ''' </summary>
        Undefined = 0

        ''' <summary>
        ''' Release to Market (stable version).
        ''' </summary>
        RTM = 1

        ''' <summary>
        ''' Release Candidate (close to the stable version).
        ''' </summary>
        RC = -1

        ''' <summary>
        ''' Beta release (intended for public testing).
        ''' </summary>
        Beta = -2

        ''' <summary>
        ''' Alpha release (not a final version).
        ''' </summary>
        Alpha = -3
    End Enum

    ''' <summary>
    ''' Specifies whether the license is active or not.
    ''' </summary>
    Public Enum LicenseStatus
        ''' <summary>
        ''' Specifies that the license is active.
        ''' </summary>
        Active = 1

        ''' <summary>
        ''' Specifies that the license is inactive.
        ''' </summary>
        Inactive = -1

        ''' <summary>
        ''' Specifies that the license's state is unknown.
        ''' </summary>
        Unknown = 0
    End Enum

    ''' <summary>
    ''' Undefined is -1, not 0, so a zero-initialised LicenseType field holds an unnamed value
    ''' rather than Undefined. Code that tests for Undefined will not match that value.
    ''' </summary>
    Public Enum LicenseType
        ''' <summary>
        ''' Full version.
        ''' </summary>
        Professional = 1

        ''' <summary>
        ''' Trial version (software suspends operation after a certain time).
        ''' </summary>
        ProTrial = 2

        ''' <summary>
        ''' The license type is not defined.
        ''' </summary>
        Undefined = -1
    End Enum

    ''' <summary>
    ''' Ok = 0 is the only non-negative code and every failure is negative, so success can be tested
    ''' with = Ok or &gt;= 0. The codes fall into two ranges, -1 to -32 and -200 to -206, and they
    ''' skip -25 and -27 to -31. Casting an unlisted integer such as -25 yields a value with no
    ''' name.
    ''' </summary>
    Public Enum OperationResponse
        ''' <summary>
        ''' Operation completed successfully.
        ''' </summary>
        [Ok] = 0

        ''' <summary>
        ''' Failed to establish a connection to the License Manager server.
        ''' </summary>
        DdConnectionFailed = -1

        ''' <summary>
        ''' Invalid License Manager operation.
        ''' </summary>
        InvalidDdOperation = -2

        ''' <summary>
        ''' Invalid or unknown product.
        ''' </summary>
        InvalidProduct = -3

        ''' <summary>
        ''' The product identifier string is missing.
        ''' </summary>
        NullProduct = -4

        ''' <summary>
        ''' Invalid product version.
        ''' </summary>
        InvalidProductVersion = -5

        ''' <summary>
        ''' The product version string is missing
        ''' </summary>
        NullProductVersion = -6

        ''' <summary>
        ''' Invalid or unknown license name.
        ''' </summary>
        InvalidLicenseName = -7

        ''' <summary>
        ''' The license name string is missing.
        ''' </summary>
        NullLicenseName = -8

        ''' <summary>
        ''' Invalid license key.
        ''' </summary>
        InvalidLicenseKey = -9

        ''' <summary>
        ''' The license key string is missing
        ''' </summary>
        NullLicenseKey = -10

        ''' <summary>
        ''' Invalid license type.
        ''' </summary>
        InvalidLicenseType = -11

        ''' <summary>
        ''' Invalid or not recognized device id.
        ''' </summary>
        InvalidDeviceId = -12

        ''' <summary>
        ''' The device id string is missing.
        ''' </summary>
        NullDeviceId = -13

        ''' <summary>
        ''' Invalid licensee email address.
        ''' </summary>
        InvalidLicenseEmail = -14

        ''' <summary>
        ''' The licensee email address is missing.
        ''' </summary>
        NullLicenseEmail = -15

        ''' <summary>
        ''' License validity has expired.
        ''' </summary>
        ExpiredLicense = -16

        ''' <summary>
        ''' Subscription has expired.
        ''' </summary>
        ExpiredSubscription = -17

        ''' <summary>
        ''' The trial version is no longer valid.
        ''' </summary>
        ExpiredTrial = -18

        ''' <summary>
        ''' License has been deactivated.
        ''' </summary>
        DeactivatedLicense = -19

        ''' <summary>
        ''' The software license is not valid.
        ''' </summary>
        InvalidLicense = -20

        ''' <summary>
        ''' HMAC authentication failed.
        ''' </summary>
        InvalidHmac = -21

        ''' <summary>
        ''' The HMAC string is missing.
        ''' </summary>
        NullHmac = -22

        ''' <summary>
        ''' The License Manager operation is not defined.
        ''' </summary>
        InvalidOperation = -23

        ''' <summary>
        ''' Unknown error.
        ''' </summary>
        Undefined = -24

        ''' <summary>
        ''' The input parameters are empty. 
        ''' </summary>
        NullInputParams = -26

        ''' <summary>
        ''' The License Manager server requires a license key when the email address has been changed.
        ''' </summary>
        LicenseEmailMismatch = -32

        ''' <summary>
        ''' Connection to the License Manager failed.
        ''' </summary>
        Disconnected = -200

        ''' <summary>
        ''' Internal communication error.
        ''' </summary>
        ServerConnectionFailed = -201

        ''' <summary>
        ''' Digital signature verification failed.
        ''' </summary>
        InvalidSignature = -202

        ''' <summary>
        ''' Computer datetime manipulation is not allowed.
        ''' </summary>
        DateTimeManipulated = -203

        ''' <summary>
        ''' The public key is not valid.
        ''' </summary>
        InvalidPublicKey = -204

        ''' <summary>
        ''' The license file is missing.
        ''' </summary>
        MissingLicenseFile = -205

        ''' <summary>
        ''' Unable to save license data.
        ''' </summary>
        WriteLicenseFailed = -206
    End Enum

    ''' <summary>
    ''' Specifies whether the version of a software installed on this system is up to date.
    ''' </summary>
    Public Enum UpdateStatus
        ''' <summary>
        ''' An update is available.
        ''' </summary>
        [UpdateAvailable] = 2

        ''' <summary>
        ''' The software is already updated.
        ''' </summary>
        [UpToDate] = 1

        ''' <summary>
        ''' The application version is undefined.
        ''' </summary>
        [Undefined] = 0
    End Enum

End Namespace

''' <summary>
''' Progress states for ITaskbarList3.SetProgressState, matching the Win32 TBPFLAG values. Each
''' non-zero state is a single bit, and TBPF_NOPROGRESS = 0 removes the progress display from
''' the taskbar button.
''' </summary>
Public Enum TBPFLAG As Integer
    TBPF_NOPROGRESS = 0
    TBPF_INDETERMINATE = &H1
    TBPF_NORMAL = &H2
    TBPF_ERROR = &H4
    TBPF_PAUSED = &H8
End Enum
