' Holds the result of an update check: the action to take, version, licence key, error text and
' code, and release notes.
Imports System.Collections.Generic


Public Class AppUpdateInfo
    Public Property Action As AppUpdateAction
    Public Property VersionStr As String
    Public Property LicenseKey As String
    Public Property ErrorStr As String
    Public Property ErrorCode As String
    ''' <summary>
    ''' A public field rather than a property; it stays Nothing until a caller assigns a list.
    ''' </summary>
    Public ReleaseNotes As List(Of String)
End Class
