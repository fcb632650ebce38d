' Extends ServiceController with one added StatusWatcher property.
Imports System.ServiceProcess

Friend Class ServiceControllerEx
    Inherits ServiceController
    Public Property StatusWatcher As A5nrZt3P5oAfvMh4WdgkcEyhSFB7rNixNg3LBV_f4nnCHP8A0j85WDJw4g2LnvOUl7MAeuxN_Pv8lM4fA2fIWxc
End Class

' The type of StatusWatcher; its name is kept as the file gives it, and it holds no members.
Friend Class A5nrZt3P5oAfvMh4WdgkcEyhSFB7rNixNg3LBV_f4nnCHP8A0j85WDJw4g2LnvOUl7MAeuxN_Pv8lM4fA2fIWxc
End Class
