Imports SelneTo
Imports SelneTo.FlatUI.Controls
Imports SelneTo.GameBooster.UI

Partial Friend NotInheritable Class RevokeLicenseForm
    Inherits FlatUI.FlatForm
    Implements IMainForm

    Private Components As System.ComponentModel.IContainer

    Friend WithEvents RevokeWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents InfoLabel As System.Windows.Forms.Label
    Friend WithEvents RevokeButton As FlatButton
    Friend WithEvents ProgressSpinner As FlatUI.Controls.FlatProgressSpinner

End Class
