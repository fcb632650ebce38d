<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class FrmGameModeReport
    Inherits SelneTo.FlatUI.FlatForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LblPrcsCount As Label
    Friend WithEvents LblLiveOptimizeMemory As Label
    Friend WithEvents LblLiveOptimizePrcs As Label
    Friend WithEvents LblLiveOptimizeApps As Label
    Friend WithEvents LblCoreParking As Label
    Friend WithEvents LblHdrPrcs As Label
    Friend WithEvents PnlMain As FlatUI.Controls.FlatPanel
    Friend WithEvents LblPowerPlan As Label
    Friend WithEvents LblWinDefender As Label
    Friend WithEvents LblWinUpdate As Label
    Friend WithEvents LblAppsBackgroundActivity As Label
    Friend WithEvents LblWinGameMode As Label
    Friend WithEvents PnlBottom As Panel
    Friend WithEvents LnkUpgrade As FlatUI.Controls.FlatLinkLabel
    Friend WithEvents LnkSvcsUpgrade As FlatUI.Controls.FlatLinkLabel
    Friend WithEvents LnkLiveOptimizeUpgrade As FlatUI.Controls.FlatLinkLabel
    Friend WithEvents LnkPowerPlanUpgrade As FlatUI.Controls.FlatLinkLabel
    Friend WithEvents LnkWinDefenderUpgrade As FlatUI.Controls.FlatLinkLabel
    Friend WithEvents LblWinTelemetry As Label
    Friend WithEvents LnkVisualEffectsUpgrade As FlatUI.Controls.FlatLinkLabel
    Friend WithEvents PnlProcesses As FlowLayoutPanel
    Friend WithEvents LnkViewPrcs As FlatUI.Controls.FlatLinkLabel
    Friend WithEvents PnlServices As FlowLayoutPanel
    Friend WithEvents LblHdrSrvcs As Label
    Friend WithEvents LblSvcsCount As Label
    Friend WithEvents LnkViewSvcs As FlatUI.Controls.FlatLinkLabel
    Friend WithEvents PnlSchTasks As FlowLayoutPanel
    Friend WithEvents LblHdrSchTasks As Label
    Friend WithEvents LblSchTasksCount As Label
    Friend WithEvents LnkViewSchTasks As FlatUI.Controls.FlatLinkLabel
    Friend WithEvents LnkSchTasksUpgrade As FlatUI.Controls.FlatLinkLabel
    Friend WithEvents PnlMemory As FlowLayoutPanel
    Friend WithEvents LblHdrMemory As Label
    Friend WithEvents LblMemReleased As Label
    Friend WithEvents PnlLiveOptimize As FlowLayoutPanel
    Friend WithEvents LblHdrLiveOptimize As Label
    Friend WithEvents PnlVisualEffects As FlowLayoutPanel
    Friend WithEvents LblHdrVisualEffects As Label
    Friend WithEvents LblVisualEffectsCount As Label
    Friend WithEvents LnkViewVisualEffects As FlatUI.Controls.FlatLinkLabel
    Friend WithEvents PnlOptimizations As FlowLayoutPanel
    Friend WithEvents LblHdrOptimizations As Label
End Class
