' Declares a field that holds an OperationResponse from the licensing helper namespace, initially
' Nothing.
Imports SelneTo.GameBooster.Core.LicensingHelper

Partial Friend NotInheritable Class RevokeLicenseForm

    Private response As OperationResponse = Nothing

    ''' <summary>
    ''' Closes this window when the main window closes.
    ''' </summary>
    Public Sub OnMainFormClose() Implements SelneTo.GameBooster.UI.IMainForm.OnMainFormClose
        Me.Close()
    End Sub

End Class
