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


    ''' <summary>
    ''' Closes this window when the main window closes.
    ''' </summary>
    Public Sub OnMainFormClose() Implements IMainForm.OnMainFormClose
        Me.Close()
    End Sub

End Class
