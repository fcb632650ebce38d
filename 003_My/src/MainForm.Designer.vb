<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MainForm

    Inherits SelneTo.GameBooster.UI.FrmMain

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'Required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TrayMainMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.GameBoosterMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrayMainSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.MyGamesMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SysMonitorMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrayMainSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.GameModeMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshGameModeMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrayMainSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.LiveOptimizeMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LiveOptimizeLogMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LiveOptimizeSettingsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrayMainSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.SettingsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GameModeConfigMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrayMainSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.CheckUpdatesMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrayMainSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrayIcon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.GameModeWorker = New System.ComponentModel.BackgroundWorker()
        Me.RefreshGameModeWorker = New System.ComponentModel.BackgroundWorker()
        Me.AnimateTrayIconTimer = New System.Windows.Forms.Timer(Me.components)
        Me.TrayMainMenu.SuspendLayout()
        Me.SuspendLayout()
        Me.GameBoosterMenuItem.Name = "GameBoosterMenuItem"
        Me.GameBoosterMenuItem.Text = "Game Booster"
        Me.TrayMainSeparator1.Name = "TrayMainSeparator1"
        Me.MyGamesMenuItem.Name = "MyGamesMenuItem"
        Me.MyGamesMenuItem.Text = "My Games"
        Me.SysMonitorMenuItem.Name = "SysMonitorMenuItem"
        Me.SysMonitorMenuItem.Text = "System Monitor"
        Me.TrayMainSeparator2.Name = "TrayMainSeparator2"
        Me.GameModeMenuItem.Name = "GameModeMenuItem"
        Me.GameModeMenuItem.Text = "Game Mode"
        Me.RefreshGameModeMenuItem.Name = "RefreshGameModeMenuItem"
        Me.RefreshGameModeMenuItem.Text = "Refresh Game Mode"
        Me.TrayMainSeparator3.Name = "TrayMainSeparator3"
        Me.LiveOptimizeMenuItem.Name = "LiveOptimizeMenuItem"
        Me.LiveOptimizeMenuItem.Text = "Live Optimize"
        Me.LiveOptimizeLogMenuItem.Name = "LiveOptimizeLogMenuItem"
        Me.LiveOptimizeLogMenuItem.Text = "Live Optimize Log"
        Me.LiveOptimizeSettingsMenuItem.Name = "LiveOptimizeSettingsMenuItem"
        Me.LiveOptimizeSettingsMenuItem.Text = "Live Optimize Settings"
        Me.TrayMainSeparator4.Name = "TrayMainSeparator4"
        Me.SettingsMenuItem.Name = "SettingsMenuItem"
        Me.SettingsMenuItem.Text = "Settings"
        Me.GameModeConfigMenuItem.Name = "GameModeConfigMenuItem"
        Me.GameModeConfigMenuItem.Text = "Game Mode Configuration"
        Me.TrayMainSeparator5.Name = "TrayMainSeparator5"
        Me.CheckUpdatesMenuItem.Name = "CheckUpdatesMenuItem"
        Me.CheckUpdatesMenuItem.Text = "Check for Updates"
        Me.TrayMainSeparator6.Name = "TrayMainSeparator6"
        Me.ExitMenuItem.Name = "ExitMenuItem"
        Me.ExitMenuItem.Text = "Exit"
        Me.TrayMainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GameBoosterMenuItem, Me.TrayMainSeparator1, Me.MyGamesMenuItem, Me.SysMonitorMenuItem, Me.TrayMainSeparator2, Me.GameModeMenuItem, Me.RefreshGameModeMenuItem, Me.TrayMainSeparator3, Me.LiveOptimizeMenuItem, Me.LiveOptimizeLogMenuItem, Me.LiveOptimizeSettingsMenuItem, Me.TrayMainSeparator4, Me.SettingsMenuItem, Me.GameModeConfigMenuItem, Me.TrayMainSeparator5, Me.CheckUpdatesMenuItem, Me.TrayMainSeparator6, Me.ExitMenuItem})
        Me.TrayMainMenu.Name = "TrayMainMenu"
        Me.TrayIcon.ContextMenuStrip = Me.TrayMainMenu
        Me.TrayIcon.Icon = System.Drawing.SystemIcons.Application
        Me.TrayIcon.Text = "Game Booster"
        Me.TrayIcon.Visible = True
        Me.GameModeWorker.WorkerReportsProgress = True
        Me.GameModeWorker.WorkerSupportsCancellation = True
        Me.RefreshGameModeWorker.WorkerReportsProgress = True
        Me.RefreshGameModeWorker.WorkerSupportsCancellation = True
        Me.AnimateTrayIconTimer.Interval = 100
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 400)
        Me.ContextMenuStrip = Me.TrayMainMenu
        Me.Icon = System.Drawing.SystemIcons.Application
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Game Booster"
        Me.TrayMainMenu.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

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
