<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLicMsgBox
    Inherits SelneTo.FlatUI.FlatAlert

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents BottomPanel As Panel
    Friend WithEvents MainPanel As Panel
    Friend WithEvents StatusPicture As PictureBox
    Friend WithEvents MessageLabel As Label
    Friend WithEvents SupportButton As SelneTo.FlatUI.Controls.FlatButton
    Friend WithEvents ContinueButton As SelneTo.FlatUI.Controls.FlatButton
    Friend WithEvents FixButton As SelneTo.FlatUI.Controls.FlatButton
End Class
