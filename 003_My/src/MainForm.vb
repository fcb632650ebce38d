' Serves as the application's menu hub: each menu item handler opens another window or dialog, and
' the Exit item closes this form. It implements IMainForm, so other code can close the main window
' through OnMainFormClose, the same path the Exit item uses. Most windows are created fresh on
' every click, while the log window is kept in a field and reused.
#Region "Imports"

Imports SelneTo.GameBooster
Imports SelneTo.GameBooster.Core
Imports SelneTo.GameBooster.Core.SharedPreferences
Imports SelneTo.GameBooster.Core.TuneEngine
Imports SelneTo.GameBooster.Core.WindowsManagement
Imports SelneTo.GameBooster.Events
Imports SelneTo.GameBooster.MonitorEngine
Imports SelneTo.GameBooster.MonitorEngine.Events
Imports SelneTo.GameBooster.Scheduler
Imports SelneTo.GameBooster.Scheduler.Events
Imports SelneTo.GameBooster.UI
Imports SelneTo.GameBooster.UI.ApplicationThemes

Imports System.Threading

#End Region

Partial Class MainForm
    Implements IMainForm

#Region "Private Members"

    ' ReSharper disable NotAccessedField.Local
    Private ReadOnly myGamesWindow As GameLibraryForm
    Private ReadOnly myProcessMonitor As ProcessMonitor
    Private ReadOnly myGameProcessWatcher As GameProcessWatcher
    Private ReadOnly myHardwareMonitor As HardwareMonitor
    ' ReSharper restore NotAccessedField.Local
    Private ReadOnly myRegistryMonitor1 As RegistryMonitor
    ' ReSharper disable once NotAccessedField.Local
    Private ReadOnly myRegistryMonitor2 As RegistryMonitor
    Private myShellWndThreadId As Integer
    Private m_TrayIconLastIcon As Integer
    Private myTimeElapsed As Integer = 0
    Private myAnimationSpeed As Integer
    Private myAnimationStep As Integer
    Private myIconIndex As Integer
    Private myIsAnimating As Boolean
    Private ReadOnly mCurrentEdition As EditionType
    Private myAnimatedTrayIcons As FrmProgress
    Private mGameModeConfiguration As FrmGameModeConfig
    Private ReadOnly myCancellationTokenSource As CancellationTokenSource

#End Region

#Region "Local Constants"

    ''' <summary>
    ''' Bit flags that combine with Or, for example 1 Or 2 Or 4 gives 7 to set message, icon and tip
    ''' together.
    ''' </summary>
    Private Const NIF_MESSAGE As Integer = 1
    Private Const NIF_ICON As Integer = 2
    Private Const NIF_TIP As Integer = 4
    Private Const MAX_TRAY_STRING_SIZE As Integer = 786
    Private Const PRODUCT_KEY As String = "YOUR_PRODUCT_KEY"
    Private Const EVAL_KEY As String = "YOUR_EVAL_KEY"
    Private Const ID_FIRST_COMMAND As Integer = 1001
    Private Const ID_SECOND_COMMAND As Integer = 1002

#End Region

#Region "Live Optimize Members"

    Private BWStartTimer As System.ComponentModel.BackgroundWorker
    Private SmartStopOptimization As Boolean = False
    Private StopLiveOptimize As Boolean = False
    Private LiveOptimizeHandle As Integer = 0
    Private AlertNumWithoutAction As Integer = 0
    Private LiveOptimizeCount As Integer
    Private Const MAX_ALERT_NUM_WITHOUT_ACTION As Integer = 5

#End Region

#Region "Window"

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Closes the main window, which ends the program.
    ''' </summary>
    Public Sub OnMainFormClose() Implements IMainForm.OnMainFormClose
        Me.Close()
    End Sub

    Private Sub GameModeConfigMenuItem_Click(sender As Object, e As EventArgs) Handles GameModeConfigMenuItem.Click
        ' Memory is passed in gigabytes as a Double, because ^ binds before / and / always divides
        ' as floating point: 17,179,869,184 bytes / 1,073,741,824 gives 16. Each click builds a
        ' new configuration window and stores only the latest one in the field.
        mGameModeConfiguration = New FrmGameModeConfig(mCurrentEdition, Environment.OSVersion.Version, My.Computer.Info.TotalPhysicalMemory / 1024 ^ 3)
        mGameModeConfiguration.Show()
    End Sub

    Private Sub CheckUpdatesMenuItem_Click(sender As Object, e As EventArgs) Handles CheckUpdatesMenuItem.Click
        ' A form shown with ShowDialog is not disposed when it closes, so Using disposes it once
        ' the modal dialog returns.
        Using dlgUpdateCheck As New FrmUpdateCheck(mCurrentEdition, _licenseInfo)
            dlgUpdateCheck.ShowDialog()
        End Using
    End Sub

    Private Sub LiveOptimizeLogMenuItem_Click(sender As Object, e As EventArgs) Handles LiveOptimizeLogMenuItem.Click
        ' A modeless form is disposed when it closes, and calling Show on it would then throw, so
        ' a new LogAlert is created only when none exists or the last one was closed.
        If _logAlert Is Nothing OrElse _logAlert.IsDisposed Then _logAlert = New LogAlert()
        _logAlert.Show()
    End Sub

    Private Sub GameBoosterMenuItem_Click(sender As Object, e As EventArgs) Handles GameBoosterMenuItem.Click
        ' The fully qualified name selects the MainForm type in SelneTo.GameBooster, built with a
        ' LightTheme. Each click opens another window.
        Call New SelneTo.GameBooster.MainForm(New LightTheme()).Show()
    End Sub

    Private Sub MyGamesMenuItem_Click(sender As Object, e As EventArgs) Handles MyGamesMenuItem.Click
        ' Each click opens a separate library window and keeps no reference to it.
        Call New GameLibraryForm().Show()
    End Sub

    Private Sub SysMonitorMenuItem_Click(sender As Object, e As EventArgs) Handles SysMonitorMenuItem.Click
        Call New PerfMonForm().Show()
    End Sub

    Private Sub SettingsMenuItem_Click(sender As Object, e As EventArgs) Handles SettingsMenuItem.Click
        Call New SettingsForm().Show()
    End Sub

    Private Sub ExitMenuItem_Click(sender As Object, e As EventArgs) Handles ExitMenuItem.Click
        ' Uses the same close path as IMainForm callers, so both ways of exiting behave the same.
        OnMainFormClose()
    End Sub

#End Region

End Class
