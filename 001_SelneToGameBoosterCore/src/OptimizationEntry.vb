' One item of the GameModeShared entry lists (a process, service, task, registry value or visual
' effect); no member of it is read.
Friend NotInheritable Class OptimizationEntry
End Class
