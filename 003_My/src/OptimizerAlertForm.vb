' Declares the window's state: a LibreHardwareMonitor computer for sensor reads, a running flag,
' and a delegate type carrying one resource sample.
Imports System.Management
Imports GameBoosterCore
Imports GameBoosterCore.Utils
Imports LibreHardwareMonitor.Hardware
Imports SelneTo.FlatUI

Partial Class OptimizerAlertForm
    ' Data variables
    Private _computer As LibreHardwareMonitor.Hardware.Computer
    Private _isRunning As Boolean

    Private Delegate Sub ResourceSampleHandler(cpu As Double, memory As Double, disk As Double, network As Double)
End Class
