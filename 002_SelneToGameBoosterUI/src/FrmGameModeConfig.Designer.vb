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
End Class
