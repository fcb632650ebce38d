' Declares a field that holds an OperationResponse from the licensing helper namespace, initially
' Nothing.
Imports SelneTo.GameBooster.Core.LicensingHelper

Partial Friend NotInheritable Class RevokeLicenseForm

    Private response As OperationResponse = Nothing

End Class
