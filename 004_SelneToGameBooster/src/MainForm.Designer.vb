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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.BtnSwitch = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.BtnGMSettings = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.BWGameMode = New System.ComponentModel.BackgroundWorker()
        Me.BWRefreshGameMode = New System.ComponentModel.BackgroundWorker()
        Me.MnuGameMode = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ItmGameModeConfig = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuGMSettings_Sprtr1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ItmGMRefresh = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuMain = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ItmSettings = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItmDoc = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItmSupport = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItmMainMenu_Sprtr1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ItmTranslate = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItmFeedback = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItmMainMenu_Sprtr2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ItmPrivacyPolicy = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItmLicenseAgreement = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItmMainMenu_Sprtr3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ItmActivate = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItmMainMenu_Sprtr4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ItmUpdate = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItmAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItmMoreProducts = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItmPurchase = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuGMSettings_Sprtr2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ItmLiveOptimization = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuGMSettings_Sprtr3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ItmSysOptimizer = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuGMSettings_Sprtr4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ItmSysDiagnostics = New System.Windows.Forms.ToolStripMenuItem()
        Me.MDICntrl = New SelneTo.FlatUI.General.MDIClientController()
        Me.ItmMainMenu_Sprtr5 = New System.Windows.Forms.ToolStripSeparator()
        Me.PnlFooter = New SelneTo.FlatUI.Controls.FlatPanel()
        Me.PnlHeader = New SelneTo.FlatUI.Controls.FlatPanel()
        Me.BtnMyGames = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.PnlGameMode = New SelneTo.FlatUI.Controls.FlatPanel()
        Me.ItmMainMenu_Sprtr6 = New System.Windows.Forms.ToolStripSeparator()
        Me.BtnSysDiagnostics = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.BtnSysOptimizer = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.LblGMSprtr = New System.Windows.Forms.Label()
        Me.BtnFooterFeedback = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.BtnFooterUpdate = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.BtnFooterBuy = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.BtnFooterActivate = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.BtnFooterStartTrial = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.MnuGMSettings_Sprtr5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ItmSysPerformance = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItmAppLanguages = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItmAppTheme = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItmUIModeLight = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItmUIModeDark = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItmAppThemeMenu_Sprtr1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ItmUIModeSystem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BtnMenu = New SelneTo.FlatUI.Controls.FlatButton()
        Me.ItmMainMenu_Sprtr7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ItmCredits = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItmUIAccentColors = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItmAccentColorRust = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItmAccentColorBrickRed = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItmAccentColorRed = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItmAccentColorPlum = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItmAccentColorOrchid = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItmAccentColorBlue = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItmAccentColorNavyBlue = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItmAccentColorIrisSpring = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItmAccentColorVioletRed = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItmAccentColorSeafoamTeal = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItmAccentColorMintDark = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItmAccentColorSportGreen = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItmAccentColorGreen = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItmAccentColorsMenu_Sprtr1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ItmAccentColorSystem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItmAccentColorOrangeRed = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItmAccentColorModRed = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItmAccentColorPaleRed = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItmAccentColorPlumLight = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItmAccentColorOrchidLight = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItmAccentColorIrisPastel = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItmAccentColorVioletRedLight = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItmAccentColorSeafoam = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItmAccentColorMintLight = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItmAccentColorTurfGreen = New System.Windows.Forms.ToolStripMenuItem()
        Me.ItmAccentColorMeadowGreen = New System.Windows.Forms.ToolStripMenuItem()
        Me.SuspendLayout()
        Me.PnlHeader.Name = "PnlHeader"
        Me.PnlHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlHeader.Size = New System.Drawing.Size(640, 48)
        Me.BtnMyGames.Name = "BtnMyGames"
        Me.BtnMyGames.Text = "My Games"
        Me.BtnMyGames.Location = New System.Drawing.Point(12, 10)
        Me.BtnMyGames.Size = New System.Drawing.Size(140, 28)
        Me.BtnSysDiagnostics.Name = "BtnSysDiagnostics"
        Me.BtnSysDiagnostics.Text = "Sys Diagnostics"
        Me.BtnSysDiagnostics.Location = New System.Drawing.Point(162, 10)
        Me.BtnSysDiagnostics.Size = New System.Drawing.Size(140, 28)
        Me.BtnSysOptimizer.Name = "BtnSysOptimizer"
        Me.BtnSysOptimizer.Text = "Sys Optimizer"
        Me.BtnSysOptimizer.Location = New System.Drawing.Point(312, 10)
        Me.BtnSysOptimizer.Size = New System.Drawing.Size(140, 28)
        Me.BtnMenu.Name = "BtnMenu"
        Me.BtnMenu.Text = "Menu"
        Me.BtnMenu.Location = New System.Drawing.Point(590, 10)
        Me.BtnMenu.Size = New System.Drawing.Size(40, 28)
        Me.BtnMenu.ContextMenuStrip = Me.MnuMain
        Me.PnlHeader.Controls.AddRange(New System.Windows.Forms.Control() {Me.BtnMyGames, Me.BtnSysDiagnostics, Me.BtnSysOptimizer, Me.BtnMenu})
        Me.PnlGameMode.Name = "PnlGameMode"
        Me.PnlGameMode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BtnSwitch.Name = "BtnSwitch"
        Me.BtnSwitch.Text = "Switch"
        Me.BtnSwitch.Location = New System.Drawing.Point(220, 120)
        Me.BtnSwitch.Size = New System.Drawing.Size(200, 60)
        Me.BtnSwitch.Text = "Game Mode"
        Me.LblGMSprtr.Name = "LblGMSprtr"
        Me.LblGMSprtr.Location = New System.Drawing.Point(420, 120)
        Me.LblGMSprtr.Size = New System.Drawing.Size(2, 60)
        Me.BtnGMSettings.Name = "BtnGMSettings"
        Me.BtnGMSettings.Text = "GMSettings"
        Me.BtnGMSettings.Location = New System.Drawing.Point(422, 120)
        Me.BtnGMSettings.Size = New System.Drawing.Size(40, 60)
        Me.BtnGMSettings.Text = "..."
        Me.BtnGMSettings.ContextMenuStrip = Me.MnuGameMode
        Me.PnlGameMode.Controls.AddRange(New System.Windows.Forms.Control() {Me.BtnSwitch, Me.LblGMSprtr, Me.BtnGMSettings})
        Me.PnlFooter.Name = "PnlFooter"
        Me.PnlFooter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnlFooter.Size = New System.Drawing.Size(640, 40)
        Me.BtnFooterFeedback.Name = "BtnFooterFeedback"
        Me.BtnFooterFeedback.Text = "Feedback"
        Me.BtnFooterFeedback.Location = New System.Drawing.Point(12, 6)
        Me.BtnFooterFeedback.Size = New System.Drawing.Size(118, 28)
        Me.BtnFooterUpdate.Name = "BtnFooterUpdate"
        Me.BtnFooterUpdate.Text = "Update"
        Me.BtnFooterUpdate.Location = New System.Drawing.Point(136, 6)
        Me.BtnFooterUpdate.Size = New System.Drawing.Size(118, 28)
        Me.BtnFooterBuy.Name = "BtnFooterBuy"
        Me.BtnFooterBuy.Text = "Buy"
        Me.BtnFooterBuy.Location = New System.Drawing.Point(260, 6)
        Me.BtnFooterBuy.Size = New System.Drawing.Size(118, 28)
        Me.BtnFooterActivate.Name = "BtnFooterActivate"
        Me.BtnFooterActivate.Text = "Activate"
        Me.BtnFooterActivate.Location = New System.Drawing.Point(384, 6)
        Me.BtnFooterActivate.Size = New System.Drawing.Size(118, 28)
        Me.BtnFooterStartTrial.Name = "BtnFooterStartTrial"
        Me.BtnFooterStartTrial.Text = "Start Trial"
        Me.BtnFooterStartTrial.Location = New System.Drawing.Point(508, 6)
        Me.BtnFooterStartTrial.Size = New System.Drawing.Size(118, 28)
        Me.PnlFooter.Controls.AddRange(New System.Windows.Forms.Control() {Me.BtnFooterFeedback, Me.BtnFooterUpdate, Me.BtnFooterBuy, Me.BtnFooterActivate, Me.BtnFooterStartTrial})
        Me.MnuGameMode.Name = "MnuGameMode"
        Me.MnuMain.Name = "MnuMain"
        Me.ItmGameModeConfig.Name = "ItmGameModeConfig"
        Me.ItmGameModeConfig.Text = "Game Mode Config"
        Me.MnuGMSettings_Sprtr1.Name = "MnuGMSettings_Sprtr1"
        Me.ItmGMRefresh.Name = "ItmGMRefresh"
        Me.ItmGMRefresh.Text = "GMRefresh"
        Me.MnuGMSettings_Sprtr2.Name = "MnuGMSettings_Sprtr2"
        Me.ItmLiveOptimization.Name = "ItmLiveOptimization"
        Me.ItmLiveOptimization.Text = "Live Optimization"
        Me.MnuGMSettings_Sprtr3.Name = "MnuGMSettings_Sprtr3"
        Me.ItmSysOptimizer.Name = "ItmSysOptimizer"
        Me.ItmSysOptimizer.Text = "Sys Optimizer"
        Me.MnuGMSettings_Sprtr4.Name = "MnuGMSettings_Sprtr4"
        Me.ItmSysDiagnostics.Name = "ItmSysDiagnostics"
        Me.ItmSysDiagnostics.Text = "Sys Diagnostics"
        Me.MnuGMSettings_Sprtr5.Name = "MnuGMSettings_Sprtr5"
        Me.ItmSysPerformance.Name = "ItmSysPerformance"
        Me.ItmSysPerformance.Text = "Sys Performance"
        Me.ItmSettings.Name = "ItmSettings"
        Me.ItmSettings.Text = "Settings"
        Me.ItmAppLanguages.Name = "ItmAppLanguages"
        Me.ItmAppLanguages.Text = "App Languages"
        Me.ItmAppTheme.Name = "ItmAppTheme"
        Me.ItmAppTheme.Text = "App Theme"
        Me.ItmUIAccentColors.Name = "ItmUIAccentColors"
        Me.ItmUIAccentColors.Text = "UIAccent Colors"
        Me.ItmMainMenu_Sprtr1.Name = "ItmMainMenu_Sprtr1"
        Me.ItmDoc.Name = "ItmDoc"
        Me.ItmDoc.Text = "Doc"
        Me.ItmSupport.Name = "ItmSupport"
        Me.ItmSupport.Text = "Support"
        Me.ItmTranslate.Name = "ItmTranslate"
        Me.ItmTranslate.Text = "Translate"
        Me.ItmFeedback.Name = "ItmFeedback"
        Me.ItmFeedback.Text = "Feedback"
        Me.ItmMainMenu_Sprtr2.Name = "ItmMainMenu_Sprtr2"
        Me.ItmPrivacyPolicy.Name = "ItmPrivacyPolicy"
        Me.ItmPrivacyPolicy.Text = "Privacy Policy"
        Me.ItmLicenseAgreement.Name = "ItmLicenseAgreement"
        Me.ItmLicenseAgreement.Text = "License Agreement"
        Me.ItmMainMenu_Sprtr3.Name = "ItmMainMenu_Sprtr3"
        Me.ItmActivate.Name = "ItmActivate"
        Me.ItmActivate.Text = "Activate"
        Me.ItmPurchase.Name = "ItmPurchase"
        Me.ItmPurchase.Text = "Purchase"
        Me.ItmMainMenu_Sprtr4.Name = "ItmMainMenu_Sprtr4"
        Me.ItmUpdate.Name = "ItmUpdate"
        Me.ItmUpdate.Text = "Update"
        Me.ItmMainMenu_Sprtr5.Name = "ItmMainMenu_Sprtr5"
        Me.ItmMoreProducts.Name = "ItmMoreProducts"
        Me.ItmMoreProducts.Text = "More Products"
        Me.ItmMainMenu_Sprtr6.Name = "ItmMainMenu_Sprtr6"
        Me.ItmCredits.Name = "ItmCredits"
        Me.ItmCredits.Text = "Credits"
        Me.ItmMainMenu_Sprtr7.Name = "ItmMainMenu_Sprtr7"
        Me.ItmAbout.Name = "ItmAbout"
        Me.ItmAbout.Text = "About"
        Me.ItmUIModeLight.Name = "ItmUIModeLight"
        Me.ItmUIModeLight.Text = "UIMode Light"
        Me.ItmUIModeDark.Name = "ItmUIModeDark"
        Me.ItmUIModeDark.Text = "UIMode Dark"
        Me.ItmAppThemeMenu_Sprtr1.Name = "ItmAppThemeMenu_Sprtr1"
        Me.ItmUIModeSystem.Name = "ItmUIModeSystem"
        Me.ItmUIModeSystem.Text = "UIMode System"
        Me.ItmAccentColorRust.Name = "ItmAccentColorRust"
        Me.ItmAccentColorRust.Text = "Accent Color Rust"
        Me.ItmAccentColorBrickRed.Name = "ItmAccentColorBrickRed"
        Me.ItmAccentColorBrickRed.Text = "Accent Color Brick Red"
        Me.ItmAccentColorRed.Name = "ItmAccentColorRed"
        Me.ItmAccentColorRed.Text = "Accent Color Red"
        Me.ItmAccentColorPlum.Name = "ItmAccentColorPlum"
        Me.ItmAccentColorPlum.Text = "Accent Color Plum"
        Me.ItmAccentColorOrchid.Name = "ItmAccentColorOrchid"
        Me.ItmAccentColorOrchid.Text = "Accent Color Orchid"
        Me.ItmAccentColorBlue.Name = "ItmAccentColorBlue"
        Me.ItmAccentColorBlue.Text = "Accent Color Blue"
        Me.ItmAccentColorNavyBlue.Name = "ItmAccentColorNavyBlue"
        Me.ItmAccentColorNavyBlue.Text = "Accent Color Navy Blue"
        Me.ItmAccentColorIrisSpring.Name = "ItmAccentColorIrisSpring"
        Me.ItmAccentColorIrisSpring.Text = "Accent Color Iris Spring"
        Me.ItmAccentColorVioletRed.Name = "ItmAccentColorVioletRed"
        Me.ItmAccentColorVioletRed.Text = "Accent Color Violet Red"
        Me.ItmAccentColorSeafoamTeal.Name = "ItmAccentColorSeafoamTeal"
        Me.ItmAccentColorSeafoamTeal.Text = "Accent Color Seafoam Teal"
        Me.ItmAccentColorMintDark.Name = "ItmAccentColorMintDark"
        Me.ItmAccentColorMintDark.Text = "Accent Color Mint Dark"
        Me.ItmAccentColorSportGreen.Name = "ItmAccentColorSportGreen"
        Me.ItmAccentColorSportGreen.Text = "Accent Color Sport Green"
        Me.ItmAccentColorGreen.Name = "ItmAccentColorGreen"
        Me.ItmAccentColorGreen.Text = "Accent Color Green"
        Me.ItmAccentColorOrangeRed.Name = "ItmAccentColorOrangeRed"
        Me.ItmAccentColorOrangeRed.Text = "Accent Color Orange Red"
        Me.ItmAccentColorModRed.Name = "ItmAccentColorModRed"
        Me.ItmAccentColorModRed.Text = "Accent Color Mod Red"
        Me.ItmAccentColorPaleRed.Name = "ItmAccentColorPaleRed"
        Me.ItmAccentColorPaleRed.Text = "Accent Color Pale Red"
        Me.ItmAccentColorPlumLight.Name = "ItmAccentColorPlumLight"
        Me.ItmAccentColorPlumLight.Text = "Accent Color Plum Light"
        Me.ItmAccentColorOrchidLight.Name = "ItmAccentColorOrchidLight"
        Me.ItmAccentColorOrchidLight.Text = "Accent Color Orchid Light"
        Me.ItmAccentColorIrisPastel.Name = "ItmAccentColorIrisPastel"
        Me.ItmAccentColorIrisPastel.Text = "Accent Color Iris Pastel"
        Me.ItmAccentColorVioletRedLight.Name = "ItmAccentColorVioletRedLight"
        Me.ItmAccentColorVioletRedLight.Text = "Accent Color Violet Red Light"
        Me.ItmAccentColorSeafoam.Name = "ItmAccentColorSeafoam"
        Me.ItmAccentColorSeafoam.Text = "Accent Color Seafoam"
        Me.ItmAccentColorMintLight.Name = "ItmAccentColorMintLight"
        Me.ItmAccentColorMintLight.Text = "Accent Color Mint Light"
        Me.ItmAccentColorTurfGreen.Name = "ItmAccentColorTurfGreen"
        Me.ItmAccentColorTurfGreen.Text = "Accent Color Turf Green"
        Me.ItmAccentColorMeadowGreen.Name = "ItmAccentColorMeadowGreen"
        Me.ItmAccentColorMeadowGreen.Text = "Accent Color Meadow Green"
        Me.ItmAccentColorsMenu_Sprtr1.Name = "ItmAccentColorsMenu_Sprtr1"
        Me.ItmAccentColorSystem.Name = "ItmAccentColorSystem"
        Me.ItmAccentColorSystem.Text = "Accent Color System"
        Me.MnuGameMode.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ItmGameModeConfig, Me.MnuGMSettings_Sprtr1, Me.ItmGMRefresh, Me.MnuGMSettings_Sprtr2, Me.ItmLiveOptimization, Me.MnuGMSettings_Sprtr3, Me.ItmSysOptimizer, Me.MnuGMSettings_Sprtr4, Me.ItmSysDiagnostics, Me.MnuGMSettings_Sprtr5, Me.ItmSysPerformance})
        Me.MnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ItmSettings, Me.ItmAppLanguages, Me.ItmAppTheme, Me.ItmUIAccentColors, Me.ItmMainMenu_Sprtr1, Me.ItmDoc, Me.ItmSupport, Me.ItmTranslate, Me.ItmFeedback, Me.ItmMainMenu_Sprtr2, Me.ItmPrivacyPolicy, Me.ItmLicenseAgreement, Me.ItmMainMenu_Sprtr3, Me.ItmActivate, Me.ItmPurchase, Me.ItmMainMenu_Sprtr4, Me.ItmUpdate, Me.ItmMainMenu_Sprtr5, Me.ItmMoreProducts, Me.ItmMainMenu_Sprtr6, Me.ItmCredits, Me.ItmMainMenu_Sprtr7, Me.ItmAbout})
        Me.ItmAppTheme.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ItmUIModeLight, Me.ItmUIModeDark, Me.ItmAppThemeMenu_Sprtr1, Me.ItmUIModeSystem})
        Me.ItmUIAccentColors.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ItmAccentColorRust, Me.ItmAccentColorBrickRed, Me.ItmAccentColorRed, Me.ItmAccentColorPlum, Me.ItmAccentColorOrchid, Me.ItmAccentColorBlue, Me.ItmAccentColorNavyBlue, Me.ItmAccentColorIrisSpring, Me.ItmAccentColorVioletRed, Me.ItmAccentColorSeafoamTeal, Me.ItmAccentColorMintDark, Me.ItmAccentColorSportGreen, Me.ItmAccentColorGreen, Me.ItmAccentColorOrangeRed, Me.ItmAccentColorModRed, Me.ItmAccentColorPaleRed, Me.ItmAccentColorPlumLight, Me.ItmAccentColorOrchidLight, Me.ItmAccentColorIrisPastel, Me.ItmAccentColorVioletRedLight, Me.ItmAccentColorSeafoam, Me.ItmAccentColorMintLight, Me.ItmAccentColorTurfGreen, Me.ItmAccentColorMeadowGreen, Me.ItmAccentColorsMenu_Sprtr1, Me.ItmAccentColorSystem})
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 360)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "MainForm"
        Me.Text = "Game Booster"
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.PnlGameMode, Me.PnlHeader, Me.PnlFooter})
        Me.ResumeLayout(False)
    End Sub
End Class
