' Exposes a shared taskbar list object and a support flag, each built lazily once.
Public NotInheritable Class TaskbarList
    Public Shared ReadOnly Property Supported As Boolean
        Get
            ' Lazy computes the value on first access and caches it.
            Return startupDetectSupport.Value
        End Get
    End Property

    Private Shared ReadOnly startupDetectSupport As Lazy(Of Boolean)
    Private Shared ReadOnly impl As Lazy(Of ITaskbarList3)
    Friend Shared ReadOnly Property Instance As ITaskbarList3
        Get
            Return impl.Value
        End Get
    End Property
End Class
