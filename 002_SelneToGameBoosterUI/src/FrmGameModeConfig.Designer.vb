<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial NotInheritable Class FrmGameModeConfig
    Inherits FlatUI.FlatForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PnlBtm As Panel
    Friend WithEvents ImgLstComponents As ImageList
    Friend WithEvents MnuMain As ContextMenuStrip
    Friend WithEvents MnuItmExclude As ToolStripMenuItem
    Friend WithEvents MnuMainSprtr1 As ToolStripSeparator
    Friend WithEvents MnuItmOpenLocation As ToolStripMenuItem
    Friend WithEvents MnuItmProperties As ToolStripMenuItem
    Friend WithEvents BWGetProcesses As System.ComponentModel.BackgroundWorker
    Friend WithEvents BWGetServices As System.ComponentModel.BackgroundWorker
    Friend WithEvents BWGetSchTasks As System.ComponentModel.BackgroundWorker
    Friend WithEvents MnuCustomize As ContextMenuStrip
    Friend WithEvents MnuItmEditSrvcs As ToolStripMenuItem
    Friend WithEvents MnuItmEditPrcs As ToolStripMenuItem
    Friend WithEvents MnuItmEditSchTasks As ToolStripMenuItem
    Friend WithEvents MnuCustomizeSprtr1 As ToolStripSeparator
    Friend WithEvents MnuItmEditExcludedPrcs As ToolStripMenuItem
    Friend WithEvents MnuItmEditExcludedSrvcs As ToolStripMenuItem
    Friend WithEvents MnuItmEditExcludedSchTasks As ToolStripMenuItem
    Friend WithEvents MnuMainSprtr2 As ToolStripSeparator
    Friend WithEvents MnuItmSearchOnline As ToolStripMenuItem
    Friend WithEvents MnuMainSprtr3 As ToolStripSeparator
    Friend WithEvents MnuItmRefresh As ToolStripMenuItem
    Friend WithEvents TipInfo As FlatUI.Controls.FlatToolTip
    Friend WithEvents TabGameModeConfig As FlatUI.Controls.FlatTabControl
    Friend WithEvents TabPageSysFeatures As TabPage
    Friend WithEvents TabPageOptimizations As TabPage
    Friend WithEvents TabPageApps As TabPage
    Friend WithEvents TabPageSvcs As TabPage
    Friend WithEvents TabPageSchTasks As TabPage
    Friend WithEvents LstViewSchTasks As ObjectListViewEx
    Friend WithEvents ColSchTaskName As BrightIdeasSoftware.OLVColumn
    Friend WithEvents ColSchTaskDescription As BrightIdeasSoftware.OLVColumn
    Friend WithEvents ColSchTaskPath As BrightIdeasSoftware.OLVColumn
    Friend WithEvents PnlSchTasksOptions As FlatUI.Controls.FlatPanel
    Friend WithEvents LnkDeselectAllSchTasks As FlatUI.Controls.FlatLinkLabel
    Friend WithEvents LnkSelectAllSchTasks As FlatUI.Controls.FlatLinkLabel
    Friend WithEvents LstViewSvcs As ObjectListViewEx
    Friend WithEvents ColSvcName As BrightIdeasSoftware.OLVColumn
    Friend WithEvents ColSvcDescription As BrightIdeasSoftware.OLVColumn
    Friend WithEvents ColSvcImpact As BrightIdeasSoftware.OLVColumn
    Friend WithEvents PnlSvcsOptions As FlatUI.Controls.FlatPanel
    Friend WithEvents LnkDeselectAllSvcs As FlatUI.Controls.FlatLinkLabel
    Friend WithEvents LnkSelectAllSvcs As FlatUI.Controls.FlatLinkLabel
    Friend WithEvents TreeLstViewApps As ObjectTreeViewEx
    Friend WithEvents ColAppName As BrightIdeasSoftware.OLVColumn
    Friend WithEvents ColAppImpact As BrightIdeasSoftware.OLVColumn
    Friend WithEvents PnlAppsOptions As FlatUI.Controls.FlatPanel
    Friend WithEvents LnkDeselectAllApps As FlatUI.Controls.FlatLinkLabel
    Friend WithEvents LnkSelectAllApps As FlatUI.Controls.FlatLinkLabel
    Friend WithEvents ColAppMemory As BrightIdeasSoftware.OLVColumn
    Friend WithEvents ColAppCPU As BrightIdeasSoftware.OLVColumn
    Friend WithEvents ColSvcMemory As BrightIdeasSoftware.OLVColumn
    Friend WithEvents ColSvcCPU As BrightIdeasSoftware.OLVColumn
    Friend WithEvents LstViewSysFeatures As ObjectListViewEx
    Friend WithEvents BWGetApps As System.ComponentModel.BackgroundWorker
    Friend WithEvents ImgLst As System.Windows.Forms.ImageList
    Friend WithEvents ColAppType As BrightIdeasSoftware.OLVColumn
    Friend WithEvents ColSysFeatureText As BrightIdeasSoftware.OLVColumn
    Friend WithEvents PnlSysFeaturesOptions As FlatUI.Controls.FlatPanel
    Friend WithEvents LnkDeselectAllSysFeatures As FlatUI.Controls.FlatLinkLabel
    Friend WithEvents LnkSelectAllSysFeatures As FlatUI.Controls.FlatLinkLabel
    Friend WithEvents PnlOptimizationsOptions As FlatUI.Controls.FlatPanel
    Friend WithEvents LnkDeselectAllOptimizations As FlatUI.Controls.FlatLinkLabel
    Friend WithEvents LnkSelectAllOptimizations As FlatUI.Controls.FlatLinkLabel
    Friend WithEvents LstViewOptimizations As ObjectListViewEx
    Friend WithEvents ColOptimizationText As BrightIdeasSoftware.OLVColumn
    Friend WithEvents BWDefenderTPState As System.ComponentModel.BackgroundWorker
    Friend WithEvents ColSchTaskPublisher As BrightIdeasSoftware.OLVColumn
    Friend WithEvents LnkBuildAppsCache As FlatUI.Controls.FlatLinkLabel
    Friend WithEvents LblBuildAppsCache As Label
    Friend WithEvents Spinner As FlatUI.Controls.FlatProgressSpinner
    Friend WithEvents BtnCustomize As FlatUI.Controls.FlatButton
    Friend WithEvents BtnOK As FlatUI.Controls.FlatButton
    Friend WithEvents BtnCancel As FlatUI.Controls.FlatButton
    Friend WithEvents ColAppDisk As BrightIdeasSoftware.OLVColumn
    Friend WithEvents ColSvcDisk As BrightIdeasSoftware.OLVColumn

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TabGameModeConfig = New FlatUI.Controls.FlatTabControl()
        Me.TabPageSysFeatures = New TabPage()
        Me.TabPageOptimizations = New TabPage()
        Me.TabPageApps = New TabPage()
        Me.TabPageSvcs = New TabPage()
        Me.TabPageSchTasks = New TabPage()
        Me.LstViewSysFeatures = New ObjectListViewEx()
        Me.PnlSysFeaturesOptions = New FlatUI.Controls.FlatPanel()
        Me.LnkSelectAllSysFeatures = New FlatUI.Controls.FlatLinkLabel()
        Me.LnkDeselectAllSysFeatures = New FlatUI.Controls.FlatLinkLabel()
        Me.LstViewOptimizations = New ObjectListViewEx()
        Me.PnlOptimizationsOptions = New FlatUI.Controls.FlatPanel()
        Me.LnkSelectAllOptimizations = New FlatUI.Controls.FlatLinkLabel()
        Me.LnkDeselectAllOptimizations = New FlatUI.Controls.FlatLinkLabel()
        Me.TreeLstViewApps = New ObjectTreeViewEx()
        Me.PnlAppsOptions = New FlatUI.Controls.FlatPanel()
        Me.LnkSelectAllApps = New FlatUI.Controls.FlatLinkLabel()
        Me.LnkDeselectAllApps = New FlatUI.Controls.FlatLinkLabel()
        Me.Spinner = New FlatUI.Controls.FlatProgressSpinner()
        Me.LblBuildAppsCache = New Label()
        Me.LnkBuildAppsCache = New FlatUI.Controls.FlatLinkLabel()
        Me.LstViewSvcs = New ObjectListViewEx()
        Me.PnlSvcsOptions = New FlatUI.Controls.FlatPanel()
        Me.LnkSelectAllSvcs = New FlatUI.Controls.FlatLinkLabel()
        Me.LnkDeselectAllSvcs = New FlatUI.Controls.FlatLinkLabel()
        Me.LstViewSchTasks = New ObjectListViewEx()
        Me.PnlSchTasksOptions = New FlatUI.Controls.FlatPanel()
        Me.LnkSelectAllSchTasks = New FlatUI.Controls.FlatLinkLabel()
        Me.LnkDeselectAllSchTasks = New FlatUI.Controls.FlatLinkLabel()
        Me.ColSysFeatureText = New BrightIdeasSoftware.OLVColumn()
        Me.ColOptimizationText = New BrightIdeasSoftware.OLVColumn()
        Me.ColAppName = New BrightIdeasSoftware.OLVColumn()
        Me.ColAppType = New BrightIdeasSoftware.OLVColumn()
        Me.ColAppImpact = New BrightIdeasSoftware.OLVColumn()
        Me.ColAppMemory = New BrightIdeasSoftware.OLVColumn()
        Me.ColAppCPU = New BrightIdeasSoftware.OLVColumn()
        Me.ColAppDisk = New BrightIdeasSoftware.OLVColumn()
        Me.ColSvcName = New BrightIdeasSoftware.OLVColumn()
        Me.ColSvcDescription = New BrightIdeasSoftware.OLVColumn()
        Me.ColSvcImpact = New BrightIdeasSoftware.OLVColumn()
        Me.ColSvcMemory = New BrightIdeasSoftware.OLVColumn()
        Me.ColSvcCPU = New BrightIdeasSoftware.OLVColumn()
        Me.ColSvcDisk = New BrightIdeasSoftware.OLVColumn()
        Me.ColSchTaskName = New BrightIdeasSoftware.OLVColumn()
        Me.ColSchTaskDescription = New BrightIdeasSoftware.OLVColumn()
        Me.ColSchTaskPath = New BrightIdeasSoftware.OLVColumn()
        Me.ColSchTaskPublisher = New BrightIdeasSoftware.OLVColumn()
        Me.PnlBtm = New Panel()
        Me.BtnCustomize = New FlatUI.Controls.FlatButton()
        Me.BtnOK = New FlatUI.Controls.FlatButton()
        Me.BtnCancel = New FlatUI.Controls.FlatButton()
        Me.MnuMain = New ContextMenuStrip(Me.components)
        Me.MnuItmExclude = New ToolStripMenuItem()
        Me.MnuMainSprtr1 = New ToolStripSeparator()
        Me.MnuItmOpenLocation = New ToolStripMenuItem()
        Me.MnuItmProperties = New ToolStripMenuItem()
        Me.MnuMainSprtr2 = New ToolStripSeparator()
        Me.MnuItmSearchOnline = New ToolStripMenuItem()
        Me.MnuMainSprtr3 = New ToolStripSeparator()
        Me.MnuItmRefresh = New ToolStripMenuItem()
        Me.MnuCustomize = New ContextMenuStrip(Me.components)
        Me.MnuItmEditPrcs = New ToolStripMenuItem()
        Me.MnuItmEditSrvcs = New ToolStripMenuItem()
        Me.MnuItmEditSchTasks = New ToolStripMenuItem()
        Me.MnuCustomizeSprtr1 = New ToolStripSeparator()
        Me.MnuItmEditExcludedPrcs = New ToolStripMenuItem()
        Me.MnuItmEditExcludedSrvcs = New ToolStripMenuItem()
        Me.MnuItmEditExcludedSchTasks = New ToolStripMenuItem()
        Me.ImgLstComponents = New ImageList(Me.components)
        Me.ImgLst = New System.Windows.Forms.ImageList(Me.components)
        Me.TipInfo = New FlatUI.Controls.FlatToolTip()
        Me.BWGetApps = New System.ComponentModel.BackgroundWorker()
        Me.BWGetProcesses = New System.ComponentModel.BackgroundWorker()
        Me.BWGetServices = New System.ComponentModel.BackgroundWorker()
        Me.BWGetSchTasks = New System.ComponentModel.BackgroundWorker()
        Me.BWDefenderTPState = New System.ComponentModel.BackgroundWorker()
        Me.SuspendLayout()
        Me.TabGameModeConfig.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabGameModeConfig.Name = "TabGameModeConfig"
        Me.TabPageSysFeatures.Text = "System Features"
        Me.TabPageSysFeatures.Name = "TabPageSysFeatures"
        Me.TabPageOptimizations.Text = "Optimizations"
        Me.TabPageOptimizations.Name = "TabPageOptimizations"
        Me.TabPageApps.Text = "Applications"
        Me.TabPageApps.Name = "TabPageApps"
        Me.TabPageSvcs.Text = "Services"
        Me.TabPageSvcs.Name = "TabPageSvcs"
        Me.TabPageSchTasks.Text = "Scheduled Tasks"
        Me.TabPageSchTasks.Name = "TabPageSchTasks"
        Me.LstViewSysFeatures.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LstViewSysFeatures.CheckBoxes = True
        Me.LstViewSysFeatures.View = System.Windows.Forms.View.Details
        Me.LstViewSysFeatures.FullRowSelect = True
        Me.LstViewSysFeatures.Name = "LstViewSysFeatures"
        Me.PnlSysFeaturesOptions.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnlSysFeaturesOptions.Size = New System.Drawing.Size(672,30)
        Me.PnlSysFeaturesOptions.Name = "PnlSysFeaturesOptions"
        Me.LnkSelectAllSysFeatures.Location = New System.Drawing.Point(8,8)
        Me.LnkSelectAllSysFeatures.Size = New System.Drawing.Size(80,17)
        Me.LnkSelectAllSysFeatures.Text = "Select All"
        Me.LnkSelectAllSysFeatures.Name = "LnkSelectAllSysFeatures"
        Me.LnkDeselectAllSysFeatures.Location = New System.Drawing.Point(100,8)
        Me.LnkDeselectAllSysFeatures.Size = New System.Drawing.Size(80,17)
        Me.LnkDeselectAllSysFeatures.Text = "Deselect All"
        Me.LnkDeselectAllSysFeatures.Name = "LnkDeselectAllSysFeatures"
        Me.LstViewOptimizations.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LstViewOptimizations.CheckBoxes = True
        Me.LstViewOptimizations.View = System.Windows.Forms.View.Details
        Me.LstViewOptimizations.FullRowSelect = True
        Me.LstViewOptimizations.Name = "LstViewOptimizations"
        Me.PnlOptimizationsOptions.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnlOptimizationsOptions.Size = New System.Drawing.Size(672,30)
        Me.PnlOptimizationsOptions.Name = "PnlOptimizationsOptions"
        Me.LnkSelectAllOptimizations.Location = New System.Drawing.Point(8,8)
        Me.LnkSelectAllOptimizations.Size = New System.Drawing.Size(80,17)
        Me.LnkSelectAllOptimizations.Text = "Select All"
        Me.LnkSelectAllOptimizations.Name = "LnkSelectAllOptimizations"
        Me.LnkDeselectAllOptimizations.Location = New System.Drawing.Point(100,8)
        Me.LnkDeselectAllOptimizations.Size = New System.Drawing.Size(80,17)
        Me.LnkDeselectAllOptimizations.Text = "Deselect All"
        Me.LnkDeselectAllOptimizations.Name = "LnkDeselectAllOptimizations"
        Me.TreeLstViewApps.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeLstViewApps.CheckBoxes = True
        Me.TreeLstViewApps.View = System.Windows.Forms.View.Details
        Me.TreeLstViewApps.FullRowSelect = True
        Me.TreeLstViewApps.ContextMenuStrip = Me.MnuMain
        Me.TreeLstViewApps.SmallImageList = Me.ImgLstComponents
        Me.TreeLstViewApps.Name = "TreeLstViewApps"
        Me.PnlAppsOptions.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnlAppsOptions.Size = New System.Drawing.Size(672,30)
        Me.PnlAppsOptions.Name = "PnlAppsOptions"
        Me.LnkSelectAllApps.Location = New System.Drawing.Point(8,8)
        Me.LnkSelectAllApps.Size = New System.Drawing.Size(80,17)
        Me.LnkSelectAllApps.Text = "Select All"
        Me.LnkSelectAllApps.Name = "LnkSelectAllApps"
        Me.LnkDeselectAllApps.Location = New System.Drawing.Point(100,8)
        Me.LnkDeselectAllApps.Size = New System.Drawing.Size(80,17)
        Me.LnkDeselectAllApps.Text = "Deselect All"
        Me.LnkDeselectAllApps.Name = "LnkDeselectAllApps"
        Me.Spinner.Location = New System.Drawing.Point(380,8)
        Me.Spinner.Size = New System.Drawing.Size(16,16)
        Me.Spinner.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.Spinner.Visible = False
        Me.Spinner.Name = "Spinner"
        Me.LblBuildAppsCache.Location = New System.Drawing.Point(400,8)
        Me.LblBuildAppsCache.Size = New System.Drawing.Size(150,17)
        Me.LblBuildAppsCache.Text = "Applications cache"
        Me.LblBuildAppsCache.Name = "LblBuildAppsCache"
        Me.LnkBuildAppsCache.Location = New System.Drawing.Point(560,8)
        Me.LnkBuildAppsCache.Size = New System.Drawing.Size(100,17)
        Me.LnkBuildAppsCache.Text = "Build Cache"
        Me.LnkBuildAppsCache.Name = "LnkBuildAppsCache"
        Me.LstViewSvcs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LstViewSvcs.CheckBoxes = True
        Me.LstViewSvcs.View = System.Windows.Forms.View.Details
        Me.LstViewSvcs.FullRowSelect = True
        Me.LstViewSvcs.ContextMenuStrip = Me.MnuMain
        Me.LstViewSvcs.SmallImageList = Me.ImgLstComponents
        Me.LstViewSvcs.Name = "LstViewSvcs"
        Me.PnlSvcsOptions.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnlSvcsOptions.Size = New System.Drawing.Size(672,30)
        Me.PnlSvcsOptions.Name = "PnlSvcsOptions"
        Me.LnkSelectAllSvcs.Location = New System.Drawing.Point(8,8)
        Me.LnkSelectAllSvcs.Size = New System.Drawing.Size(80,17)
        Me.LnkSelectAllSvcs.Text = "Select All"
        Me.LnkSelectAllSvcs.Name = "LnkSelectAllSvcs"
        Me.LnkDeselectAllSvcs.Location = New System.Drawing.Point(100,8)
        Me.LnkDeselectAllSvcs.Size = New System.Drawing.Size(80,17)
        Me.LnkDeselectAllSvcs.Text = "Deselect All"
        Me.LnkDeselectAllSvcs.Name = "LnkDeselectAllSvcs"
        Me.LstViewSchTasks.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LstViewSchTasks.CheckBoxes = True
        Me.LstViewSchTasks.View = System.Windows.Forms.View.Details
        Me.LstViewSchTasks.FullRowSelect = True
        Me.LstViewSchTasks.ContextMenuStrip = Me.MnuMain
        Me.LstViewSchTasks.SmallImageList = Me.ImgLstComponents
        Me.LstViewSchTasks.Name = "LstViewSchTasks"
        Me.PnlSchTasksOptions.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnlSchTasksOptions.Size = New System.Drawing.Size(672,30)
        Me.PnlSchTasksOptions.Name = "PnlSchTasksOptions"
        Me.LnkSelectAllSchTasks.Location = New System.Drawing.Point(8,8)
        Me.LnkSelectAllSchTasks.Size = New System.Drawing.Size(80,17)
        Me.LnkSelectAllSchTasks.Text = "Select All"
        Me.LnkSelectAllSchTasks.Name = "LnkSelectAllSchTasks"
        Me.LnkDeselectAllSchTasks.Location = New System.Drawing.Point(100,8)
        Me.LnkDeselectAllSchTasks.Size = New System.Drawing.Size(80,17)
        Me.LnkDeselectAllSchTasks.Text = "Deselect All"
        Me.LnkDeselectAllSchTasks.Name = "LnkDeselectAllSchTasks"
        Me.ColSysFeatureText.Text = "Feature"
        Me.ColSysFeatureText.Width = 600
        Me.ColSysFeatureText.Name = "ColSysFeatureText"
        Me.ColOptimizationText.Text = "Optimization"
        Me.ColOptimizationText.Width = 600
        Me.ColOptimizationText.Name = "ColOptimizationText"
        Me.ColAppName.Text = "Name"
        Me.ColAppName.Width = 260
        Me.ColAppName.Name = "ColAppName"
        Me.ColAppType.Text = "Type"
        Me.ColAppType.Width = 90
        Me.ColAppType.Name = "ColAppType"
        Me.ColAppImpact.Text = "Impact"
        Me.ColAppImpact.Width = 80
        Me.ColAppImpact.Name = "ColAppImpact"
        Me.ColAppMemory.Text = "Memory"
        Me.ColAppMemory.Width = 80
        Me.ColAppMemory.Name = "ColAppMemory"
        Me.ColAppCPU.Text = "CPU"
        Me.ColAppCPU.Width = 60
        Me.ColAppCPU.Name = "ColAppCPU"
        Me.ColAppDisk.Text = "Disk"
        Me.ColAppDisk.Width = 60
        Me.ColAppDisk.Name = "ColAppDisk"
        Me.ColSvcName.Text = "Name"
        Me.ColSvcName.Width = 180
        Me.ColSvcName.Name = "ColSvcName"
        Me.ColSvcDescription.Text = "Description"
        Me.ColSvcDescription.Width = 200
        Me.ColSvcDescription.Name = "ColSvcDescription"
        Me.ColSvcImpact.Text = "Impact"
        Me.ColSvcImpact.Width = 80
        Me.ColSvcImpact.Name = "ColSvcImpact"
        Me.ColSvcMemory.Text = "Memory"
        Me.ColSvcMemory.Width = 80
        Me.ColSvcMemory.Name = "ColSvcMemory"
        Me.ColSvcCPU.Text = "CPU"
        Me.ColSvcCPU.Width = 60
        Me.ColSvcCPU.Name = "ColSvcCPU"
        Me.ColSvcDisk.Text = "Disk"
        Me.ColSvcDisk.Width = 60
        Me.ColSvcDisk.Name = "ColSvcDisk"
        Me.ColSchTaskName.Text = "Name"
        Me.ColSchTaskName.Width = 180
        Me.ColSchTaskName.Name = "ColSchTaskName"
        Me.ColSchTaskDescription.Text = "Description"
        Me.ColSchTaskDescription.Width = 200
        Me.ColSchTaskDescription.Name = "ColSchTaskDescription"
        Me.ColSchTaskPath.Text = "Path"
        Me.ColSchTaskPath.Width = 160
        Me.ColSchTaskPath.Name = "ColSchTaskPath"
        Me.ColSchTaskPublisher.Text = "Publisher"
        Me.ColSchTaskPublisher.Width = 120
        Me.ColSchTaskPublisher.Name = "ColSchTaskPublisher"
        Me.PnlBtm.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnlBtm.Size = New System.Drawing.Size(680,50)
        Me.PnlBtm.Name = "PnlBtm"
        Me.BtnCustomize.Location = New System.Drawing.Point(12,12)
        Me.BtnCustomize.Size = New System.Drawing.Size(100,28)
        Me.BtnCustomize.Text = "Customize"
        Me.BtnCustomize.ContextMenuStrip = Me.MnuCustomize
        Me.BtnCustomize.Name = "BtnCustomize"
        Me.BtnOK.Location = New System.Drawing.Point(462,12)
        Me.BtnOK.Size = New System.Drawing.Size(100,28)
        Me.BtnOK.Text = "OK"
        Me.BtnOK.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.BtnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.BtnOK.Name = "BtnOK"
        Me.BtnCancel.Location = New System.Drawing.Point(568,12)
        Me.BtnCancel.Size = New System.Drawing.Size(100,28)
        Me.BtnCancel.Text = "Cancel"
        Me.BtnCancel.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.BtnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnCancel.Name = "BtnCancel"
        Me.MnuMain.Name = "MnuMain"
        Me.MnuItmExclude.Text = "Exclude"
        Me.MnuItmExclude.Name = "MnuItmExclude"
        Me.MnuMainSprtr1.Name = "MnuMainSprtr1"
        Me.MnuItmOpenLocation.Text = "Open File Location"
        Me.MnuItmOpenLocation.Name = "MnuItmOpenLocation"
        Me.MnuItmProperties.Text = "Properties"
        Me.MnuItmProperties.Name = "MnuItmProperties"
        Me.MnuMainSprtr2.Name = "MnuMainSprtr2"
        Me.MnuItmSearchOnline.Text = "Search Online"
        Me.MnuItmSearchOnline.Name = "MnuItmSearchOnline"
        Me.MnuMainSprtr3.Name = "MnuMainSprtr3"
        Me.MnuItmRefresh.Text = "Refresh"
        Me.MnuItmRefresh.Name = "MnuItmRefresh"
        Me.MnuCustomize.Name = "MnuCustomize"
        Me.MnuItmEditPrcs.Text = "Edit Processes"
        Me.MnuItmEditPrcs.Name = "MnuItmEditPrcs"
        Me.MnuItmEditSrvcs.Text = "Edit Services"
        Me.MnuItmEditSrvcs.Name = "MnuItmEditSrvcs"
        Me.MnuItmEditSchTasks.Text = "Edit Scheduled Tasks"
        Me.MnuItmEditSchTasks.Name = "MnuItmEditSchTasks"
        Me.MnuCustomizeSprtr1.Name = "MnuCustomizeSprtr1"
        Me.MnuItmEditExcludedPrcs.Text = "Edit Excluded Processes"
        Me.MnuItmEditExcludedPrcs.Name = "MnuItmEditExcludedPrcs"
        Me.MnuItmEditExcludedSrvcs.Text = "Edit Excluded Services"
        Me.MnuItmEditExcludedSrvcs.Name = "MnuItmEditExcludedSrvcs"
        Me.MnuItmEditExcludedSchTasks.Text = "Edit Excluded Scheduled Tasks"
        Me.MnuItmEditExcludedSchTasks.Name = "MnuItmEditExcludedSchTasks"
        Me.ImgLstComponents.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImgLst.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.BWGetApps.WorkerSupportsCancellation = True
        Me.BWGetProcesses.WorkerSupportsCancellation = True
        Me.BWGetServices.WorkerSupportsCancellation = True
        Me.BWGetSchTasks.WorkerSupportsCancellation = True
        Me.TabGameModeConfig.TabPages.AddRange(New System.Windows.Forms.TabPage() {Me.TabPageSysFeatures, Me.TabPageOptimizations, Me.TabPageApps, Me.TabPageSvcs, Me.TabPageSchTasks})
        Me.TabPageSysFeatures.Controls.AddRange(New System.Windows.Forms.Control() {Me.LstViewSysFeatures, Me.PnlSysFeaturesOptions})
        Me.PnlSysFeaturesOptions.Controls.AddRange(New System.Windows.Forms.Control() {Me.LnkDeselectAllSysFeatures, Me.LnkSelectAllSysFeatures})
        Me.TabPageOptimizations.Controls.AddRange(New System.Windows.Forms.Control() {Me.LstViewOptimizations, Me.PnlOptimizationsOptions})
        Me.PnlOptimizationsOptions.Controls.AddRange(New System.Windows.Forms.Control() {Me.LnkDeselectAllOptimizations, Me.LnkSelectAllOptimizations})
        Me.TabPageApps.Controls.AddRange(New System.Windows.Forms.Control() {Me.TreeLstViewApps, Me.PnlAppsOptions})
        Me.PnlAppsOptions.Controls.AddRange(New System.Windows.Forms.Control() {Me.LnkBuildAppsCache, Me.LblBuildAppsCache, Me.Spinner, Me.LnkDeselectAllApps, Me.LnkSelectAllApps})
        Me.TabPageSvcs.Controls.AddRange(New System.Windows.Forms.Control() {Me.LstViewSvcs, Me.PnlSvcsOptions})
        Me.PnlSvcsOptions.Controls.AddRange(New System.Windows.Forms.Control() {Me.LnkDeselectAllSvcs, Me.LnkSelectAllSvcs})
        Me.TabPageSchTasks.Controls.AddRange(New System.Windows.Forms.Control() {Me.LstViewSchTasks, Me.PnlSchTasksOptions})
        Me.PnlSchTasksOptions.Controls.AddRange(New System.Windows.Forms.Control() {Me.LnkDeselectAllSchTasks, Me.LnkSelectAllSchTasks})
        Me.PnlBtm.Controls.AddRange(New System.Windows.Forms.Control() {Me.BtnCancel, Me.BtnOK, Me.BtnCustomize})
        Me.MnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuItmExclude, Me.MnuMainSprtr1, Me.MnuItmOpenLocation, Me.MnuItmProperties, Me.MnuMainSprtr2, Me.MnuItmSearchOnline, Me.MnuMainSprtr3, Me.MnuItmRefresh})
        Me.MnuCustomize.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuItmEditPrcs, Me.MnuItmEditSrvcs, Me.MnuItmEditSchTasks, Me.MnuCustomizeSprtr1, Me.MnuItmEditExcludedPrcs, Me.MnuItmEditExcludedSrvcs, Me.MnuItmEditExcludedSchTasks})
        Me.LstViewSysFeatures.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColSysFeatureText})
        Me.LstViewOptimizations.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColOptimizationText})
        Me.TreeLstViewApps.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColAppName, Me.ColAppType, Me.ColAppImpact, Me.ColAppMemory, Me.ColAppCPU, Me.ColAppDisk})
        Me.LstViewSvcs.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColSvcName, Me.ColSvcDescription, Me.ColSvcImpact, Me.ColSvcMemory, Me.ColSvcCPU, Me.ColSvcDisk})
        Me.LstViewSchTasks.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColSchTaskName, Me.ColSchTaskDescription, Me.ColSchTaskPath, Me.ColSchTaskPublisher})
        Me.AcceptButton = Me.BtnOK
        Me.CancelButton = Me.BtnCancel
        Me.ClientSize = New System.Drawing.Size(680, 480)
        Me.MinimumSize = New System.Drawing.Size(560, 400)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Game Mode Configuration"
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabGameModeConfig, Me.PnlBtm})
        Me.ResumeLayout(False)
    End Sub
End Class
