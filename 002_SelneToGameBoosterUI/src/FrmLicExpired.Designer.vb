<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLicExpired
    Inherits SelneTo.FlatUI.FlatForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents HeaderLabel As Label
    Friend WithEvents SslPicture As PictureBox
    Friend WithEvents RefundPicture As PictureBox
    Friend WithEvents ActionButton As SelneTo.FlatUI.Controls.FlatButton
    Friend WithEvents FeaturesPanel As Panel
    Friend WithEvents BottomPanel As Panel
    Friend WithEvents LiveOptimizePicture As PictureBox
    Friend WithEvents WebUpdateLabel As Label
    Friend WithEvents WebUpdatePicture As PictureBox
    Friend WithEvents ComOptimizerLabel As Label
    Friend WithEvents ComOptimizerPicture As PictureBox
    Friend WithEvents SysTuneupLabel As Label
    Friend WithEvents SysTuneupPicture As PictureBox
    Friend WithEvents LiveOptimizeLabel As Label
    Friend WithEvents ContinueLink As SelneTo.FlatUI.Controls.FlatLinkLabel
End Class
