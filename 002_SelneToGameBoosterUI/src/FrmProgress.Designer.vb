<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmProgress
    Inherits SelneTo.FlatUI.FlatForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private WithEvents LblProgress As Label
    Private WithEvents PBProgress As SelneTo.FlatUI.Controls.FlatProgressBar
End Class
