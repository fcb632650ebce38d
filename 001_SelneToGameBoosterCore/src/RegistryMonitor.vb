' Holds the state of a watcher for one registry key path: the path passed to the constructor, the
' notification filter, the native key handle, a worker thread and a wait event, plus two events
' that report a change or an error. The filter may only be set before monitoring starts.
Imports System.IO

Partial Public Class RegistryMonitor
    Implements IDisposable

    ''' <summary>
    ''' Windows registry access-right bits for change notification, value queries and standard
    ''' read access.
    ''' </summary>
    Private Const KEY_NOTIFY As Integer = &H10
    Private Const KEY_QUERY_VALUE As Integer = 1
    Private Const STANDARD_RIGHTS_READ As Integer = &H20000

    ''' <summary>
    ''' One field per predefined registry root hive.
    ''' </summary>
    Private Shared ReadOnly HKEY_CLASSES_ROOT As IntPtr
    Private Shared ReadOnly HKEY_CURRENT_USER As IntPtr
    Private Shared ReadOnly HKEY_LOCAL_MACHINE As IntPtr
    Private Shared ReadOnly HKEY_USERS As IntPtr
    Private Shared ReadOnly HKEY_PERFORMANCE_DATA As IntPtr
    Private Shared ReadOnly HKEY_CURRENT_CONFIG As IntPtr
    Private Shared ReadOnly HKEY_DYN_DATA As IntPtr

#Region "Private Variables"
    Private keyHandle As IntPtr
    Private keyToMonitor As String
    Private monitorThread As Threading.Thread
    Private disposed As Boolean
    Private ReadOnly eventLock As New Object
    ''' <summary>
    ''' Starts unsignaled; a manual-reset event stays signaled until reset, so every waiting
    ''' thread is released.
    ''' </summary>
    Private ReadOnly evt As New Threading.ManualResetEvent(False)

#End Region

#Region "Private Fields"
    Private infilter As RegistryChangeFilters
    Private Shared ReadOnly separators As Char()

#End Region

#Region "Public Methods"
    ''' <summary>
    ''' Only stores the path; nothing is opened and no thread starts, so the filter can still be
    ''' set afterwards.
    ''' </summary>
    Public Sub New(ByVal registryKey As String)
        keyToMonitor = registryKey
    End Sub

    ''' <summary>
    ''' Stops the watcher thread, if one runs, and frees the wait event. Only the first call acts.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If disposed Then Return
        disposed = True
        evt.Set()
        If monitorThread IsNot Nothing Then monitorThread.Join()
        monitorThread = Nothing
        evt.Close()
    End Sub
#End Region

#Region "Public Properties"
    Public ReadOnly Property IsMonitoring As Boolean
        Get
            Return monitorThread IsNot Nothing
        End Get
    End Property

    Public Property RegChangeNotifyFilter() As RegistryChangeFilters
        Get
            Return infilter
        End Get
        Set(ByVal value As RegistryChangeFilters)
            ' Once monitoring has begun the filter is fixed; setting it then throws instead of
            ' being ignored.
            If IsMonitoring Then
                Throw New InvalidOperationException("Cannot change notify filter after starting to monitor.")
            End If
            infilter = value
        End Set
    End Property

#End Region

#Region "Public Events"
    Public Event RegistryChanged As EventHandler
    ''' <summary>
    ''' ErrorEventHandler comes from System.IO, which is why that namespace is imported.
    ''' </summary>
    Public Event RegistryExceptionOccurred As ErrorEventHandler
#End Region
End Class
