' Shared read-only values; only an initializer or shared constructor can set them, otherwise both
' read 0.
Namespace SharedPreferences
    Public Class LicenseManagerPreferences
        Public Shared ReadOnly Property OnlineValidationTimeout As Integer
        Public Shared ReadOnly Property LicExpirationToTriggerReminder As Integer
    End Class
End Namespace
