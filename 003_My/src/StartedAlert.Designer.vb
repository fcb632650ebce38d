<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class StartedAlert
    Inherits SelneTo.FlatUI.FlatAlert

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents StartedPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents SubTitleLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
End Class
