' Shared optimiser setting; the private constructor blocks creating instances.
Namespace SharedPreferences
    Public NotInheritable Class SystemOptimizer
        Private Sub New()
        End Sub

        Public Shared Property AutoCreateSR As Boolean
    End Class
End Namespace
