<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MainForm

    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents TrayIcon As System.Windows.Forms.NotifyIcon
    Friend WithEvents GameModeWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents RefreshGameModeWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents AnimateTrayIconTimer As System.Windows.Forms.Timer
    Friend WithEvents TrayMainMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents GameBoosterMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrayMainSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MyGamesMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SysMonitorMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrayMainSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GameModeMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefreshGameModeMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrayMainSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LiveOptimizeMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LiveOptimizeLogMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LiveOptimizeSettingsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrayMainSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SettingsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GameModeConfigMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrayMainSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CheckUpdatesMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrayMainSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
