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


    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ProgressPanel = New System.Windows.Forms.Panel()
        Me.ProgressLabel = New System.Windows.Forms.Label()
        Me.SystemInfoWorker = New System.ComponentModel.BackgroundWorker()
        Me.ServiceController = New System.ServiceProcess.ServiceController()
        Me.SaveReportDialog = New System.Windows.Forms.SaveFileDialog()
        Me.ProgressBar = New SelneTo.FlatUI.Controls.FlatProgressBar()
        Me.DiagnosticTabs = New SelneTo.FlatUI.Controls.FlatVerticalTabControl()
        Me.OsTabPage = New System.Windows.Forms.TabPage()
        Me.MotherboardTabPage = New System.Windows.Forms.TabPage()
        Me.CpuTabPage = New System.Windows.Forms.TabPage()
        Me.RamTabPage = New System.Windows.Forms.TabPage()
        Me.GraphicsTabPage = New System.Windows.Forms.TabPage()
        Me.AudioTabPage = New System.Windows.Forms.TabPage()
        Me.StorageTabPage = New System.Windows.Forms.TabPage()
        Me.NetworkTabPage = New System.Windows.Forms.TabPage()
        Me.IconList = New System.Windows.Forms.ImageList(Me.components)
        Me.OsTree = New SelneTo.FlatUI.Controls.FlatTreeView()
        Me.ElementMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopyElementItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MotherboardTree = New SelneTo.FlatUI.Controls.FlatTreeView()
        Me.CpuTree = New SelneTo.FlatUI.Controls.FlatTreeView()
        Me.RamTree = New SelneTo.FlatUI.Controls.FlatTreeView()
        Me.StorageTree = New SelneTo.FlatUI.Controls.FlatTreeView()
        Me.GraphicsTree = New SelneTo.FlatUI.Controls.FlatTreeView()
        Me.AudioTree = New SelneTo.FlatUI.Controls.FlatTreeView()
        Me.CopyAllElementsItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OperationsSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExpandItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CollapseItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExpandAllItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OperationsSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CollapseAllItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OperationsSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.OpenLocationItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoreMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RefreshItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportAsTextItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SectionItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OperatingSystemItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MotherboardItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CpuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RamItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StorageItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GraphicsItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AudioItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NetworkItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoreSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.MoreSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.MoreSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.NetworkTree = New SelneTo.FlatUI.Controls.FlatTreeView()
        Me.ToolStrip = New SelneTo.FlatUI.Controls.FlatToolStrip()
        Me.PerformanceButton = New SelneTo.FlatUI.Controls.FlatToolStripButton()
        Me.MoreButton = New SelneTo.FlatUI.Controls.FlatToolStripButton()
        Me.SuspendLayout()
        Me.ProgressPanel.Name = "ProgressPanel"
        Me.ProgressPanel.Location = New System.Drawing.Point(12, 36)
        Me.ProgressPanel.Size = New System.Drawing.Size(150, 24)
        Me.ProgressLabel.Name = "ProgressLabel"
        Me.ProgressLabel.Text = "Progress Label"
        Me.ProgressLabel.Location = New System.Drawing.Point(168, 36)
        Me.ProgressLabel.Size = New System.Drawing.Size(150, 24)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Location = New System.Drawing.Point(324, 36)
        Me.ProgressBar.Size = New System.Drawing.Size(150, 24)
        Me.DiagnosticTabs.Name = "DiagnosticTabs"
        Me.DiagnosticTabs.Location = New System.Drawing.Point(480, 36)
        Me.DiagnosticTabs.Size = New System.Drawing.Size(150, 24)
        Me.OsTabPage.Name = "OsTabPage"
        Me.OsTabPage.Text = "Tab Page"
        Me.MotherboardTabPage.Name = "MotherboardTabPage"
        Me.MotherboardTabPage.Text = "Motherboard Tab Page"
        Me.CpuTabPage.Name = "CpuTabPage"
        Me.CpuTabPage.Text = "Tab Page"
        Me.RamTabPage.Name = "RamTabPage"
        Me.RamTabPage.Text = "Tab Page"
        Me.GraphicsTabPage.Name = "GraphicsTabPage"
        Me.GraphicsTabPage.Text = "Graphics Tab Page"
        Me.AudioTabPage.Name = "AudioTabPage"
        Me.AudioTabPage.Text = "Audio Tab Page"
        Me.StorageTabPage.Name = "StorageTabPage"
        Me.StorageTabPage.Text = "Storage Tab Page"
        Me.NetworkTabPage.Name = "NetworkTabPage"
        Me.NetworkTabPage.Text = "Network Tab Page"
        Me.OsTree.Name = "OsTree"
        Me.OsTree.Location = New System.Drawing.Point(12, 66)
        Me.OsTree.Size = New System.Drawing.Size(150, 24)
        Me.ElementMenu.Name = "ElementMenu"
        Me.CopyElementItem.Name = "CopyElementItem"
        Me.CopyElementItem.Text = "Element Item"
        Me.MotherboardTree.Name = "MotherboardTree"
        Me.MotherboardTree.Location = New System.Drawing.Point(168, 66)
        Me.MotherboardTree.Size = New System.Drawing.Size(150, 24)
        Me.CpuTree.Name = "CpuTree"
        Me.CpuTree.Location = New System.Drawing.Point(324, 66)
        Me.CpuTree.Size = New System.Drawing.Size(150, 24)
        Me.RamTree.Name = "RamTree"
        Me.RamTree.Location = New System.Drawing.Point(480, 66)
        Me.RamTree.Size = New System.Drawing.Size(150, 24)
        Me.StorageTree.Name = "StorageTree"
        Me.StorageTree.Location = New System.Drawing.Point(12, 96)
        Me.StorageTree.Size = New System.Drawing.Size(150, 24)
        Me.GraphicsTree.Name = "GraphicsTree"
        Me.GraphicsTree.Location = New System.Drawing.Point(168, 96)
        Me.GraphicsTree.Size = New System.Drawing.Size(150, 24)
        Me.AudioTree.Name = "AudioTree"
        Me.AudioTree.Location = New System.Drawing.Point(324, 96)
        Me.AudioTree.Size = New System.Drawing.Size(150, 24)
        Me.CopyAllElementsItem.Name = "CopyAllElementsItem"
        Me.CopyAllElementsItem.Text = "All Elements Item"
        Me.OperationsSeparator1.Name = "OperationsSeparator1"
        Me.ExpandItem.Name = "ExpandItem"
        Me.ExpandItem.Text = "Expand Item"
        Me.CollapseItem.Name = "CollapseItem"
        Me.CollapseItem.Text = "Collapse Item"
        Me.ExpandAllItem.Name = "ExpandAllItem"
        Me.ExpandAllItem.Text = "Expand All Item"
        Me.OperationsSeparator2.Name = "OperationsSeparator2"
        Me.CollapseAllItem.Name = "CollapseAllItem"
        Me.CollapseAllItem.Text = "Collapse All Item"
        Me.OperationsSeparator3.Name = "OperationsSeparator3"
        Me.OpenLocationItem.Name = "OpenLocationItem"
        Me.OpenLocationItem.Text = "Location Item"
        Me.MoreMenu.Name = "MoreMenu"
        Me.RefreshItem.Name = "RefreshItem"
        Me.RefreshItem.Text = "Refresh Item"
        Me.HelpItem.Name = "HelpItem"
        Me.HelpItem.Text = "Item"
        Me.ExportAsTextItem.Name = "ExportAsTextItem"
        Me.ExportAsTextItem.Text = "Export As Text Item"
        Me.SectionItem.Name = "SectionItem"
        Me.SectionItem.Text = "Section Item"
        Me.OperatingSystemItem.Name = "OperatingSystemItem"
        Me.OperatingSystemItem.Text = "Operating System Item"
        Me.MotherboardItem.Name = "MotherboardItem"
        Me.MotherboardItem.Text = "Motherboard Item"
        Me.CpuItem.Name = "CpuItem"
        Me.CpuItem.Text = "Item"
        Me.RamItem.Name = "RamItem"
        Me.RamItem.Text = "Item"
        Me.StorageItem.Name = "StorageItem"
        Me.StorageItem.Text = "Storage Item"
        Me.GraphicsItem.Name = "GraphicsItem"
        Me.GraphicsItem.Text = "Graphics Item"
        Me.AudioItem.Name = "AudioItem"
        Me.AudioItem.Text = "Audio Item"
        Me.NetworkItem.Name = "NetworkItem"
        Me.NetworkItem.Text = "Network Item"
        Me.MoreSeparator1.Name = "MoreSeparator1"
        Me.MoreSeparator2.Name = "MoreSeparator2"
        Me.MoreSeparator3.Name = "MoreSeparator3"
        Me.NetworkTree.Name = "NetworkTree"
        Me.NetworkTree.Location = New System.Drawing.Point(480, 96)
        Me.NetworkTree.Size = New System.Drawing.Size(150, 24)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Dock = System.Windows.Forms.DockStyle.Top
        Me.PerformanceButton.Name = "PerformanceButton"
        Me.PerformanceButton.Text = "Performance Button"
        Me.MoreButton.Name = "MoreButton"
        Me.MoreButton.Text = "Button"
        Me.DiagnosticTabs.Controls.AddRange(New System.Windows.Forms.Control() {Me.OsTabPage, Me.MotherboardTabPage, Me.CpuTabPage, Me.RamTabPage, Me.GraphicsTabPage, Me.AudioTabPage, Me.StorageTabPage, Me.NetworkTabPage})
        Me.ElementMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyElementItem, Me.CopyAllElementsItem, Me.OperationsSeparator1, Me.ExpandItem, Me.CollapseItem, Me.ExpandAllItem, Me.OperationsSeparator2, Me.CollapseAllItem, Me.OperationsSeparator3, Me.OpenLocationItem, Me.RefreshItem, Me.HelpItem, Me.ExportAsTextItem, Me.SectionItem, Me.OperatingSystemItem, Me.MotherboardItem, Me.CpuItem, Me.RamItem, Me.StorageItem, Me.GraphicsItem, Me.AudioItem, Me.NetworkItem, Me.MoreSeparator1, Me.MoreSeparator2, Me.MoreSeparator3})
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PerformanceButton, Me.MoreButton})
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "SystemInfoForm"
        Me.Text = "System Diagnostics"
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.ProgressPanel, Me.ProgressLabel, Me.ProgressBar, Me.DiagnosticTabs, Me.OsTree, Me.MotherboardTree, Me.CpuTree, Me.RamTree, Me.StorageTree, Me.GraphicsTree, Me.AudioTree, Me.NetworkTree, Me.ToolStrip})
        Me.ResumeLayout(False)
    End Sub
End Class
