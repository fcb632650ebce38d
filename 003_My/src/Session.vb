' Holds application-wide state in module fields that any code in the assembly can read and
' replace. It also holds the field and enum parts of a log writer and of a list filter. Except for
' the message list, the fields start at their type defaults (Nothing, False, zero) until other
' code assigns them. LogWriter's stream is Shared, so every instance writes through the same
' writer.
Imports System.IO
Imports System.Threading
Imports BrightIdeasSoftware
Imports SelneTo.GameBooster.Core
Imports SelneTo.GameBooster.UI

Friend Module AppState

    '*********************************************************************************************************

#Region "Base"

    Friend _isRegistered As Boolean
    Friend _currentSession As Session
    Friend _statusMessage As String
    ''' <summary>
    ''' ReadOnly fixes only the list reference; items can still be added and removed.
    ''' </summary>
    Friend ReadOnly _pendingMessages As List(Of String) = New List(Of String)
    Friend _logAlert As LogAlert
    Friend _upgradeForm As FrmUpgrade
    Friend _licenseInfo As LicensingHelper.LicenseInfo
    Friend _dataFolder As String
    Friend _randomSource As Random
    Friend _appVersion As Version

#End Region

    '*********************************************************************************************************

#Region "Other"

    Public _flatTheme As SelneTo.FlatUI.Themes.IFlatControlTheme
    Public _controlMode As SelneTo.FlatUI.Controls.ControlUIMode
    Public _accentColor As Color
    Public _menuRenderer As ToolStripRenderer
    Friend _uiContext As SynchronizationContext
    Friend _isBusy As Boolean

#End Region

End Module

#Region "Warning System Classes"

Partial Friend Class LogWriter
    Implements IDisposable

#Region "Private definitions"
    Private Shared _logFile As StreamWriter
    Private disposedValue As Boolean
#End Region

    ''' <summary>
    ''' Closes the shared log file; only the first call acts.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If disposedValue Then Return
        If _logFile IsNot Nothing Then _logFile.Dispose()
        _logFile = Nothing
        disposedValue = True
    End Sub

    ''' <summary>
    ''' The values rise with severity, so two levels can be compared as numbers.
    ''' </summary>
    Public Enum LogLevel
        Info = 0
        Warning = 1
        [Error] = 2
    End Enum

End Class

Partial Friend Class ObjectListFilter
    Implements IModelFilter

    ''' <summary>
    ''' ReadOnly means the filter text can only be assigned when the filter is constructed.
    ''' </summary>
    Private ReadOnly _filterText As String

    ''' <summary>
    ''' Keeps an object whose text holds the filter text, in any case; an empty filter keeps all.
    ''' </summary>
    Public Function Filter(modelObject As Object) As Boolean Implements IModelFilter.Filter
        If String.IsNullOrEmpty(_filterText) Then Return True
        Return modelObject IsNot Nothing AndAlso modelObject.ToString().IndexOf(_filterText, StringComparison.OrdinalIgnoreCase) >= 0
    End Function
End Class

#End Region

' The type of AppState._currentSession; it holds no members.
Friend Class Session
End Class
