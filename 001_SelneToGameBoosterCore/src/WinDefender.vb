' Holds Microsoft Defender state: its install path, the excluded paths, processes and extensions,
' and whether tamper protection is on.
Imports System.Management
Imports Microsoft.Win32

Public Class WinDefender

#Region " PRIVATE FIELDS "

    Private ReadOnly defenderPath As String

    Private excludedPaths As String()

    Private excludedProcesses As String()

    Private ReadOnly excludedExtensions As String()

    ''' <summary>
    ''' Writable, so the state can be refreshed after construction.
    ''' </summary>
    Private isTamperProtectionEnabled As Boolean

#End Region

End Class
