' Holds the working state for refreshing game mode while it is active. It combines the edition,
' base timeout and elapsed-time counters of GameModeOn with the activation manager of GameModeOff,
' along with an XML report document, a text log builder, a GameModeReport, a Task Scheduler
' service and the game mode helper. It also imports WMI and Windows Forms. Disposal follows the
' same guarded pattern as the other two game mode classes.
Imports System.Management
Imports System.ServiceProcess
Imports System.Text
Imports System.Windows.Forms
Imports System.Xml
Imports Microsoft.Win32
Imports Microsoft.Win32.TaskScheduler

Public NotInheritable Class GameModeRefresh
    Implements IDisposable

#Region " PRIVATE FIELDS "

    Private ReadOnly appVersion As Version

    Private ReadOnly editionType As SharedPreferences.EditionType

    Private ReadOnly timeoutBase As Double

    Private serviceElapsedTime As Double

    Private processElapsedTime As Double

    ''' <summary>
    ''' Writable, as in GameModeOff, so the report document can be replaced during a refresh,
    ''' while the GameModeReport reference stays fixed.
    ''' </summary>
    Private reportDocument As XmlDocument

    Private ReadOnly logBuilder As StringBuilder

    Private ReadOnly report As GameModeReport

    Private ReadOnly taskService As TaskService

    Private ReadOnly gameModeHelper As GameModeHelper

    ''' <summary>
    ''' ComImport object; constructing it creates the COM activation class described in
    ''' ApplicationActivationManager.
    ''' </summary>
    Private ReadOnly activationManager As ApplicationActivationManager

    Private isCompleted As Boolean

    ''' <summary>
    ''' Determines whether the current Game Mode object is already disposed.
    ''' </summary>
    Private isDisposed As Boolean

#End Region

#Region " IDISPOSABLE IMPLEMENTATION "

    ''' <summary>
    ''' Releases all the resources used by the <see cref="GameModeRefresh"/> object.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        ' Skips finalization, because Dispose has already done the cleanup.
        GC.SuppressFinalize(Me)
    End Sub

    ''' <summary>
    ''' Releases the resources used by the current instance.
    ''' </summary>
    ''' <param name="disposing">
    ''' If True, it releases all the resources used by the current instance of
    ''' this class. If False, it releases only unmanaged resources.
    ''' </param>
    Private Sub Dispose(disposing As Boolean)
        ' Guard that makes repeated Dispose calls harmless.
        If isDisposed Then
            Return
        End If

        ' Only the managed path marks the object disposed; Dispose(False) leaves isDisposed
        ' False.
        If disposing Then
            ' Release the current resources.
            isDisposed = True

        End If

    End Sub

#End Region

End Class
