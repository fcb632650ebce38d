<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CreditsForm
    Inherits SelneTo.FlatUI.FlatForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TxtCredits As SelneTo.FlatUI.Controls.FlatTextBox

    Friend WithEvents LblHeader As Label
End Class
