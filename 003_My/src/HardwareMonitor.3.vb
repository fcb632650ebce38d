Partial Class HardwareMonitor

End Class
