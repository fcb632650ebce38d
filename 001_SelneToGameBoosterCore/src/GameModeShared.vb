''' <summary>
''' Shared data for the game mode classes: scan time limits, a fixed instance GUID, writable user
''' exception lists, and many ReadOnly name lists grouped by category. The categories include
''' protected, system, browser, updater, telemetry, antivirus, vendor, driver and media items, among
''' others. It also holds OptimizationEntry arrays for processes, services, scheduled tasks,
''' registry values and visual effects. As a Friend module, its members are visible only inside this
''' assembly and need no qualifier. The exception lists are plain module fields, so assigning one
''' replaces it for every caller at once.
''' </summary>
Friend Module GameModeShared

    ''' <summary>
    ''' Specifies the maximum time allowed for scan services and processes.
    ''' </summary>
    Friend Const MaxScanTime As Integer = 500

    ''' <summary>
    ''' Specifies the maximum time allowed for scanner operations (BASE TIME UNIT).
    ''' </summary>
    Friend Const BaseTimeUnit As Integer = 1000

    ''' <summary>
    ''' Fixed GUID text; being Const, its value is compiled into each place in the assembly that
    ''' uses it.
    ''' </summary>
    Friend Const InstanceGuid As String = "2e7846dd-b84d-4e35-a2a0-99df8a4a76d5"

    ''' <summary>
    ''' These lists have no initializer, so they are Nothing until assigned. Any code that reads
    ''' them before a load sees Nothing, not an empty list.
    ''' </summary>
    Friend UserProcessExceptions As List(Of String)
    Friend UserServiceExceptions As List(Of String)
    Friend UserSchTaskExceptions As List(Of String)
    Friend UserLvExceptions As List(Of String)
    Friend UserVendorExceptions As List(Of String)
    Friend CustomItems As List(Of String)

    ''' <summary>
    ''' ReadOnly fixes only the array reference; individual elements of these arrays can still be
    ''' overwritten.
    ''' </summary>
    Friend ReadOnly ProtectedProcesses As String()
    Friend ReadOnly ProtectedServices As String()
    Friend ReadOnly SystemProcesses As String()
    Friend ReadOnly SystemServices As String()
    Friend ReadOnly WindowsAppsProcesses As String()
    Friend ReadOnly BrowserProcesses As String()
    Friend ReadOnly CloudSyncProcesses As String()
    Friend ReadOnly UpdaterProcesses As String()
    Friend ReadOnly UpdaterServices As String()
    Friend ReadOnly TelemetryServices As String()
    Friend ReadOnly TelemetryTasks As String()
    Friend ReadOnly MaintenanceTasks As String()
    Friend ReadOnly DefenderTasks As String()
    Friend ReadOnly DefenderServices As String()
    Friend ReadOnly PrintServices As String()
    Friend ReadOnly XboxServices As String()
    Friend ReadOnly GamingProcesses As String()
    Friend ReadOnly LauncherProcesses As String()
    Friend ReadOnly OverlayProcesses As String()
    Friend ReadOnly VoiceChatProcesses As String()
    Friend ReadOnly StreamingProcesses As String()
    Friend ReadOnly AntivirusProcesses As String()
    Friend ReadOnly AntivirusServices As String()
    Friend ReadOnly VendorProcesses As String()
    Friend ReadOnly VendorServices As String()
    Friend ReadOnly DriverProcesses As String()
    Friend ReadOnly DriverServices As String()
    Friend ReadOnly HardwareMonitorProcesses As String()
    Friend ReadOnly PeripheralProcesses As String()
    Friend ReadOnly MediaProcesses As String()
    Friend ReadOnly OfficeProcesses As String()
    Friend ReadOnly MessengerProcesses As String()
    Friend ReadOnly BackupProcesses As String()
    Friend ReadOnly RemoteAccessServices As String()
    Friend ReadOnly NetworkServices As String()
    Friend ReadOnly IndexingServices As String()
    Friend ReadOnly MiscellaneousServices As String()

    ''' <summary>
    ''' One OptimizationEntry array per kind of target: processes, services, scheduled tasks,
    ''' registry values and visual effects.
    ''' </summary>
    Friend ReadOnly ProcessEntries As OptimizationEntry()
    Friend ReadOnly ServiceEntries As OptimizationEntry()
    Friend ReadOnly TaskEntries As OptimizationEntry()
    Friend ReadOnly RegistryEntries As OptimizationEntry()
    Friend ReadOnly VisualEffectEntries As OptimizationEntry()

End Module
