' Holds the state for background hardware monitoring: a LibreHardwareMonitor Computer, one
' BackgroundWorker per component group (CPU, GPU, mainboard, disks) with a matching enable flag,
' and a snapshot of the latest usage figures and overheat flags. The notification flags and the
' user settings for autostart, game mode, notifications and tray minimizing are Shared, so every
' instance reads and writes the same values.
Imports Microsoft.Win32
Imports System.ComponentModel
Imports LibreHardwareMonitor.Hardware
Imports SelneTo.GameBooster.Core.SharedPreferences
Imports System.Timers

Partial Class HardwareMonitor : Implements IDisposable

    Private ReadOnly RunningOnWindows As Boolean
    Private ReadOnly Edition As EditionType

#Region " Monitoring Related Declarations "

    Private ReadOnly PcMonitor As New Computer
    Private ReadOnly CpuMonitor As BackgroundWorker
    Private ReadOnly GpuMonitor As BackgroundWorker
    Private ReadOnly MotherboardMonitor As BackgroundWorker
    Private ReadOnly DiskDevicesMonitor As BackgroundWorker
    Private Readings As SensorSnapshot
    Private cpuMonitoringEnabled As Boolean
    Private gpuMonitoringEnabled As Boolean
    Private motherboardMonitoringEnabled As Boolean
    Private diskDevicesMonitoringEnabled As Boolean

#End Region

#Region " Notification Related Declarations "

    ''' <summary>
    ''' These flags are Shared, unlike the screen-recorder flag below, so alarm and update state is
    ''' common to every HardwareMonitor instance.
    ''' </summary>
    Private Shared initialNotification As Boolean
    Private Shared gotNewUpdates As Boolean
    Private Shared cpuTempAlarm As Boolean
    Private Shared gpuTempAlarm As Boolean
    Private screenRecorderActive As Boolean

#End Region

    ''' <summary>
    ''' Releases the component workers.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each worker In {CpuMonitor, GpuMonitor, MotherboardMonitor, DiskDevicesMonitor}
            If worker IsNot Nothing Then worker.Dispose()
        Next
    End Sub

    Public Shared Property AutoStart As Boolean
    Public Shared Property GameModeEnabled As Boolean
    Public Shared Property NotificationsEnabled As Boolean
    Public Shared Property MinimizeToTray As Boolean

    ''' <summary>
    ''' Value type: assigning Readings copies all nine fields together, and the usage figures are
    ''' whole numbers.
    ''' </summary>
    Private Structure SensorSnapshot
        Public CpuUsage As Integer
        Public GpuUsage As Integer
        Public DiskUsage As Integer
        Public MemoryUsage As Integer
        Public NetworkUsage As Integer
        Public CpuOverheat As Boolean
        Public GpuOverheat As Boolean
        Public DiskOverheat As Boolean
        Public MainboardOverheat As Boolean
    End Structure

End Class
