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

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.PnlResourcesMon = New Panel()
        Me.LblHdrResourcesMon = New Label()
        Me.LblCpuUsage = New Label()
        Me.TrackerCpu = New SelneTo.FlatUI.Controls.FlatTracker()
        Me.LblMemoryUsage = New Label()
        Me.TrackerMemory = New SelneTo.FlatUI.Controls.FlatTracker()
        Me.LblDiskUsage = New Label()
        Me.TrackerDisk = New SelneTo.FlatUI.Controls.FlatTracker()
        Me.LblNetworkUsage = New Label()
        Me.TrackerNetwork = New SelneTo.FlatUI.Controls.FlatTracker()
        Me.PnlHardwareMon = New Panel()
        Me.LblHdrHardwareMon = New Label()
        Me.PicProFeature1 = New PictureBox()
        Me.LblCpuTemp = New Label()
        Me.PbCpuTemp = New SelneTo.FlatUI.Controls.FlatProgressBar()
        Me.LblGpuTemp = New Label()
        Me.PbGpuTemp = New SelneTo.FlatUI.Controls.FlatProgressBar()
        Me.LblGpuClock = New Label()
        Me.PbGpuClock = New SelneTo.FlatUI.Controls.FlatProgressBar()
        Me.LblFanSpeed = New Label()
        Me.PbFanSpeed = New SelneTo.FlatUI.Controls.FlatProgressBar()
        Me.LblMainboardTmp = New Label()
        Me.PbMainboardTmp = New SelneTo.FlatUI.Controls.FlatProgressBar()
        Me.LblDiskTmp = New Label()
        Me.PbDiskTmp = New SelneTo.FlatUI.Controls.FlatProgressBar()
        Me.PnlLiveOptimization = New Panel()
        Me.LblHdrLiveOptimization = New Label()
        Me.PicProFeature2 = New PictureBox()
        Me.LblLiveOptimizationLog = New Label()
        Me.LblLastOptimizedApp = New Label()
        Me.LblOptimizedApp = New Label()
        Me.LblOptimizedAppTime = New Label()
        Me.LblLastOptimizedPrcs = New Label()
        Me.LblOptimizedPrcs = New Label()
        Me.LblOptimizedPrcsTime = New Label()
        Me.PnlActions = New Panel()
        Me.BtnGameModeSwitch = New SelneTo.FlatUI.Controls.FlatButton()
        Me.BtnGameModeRefresh = New SelneTo.FlatUI.Controls.FlatButton()
        Me.BtnOptimizeMemory = New SelneTo.FlatUI.Controls.FlatButton()
        Me.TipInfo = New SelneTo.FlatUI.Controls.FlatToolTip()
        Me.BWResourcesMon = New System.ComponentModel.BackgroundWorker()
        Me.BWHardwareMon = New System.ComponentModel.BackgroundWorker()
        Me.SuspendLayout()
        Me.PnlResourcesMon.Location = New System.Drawing.Point(0, 0)
        Me.PnlResourcesMon.Size = New System.Drawing.Size(310, 150)
        Me.PnlResourcesMon.Name = "PnlResourcesMon"
        Me.LblHdrResourcesMon.Location = New System.Drawing.Point(12, 6)
        Me.LblHdrResourcesMon.Size = New System.Drawing.Size(284, 20)
        Me.LblHdrResourcesMon.Text = "Resources"
        Me.LblHdrResourcesMon.Name = "LblHdrResourcesMon"
        Me.LblCpuUsage.Location = New System.Drawing.Point(12, 32)
        Me.LblCpuUsage.Size = New System.Drawing.Size(140, 20)
        Me.LblCpuUsage.Text = "CPU"
        Me.LblCpuUsage.Name = "LblCpuUsage"
        Me.TrackerCpu.Location = New System.Drawing.Point(156, 32)
        Me.TrackerCpu.Size = New System.Drawing.Size(140, 20)
        Me.TrackerCpu.Name = "TrackerCpu"
        Me.LblMemoryUsage.Location = New System.Drawing.Point(12, 60)
        Me.LblMemoryUsage.Size = New System.Drawing.Size(140, 20)
        Me.LblMemoryUsage.Text = "Memory"
        Me.LblMemoryUsage.Name = "LblMemoryUsage"
        Me.TrackerMemory.Location = New System.Drawing.Point(156, 60)
        Me.TrackerMemory.Size = New System.Drawing.Size(140, 20)
        Me.TrackerMemory.Name = "TrackerMemory"
        Me.LblDiskUsage.Location = New System.Drawing.Point(12, 88)
        Me.LblDiskUsage.Size = New System.Drawing.Size(140, 20)
        Me.LblDiskUsage.Text = "Disk"
        Me.LblDiskUsage.Name = "LblDiskUsage"
        Me.TrackerDisk.Location = New System.Drawing.Point(156, 88)
        Me.TrackerDisk.Size = New System.Drawing.Size(140, 20)
        Me.TrackerDisk.Name = "TrackerDisk"
        Me.LblNetworkUsage.Location = New System.Drawing.Point(12, 116)
        Me.LblNetworkUsage.Size = New System.Drawing.Size(140, 20)
        Me.LblNetworkUsage.Text = "Network"
        Me.LblNetworkUsage.Name = "LblNetworkUsage"
        Me.TrackerNetwork.Location = New System.Drawing.Point(156, 116)
        Me.TrackerNetwork.Size = New System.Drawing.Size(140, 20)
        Me.TrackerNetwork.Name = "TrackerNetwork"
        Me.PnlHardwareMon.Location = New System.Drawing.Point(0, 150)
        Me.PnlHardwareMon.Size = New System.Drawing.Size(310, 206)
        Me.PnlHardwareMon.Name = "PnlHardwareMon"
        Me.LblHdrHardwareMon.Location = New System.Drawing.Point(12, 6)
        Me.LblHdrHardwareMon.Size = New System.Drawing.Size(240, 20)
        Me.LblHdrHardwareMon.Text = "Hardware"
        Me.LblHdrHardwareMon.Name = "LblHdrHardwareMon"
        Me.PicProFeature1.Location = New System.Drawing.Point(272, 6)
        Me.PicProFeature1.Size = New System.Drawing.Size(24, 24)
        Me.PicProFeature1.Name = "PicProFeature1"
        Me.LblCpuTemp.Location = New System.Drawing.Point(12, 32)
        Me.LblCpuTemp.Size = New System.Drawing.Size(140, 20)
        Me.LblCpuTemp.Text = "CPU temperature"
        Me.LblCpuTemp.Name = "LblCpuTemp"
        Me.PbCpuTemp.Location = New System.Drawing.Point(156, 32)
        Me.PbCpuTemp.Size = New System.Drawing.Size(140, 20)
        Me.PbCpuTemp.Name = "PbCpuTemp"
        Me.LblGpuTemp.Location = New System.Drawing.Point(12, 60)
        Me.LblGpuTemp.Size = New System.Drawing.Size(140, 20)
        Me.LblGpuTemp.Text = "GPU temperature"
        Me.LblGpuTemp.Name = "LblGpuTemp"
        Me.PbGpuTemp.Location = New System.Drawing.Point(156, 60)
        Me.PbGpuTemp.Size = New System.Drawing.Size(140, 20)
        Me.PbGpuTemp.Name = "PbGpuTemp"
        Me.LblGpuClock.Location = New System.Drawing.Point(12, 88)
        Me.LblGpuClock.Size = New System.Drawing.Size(140, 20)
        Me.LblGpuClock.Text = "GPU clock"
        Me.LblGpuClock.Name = "LblGpuClock"
        Me.PbGpuClock.Location = New System.Drawing.Point(156, 88)
        Me.PbGpuClock.Size = New System.Drawing.Size(140, 20)
        Me.PbGpuClock.Name = "PbGpuClock"
        Me.LblFanSpeed.Location = New System.Drawing.Point(12, 116)
        Me.LblFanSpeed.Size = New System.Drawing.Size(140, 20)
        Me.LblFanSpeed.Text = "Fan speed"
        Me.LblFanSpeed.Name = "LblFanSpeed"
        Me.PbFanSpeed.Location = New System.Drawing.Point(156, 116)
        Me.PbFanSpeed.Size = New System.Drawing.Size(140, 20)
        Me.PbFanSpeed.Name = "PbFanSpeed"
        Me.LblMainboardTmp.Location = New System.Drawing.Point(12, 144)
        Me.LblMainboardTmp.Size = New System.Drawing.Size(140, 20)
        Me.LblMainboardTmp.Text = "Mainboard temperature"
        Me.LblMainboardTmp.Name = "LblMainboardTmp"
        Me.PbMainboardTmp.Location = New System.Drawing.Point(156, 144)
        Me.PbMainboardTmp.Size = New System.Drawing.Size(140, 20)
        Me.PbMainboardTmp.Name = "PbMainboardTmp"
        Me.LblDiskTmp.Location = New System.Drawing.Point(12, 172)
        Me.LblDiskTmp.Size = New System.Drawing.Size(140, 20)
        Me.LblDiskTmp.Text = "Disk temperature"
        Me.LblDiskTmp.Name = "LblDiskTmp"
        Me.PbDiskTmp.Location = New System.Drawing.Point(156, 172)
        Me.PbDiskTmp.Size = New System.Drawing.Size(140, 20)
        Me.PbDiskTmp.Name = "PbDiskTmp"
        Me.PnlLiveOptimization.Location = New System.Drawing.Point(0, 356)
        Me.PnlLiveOptimization.Size = New System.Drawing.Size(310, 150)
        Me.PnlLiveOptimization.Name = "PnlLiveOptimization"
        Me.LblHdrLiveOptimization.Location = New System.Drawing.Point(12, 6)
        Me.LblHdrLiveOptimization.Size = New System.Drawing.Size(240, 20)
        Me.LblHdrLiveOptimization.Text = "Live optimization"
        Me.LblHdrLiveOptimization.Name = "LblHdrLiveOptimization"
        Me.PicProFeature2.Location = New System.Drawing.Point(272, 6)
        Me.PicProFeature2.Size = New System.Drawing.Size(24, 24)
        Me.PicProFeature2.Name = "PicProFeature2"
        Me.LblLiveOptimizationLog.Location = New System.Drawing.Point(12, 30)
        Me.LblLiveOptimizationLog.Size = New System.Drawing.Size(284, 20)
        Me.LblLiveOptimizationLog.Text = "No optimization yet."
        Me.LblLiveOptimizationLog.Name = "LblLiveOptimizationLog"
        Me.LblLastOptimizedApp.Location = New System.Drawing.Point(12, 56)
        Me.LblLastOptimizedApp.Size = New System.Drawing.Size(140, 20)
        Me.LblLastOptimizedApp.Text = "Last optimized app"
        Me.LblLastOptimizedApp.Name = "LblLastOptimizedApp"
        Me.LblOptimizedApp.Location = New System.Drawing.Point(156, 56)
        Me.LblOptimizedApp.Size = New System.Drawing.Size(140, 20)
        Me.LblOptimizedApp.Name = "LblOptimizedApp"
        Me.LblOptimizedAppTime.Location = New System.Drawing.Point(156, 78)
        Me.LblOptimizedAppTime.Size = New System.Drawing.Size(140, 20)
        Me.LblOptimizedAppTime.Name = "LblOptimizedAppTime"
        Me.LblLastOptimizedPrcs.Location = New System.Drawing.Point(12, 100)
        Me.LblLastOptimizedPrcs.Size = New System.Drawing.Size(140, 20)
        Me.LblLastOptimizedPrcs.Text = "Last optimized process"
        Me.LblLastOptimizedPrcs.Name = "LblLastOptimizedPrcs"
        Me.LblOptimizedPrcs.Location = New System.Drawing.Point(156, 100)
        Me.LblOptimizedPrcs.Size = New System.Drawing.Size(140, 20)
        Me.LblOptimizedPrcs.Name = "LblOptimizedPrcs"
        Me.LblOptimizedPrcsTime.Location = New System.Drawing.Point(156, 122)
        Me.LblOptimizedPrcsTime.Size = New System.Drawing.Size(140, 20)
        Me.LblOptimizedPrcsTime.Name = "LblOptimizedPrcsTime"
        Me.PnlActions.Location = New System.Drawing.Point(0, 506)
        Me.PnlActions.Size = New System.Drawing.Size(310, 44)
        Me.PnlActions.Name = "PnlActions"
        Me.BtnGameModeSwitch.Location = New System.Drawing.Point(12, 8)
        Me.BtnGameModeSwitch.Size = New System.Drawing.Size(90, 28)
        Me.BtnGameModeSwitch.Text = "Game mode"
        Me.BtnGameModeSwitch.Name = "BtnGameModeSwitch"
        Me.BtnGameModeRefresh.Location = New System.Drawing.Point(108, 8)
        Me.BtnGameModeRefresh.Size = New System.Drawing.Size(90, 28)
        Me.BtnGameModeRefresh.Text = "Refresh"
        Me.BtnGameModeRefresh.Name = "BtnGameModeRefresh"
        Me.BtnOptimizeMemory.Location = New System.Drawing.Point(204, 8)
        Me.BtnOptimizeMemory.Size = New System.Drawing.Size(94, 28)
        Me.BtnOptimizeMemory.Text = "Free memory"
        Me.BtnOptimizeMemory.Name = "BtnOptimizeMemory"
        Me.PnlResourcesMon.Controls.AddRange(New System.Windows.Forms.Control() {Me.TrackerNetwork, Me.LblNetworkUsage, Me.TrackerDisk, Me.LblDiskUsage, Me.TrackerMemory, Me.LblMemoryUsage, Me.TrackerCpu, Me.LblCpuUsage, Me.LblHdrResourcesMon})
        Me.PnlHardwareMon.Controls.AddRange(New System.Windows.Forms.Control() {Me.PbDiskTmp, Me.LblDiskTmp, Me.PbMainboardTmp, Me.LblMainboardTmp, Me.PbFanSpeed, Me.LblFanSpeed, Me.PbGpuClock, Me.LblGpuClock, Me.PbGpuTemp, Me.LblGpuTemp, Me.PbCpuTemp, Me.LblCpuTemp, Me.PicProFeature1, Me.LblHdrHardwareMon})
        Me.PnlLiveOptimization.Controls.AddRange(New System.Windows.Forms.Control() {Me.LblOptimizedPrcsTime, Me.LblOptimizedPrcs, Me.LblLastOptimizedPrcs, Me.LblOptimizedAppTime, Me.LblOptimizedApp, Me.LblLastOptimizedApp, Me.LblLiveOptimizationLog, Me.PicProFeature2, Me.LblHdrLiveOptimization})
        Me.PnlActions.Controls.AddRange(New System.Windows.Forms.Control() {Me.BtnOptimizeMemory, Me.BtnGameModeRefresh, Me.BtnGameModeSwitch})
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(310, 550)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Live Optimizer"
        Me.Name = "OptimizerAlertForm"
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.PnlActions, Me.PnlLiveOptimization, Me.PnlHardwareMon, Me.PnlResourcesMon})
        Me.ResumeLayout(False)
    End Sub
End Class
