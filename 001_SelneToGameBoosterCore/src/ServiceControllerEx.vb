' Extends ServiceController with one added StatusWatcher property.
Imports System.ServiceProcess

Friend Class ServiceControllerEx
    Inherits ServiceController
    Public Property StatusWatcher As ServiceStatusWatcher
End Class

' The type of StatusWatcher; it holds no members.
Friend Class ServiceStatusWatcher
End Class
