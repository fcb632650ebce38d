' Holds the working state for turning game mode off: an XML report document, a text log builder, a
' Task Scheduler service, the game mode helper and an app activation manager, plus flags for
' completion and disposal. Disposal is guarded, so only the first Dispose call has any effect and
' later calls return immediately.
Imports System.Text
Imports System.ServiceProcess
Imports System.Security
Imports System.Security.Cryptography
Imports System.Security.Principal
Imports System.Xml
Imports Microsoft.Win32
Imports Microsoft.Win32.TaskScheduler

Public NotInheritable Class GameModeOff
    Implements IDisposable

#Region " PRIVATE FIELDS "

    Private ReadOnly appVersion As Version

    Private ReadOnly logBuilder As StringBuilder

    ''' <summary>
    ''' Not ReadOnly, unlike the other reference fields here, so the report document can be
    ''' replaced after construction.
    ''' </summary>
    Private reportDocument As XmlDocument

    Private ReadOnly taskService As TaskService

    Private ReadOnly gameModeHelper As GameModeHelper

    Private ReadOnly activationManager As ApplicationActivationManager

    ''' <summary>
    ''' Plain flag with no synchronisation, so reads and writes from several threads are not
    ''' ordered against each other.
    ''' </summary>
    Private isCompleted As Boolean

    ''' <summary>
    ''' Determines whether the current Game Mode object is already disposed.
    ''' </summary>
    Private isDisposed As Boolean

#End Region

#Region " IDISPOSABLE IMPLEMENTATION "

    ''' <summary>
    ''' Releases all the resources used by the <see cref="GameModeOff"/> object.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        ' Tells the garbage collector to skip finalization for this object, because Dispose
        ' has already run.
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
        ' Makes Dispose idempotent: a second call stops here and repeats no work.
        If isDisposed Then
            Return
        End If

        ' isDisposed is only set on this managed path, so a call with False leaves the object
        ' still marked as not disposed, and a later Dispose(True) still runs.
        If disposing Then
            ' Release the current resources.
            isDisposed = True

        End If

    End Sub

#End Region

End Class
