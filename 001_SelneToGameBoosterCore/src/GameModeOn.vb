' Holds the working state for turning game mode on: the app version and edition, a base timeout
' with separate elapsed-time counters for services and processes, an XML report document, a text
' log builder, a GameModeReport, a Task Scheduler service and the game mode helper. Disposal is
' guarded the same way as in GameModeOff, so only the first Dispose call takes effect.
Imports System.ServiceProcess
Imports System.Text
Imports System.Xml
Imports Microsoft.Win32
Imports Microsoft.Win32.TaskScheduler

Public NotInheritable Class GameModeOn
    Implements IDisposable

#Region " PRIVATE FIELDS "

    Private ReadOnly appVersion As Version

    Private ReadOnly editionType As SharedPreferences.EditionType

    ''' <summary>
    ''' Fixed once the object is built, while the two elapsed-time fields below stay writable
    ''' and can change during a run.
    ''' </summary>
    Private ReadOnly timeoutBase As Double

    Private serviceElapsedTime As Double

    Private processElapsedTime As Double

    Private ReadOnly reportDocument As XmlDocument

    Private ReadOnly logBuilder As StringBuilder

    ''' <summary>
    ''' ReadOnly fixes only the reference: this GameModeReport object cannot be swapped for
    ''' another, but its public fields can still be filled in.
    ''' </summary>
    Private ReadOnly report As GameModeReport

    Private ReadOnly taskService As TaskService

    Private ReadOnly gameModeHelper As GameModeHelper

    Private isCompleted As Boolean

    ''' <summary>
    ''' Determines whether the current Game Mode object is already disposed.
    ''' </summary>
    Private isDisposed As Boolean

#End Region

#Region " IDISPOSABLE IMPLEMENTATION "

    ''' <summary>
    ''' Releases all the resources used by the <see cref="GameModeOn"/> object.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        ' Skips finalization, because the work of Dispose is already done.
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
        ' A repeated Dispose call returns here with no effect.
        If isDisposed Then
            Return
        End If

        ' Only the managed path sets isDisposed; a call with False leaves the flag unchanged.
        If disposing Then
            ' Release the current resources.
            isDisposed = True

        End If

    End Sub

#End Region

End Class
