' Declares nested types of HardwareMonitor: a two-value running/stopped state and a read-only
' alarm setting pairing a component kind with an integer threshold and a message.
Partial Class HardwareMonitor

    Public Enum MonitorState
        Running = 1
        Stopped = 2
    End Enum

    Public Structure AlarmSetting

        Private ReadOnly kind As AlarmType
        Private ReadOnly threshold As Integer
        Private ReadOnly message As String

        Public Enum AlarmType
            CPUAlarm
            GPUAlarm
            DiskAlarm
            MainboardAlarm
        End Enum

    End Structure

End Class
