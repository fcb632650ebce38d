Imports Aga.Controls.Tree
Imports Aga.Controls.Tree.NodeControls
Imports BetterListViewExpress
Imports SelneTo.FlatUI.Controls
Imports SelneTo.GameBooster.Core
Imports ComponentFactory.Krypton.Toolkit

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend Class MainForm
    Inherits SelneTo.FlatUI.FlatForm


    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents BtnSwitch As KryptonButton
    Friend WithEvents BtnGMSettings As KryptonButton
    Friend WithEvents BWGameMode As System.ComponentModel.BackgroundWorker
    Friend WithEvents BWRefreshGameMode As System.ComponentModel.BackgroundWorker
    Friend WithEvents MnuGameMode As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ItmGameModeConfig As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuGMSettings_Sprtr1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ItmGMRefresh As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuMain As ContextMenuStrip
    Friend WithEvents ItmSettings As ToolStripMenuItem
    Friend WithEvents ItmDoc As ToolStripMenuItem
    Friend WithEvents ItmSupport As ToolStripMenuItem
    Friend WithEvents ItmMainMenu_Sprtr1 As ToolStripSeparator
    Friend WithEvents ItmTranslate As ToolStripMenuItem
    Friend WithEvents ItmFeedback As ToolStripMenuItem
    Friend WithEvents ItmMainMenu_Sprtr2 As ToolStripSeparator
    Friend WithEvents ItmPrivacyPolicy As ToolStripMenuItem
    Friend WithEvents ItmLicenseAgreement As ToolStripMenuItem
    Friend WithEvents ItmMainMenu_Sprtr3 As ToolStripSeparator
    Friend WithEvents ItmActivate As ToolStripMenuItem
    Friend WithEvents ItmMainMenu_Sprtr4 As ToolStripSeparator
    Friend WithEvents ItmUpdate As ToolStripMenuItem
    Friend WithEvents ItmAbout As ToolStripMenuItem
    Friend WithEvents ItmMoreProducts As ToolStripMenuItem
    Friend WithEvents ItmPurchase As ToolStripMenuItem
    Friend WithEvents MnuGMSettings_Sprtr2 As ToolStripSeparator
    Friend WithEvents ItmLiveOptimization As ToolStripMenuItem
    Friend WithEvents MnuGMSettings_Sprtr3 As ToolStripSeparator
    Friend WithEvents ItmSysOptimizer As ToolStripMenuItem
    Friend WithEvents MnuGMSettings_Sprtr4 As ToolStripSeparator
    Friend WithEvents ItmSysDiagnostics As ToolStripMenuItem
    Friend WithEvents MDICntrl As MDIClientController
    Friend WithEvents ItmMainMenu_Sprtr5 As ToolStripSeparator
    Friend WithEvents PnlFooter As FlatPanel
    Friend WithEvents PnlHeader As FlatPanel
    Friend WithEvents BtnMyGames As KryptonButton
    Friend WithEvents PnlGameMode As FlatPanel
    Friend WithEvents ItmMainMenu_Sprtr6 As ToolStripSeparator
    Friend WithEvents BtnSysDiagnostics As KryptonButton
    Friend WithEvents BtnSysOptimizer As KryptonButton
    Friend WithEvents LblGMSprtr As Label
    Friend WithEvents BtnFooterFeedback As KryptonButton
    Friend WithEvents BtnFooterUpdate As KryptonButton
    Friend WithEvents BtnFooterBuy As KryptonButton
    Friend WithEvents BtnFooterActivate As KryptonButton
    Friend WithEvents BtnFooterStartTrial As KryptonButton
    Friend WithEvents MnuGMSettings_Sprtr5 As ToolStripSeparator
    Friend WithEvents ItmSysPerformance As ToolStripMenuItem
    Friend WithEvents ItmAppLanguages As ToolStripMenuItem
    Friend WithEvents ItmAppTheme As ToolStripMenuItem
    Friend WithEvents ItmUIModeLight As ToolStripMenuItem
    Friend WithEvents ItmUIModeDark As ToolStripMenuItem
    Friend WithEvents ItmAppThemeMenu_Sprtr1 As ToolStripSeparator
    Friend WithEvents ItmUIModeSystem As ToolStripMenuItem
    Friend WithEvents BtnMenu As FlatButton
    Friend WithEvents ItmMainMenu_Sprtr7 As ToolStripSeparator
    Friend WithEvents ItmCredits As ToolStripMenuItem
    Friend WithEvents ItmUIAccentColors As ToolStripMenuItem
    Friend WithEvents ItmAccentColorRust As ToolStripMenuItem
    Friend WithEvents ItmAccentColorBrickRed As ToolStripMenuItem
    Friend WithEvents ItmAccentColorRed As ToolStripMenuItem
    Friend WithEvents ItmAccentColorPlum As ToolStripMenuItem
    Friend WithEvents ItmAccentColorOrchid As ToolStripMenuItem
    Friend WithEvents ItmAccentColorBlue As ToolStripMenuItem
    Friend WithEvents ItmAccentColorNavyBlue As ToolStripMenuItem
    Friend WithEvents ItmAccentColorIrisSpring As ToolStripMenuItem
    Friend WithEvents ItmAccentColorVioletRed As ToolStripMenuItem
    Friend WithEvents ItmAccentColorSeafoamTeal As ToolStripMenuItem
    Friend WithEvents ItmAccentColorMintDark As ToolStripMenuItem
    Friend WithEvents ItmAccentColorSportGreen As ToolStripMenuItem
    Friend WithEvents ItmAccentColorGreen As ToolStripMenuItem
    Friend WithEvents ItmAccentColorsMenu_Sprtr1 As ToolStripSeparator
    Friend WithEvents ItmAccentColorSystem As ToolStripMenuItem
    Friend WithEvents ItmAccentColorOrangeRed As ToolStripMenuItem
    Friend WithEvents ItmAccentColorModRed As ToolStripMenuItem
    Friend WithEvents ItmAccentColorPaleRed As ToolStripMenuItem
    Friend WithEvents ItmAccentColorPlumLight As ToolStripMenuItem
    Friend WithEvents ItmAccentColorOrchidLight As ToolStripMenuItem
    Friend WithEvents ItmAccentColorIrisPastel As ToolStripMenuItem
    Friend WithEvents ItmAccentColorVioletRedLight As ToolStripMenuItem
    Friend WithEvents ItmAccentColorSeafoam As ToolStripMenuItem
    Friend WithEvents ItmAccentColorMintLight As ToolStripMenuItem
    Friend WithEvents ItmAccentColorTurfGreen As ToolStripMenuItem
    Friend WithEvents ItmAccentColorMeadowGreen As ToolStripMenuItem
End Class
