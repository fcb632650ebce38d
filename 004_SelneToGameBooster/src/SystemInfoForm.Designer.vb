<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SystemInfoForm
    Inherits SelneTo.FlatUI.FlatForm

    'Требуется для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ProgressPanel As System.Windows.Forms.Panel
    Friend WithEvents ProgressLabel As System.Windows.Forms.Label
    Friend WithEvents SystemInfoWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents ServiceController As System.ServiceProcess.ServiceController
    Friend WithEvents SaveReportDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ProgressBar As SelneTo.FlatUI.Controls.FlatProgressBar
    Friend WithEvents DiagnosticTabs As SelneTo.FlatUI.Controls.FlatVerticalTabControl
    Friend WithEvents OsTabPage As System.Windows.Forms.TabPage
    Friend WithEvents MotherboardTabPage As System.Windows.Forms.TabPage
    Friend WithEvents CpuTabPage As System.Windows.Forms.TabPage
    Friend WithEvents RamTabPage As System.Windows.Forms.TabPage
    Friend WithEvents GraphicsTabPage As System.Windows.Forms.TabPage
    Friend WithEvents AudioTabPage As System.Windows.Forms.TabPage
    Friend WithEvents StorageTabPage As System.Windows.Forms.TabPage
    Friend WithEvents NetworkTabPage As System.Windows.Forms.TabPage
    Friend WithEvents IconList As System.Windows.Forms.ImageList
    Friend WithEvents OsTree As SelneTo.FlatUI.Controls.FlatTreeView
    Friend WithEvents ElementMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CopyElementItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MotherboardTree As SelneTo.FlatUI.Controls.FlatTreeView
    Friend WithEvents CpuTree As SelneTo.FlatUI.Controls.FlatTreeView
    Friend WithEvents RamTree As SelneTo.FlatUI.Controls.FlatTreeView
    Friend WithEvents StorageTree As SelneTo.FlatUI.Controls.FlatTreeView
    Friend WithEvents GraphicsTree As SelneTo.FlatUI.Controls.FlatTreeView
    Friend WithEvents AudioTree As SelneTo.FlatUI.Controls.FlatTreeView
    Friend WithEvents CopyAllElementsItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OperationsSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExpandItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CollapseItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExpandAllItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OperationsSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CollapseAllItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OperationsSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OpenLocationItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoreMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RefreshItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportAsTextItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SectionItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OperatingSystemItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MotherboardItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CpuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RamItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StorageItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GraphicsItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AudioItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NetworkItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoreSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MoreSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MoreSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NetworkTree As SelneTo.FlatUI.Controls.FlatTreeView
    Friend WithEvents ToolStrip As SelneTo.FlatUI.Controls.FlatToolStrip
    Friend WithEvents PerformanceButton As SelneTo.FlatUI.Controls.FlatToolStripButton
    Friend WithEvents MoreButton As SelneTo.FlatUI.Controls.FlatToolStripButton

End Class
