<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class OptimizerAlertForm
    Inherits SelneTo.FlatUI.FlatAlert

    Private components As System.ComponentModel.IContainer
    Friend WithEvents BtnGameModeRefresh As SelneTo.FlatUI.Controls.FlatButton
    Friend WithEvents BtnGameModeSwitch As SelneTo.FlatUI.Controls.FlatButton
    Friend WithEvents LblOptimizedPrcsTime As Label
    Friend WithEvents LblOptimizedAppTime As Label
    Friend WithEvents LblCpuUsage As Label
    Friend WithEvents LblMemoryUsage As Label
    Friend WithEvents LblCpuTemp As Label
    Friend WithEvents LblGpuTemp As Label
    Friend WithEvents LblLastOptimizedApp As Label
    Friend WithEvents LblLastOptimizedPrcs As Label
    Friend WithEvents PbGpuClock As SelneTo.FlatUI.Controls.FlatProgressBar
    Friend WithEvents LblOptimizedApp As Label
    Friend WithEvents PbGpuTemp As SelneTo.FlatUI.Controls.FlatProgressBar
    Friend WithEvents LblOptimizedPrcs As Label
    Friend WithEvents PbCpuTemp As SelneTo.FlatUI.Controls.FlatProgressBar
    Friend WithEvents LblLiveOptimizationLog As Label
    Friend WithEvents LblGpuClock As Label
    Friend WithEvents TipInfo As SelneTo.FlatUI.Controls.FlatToolTip
    Friend WithEvents BWResourcesMon As System.ComponentModel.BackgroundWorker
    Friend WithEvents BWHardwareMon As System.ComponentModel.BackgroundWorker
    Friend WithEvents LblFanSpeed As Label
    Friend WithEvents PbFanSpeed As SelneTo.FlatUI.Controls.FlatProgressBar
    Friend WithEvents PnlLiveOptimization As Panel
    Friend WithEvents PnlHardwareMon As Panel
    Friend WithEvents PbMainboardTmp As SelneTo.FlatUI.Controls.FlatProgressBar
    Friend WithEvents LblMainboardTmp As Label
    Friend WithEvents PbDiskTmp As SelneTo.FlatUI.Controls.FlatProgressBar
    Friend WithEvents LblDiskTmp As Label
    Friend WithEvents PnlResourcesMon As Panel
    Friend WithEvents TrackerCpu As SelneTo.FlatUI.Controls.FlatTracker
    Friend WithEvents TrackerMemory As SelneTo.FlatUI.Controls.FlatTracker
    Friend WithEvents LblNetworkUsage As Label
    Friend WithEvents LblDiskUsage As Label
    Friend WithEvents TrackerDisk As SelneTo.FlatUI.Controls.FlatTracker
    Friend WithEvents TrackerNetwork As SelneTo.FlatUI.Controls.FlatTracker
    Friend WithEvents BtnOptimizeMemory As SelneTo.FlatUI.Controls.FlatButton
    Friend WithEvents PnlActions As Panel
    Friend WithEvents LblHdrResourcesMon As Label
    Friend WithEvents LblHdrHardwareMon As Label
    Friend WithEvents LblHdrLiveOptimization As Label
    Friend WithEvents PicProFeature2 As PictureBox
    Friend WithEvents PicProFeature1 As PictureBox
End Class
