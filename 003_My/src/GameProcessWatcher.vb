' Declares the state of a game process watcher that tracks one current game entry at a time. The
' registry monitor, the background worker and the initial-scan flag are ReadOnly, so they can only
' be assigned while the watcher is constructed. GameEntry groups what is recorded about a launched
' game, from process id and start time to its paths, arguments and classification.
Imports System.ComponentModel
Imports SelneTo.GameBooster.Core

Partial Friend Class GameProcessWatcher
    Implements IDisposable

#Region "PRIVATE DEFINITIONS"
    Private ReadOnly _initialScan As Boolean
    Private ReadOnly _registryMonitor As RegistryMonitor
    Private _currentGame As GameEntry
    Private ReadOnly _worker As BackgroundWorker
    Private _isRunning As Boolean
    Private _disposedValue As Boolean

#Region "Routines to identify when the game is executed and stopped"
    Private Class GameEntry
        Public _processId As Integer
        Public _gameId As Integer
        Public _startTime As Date
        Public _gameName As String
        Public _installFolder As String         '-> Folder used
        Public _executablePath As String
        Public _iconPath As String
        Public _launchArguments As String       '-> Any parameters to be considered
        Public _source As MyGames.GameSource
        Public _gameType As MyGames.GameType
        Public _platform As MyGames.GamePlatform
        Public _status As MyGames.GameExecutionStatus
    End Class

    ''' <summary>
    ''' Unknown is zero, so a ProcessState variable that was never assigned reads as Unknown.
    ''' </summary>
    Private Enum ProcessState
        Unknown = 0
        Running = 1
        Stopped = 2
    End Enum
#End Region

    ''' <summary>
    ''' Stops the registry monitor and the worker; only the first call acts.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If _disposedValue Then Return
        If _registryMonitor IsNot Nothing Then _registryMonitor.Dispose()
        If _worker IsNot Nothing Then _worker.Dispose()
        _disposedValue = True
    End Sub

    ''' <summary>
    ''' RunState has no zero member, so an unassigned RunState value matches neither Running nor
    ''' Stopped.
    ''' </summary>
    Public Enum RunState
        Running = 1
        Stopped = 2
    End Enum

#End Region

End Class
