<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLicExpiryReminder
    Inherits SelneTo.FlatUI.FlatAlert

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents HeaderLabel As Label
    Friend WithEvents BottomPanel As Panel
    Friend WithEvents ReminderButton As SelneTo.FlatUI.Controls.FlatButton
    Friend WithEvents ReminderPicture As PictureBox
    Friend WithEvents DetailsLabel As Label
    Friend WithEvents MainPanel As Panel
End Class
