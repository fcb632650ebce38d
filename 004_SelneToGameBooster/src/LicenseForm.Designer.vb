<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class LicenseForm
    Inherits SelneTo.FlatUI.FlatForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents RegisterLicenseLabel As Label
    Friend WithEvents WelcomeLabel As Label
    Friend WithEvents RegisterLicenseButton As SelneTo.FlatUI.Controls.FlatButton
    Friend WithEvents StartTrialLabel As Label
    Friend WithEvents StartTrialButton As SelneTo.FlatUI.Controls.FlatButton
    Friend WithEvents ContinueLabel As Label
    Friend WithEvents ContinueButton As SelneTo.FlatUI.Controls.FlatButton
    Friend WithEvents ProgressSpinner As SelneTo.FlatUI.Controls.FlatProgressSpinner

End Class
