<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DefragForm
    Inherits SelneTo.FlatUI.FlatForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DefragWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents CloseButton As SelneTo.FlatUI.Controls.FlatButton
    Friend WithEvents DefragReportLabel As System.Windows.Forms.Label
    Friend WithEvents BottomPanel As System.Windows.Forms.Panel
    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents ProgressPicture As System.Windows.Forms.PictureBox
    Friend WithEvents DefragProgressBar As SelneTo.FlatUI.Controls.FlatProgressBar
    Friend WithEvents DefragFilePathLabel As System.Windows.Forms.Label
End Class
