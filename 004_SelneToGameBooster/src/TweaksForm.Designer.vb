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
End Class
