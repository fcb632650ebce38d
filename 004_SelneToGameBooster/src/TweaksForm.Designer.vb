Imports System.ComponentModel
Imports SelneTo.FlatUI.Controls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class TweaksForm
    Inherits SelneTo.FlatUI.FlatForm

    Private components As System.ComponentModel.IContainer

    Friend WithEvents TreeTweaks As FlatTreeView
    Friend WithEvents DescriptionLabel As Label
    Friend WithEvents TitleLabel As Label
    Friend WithEvents MoreMenu As ContextMenuStrip
    Friend WithEvents RestoreBackupItem As ToolStripMenuItem
    Friend WithEvents RestoreFileDialog As OpenFileDialog
    Friend WithEvents ImageList As ImageList
    Friend WithEvents SysToolsMenu As ContextMenuStrip
    Friend WithEvents DisplayConfigItem As ToolStripMenuItem
    Friend WithEvents PerformanceOptionsItem As ToolStripMenuItem
    Friend WithEvents SysToolsSeparator1 As ToolStripSeparator
    Friend WithEvents GameControllerItem As ToolStripMenuItem
    Friend WithEvents SoundDevicesItem As ToolStripMenuItem
    Friend WithEvents MouseItem As ToolStripMenuItem
    Friend WithEvents KeyboardItem As ToolStripMenuItem
    Friend WithEvents SysToolsSeparator2 As ToolStripSeparator
    Friend WithEvents PowerPlanItem As ToolStripMenuItem
    Friend WithEvents StartupProgramsItem As ToolStripMenuItem
    Friend WithEvents PerformanceMonitorItem As ToolStripMenuItem
    Friend WithEvents SysToolsSeparator3 As ToolStripSeparator
    Friend WithEvents DiskCleanupItem As ToolStripMenuItem
    Friend WithEvents TaskManagerItem As ToolStripMenuItem
    Friend WithEvents SysToolsSeparator5 As ToolStripSeparator
    Friend WithEvents DirectXItem As ToolStripMenuItem
    Friend WithEvents MemoryDiagnosticItem As ToolStripMenuItem
    Friend WithEvents ProgramsItem As ToolStripMenuItem
    Friend WithEvents DiskManagementItem As ToolStripMenuItem
    Friend WithEvents ServicesManagerItem As ToolStripMenuItem
    Friend WithEvents ScheduledTasksItem As ToolStripMenuItem
    Friend WithEvents InternetOptionsItem As ToolStripMenuItem
    Friend WithEvents SavedGamesItem As ToolStripMenuItem
    Friend WithEvents SysToolsSeparator6 As ToolStripSeparator
    Friend WithEvents SysToolsSeparator4 As ToolStripSeparator
    Friend WithEvents MainSplitContainer As SplitContainer
    Friend WithEvents OptimizeCheckBox As FlatCheckBox
    Friend WithEvents SysToolsSeparator7 As ToolStripSeparator
    Friend WithEvents RecommendLabel As Label
    Friend WithEvents RecommendHeaderLabel As Label
    Friend WithEvents MoreSeparator1 As ToolStripSeparator
    Friend WithEvents HelpItem As ToolStripMenuItem
    Friend WithEvents AutoSystemRestoreItem As ToolStripMenuItem
    Friend WithEvents ApplyWorker As BackgroundWorker
    Friend WithEvents HeaderToolStrip As FlatToolStrip
    Friend WithEvents ApplyButton As FlatToolStripButton
    Friend WithEvents SysToolsButton As FlatToolStripButton
    Friend WithEvents MoreButton As FlatToolStripButton

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TreeTweaks = New FlatTreeView()
        Me.DescriptionLabel = New Label()
        Me.TitleLabel = New Label()
        Me.MoreMenu = New ContextMenuStrip(Me.components)
        Me.RestoreBackupItem = New ToolStripMenuItem()
        Me.RestoreFileDialog = New OpenFileDialog()
        Me.ImageList = New ImageList(Me.components)
        Me.SysToolsMenu = New ContextMenuStrip(Me.components)
        Me.DisplayConfigItem = New ToolStripMenuItem()
        Me.PerformanceOptionsItem = New ToolStripMenuItem()
        Me.SysToolsSeparator1 = New ToolStripSeparator()
        Me.GameControllerItem = New ToolStripMenuItem()
        Me.SoundDevicesItem = New ToolStripMenuItem()
        Me.MouseItem = New ToolStripMenuItem()
        Me.KeyboardItem = New ToolStripMenuItem()
        Me.SysToolsSeparator2 = New ToolStripSeparator()
        Me.PowerPlanItem = New ToolStripMenuItem()
        Me.StartupProgramsItem = New ToolStripMenuItem()
        Me.PerformanceMonitorItem = New ToolStripMenuItem()
        Me.SysToolsSeparator3 = New ToolStripSeparator()
        Me.DiskCleanupItem = New ToolStripMenuItem()
        Me.TaskManagerItem = New ToolStripMenuItem()
        Me.SysToolsSeparator5 = New ToolStripSeparator()
        Me.DirectXItem = New ToolStripMenuItem()
        Me.MemoryDiagnosticItem = New ToolStripMenuItem()
        Me.ProgramsItem = New ToolStripMenuItem()
        Me.DiskManagementItem = New ToolStripMenuItem()
        Me.ServicesManagerItem = New ToolStripMenuItem()
        Me.ScheduledTasksItem = New ToolStripMenuItem()
        Me.InternetOptionsItem = New ToolStripMenuItem()
        Me.SavedGamesItem = New ToolStripMenuItem()
        Me.SysToolsSeparator6 = New ToolStripSeparator()
        Me.SysToolsSeparator4 = New ToolStripSeparator()
        Me.MainSplitContainer = New SplitContainer()
        Me.OptimizeCheckBox = New FlatCheckBox()
        Me.SysToolsSeparator7 = New ToolStripSeparator()
        Me.RecommendLabel = New Label()
        Me.RecommendHeaderLabel = New Label()
        Me.MoreSeparator1 = New ToolStripSeparator()
        Me.HelpItem = New ToolStripMenuItem()
        Me.AutoSystemRestoreItem = New ToolStripMenuItem()
        Me.ApplyWorker = New BackgroundWorker()
        Me.HeaderToolStrip = New FlatToolStrip()
        Me.ApplyButton = New FlatToolStripButton()
        Me.SysToolsButton = New FlatToolStripButton()
        Me.MoreButton = New FlatToolStripButton()
        Me.SuspendLayout()
        Me.TreeTweaks.Name = "TreeTweaks"
        Me.TreeTweaks.Location = New System.Drawing.Point(12, 36)
        Me.TreeTweaks.Size = New System.Drawing.Size(150, 24)
        Me.DescriptionLabel.Name = "DescriptionLabel"
        Me.DescriptionLabel.Text = "Description Label"
        Me.DescriptionLabel.Location = New System.Drawing.Point(168, 36)
        Me.DescriptionLabel.Size = New System.Drawing.Size(150, 24)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Text = "Title Label"
        Me.TitleLabel.Location = New System.Drawing.Point(324, 36)
        Me.TitleLabel.Size = New System.Drawing.Size(150, 24)
        Me.MoreMenu.Name = "MoreMenu"
        Me.RestoreBackupItem.Name = "RestoreBackupItem"
        Me.RestoreBackupItem.Text = "Restore Backup Item"
        Me.SysToolsMenu.Name = "SysToolsMenu"
        Me.DisplayConfigItem.Name = "DisplayConfigItem"
        Me.DisplayConfigItem.Text = "Display Config Item"
        Me.PerformanceOptionsItem.Name = "PerformanceOptionsItem"
        Me.PerformanceOptionsItem.Text = "Performance Options Item"
        Me.SysToolsSeparator1.Name = "SysToolsSeparator1"
        Me.GameControllerItem.Name = "GameControllerItem"
        Me.GameControllerItem.Text = "Controller Item"
        Me.SoundDevicesItem.Name = "SoundDevicesItem"
        Me.SoundDevicesItem.Text = "Sound Devices Item"
        Me.MouseItem.Name = "MouseItem"
        Me.MouseItem.Text = "Mouse Item"
        Me.KeyboardItem.Name = "KeyboardItem"
        Me.KeyboardItem.Text = "Keyboard Item"
        Me.SysToolsSeparator2.Name = "SysToolsSeparator2"
        Me.PowerPlanItem.Name = "PowerPlanItem"
        Me.PowerPlanItem.Text = "Power Plan Item"
        Me.StartupProgramsItem.Name = "StartupProgramsItem"
        Me.StartupProgramsItem.Text = "Startup Programs Item"
        Me.PerformanceMonitorItem.Name = "PerformanceMonitorItem"
        Me.PerformanceMonitorItem.Text = "Performance Monitor Item"
        Me.SysToolsSeparator3.Name = "SysToolsSeparator3"
        Me.DiskCleanupItem.Name = "DiskCleanupItem"
        Me.DiskCleanupItem.Text = "Cleanup Item"
        Me.TaskManagerItem.Name = "TaskManagerItem"
        Me.TaskManagerItem.Text = "Manager Item"
        Me.SysToolsSeparator5.Name = "SysToolsSeparator5"
        Me.DirectXItem.Name = "DirectXItem"
        Me.DirectXItem.Text = "Direct X Item"
        Me.MemoryDiagnosticItem.Name = "MemoryDiagnosticItem"
        Me.MemoryDiagnosticItem.Text = "Memory Diagnostic Item"
        Me.ProgramsItem.Name = "ProgramsItem"
        Me.ProgramsItem.Text = "Programs Item"
        Me.DiskManagementItem.Name = "DiskManagementItem"
        Me.DiskManagementItem.Text = "Management Item"
        Me.ServicesManagerItem.Name = "ServicesManagerItem"
        Me.ServicesManagerItem.Text = "Services Manager Item"
        Me.ScheduledTasksItem.Name = "ScheduledTasksItem"
        Me.ScheduledTasksItem.Text = "Scheduled Tasks Item"
        Me.InternetOptionsItem.Name = "InternetOptionsItem"
        Me.InternetOptionsItem.Text = "Internet Options Item"
        Me.SavedGamesItem.Name = "SavedGamesItem"
        Me.SavedGamesItem.Text = "Saved Games Item"
        Me.SysToolsSeparator6.Name = "SysToolsSeparator6"
        Me.SysToolsSeparator4.Name = "SysToolsSeparator4"
        Me.MainSplitContainer.Name = "MainSplitContainer"
        Me.MainSplitContainer.Location = New System.Drawing.Point(480, 36)
        Me.MainSplitContainer.Size = New System.Drawing.Size(150, 24)
        Me.OptimizeCheckBox.Name = "OptimizeCheckBox"
        Me.OptimizeCheckBox.Text = "Optimize Check Box"
        Me.OptimizeCheckBox.Location = New System.Drawing.Point(12, 66)
        Me.OptimizeCheckBox.Size = New System.Drawing.Size(150, 24)
        Me.SysToolsSeparator7.Name = "SysToolsSeparator7"
        Me.RecommendLabel.Name = "RecommendLabel"
        Me.RecommendLabel.Text = "Recommend Label"
        Me.RecommendLabel.Location = New System.Drawing.Point(168, 66)
        Me.RecommendLabel.Size = New System.Drawing.Size(150, 24)
        Me.RecommendHeaderLabel.Name = "RecommendHeaderLabel"
        Me.RecommendHeaderLabel.Text = "Recommend Header Label"
        Me.RecommendHeaderLabel.Location = New System.Drawing.Point(324, 66)
        Me.RecommendHeaderLabel.Size = New System.Drawing.Size(150, 24)
        Me.MoreSeparator1.Name = "MoreSeparator1"
        Me.HelpItem.Name = "HelpItem"
        Me.HelpItem.Text = "Item"
        Me.AutoSystemRestoreItem.Name = "AutoSystemRestoreItem"
        Me.AutoSystemRestoreItem.Text = "System Restore Item"
        Me.HeaderToolStrip.Name = "HeaderToolStrip"
        Me.HeaderToolStrip.Dock = System.Windows.Forms.DockStyle.Top
        Me.ApplyButton.Name = "ApplyButton"
        Me.ApplyButton.Text = "Apply Button"
        Me.SysToolsButton.Name = "SysToolsButton"
        Me.SysToolsButton.Text = "Tools Button"
        Me.MoreButton.Name = "MoreButton"
        Me.MoreButton.Text = "Button"
        Me.MoreMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RestoreBackupItem, Me.DisplayConfigItem, Me.PerformanceOptionsItem, Me.SysToolsSeparator1, Me.GameControllerItem, Me.SoundDevicesItem, Me.MouseItem, Me.KeyboardItem, Me.SysToolsSeparator2, Me.PowerPlanItem, Me.StartupProgramsItem, Me.PerformanceMonitorItem, Me.SysToolsSeparator3, Me.DiskCleanupItem, Me.TaskManagerItem, Me.SysToolsSeparator5, Me.DirectXItem, Me.MemoryDiagnosticItem, Me.ProgramsItem, Me.DiskManagementItem, Me.ServicesManagerItem, Me.ScheduledTasksItem, Me.InternetOptionsItem, Me.SavedGamesItem, Me.SysToolsSeparator6, Me.SysToolsSeparator4, Me.SysToolsSeparator7, Me.MoreSeparator1, Me.HelpItem, Me.AutoSystemRestoreItem})
        Me.HeaderToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ApplyButton, Me.SysToolsButton, Me.MoreButton})
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "TweaksForm"
        Me.Text = "System Optimizer"
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.TreeTweaks, Me.DescriptionLabel, Me.TitleLabel, Me.MainSplitContainer, Me.OptimizeCheckBox, Me.RecommendLabel, Me.RecommendHeaderLabel, Me.HeaderToolStrip})
        Me.ResumeLayout(False)
    End Sub
End Class
