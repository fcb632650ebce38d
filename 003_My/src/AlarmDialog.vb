' Gives the alarm dialog a field recording which hardware alarm type it reports.
Partial Class AlarmDialog

    Friend _alertContext As HardwareMonitor.AlarmSetting.AlarmType

End Class
