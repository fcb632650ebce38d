<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class AlarmDialog
    Inherits SelneTo.FlatUI.FlatAlert

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainPanel As Panel
    Friend WithEvents BottomPanel As Panel
    Friend WithEvents DetailsLabel As Label
    Friend WithEvents IgnoreButton As SelneTo.FlatUI.Controls.FlatButton
    Friend WithEvents OkButton As SelneTo.FlatUI.Controls.FlatButton
    Friend WithEvents AlarmIcon As PictureBox
    Friend WithEvents HeaderLabel As Label
End Class
