' Holds the state that the main window's partial members share: a theme and cancellation source
' fixed at construction, a background worker, two flags and frame counters.
Imports System.ComponentModel
Imports SelneTo.GameBooster.Core
Imports System.Threading
Imports SelneTo.GameBooster.Core.SharedPreferences
Imports SelneTo.GameBooster.UI
Imports SelneTo.FlatUI.General
Imports SelneTo.GameBooster.UI.ApplicationThemes

Partial Friend Class MainForm

    Implements IMainForm

#Region " Variables "
    Private ReadOnly CurrentTheme As BaseTheme

    Private RegMonitor As RegistryMonitor

    ''' <summary>
    ''' Determine which edition is running. 
    ''' </summary>
    Private Edition As EditionType

    Private GameModeConfigForm As FrmGameModeConfig

    Private ReadOnly CancellationSource As CancellationTokenSource

    ''' <summary>
    ''' Shared by every MainForm instance. Being ReadOnly, it can be assigned only in its
    ''' declaration or a Shared constructor.
    ''' </summary>
    Private Shared ReadOnly RunningOptionChars As Char()


    Private BWTask As BackgroundWorker


    Private _flagA As Boolean


    Private _flagB As Boolean

    Private _frameIndex As Integer


    Private _frameCount As Integer
    Private Const FramesPerSecond As Int32 = 5

#End Region

    Public Sub New(theme As BaseTheme)
        InitializeComponent()
        CurrentTheme = theme
    End Sub

    Private Sub BtnMyGames_Click(sender As Object, e As EventArgs) Handles BtnMyGames.Click
        Call New GameLibraryForm().Show()
    End Sub

    Private Sub ItmSysPerformance_Click(sender As Object, e As EventArgs) Handles ItmSysPerformance.Click
        Call New PerfMonForm().Show()
    End Sub

    Private Sub ItmSysDiagnostics_Click(sender As Object, e As EventArgs) Handles ItmSysDiagnostics.Click, BtnSysDiagnostics.Click
        Call New SystemInfoForm().Show()
    End Sub

    Private Sub ItmSysOptimizer_Click(sender As Object, e As EventArgs) Handles ItmSysOptimizer.Click, BtnSysOptimizer.Click
        Call New TweaksForm().Show()
    End Sub

    Private Sub ItmSettings_Click(sender As Object, e As EventArgs) Handles ItmSettings.Click
        Call New SettingsForm().Show()
    End Sub

    Private Sub ItmAbout_Click(sender As Object, e As EventArgs) Handles ItmAbout.Click
        Call New AboutForm().Show()
    End Sub

    Private Sub ItmActivate_Click(sender As Object, e As EventArgs) Handles ItmActivate.Click, BtnFooterActivate.Click
        Call New LicenseForm().Show()
    End Sub

    ''' <summary>
    ''' Closes this window when the main window closes.
    ''' </summary>
    Public Sub OnMainFormClose() Implements IMainForm.OnMainFormClose
        Me.Close()
    End Sub

End Class
