<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SettingsForm
    Inherits SelneTo.FlatUI.FlatForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents BtnCancel As SelneTo.FlatUI.Controls.FlatButton
    Friend WithEvents BtnOk As SelneTo.FlatUI.Controls.FlatButton
    Friend WithEvents TabSettings As SelneTo.FlatUI.Controls.FlatVerticalTabControl
    Friend WithEvents TabPageGeneral As System.Windows.Forms.TabPage
    Friend WithEvents ChkTrayMinimize As SelneTo.FlatUI.Controls.FlatCheckBox
    Friend WithEvents ChkAutoStart As SelneTo.FlatUI.Controls.FlatCheckBox
    Friend WithEvents TabPageLiveOptimization As System.Windows.Forms.TabPage
    Friend WithEvents TabPageOther As System.Windows.Forms.TabPage
    Friend WithEvents ChkGameModeReport As SelneTo.FlatUI.Controls.FlatCheckBox
    Friend WithEvents ChkGameModeHotKey As SelneTo.FlatUI.Controls.FlatCheckBox
    Friend WithEvents ChkLiveOptimizeLog As SelneTo.FlatUI.Controls.FlatCheckBox
    Friend WithEvents ChkGameModeLog As SelneTo.FlatUI.Controls.FlatCheckBox
    Friend WithEvents CboGameModeHotKey As SelneTo.FlatUI.Controls.FlatComboBox
    Friend WithEvents LblGMHotKey1 As SelneTo.FlatUI.Controls.FlatLabel
    Friend WithEvents LnkLiveOptimizeExceptions As SelneTo.FlatUI.Controls.FlatLinkLabel
    Friend WithEvents LnkEditGameModeSrvc As SelneTo.FlatUI.Controls.FlatLinkLabel
    Friend WithEvents LnkEditGameModePrcs As SelneTo.FlatUI.Controls.FlatLinkLabel
    Friend WithEvents ChkLiveOptimizeMemory As SelneTo.FlatUI.Controls.FlatCheckBox
    Friend WithEvents ChkLiveOptimizePrcs As SelneTo.FlatUI.Controls.FlatCheckBox
    Friend WithEvents ChkLiveOptimizeApps As SelneTo.FlatUI.Controls.FlatCheckBox
    Friend WithEvents LblGmHotKey2 As SelneTo.FlatUI.Controls.FlatLabel
    Friend WithEvents CboGameModeModifierKey1 As SelneTo.FlatUI.Controls.FlatComboBox
    Friend WithEvents CboGameModeModifierKey2 As SelneTo.FlatUI.Controls.FlatComboBox
    Friend WithEvents LnkLiveOptimizeHelp As SelneTo.FlatUI.Controls.FlatLinkLabel
    Friend WithEvents LnkEditGameModeTasks As SelneTo.FlatUI.Controls.FlatLinkLabel
    Friend WithEvents TabPageNotifications As System.Windows.Forms.TabPage
    Friend WithEvents LblNotificationOpacity As System.Windows.Forms.Label
    Friend WithEvents CboNotificationDisplayTime As SelneTo.FlatUI.Controls.FlatComboBox
    Friend WithEvents LblNotificationDisplayTime As System.Windows.Forms.Label
    Friend WithEvents CboLang As SelneTo.FlatUI.Controls.FlatComboBox
    Friend WithEvents CboNotificationOpacity As SelneTo.FlatUI.Controls.FlatComboBox
    Friend WithEvents TabPageMyGames As System.Windows.Forms.TabPage
    Friend WithEvents LblMyGamesHotKey2 As SelneTo.FlatUI.Controls.FlatLabel
    Friend WithEvents CboGameInfoWebsite As SelneTo.FlatUI.Controls.FlatComboBox
    Friend WithEvents CboMyGamesModifierKey1 As SelneTo.FlatUI.Controls.FlatComboBox
    Friend WithEvents LblGameInfoWebsite As System.Windows.Forms.Label
    Friend WithEvents ChkOptimizeExplorer As SelneTo.FlatUI.Controls.FlatCheckBox
    Friend WithEvents CboMyGamesModifierKey2 As SelneTo.FlatUI.Controls.FlatComboBox
    Friend WithEvents ChkMyGamesHotKey As SelneTo.FlatUI.Controls.FlatCheckBox
    Friend WithEvents CboMyGamesHotKey As SelneTo.FlatUI.Controls.FlatComboBox
    Friend WithEvents ChkAutoExitGameMode As SelneTo.FlatUI.Controls.FlatCheckBox
    Friend WithEvents ChkAutoGameMode As SelneTo.FlatUI.Controls.FlatCheckBox
    Friend WithEvents LblMyGamesHotKey1 As SelneTo.FlatUI.Controls.FlatLabel
    Friend WithEvents PnlBottom As System.Windows.Forms.Panel
    Friend WithEvents BtnDefaults As SelneTo.FlatUI.Controls.FlatButton
    Friend WithEvents ChkExtendFeedbackInfo As SelneTo.FlatUI.Controls.FlatCheckBox
    Friend WithEvents ChkAutoSendError As SelneTo.FlatUI.Controls.FlatCheckBox
    Friend WithEvents ChkGameScanPinnedApps As SelneTo.FlatUI.Controls.FlatCheckBox
    Friend WithEvents ChkGameScanProgramFiles As SelneTo.FlatUI.Controls.FlatCheckBox
    Friend WithEvents ChkGameScanStartMenu As SelneTo.FlatUI.Controls.FlatCheckBox
    Friend WithEvents ChkGameScanDesktop As SelneTo.FlatUI.Controls.FlatCheckBox
    Friend WithEvents LblGameScanCustomDirs As System.Windows.Forms.Label
    Friend WithEvents BtnGameScanRemoveDir As SelneTo.FlatUI.Controls.FlatImageButton
    Friend WithEvents BtnGameScanAddDir As SelneTo.FlatUI.Controls.FlatImageButton
    Friend WithEvents LstGameScanDirs As SelneTo.FlatUI.Controls.FlatListBox
    Friend WithEvents PicLiveOptimizePrcs As System.Windows.Forms.PictureBox
    Friend WithEvents PicLiveOptimizeApps As System.Windows.Forms.PictureBox
    Friend WithEvents PicLiveOptimizeMemory As System.Windows.Forms.PictureBox
    Friend WithEvents ChkSkipUac As SelneTo.FlatUI.Controls.FlatCheckBox
    Friend WithEvents ChkNotificationLiveOptimizeMemory As SelneTo.FlatUI.Controls.FlatCheckBox
    Friend WithEvents ChkNotificationLiveOptimizePrcs As SelneTo.FlatUI.Controls.FlatCheckBox
    Friend WithEvents ChkNotificationLiveOptimizeApp As SelneTo.FlatUI.Controls.FlatCheckBox
    Friend WithEvents TipInfo As SelneTo.FlatUI.Controls.FlatToolTip
    Friend WithEvents FolderDlg As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents PicLang As System.Windows.Forms.PictureBox
    Friend WithEvents LnkLiveOptimizeNotifications As SelneTo.FlatUI.Controls.FlatLinkLabel
    Friend WithEvents ChkBoostOptionInShellMenu As SelneTo.FlatUI.Controls.FlatCheckBox
    Friend WithEvents ChkAutoGameModeEx As SelneTo.FlatUI.Controls.FlatCheckBox
    Friend WithEvents PnlMain As System.Windows.Forms.Panel
    Friend WithEvents BoxLang As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents BoxGameMode As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents BoxSysIntegration As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents ChkDetectInterference As SelneTo.FlatUI.Controls.FlatCheckBox
    Friend WithEvents BoxMyGames As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents BoxGameScanner As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents ChkGameScanGameExplorer As SelneTo.FlatUI.Controls.FlatCheckBox
    Friend WithEvents BoxLiveOptimization As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents PicLiveOptimizeLog As System.Windows.Forms.PictureBox
    Friend WithEvents LblMainboardTempScale As SelneTo.FlatUI.Controls.FlatLabel
    Friend WithEvents LblDiskTempScale As SelneTo.FlatUI.Controls.FlatLabel
    Friend WithEvents LblGpuTempScale As SelneTo.FlatUI.Controls.FlatLabel
    Friend WithEvents LblCpuTempScale As SelneTo.FlatUI.Controls.FlatLabel
    Friend WithEvents BoxNotifications As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents BoxLiveOptimizationNotifications As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents BoxFeedback As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents BoxAdvanced As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents BoxHardwareMonitor As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents NumTempAlarmMainboard As SelneTo.FlatUI.Controls.FlatNumericUpDown
    Friend WithEvents NumTempAlarmDisk As SelneTo.FlatUI.Controls.FlatNumericUpDown
    Friend WithEvents NumTempAlarmGpu As SelneTo.FlatUI.Controls.FlatNumericUpDown
    Friend WithEvents NumTempAlarmCpu As SelneTo.FlatUI.Controls.FlatNumericUpDown
    Friend WithEvents ChkTempAlarmMainboard As SelneTo.FlatUI.Controls.FlatCheckBox
    Friend WithEvents ChkTempAlarmGpu As SelneTo.FlatUI.Controls.FlatCheckBox
    Friend WithEvents ChkTempAlarmCpu As SelneTo.FlatUI.Controls.FlatCheckBox
    Friend WithEvents ChkTempAlarmDisk As SelneTo.FlatUI.Controls.FlatCheckBox
    Friend WithEvents ChkTempAlarm As SelneTo.FlatUI.Controls.FlatCheckBox
    Friend WithEvents ChkTempFahrenheitScale As SelneTo.FlatUI.Controls.FlatCheckBox
    Friend WithEvents LnlPrivacyPolicy As SelneTo.FlatUI.Controls.FlatLinkLabel
    Friend WithEvents ChkDebugMode As SelneTo.FlatUI.Controls.FlatCheckBox
    Friend WithEvents BtnApply As SelneTo.FlatUI.Controls.FlatButton
    Friend WithEvents ChkAutoAddShellGames As SelneTo.FlatUI.Controls.FlatCheckBox
    Friend WithEvents LnkGameModeShortcut As SelneTo.FlatUI.Controls.FlatLinkLabel
    Friend WithEvents LblGameCoverSize As System.Windows.Forms.Label
    Friend WithEvents CboGameCoverSize As SelneTo.FlatUI.Controls.FlatComboBox
    Friend WithEvents BoxPromotions As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents ChkGameFirePromotions As SelneTo.FlatUI.Controls.FlatCheckBox
    Friend WithEvents ChkOurSoftwarePromotions As SelneTo.FlatUI.Controls.FlatCheckBox
    Friend WithEvents ChkThirdPartyPromotions As SelneTo.FlatUI.Controls.FlatCheckBox
    Friend WithEvents PicProFeature1 As System.Windows.Forms.PictureBox
    Friend WithEvents PicProFeature3 As System.Windows.Forms.PictureBox
    Friend WithEvents PicProFeature4 As System.Windows.Forms.PictureBox
    Friend WithEvents PicProFeature7 As System.Windows.Forms.PictureBox
    Friend WithEvents PicProFeature5 As System.Windows.Forms.PictureBox
    Friend WithEvents PicProFeature6 As System.Windows.Forms.PictureBox
    Friend WithEvents TxtCustomTempAlarmSound As SelneTo.FlatUI.Controls.FlatTextBox
    Friend WithEvents RdoCustomTempAlarmSound As SelneTo.FlatUI.Controls.FlatRadioButton
    Friend WithEvents RdoDefaultTempAlarmSound As SelneTo.FlatUI.Controls.FlatRadioButton
    Friend WithEvents ChkPlayTempAlarmSound As SelneTo.FlatUI.Controls.FlatCheckBox
    Friend WithEvents PicProFeature8 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnPlayTempAlarmSound As SelneTo.FlatUI.Controls.FlatImageButton
    Friend WithEvents BtnBrowseTempAlarmSound As SelneTo.FlatUI.Controls.FlatImageButton
    Friend WithEvents OpenWavFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PicProFeature9 As System.Windows.Forms.PictureBox
    Friend WithEvents PicProFeature10 As System.Windows.Forms.PictureBox
    Friend WithEvents ChkRestoreOptimizedSrvcs As SelneTo.FlatUI.Controls.FlatCheckBox
    Friend WithEvents ChkRestoreOptimizedPrcs As SelneTo.FlatUI.Controls.FlatCheckBox
    Friend WithEvents BoxAppUpdates As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents ChkAppBetaUpdates As SelneTo.FlatUI.Controls.FlatCheckBox
    Friend WithEvents PicProFeature2 As System.Windows.Forms.PictureBox
    Friend WithEvents BoxImportExport As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents BtnImportFile As SelneTo.FlatUI.Controls.FlatImageButton
    Friend WithEvents TxtImportFile As SelneTo.FlatUI.Controls.FlatTextBox
    Friend WithEvents RdoExportSettings As SelneTo.FlatUI.Controls.FlatRadioButton
    Friend WithEvents RdoImportSettings As SelneTo.FlatUI.Controls.FlatRadioButton
    Friend WithEvents BtnImportExport As SelneTo.FlatUI.Controls.FlatButton
    Friend WithEvents BtnExportFile As SelneTo.FlatUI.Controls.FlatImageButton
    Friend WithEvents TxtExportFile As SelneTo.FlatUI.Controls.FlatTextBox
    Friend WithEvents ChkExportGameModeSettings As SelneTo.FlatUI.Controls.FlatCheckBox
    Friend WithEvents ChkExportAppSettings As SelneTo.FlatUI.Controls.FlatCheckBox
    Friend WithEvents OpenZipFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveZipFile As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ChkExportMyGames As SelneTo.FlatUI.Controls.FlatCheckBox


    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.BtnCancel = New SelneTo.FlatUI.Controls.FlatButton()
        Me.BtnOk = New SelneTo.FlatUI.Controls.FlatButton()
        Me.TabSettings = New SelneTo.FlatUI.Controls.FlatVerticalTabControl()
        Me.TabPageGeneral = New System.Windows.Forms.TabPage()
        Me.ChkTrayMinimize = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.ChkAutoStart = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.TabPageLiveOptimization = New System.Windows.Forms.TabPage()
        Me.TabPageOther = New System.Windows.Forms.TabPage()
        Me.ChkGameModeReport = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.ChkGameModeHotKey = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.ChkLiveOptimizeLog = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.ChkGameModeLog = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.CboGameModeHotKey = New SelneTo.FlatUI.Controls.FlatComboBox()
        Me.LblGMHotKey1 = New SelneTo.FlatUI.Controls.FlatLabel()
        Me.LnkLiveOptimizeExceptions = New SelneTo.FlatUI.Controls.FlatLinkLabel()
        Me.LnkEditGameModeSrvc = New SelneTo.FlatUI.Controls.FlatLinkLabel()
        Me.LnkEditGameModePrcs = New SelneTo.FlatUI.Controls.FlatLinkLabel()
        Me.ChkLiveOptimizeMemory = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.ChkLiveOptimizePrcs = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.ChkLiveOptimizeApps = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.LblGmHotKey2 = New SelneTo.FlatUI.Controls.FlatLabel()
        Me.CboGameModeModifierKey1 = New SelneTo.FlatUI.Controls.FlatComboBox()
        Me.CboGameModeModifierKey2 = New SelneTo.FlatUI.Controls.FlatComboBox()
        Me.LnkLiveOptimizeHelp = New SelneTo.FlatUI.Controls.FlatLinkLabel()
        Me.LnkEditGameModeTasks = New SelneTo.FlatUI.Controls.FlatLinkLabel()
        Me.TabPageNotifications = New System.Windows.Forms.TabPage()
        Me.LblNotificationOpacity = New System.Windows.Forms.Label()
        Me.CboNotificationDisplayTime = New SelneTo.FlatUI.Controls.FlatComboBox()
        Me.LblNotificationDisplayTime = New System.Windows.Forms.Label()
        Me.CboLang = New SelneTo.FlatUI.Controls.FlatComboBox()
        Me.CboNotificationOpacity = New SelneTo.FlatUI.Controls.FlatComboBox()
        Me.TabPageMyGames = New System.Windows.Forms.TabPage()
        Me.LblMyGamesHotKey2 = New SelneTo.FlatUI.Controls.FlatLabel()
        Me.CboGameInfoWebsite = New SelneTo.FlatUI.Controls.FlatComboBox()
        Me.CboMyGamesModifierKey1 = New SelneTo.FlatUI.Controls.FlatComboBox()
        Me.LblGameInfoWebsite = New System.Windows.Forms.Label()
        Me.ChkOptimizeExplorer = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.CboMyGamesModifierKey2 = New SelneTo.FlatUI.Controls.FlatComboBox()
        Me.ChkMyGamesHotKey = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.CboMyGamesHotKey = New SelneTo.FlatUI.Controls.FlatComboBox()
        Me.ChkAutoExitGameMode = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.ChkAutoGameMode = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.LblMyGamesHotKey1 = New SelneTo.FlatUI.Controls.FlatLabel()
        Me.PnlBottom = New System.Windows.Forms.Panel()
        Me.BtnDefaults = New SelneTo.FlatUI.Controls.FlatButton()
        Me.ChkExtendFeedbackInfo = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.ChkAutoSendError = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.ChkGameScanPinnedApps = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.ChkGameScanProgramFiles = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.ChkGameScanStartMenu = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.ChkGameScanDesktop = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.LblGameScanCustomDirs = New System.Windows.Forms.Label()
        Me.BtnGameScanRemoveDir = New SelneTo.FlatUI.Controls.FlatImageButton()
        Me.BtnGameScanAddDir = New SelneTo.FlatUI.Controls.FlatImageButton()
        Me.LstGameScanDirs = New SelneTo.FlatUI.Controls.FlatListBox()
        Me.PicLiveOptimizePrcs = New System.Windows.Forms.PictureBox()
        Me.PicLiveOptimizeApps = New System.Windows.Forms.PictureBox()
        Me.PicLiveOptimizeMemory = New System.Windows.Forms.PictureBox()
        Me.ChkSkipUac = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.ChkNotificationLiveOptimizeMemory = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.ChkNotificationLiveOptimizePrcs = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.ChkNotificationLiveOptimizeApp = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.TipInfo = New SelneTo.FlatUI.Controls.FlatToolTip()
        Me.FolderDlg = New System.Windows.Forms.FolderBrowserDialog()
        Me.PicLang = New System.Windows.Forms.PictureBox()
        Me.LnkLiveOptimizeNotifications = New SelneTo.FlatUI.Controls.FlatLinkLabel()
        Me.ChkBoostOptionInShellMenu = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.ChkAutoGameModeEx = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.PnlMain = New System.Windows.Forms.Panel()
        Me.BoxLang = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.BoxGameMode = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.BoxSysIntegration = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.ChkDetectInterference = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.BoxMyGames = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.BoxGameScanner = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.ChkGameScanGameExplorer = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.BoxLiveOptimization = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.PicLiveOptimizeLog = New System.Windows.Forms.PictureBox()
        Me.LblMainboardTempScale = New SelneTo.FlatUI.Controls.FlatLabel()
        Me.LblDiskTempScale = New SelneTo.FlatUI.Controls.FlatLabel()
        Me.LblGpuTempScale = New SelneTo.FlatUI.Controls.FlatLabel()
        Me.LblCpuTempScale = New SelneTo.FlatUI.Controls.FlatLabel()
        Me.BoxNotifications = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.BoxLiveOptimizationNotifications = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.BoxFeedback = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.BoxAdvanced = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.BoxHardwareMonitor = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.NumTempAlarmMainboard = New SelneTo.FlatUI.Controls.FlatNumericUpDown()
        Me.NumTempAlarmDisk = New SelneTo.FlatUI.Controls.FlatNumericUpDown()
        Me.NumTempAlarmGpu = New SelneTo.FlatUI.Controls.FlatNumericUpDown()
        Me.NumTempAlarmCpu = New SelneTo.FlatUI.Controls.FlatNumericUpDown()
        Me.ChkTempAlarmMainboard = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.ChkTempAlarmGpu = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.ChkTempAlarmCpu = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.ChkTempAlarmDisk = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.ChkTempAlarm = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.ChkTempFahrenheitScale = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.LnlPrivacyPolicy = New SelneTo.FlatUI.Controls.FlatLinkLabel()
        Me.ChkDebugMode = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.BtnApply = New SelneTo.FlatUI.Controls.FlatButton()
        Me.ChkAutoAddShellGames = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.LnkGameModeShortcut = New SelneTo.FlatUI.Controls.FlatLinkLabel()
        Me.LblGameCoverSize = New System.Windows.Forms.Label()
        Me.CboGameCoverSize = New SelneTo.FlatUI.Controls.FlatComboBox()
        Me.BoxPromotions = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.ChkGameFirePromotions = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.ChkOurSoftwarePromotions = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.ChkThirdPartyPromotions = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.PicProFeature1 = New System.Windows.Forms.PictureBox()
        Me.PicProFeature3 = New System.Windows.Forms.PictureBox()
        Me.PicProFeature4 = New System.Windows.Forms.PictureBox()
        Me.PicProFeature7 = New System.Windows.Forms.PictureBox()
        Me.PicProFeature5 = New System.Windows.Forms.PictureBox()
        Me.PicProFeature6 = New System.Windows.Forms.PictureBox()
        Me.TxtCustomTempAlarmSound = New SelneTo.FlatUI.Controls.FlatTextBox()
        Me.RdoCustomTempAlarmSound = New SelneTo.FlatUI.Controls.FlatRadioButton()
        Me.RdoDefaultTempAlarmSound = New SelneTo.FlatUI.Controls.FlatRadioButton()
        Me.ChkPlayTempAlarmSound = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.PicProFeature8 = New System.Windows.Forms.PictureBox()
        Me.BtnPlayTempAlarmSound = New SelneTo.FlatUI.Controls.FlatImageButton()
        Me.BtnBrowseTempAlarmSound = New SelneTo.FlatUI.Controls.FlatImageButton()
        Me.OpenWavFile = New System.Windows.Forms.OpenFileDialog()
        Me.PicProFeature9 = New System.Windows.Forms.PictureBox()
        Me.PicProFeature10 = New System.Windows.Forms.PictureBox()
        Me.ChkRestoreOptimizedSrvcs = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.ChkRestoreOptimizedPrcs = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.BoxAppUpdates = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.ChkAppBetaUpdates = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.PicProFeature2 = New System.Windows.Forms.PictureBox()
        Me.BoxImportExport = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.BtnImportFile = New SelneTo.FlatUI.Controls.FlatImageButton()
        Me.TxtImportFile = New SelneTo.FlatUI.Controls.FlatTextBox()
        Me.RdoExportSettings = New SelneTo.FlatUI.Controls.FlatRadioButton()
        Me.RdoImportSettings = New SelneTo.FlatUI.Controls.FlatRadioButton()
        Me.BtnImportExport = New SelneTo.FlatUI.Controls.FlatButton()
        Me.BtnExportFile = New SelneTo.FlatUI.Controls.FlatImageButton()
        Me.TxtExportFile = New SelneTo.FlatUI.Controls.FlatTextBox()
        Me.ChkExportGameModeSettings = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.ChkExportAppSettings = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.OpenZipFile = New System.Windows.Forms.OpenFileDialog()
        Me.SaveZipFile = New System.Windows.Forms.SaveFileDialog()
        Me.ChkExportMyGames = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.SuspendLayout()
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Text = "Cancel"
        Me.BtnCancel.Location = New System.Drawing.Point(12, 36)
        Me.BtnCancel.Size = New System.Drawing.Size(150, 24)
        Me.BtnOk.Name = "BtnOk"
        Me.BtnOk.Text = "Ok"
        Me.BtnOk.Location = New System.Drawing.Point(168, 36)
        Me.BtnOk.Size = New System.Drawing.Size(150, 24)
        Me.TabSettings.Name = "TabSettings"
        Me.TabSettings.Location = New System.Drawing.Point(324, 36)
        Me.TabSettings.Size = New System.Drawing.Size(150, 24)
        Me.TabPageGeneral.Name = "TabPageGeneral"
        Me.TabPageGeneral.Text = "Page General"
        Me.ChkTrayMinimize.Name = "ChkTrayMinimize"
        Me.ChkTrayMinimize.Text = "Tray Minimize"
        Me.ChkTrayMinimize.Location = New System.Drawing.Point(480, 36)
        Me.ChkTrayMinimize.Size = New System.Drawing.Size(150, 24)
        Me.ChkAutoStart.Name = "ChkAutoStart"
        Me.ChkAutoStart.Text = "Auto Start"
        Me.ChkAutoStart.Location = New System.Drawing.Point(12, 66)
        Me.ChkAutoStart.Size = New System.Drawing.Size(150, 24)
        Me.TabPageLiveOptimization.Name = "TabPageLiveOptimization"
        Me.TabPageLiveOptimization.Text = "Page Live Optimization"
        Me.TabPageOther.Name = "TabPageOther"
        Me.TabPageOther.Text = "Page Other"
        Me.ChkGameModeReport.Name = "ChkGameModeReport"
        Me.ChkGameModeReport.Text = "Game Mode Report"
        Me.ChkGameModeReport.Location = New System.Drawing.Point(168, 66)
        Me.ChkGameModeReport.Size = New System.Drawing.Size(150, 24)
        Me.ChkGameModeHotKey.Name = "ChkGameModeHotKey"
        Me.ChkGameModeHotKey.Text = "Game Mode Hot Key"
        Me.ChkGameModeHotKey.Location = New System.Drawing.Point(324, 66)
        Me.ChkGameModeHotKey.Size = New System.Drawing.Size(150, 24)
        Me.ChkLiveOptimizeLog.Name = "ChkLiveOptimizeLog"
        Me.ChkLiveOptimizeLog.Text = "Live Optimize Log"
        Me.ChkLiveOptimizeLog.Location = New System.Drawing.Point(480, 66)
        Me.ChkLiveOptimizeLog.Size = New System.Drawing.Size(150, 24)
        Me.ChkGameModeLog.Name = "ChkGameModeLog"
        Me.ChkGameModeLog.Text = "Game Mode Log"
        Me.ChkGameModeLog.Location = New System.Drawing.Point(12, 96)
        Me.ChkGameModeLog.Size = New System.Drawing.Size(150, 24)
        Me.CboGameModeHotKey.Name = "CboGameModeHotKey"
        Me.CboGameModeHotKey.Location = New System.Drawing.Point(168, 96)
        Me.CboGameModeHotKey.Size = New System.Drawing.Size(150, 24)
        Me.LblGMHotKey1.Name = "LblGMHotKey1"
        Me.LblGMHotKey1.Text = "GM Hot Key1"
        Me.LblGMHotKey1.Location = New System.Drawing.Point(324, 96)
        Me.LblGMHotKey1.Size = New System.Drawing.Size(150, 24)
        Me.LnkLiveOptimizeExceptions.Name = "LnkLiveOptimizeExceptions"
        Me.LnkLiveOptimizeExceptions.Text = "Live Optimize Exceptions"
        Me.LnkLiveOptimizeExceptions.Location = New System.Drawing.Point(480, 96)
        Me.LnkLiveOptimizeExceptions.Size = New System.Drawing.Size(150, 24)
        Me.LnkEditGameModeSrvc.Name = "LnkEditGameModeSrvc"
        Me.LnkEditGameModeSrvc.Text = "Edit Game Mode Srvc"
        Me.LnkEditGameModeSrvc.Location = New System.Drawing.Point(12, 126)
        Me.LnkEditGameModeSrvc.Size = New System.Drawing.Size(150, 24)
        Me.LnkEditGameModePrcs.Name = "LnkEditGameModePrcs"
        Me.LnkEditGameModePrcs.Text = "Edit Game Mode Prcs"
        Me.LnkEditGameModePrcs.Location = New System.Drawing.Point(168, 126)
        Me.LnkEditGameModePrcs.Size = New System.Drawing.Size(150, 24)
        Me.ChkLiveOptimizeMemory.Name = "ChkLiveOptimizeMemory"
        Me.ChkLiveOptimizeMemory.Text = "Live Optimize Memory"
        Me.ChkLiveOptimizeMemory.Location = New System.Drawing.Point(324, 126)
        Me.ChkLiveOptimizeMemory.Size = New System.Drawing.Size(150, 24)
        Me.ChkLiveOptimizePrcs.Name = "ChkLiveOptimizePrcs"
        Me.ChkLiveOptimizePrcs.Text = "Live Optimize Prcs"
        Me.ChkLiveOptimizePrcs.Location = New System.Drawing.Point(480, 126)
        Me.ChkLiveOptimizePrcs.Size = New System.Drawing.Size(150, 24)
        Me.ChkLiveOptimizeApps.Name = "ChkLiveOptimizeApps"
        Me.ChkLiveOptimizeApps.Text = "Live Optimize Apps"
        Me.ChkLiveOptimizeApps.Location = New System.Drawing.Point(12, 156)
        Me.ChkLiveOptimizeApps.Size = New System.Drawing.Size(150, 24)
        Me.LblGmHotKey2.Name = "LblGmHotKey2"
        Me.LblGmHotKey2.Text = "Gm Hot Key2"
        Me.LblGmHotKey2.Location = New System.Drawing.Point(168, 156)
        Me.LblGmHotKey2.Size = New System.Drawing.Size(150, 24)
        Me.CboGameModeModifierKey1.Name = "CboGameModeModifierKey1"
        Me.CboGameModeModifierKey1.Location = New System.Drawing.Point(324, 156)
        Me.CboGameModeModifierKey1.Size = New System.Drawing.Size(150, 24)
        Me.CboGameModeModifierKey2.Name = "CboGameModeModifierKey2"
        Me.CboGameModeModifierKey2.Location = New System.Drawing.Point(480, 156)
        Me.CboGameModeModifierKey2.Size = New System.Drawing.Size(150, 24)
        Me.LnkLiveOptimizeHelp.Name = "LnkLiveOptimizeHelp"
        Me.LnkLiveOptimizeHelp.Text = "Live Optimize Help"
        Me.LnkLiveOptimizeHelp.Location = New System.Drawing.Point(12, 186)
        Me.LnkLiveOptimizeHelp.Size = New System.Drawing.Size(150, 24)
        Me.LnkEditGameModeTasks.Name = "LnkEditGameModeTasks"
        Me.LnkEditGameModeTasks.Text = "Edit Game Mode Tasks"
        Me.LnkEditGameModeTasks.Location = New System.Drawing.Point(168, 186)
        Me.LnkEditGameModeTasks.Size = New System.Drawing.Size(150, 24)
        Me.TabPageNotifications.Name = "TabPageNotifications"
        Me.TabPageNotifications.Text = "Page Notifications"
        Me.LblNotificationOpacity.Name = "LblNotificationOpacity"
        Me.LblNotificationOpacity.Text = "Notification Opacity"
        Me.LblNotificationOpacity.Location = New System.Drawing.Point(324, 186)
        Me.LblNotificationOpacity.Size = New System.Drawing.Size(150, 24)
        Me.CboNotificationDisplayTime.Name = "CboNotificationDisplayTime"
        Me.CboNotificationDisplayTime.Location = New System.Drawing.Point(480, 186)
        Me.CboNotificationDisplayTime.Size = New System.Drawing.Size(150, 24)
        Me.LblNotificationDisplayTime.Name = "LblNotificationDisplayTime"
        Me.LblNotificationDisplayTime.Text = "Notification Display Time"
        Me.LblNotificationDisplayTime.Location = New System.Drawing.Point(12, 216)
        Me.LblNotificationDisplayTime.Size = New System.Drawing.Size(150, 24)
        Me.CboLang.Name = "CboLang"
        Me.CboLang.Location = New System.Drawing.Point(168, 216)
        Me.CboLang.Size = New System.Drawing.Size(150, 24)
        Me.CboNotificationOpacity.Name = "CboNotificationOpacity"
        Me.CboNotificationOpacity.Location = New System.Drawing.Point(324, 216)
        Me.CboNotificationOpacity.Size = New System.Drawing.Size(150, 24)
        Me.TabPageMyGames.Name = "TabPageMyGames"
        Me.TabPageMyGames.Text = "Page My Games"
        Me.LblMyGamesHotKey2.Name = "LblMyGamesHotKey2"
        Me.LblMyGamesHotKey2.Text = "My Games Hot Key2"
        Me.LblMyGamesHotKey2.Location = New System.Drawing.Point(480, 216)
        Me.LblMyGamesHotKey2.Size = New System.Drawing.Size(150, 24)
        Me.CboGameInfoWebsite.Name = "CboGameInfoWebsite"
        Me.CboGameInfoWebsite.Location = New System.Drawing.Point(12, 246)
        Me.CboGameInfoWebsite.Size = New System.Drawing.Size(150, 24)
        Me.CboMyGamesModifierKey1.Name = "CboMyGamesModifierKey1"
        Me.CboMyGamesModifierKey1.Location = New System.Drawing.Point(168, 246)
        Me.CboMyGamesModifierKey1.Size = New System.Drawing.Size(150, 24)
        Me.LblGameInfoWebsite.Name = "LblGameInfoWebsite"
        Me.LblGameInfoWebsite.Text = "Game Info Website"
        Me.LblGameInfoWebsite.Location = New System.Drawing.Point(324, 246)
        Me.LblGameInfoWebsite.Size = New System.Drawing.Size(150, 24)
        Me.ChkOptimizeExplorer.Name = "ChkOptimizeExplorer"
        Me.ChkOptimizeExplorer.Text = "Optimize Explorer"
        Me.ChkOptimizeExplorer.Location = New System.Drawing.Point(480, 246)
        Me.ChkOptimizeExplorer.Size = New System.Drawing.Size(150, 24)
        Me.CboMyGamesModifierKey2.Name = "CboMyGamesModifierKey2"
        Me.CboMyGamesModifierKey2.Location = New System.Drawing.Point(12, 276)
        Me.CboMyGamesModifierKey2.Size = New System.Drawing.Size(150, 24)
        Me.ChkMyGamesHotKey.Name = "ChkMyGamesHotKey"
        Me.ChkMyGamesHotKey.Text = "My Games Hot Key"
        Me.ChkMyGamesHotKey.Location = New System.Drawing.Point(168, 276)
        Me.ChkMyGamesHotKey.Size = New System.Drawing.Size(150, 24)
        Me.CboMyGamesHotKey.Name = "CboMyGamesHotKey"
        Me.CboMyGamesHotKey.Location = New System.Drawing.Point(324, 276)
        Me.CboMyGamesHotKey.Size = New System.Drawing.Size(150, 24)
        Me.ChkAutoExitGameMode.Name = "ChkAutoExitGameMode"
        Me.ChkAutoExitGameMode.Text = "Auto Exit Game Mode"
        Me.ChkAutoExitGameMode.Location = New System.Drawing.Point(480, 276)
        Me.ChkAutoExitGameMode.Size = New System.Drawing.Size(150, 24)
        Me.ChkAutoGameMode.Name = "ChkAutoGameMode"
        Me.ChkAutoGameMode.Text = "Auto Game Mode"
        Me.ChkAutoGameMode.Location = New System.Drawing.Point(12, 306)
        Me.ChkAutoGameMode.Size = New System.Drawing.Size(150, 24)
        Me.LblMyGamesHotKey1.Name = "LblMyGamesHotKey1"
        Me.LblMyGamesHotKey1.Text = "My Games Hot Key1"
        Me.LblMyGamesHotKey1.Location = New System.Drawing.Point(168, 306)
        Me.LblMyGamesHotKey1.Size = New System.Drawing.Size(150, 24)
        Me.PnlBottom.Name = "PnlBottom"
        Me.PnlBottom.Location = New System.Drawing.Point(324, 306)
        Me.PnlBottom.Size = New System.Drawing.Size(150, 24)
        Me.BtnDefaults.Name = "BtnDefaults"
        Me.BtnDefaults.Text = "Defaults"
        Me.BtnDefaults.Location = New System.Drawing.Point(480, 306)
        Me.BtnDefaults.Size = New System.Drawing.Size(150, 24)
        Me.ChkExtendFeedbackInfo.Name = "ChkExtendFeedbackInfo"
        Me.ChkExtendFeedbackInfo.Text = "Extend Feedback Info"
        Me.ChkExtendFeedbackInfo.Location = New System.Drawing.Point(12, 336)
        Me.ChkExtendFeedbackInfo.Size = New System.Drawing.Size(150, 24)
        Me.ChkAutoSendError.Name = "ChkAutoSendError"
        Me.ChkAutoSendError.Text = "Auto Send Error"
        Me.ChkAutoSendError.Location = New System.Drawing.Point(168, 336)
        Me.ChkAutoSendError.Size = New System.Drawing.Size(150, 24)
        Me.ChkGameScanPinnedApps.Name = "ChkGameScanPinnedApps"
        Me.ChkGameScanPinnedApps.Text = "Game Scan Pinned Apps"
        Me.ChkGameScanPinnedApps.Location = New System.Drawing.Point(324, 336)
        Me.ChkGameScanPinnedApps.Size = New System.Drawing.Size(150, 24)
        Me.ChkGameScanProgramFiles.Name = "ChkGameScanProgramFiles"
        Me.ChkGameScanProgramFiles.Text = "Game Scan Program Files"
        Me.ChkGameScanProgramFiles.Location = New System.Drawing.Point(480, 336)
        Me.ChkGameScanProgramFiles.Size = New System.Drawing.Size(150, 24)
        Me.ChkGameScanStartMenu.Name = "ChkGameScanStartMenu"
        Me.ChkGameScanStartMenu.Text = "Game Scan Start Menu"
        Me.ChkGameScanStartMenu.Location = New System.Drawing.Point(12, 366)
        Me.ChkGameScanStartMenu.Size = New System.Drawing.Size(150, 24)
        Me.ChkGameScanDesktop.Name = "ChkGameScanDesktop"
        Me.ChkGameScanDesktop.Text = "Game Scan Desktop"
        Me.ChkGameScanDesktop.Location = New System.Drawing.Point(168, 366)
        Me.ChkGameScanDesktop.Size = New System.Drawing.Size(150, 24)
        Me.LblGameScanCustomDirs.Name = "LblGameScanCustomDirs"
        Me.LblGameScanCustomDirs.Text = "Game Scan Custom Dirs"
        Me.LblGameScanCustomDirs.Location = New System.Drawing.Point(324, 366)
        Me.LblGameScanCustomDirs.Size = New System.Drawing.Size(150, 24)
        Me.BtnGameScanRemoveDir.Name = "BtnGameScanRemoveDir"
        Me.BtnGameScanRemoveDir.Location = New System.Drawing.Point(480, 366)
        Me.BtnGameScanRemoveDir.Size = New System.Drawing.Size(150, 24)
        Me.BtnGameScanAddDir.Name = "BtnGameScanAddDir"
        Me.BtnGameScanAddDir.Location = New System.Drawing.Point(12, 396)
        Me.BtnGameScanAddDir.Size = New System.Drawing.Size(150, 24)
        Me.LstGameScanDirs.Name = "LstGameScanDirs"
        Me.LstGameScanDirs.Location = New System.Drawing.Point(168, 396)
        Me.LstGameScanDirs.Size = New System.Drawing.Size(150, 24)
        Me.PicLiveOptimizePrcs.Name = "PicLiveOptimizePrcs"
        Me.PicLiveOptimizePrcs.Location = New System.Drawing.Point(324, 396)
        Me.PicLiveOptimizePrcs.Size = New System.Drawing.Size(150, 24)
        Me.PicLiveOptimizeApps.Name = "PicLiveOptimizeApps"
        Me.PicLiveOptimizeApps.Location = New System.Drawing.Point(480, 396)
        Me.PicLiveOptimizeApps.Size = New System.Drawing.Size(150, 24)
        Me.PicLiveOptimizeMemory.Name = "PicLiveOptimizeMemory"
        Me.PicLiveOptimizeMemory.Location = New System.Drawing.Point(12, 426)
        Me.PicLiveOptimizeMemory.Size = New System.Drawing.Size(150, 24)
        Me.ChkSkipUac.Name = "ChkSkipUac"
        Me.ChkSkipUac.Text = "Skip Uac"
        Me.ChkSkipUac.Location = New System.Drawing.Point(168, 426)
        Me.ChkSkipUac.Size = New System.Drawing.Size(150, 24)
        Me.ChkNotificationLiveOptimizeMemory.Name = "ChkNotificationLiveOptimizeMemory"
        Me.ChkNotificationLiveOptimizeMemory.Text = "Notification Live Optimize Memory"
        Me.ChkNotificationLiveOptimizeMemory.Location = New System.Drawing.Point(324, 426)
        Me.ChkNotificationLiveOptimizeMemory.Size = New System.Drawing.Size(150, 24)
        Me.ChkNotificationLiveOptimizePrcs.Name = "ChkNotificationLiveOptimizePrcs"
        Me.ChkNotificationLiveOptimizePrcs.Text = "Notification Live Optimize Prcs"
        Me.ChkNotificationLiveOptimizePrcs.Location = New System.Drawing.Point(480, 426)
        Me.ChkNotificationLiveOptimizePrcs.Size = New System.Drawing.Size(150, 24)
        Me.ChkNotificationLiveOptimizeApp.Name = "ChkNotificationLiveOptimizeApp"
        Me.ChkNotificationLiveOptimizeApp.Text = "Notification Live Optimize App"
        Me.ChkNotificationLiveOptimizeApp.Location = New System.Drawing.Point(12, 456)
        Me.ChkNotificationLiveOptimizeApp.Size = New System.Drawing.Size(150, 24)
        Me.PicLang.Name = "PicLang"
        Me.PicLang.Location = New System.Drawing.Point(168, 456)
        Me.PicLang.Size = New System.Drawing.Size(150, 24)
        Me.LnkLiveOptimizeNotifications.Name = "LnkLiveOptimizeNotifications"
        Me.LnkLiveOptimizeNotifications.Text = "Live Optimize Notifications"
        Me.LnkLiveOptimizeNotifications.Location = New System.Drawing.Point(324, 456)
        Me.LnkLiveOptimizeNotifications.Size = New System.Drawing.Size(150, 24)
        Me.ChkBoostOptionInShellMenu.Name = "ChkBoostOptionInShellMenu"
        Me.ChkBoostOptionInShellMenu.Text = "Boost Option In Shell Menu"
        Me.ChkBoostOptionInShellMenu.Location = New System.Drawing.Point(480, 456)
        Me.ChkBoostOptionInShellMenu.Size = New System.Drawing.Size(150, 24)
        Me.ChkAutoGameModeEx.Name = "ChkAutoGameModeEx"
        Me.ChkAutoGameModeEx.Text = "Auto Game Mode Ex"
        Me.ChkAutoGameModeEx.Location = New System.Drawing.Point(12, 486)
        Me.ChkAutoGameModeEx.Size = New System.Drawing.Size(150, 24)
        Me.PnlMain.Name = "PnlMain"
        Me.PnlMain.Location = New System.Drawing.Point(168, 486)
        Me.PnlMain.Size = New System.Drawing.Size(150, 24)
        Me.BoxLang.Name = "BoxLang"
        Me.BoxLang.Text = "Lang"
        Me.BoxLang.Location = New System.Drawing.Point(324, 486)
        Me.BoxLang.Size = New System.Drawing.Size(150, 24)
        Me.BoxGameMode.Name = "BoxGameMode"
        Me.BoxGameMode.Text = "Game Mode"
        Me.BoxGameMode.Location = New System.Drawing.Point(480, 486)
        Me.BoxGameMode.Size = New System.Drawing.Size(150, 24)
        Me.BoxSysIntegration.Name = "BoxSysIntegration"
        Me.BoxSysIntegration.Text = "Sys Integration"
        Me.BoxSysIntegration.Location = New System.Drawing.Point(12, 516)
        Me.BoxSysIntegration.Size = New System.Drawing.Size(150, 24)
        Me.ChkDetectInterference.Name = "ChkDetectInterference"
        Me.ChkDetectInterference.Text = "Detect Interference"
        Me.ChkDetectInterference.Location = New System.Drawing.Point(168, 516)
        Me.ChkDetectInterference.Size = New System.Drawing.Size(150, 24)
        Me.BoxMyGames.Name = "BoxMyGames"
        Me.BoxMyGames.Text = "My Games"
        Me.BoxMyGames.Location = New System.Drawing.Point(324, 516)
        Me.BoxMyGames.Size = New System.Drawing.Size(150, 24)
        Me.BoxGameScanner.Name = "BoxGameScanner"
        Me.BoxGameScanner.Text = "Game Scanner"
        Me.BoxGameScanner.Location = New System.Drawing.Point(480, 516)
        Me.BoxGameScanner.Size = New System.Drawing.Size(150, 24)
        Me.ChkGameScanGameExplorer.Name = "ChkGameScanGameExplorer"
        Me.ChkGameScanGameExplorer.Text = "Game Scan Game Explorer"
        Me.ChkGameScanGameExplorer.Location = New System.Drawing.Point(12, 546)
        Me.ChkGameScanGameExplorer.Size = New System.Drawing.Size(150, 24)
        Me.BoxLiveOptimization.Name = "BoxLiveOptimization"
        Me.BoxLiveOptimization.Text = "Live Optimization"
        Me.BoxLiveOptimization.Location = New System.Drawing.Point(168, 546)
        Me.BoxLiveOptimization.Size = New System.Drawing.Size(150, 24)
        Me.PicLiveOptimizeLog.Name = "PicLiveOptimizeLog"
        Me.PicLiveOptimizeLog.Location = New System.Drawing.Point(324, 546)
        Me.PicLiveOptimizeLog.Size = New System.Drawing.Size(150, 24)
        Me.LblMainboardTempScale.Name = "LblMainboardTempScale"
        Me.LblMainboardTempScale.Text = "Mainboard Temp Scale"
        Me.LblMainboardTempScale.Location = New System.Drawing.Point(480, 546)
        Me.LblMainboardTempScale.Size = New System.Drawing.Size(150, 24)
        Me.LblDiskTempScale.Name = "LblDiskTempScale"
        Me.LblDiskTempScale.Text = "Disk Temp Scale"
        Me.LblDiskTempScale.Location = New System.Drawing.Point(12, 576)
        Me.LblDiskTempScale.Size = New System.Drawing.Size(150, 24)
        Me.LblGpuTempScale.Name = "LblGpuTempScale"
        Me.LblGpuTempScale.Text = "Gpu Temp Scale"
        Me.LblGpuTempScale.Location = New System.Drawing.Point(168, 576)
        Me.LblGpuTempScale.Size = New System.Drawing.Size(150, 24)
        Me.LblCpuTempScale.Name = "LblCpuTempScale"
        Me.LblCpuTempScale.Text = "Cpu Temp Scale"
        Me.LblCpuTempScale.Location = New System.Drawing.Point(324, 576)
        Me.LblCpuTempScale.Size = New System.Drawing.Size(150, 24)
        Me.BoxNotifications.Name = "BoxNotifications"
        Me.BoxNotifications.Text = "Notifications"
        Me.BoxNotifications.Location = New System.Drawing.Point(480, 576)
        Me.BoxNotifications.Size = New System.Drawing.Size(150, 24)
        Me.BoxLiveOptimizationNotifications.Name = "BoxLiveOptimizationNotifications"
        Me.BoxLiveOptimizationNotifications.Text = "Live Optimization Notifications"
        Me.BoxLiveOptimizationNotifications.Location = New System.Drawing.Point(12, 606)
        Me.BoxLiveOptimizationNotifications.Size = New System.Drawing.Size(150, 24)
        Me.BoxFeedback.Name = "BoxFeedback"
        Me.BoxFeedback.Text = "Feedback"
        Me.BoxFeedback.Location = New System.Drawing.Point(168, 606)
        Me.BoxFeedback.Size = New System.Drawing.Size(150, 24)
        Me.BoxAdvanced.Name = "BoxAdvanced"
        Me.BoxAdvanced.Text = "Advanced"
        Me.BoxAdvanced.Location = New System.Drawing.Point(324, 606)
        Me.BoxAdvanced.Size = New System.Drawing.Size(150, 24)
        Me.BoxHardwareMonitor.Name = "BoxHardwareMonitor"
        Me.BoxHardwareMonitor.Text = "Hardware Monitor"
        Me.BoxHardwareMonitor.Location = New System.Drawing.Point(480, 606)
        Me.BoxHardwareMonitor.Size = New System.Drawing.Size(150, 24)
        Me.NumTempAlarmMainboard.Name = "NumTempAlarmMainboard"
        Me.NumTempAlarmMainboard.Location = New System.Drawing.Point(12, 636)
        Me.NumTempAlarmMainboard.Size = New System.Drawing.Size(150, 24)
        Me.NumTempAlarmDisk.Name = "NumTempAlarmDisk"
        Me.NumTempAlarmDisk.Location = New System.Drawing.Point(168, 636)
        Me.NumTempAlarmDisk.Size = New System.Drawing.Size(150, 24)
        Me.NumTempAlarmGpu.Name = "NumTempAlarmGpu"
        Me.NumTempAlarmGpu.Location = New System.Drawing.Point(324, 636)
        Me.NumTempAlarmGpu.Size = New System.Drawing.Size(150, 24)
        Me.NumTempAlarmCpu.Name = "NumTempAlarmCpu"
        Me.NumTempAlarmCpu.Location = New System.Drawing.Point(480, 636)
        Me.NumTempAlarmCpu.Size = New System.Drawing.Size(150, 24)
        Me.ChkTempAlarmMainboard.Name = "ChkTempAlarmMainboard"
        Me.ChkTempAlarmMainboard.Text = "Temp Alarm Mainboard"
        Me.ChkTempAlarmMainboard.Location = New System.Drawing.Point(12, 666)
        Me.ChkTempAlarmMainboard.Size = New System.Drawing.Size(150, 24)
        Me.ChkTempAlarmGpu.Name = "ChkTempAlarmGpu"
        Me.ChkTempAlarmGpu.Text = "Temp Alarm Gpu"
        Me.ChkTempAlarmGpu.Location = New System.Drawing.Point(168, 666)
        Me.ChkTempAlarmGpu.Size = New System.Drawing.Size(150, 24)
        Me.ChkTempAlarmCpu.Name = "ChkTempAlarmCpu"
        Me.ChkTempAlarmCpu.Text = "Temp Alarm Cpu"
        Me.ChkTempAlarmCpu.Location = New System.Drawing.Point(324, 666)
        Me.ChkTempAlarmCpu.Size = New System.Drawing.Size(150, 24)
        Me.ChkTempAlarmDisk.Name = "ChkTempAlarmDisk"
        Me.ChkTempAlarmDisk.Text = "Temp Alarm Disk"
        Me.ChkTempAlarmDisk.Location = New System.Drawing.Point(480, 666)
        Me.ChkTempAlarmDisk.Size = New System.Drawing.Size(150, 24)
        Me.ChkTempAlarm.Name = "ChkTempAlarm"
        Me.ChkTempAlarm.Text = "Temp Alarm"
        Me.ChkTempAlarm.Location = New System.Drawing.Point(12, 696)
        Me.ChkTempAlarm.Size = New System.Drawing.Size(150, 24)
        Me.ChkTempFahrenheitScale.Name = "ChkTempFahrenheitScale"
        Me.ChkTempFahrenheitScale.Text = "Temp Fahrenheit Scale"
        Me.ChkTempFahrenheitScale.Location = New System.Drawing.Point(168, 696)
        Me.ChkTempFahrenheitScale.Size = New System.Drawing.Size(150, 24)
        Me.LnlPrivacyPolicy.Name = "LnlPrivacyPolicy"
        Me.LnlPrivacyPolicy.Text = "Privacy Policy"
        Me.LnlPrivacyPolicy.Location = New System.Drawing.Point(324, 696)
        Me.LnlPrivacyPolicy.Size = New System.Drawing.Size(150, 24)
        Me.ChkDebugMode.Name = "ChkDebugMode"
        Me.ChkDebugMode.Text = "Debug Mode"
        Me.ChkDebugMode.Location = New System.Drawing.Point(480, 696)
        Me.ChkDebugMode.Size = New System.Drawing.Size(150, 24)
        Me.BtnApply.Name = "BtnApply"
        Me.BtnApply.Text = "Apply"
        Me.BtnApply.Location = New System.Drawing.Point(12, 726)
        Me.BtnApply.Size = New System.Drawing.Size(150, 24)
        Me.ChkAutoAddShellGames.Name = "ChkAutoAddShellGames"
        Me.ChkAutoAddShellGames.Text = "Auto Add Shell Games"
        Me.ChkAutoAddShellGames.Location = New System.Drawing.Point(168, 726)
        Me.ChkAutoAddShellGames.Size = New System.Drawing.Size(150, 24)
        Me.LnkGameModeShortcut.Name = "LnkGameModeShortcut"
        Me.LnkGameModeShortcut.Text = "Game Mode Shortcut"
        Me.LnkGameModeShortcut.Location = New System.Drawing.Point(324, 726)
        Me.LnkGameModeShortcut.Size = New System.Drawing.Size(150, 24)
        Me.LblGameCoverSize.Name = "LblGameCoverSize"
        Me.LblGameCoverSize.Text = "Game Cover Size"
        Me.LblGameCoverSize.Location = New System.Drawing.Point(480, 726)
        Me.LblGameCoverSize.Size = New System.Drawing.Size(150, 24)
        Me.CboGameCoverSize.Name = "CboGameCoverSize"
        Me.CboGameCoverSize.Location = New System.Drawing.Point(12, 756)
        Me.CboGameCoverSize.Size = New System.Drawing.Size(150, 24)
        Me.BoxPromotions.Name = "BoxPromotions"
        Me.BoxPromotions.Text = "Promotions"
        Me.BoxPromotions.Location = New System.Drawing.Point(168, 756)
        Me.BoxPromotions.Size = New System.Drawing.Size(150, 24)
        Me.ChkGameFirePromotions.Name = "ChkGameFirePromotions"
        Me.ChkGameFirePromotions.Text = "Game Fire Promotions"
        Me.ChkGameFirePromotions.Location = New System.Drawing.Point(324, 756)
        Me.ChkGameFirePromotions.Size = New System.Drawing.Size(150, 24)
        Me.ChkOurSoftwarePromotions.Name = "ChkOurSoftwarePromotions"
        Me.ChkOurSoftwarePromotions.Text = "Our Software Promotions"
        Me.ChkOurSoftwarePromotions.Location = New System.Drawing.Point(480, 756)
        Me.ChkOurSoftwarePromotions.Size = New System.Drawing.Size(150, 24)
        Me.ChkThirdPartyPromotions.Name = "ChkThirdPartyPromotions"
        Me.ChkThirdPartyPromotions.Text = "Third Party Promotions"
        Me.ChkThirdPartyPromotions.Location = New System.Drawing.Point(12, 786)
        Me.ChkThirdPartyPromotions.Size = New System.Drawing.Size(150, 24)
        Me.PicProFeature1.Name = "PicProFeature1"
        Me.PicProFeature1.Location = New System.Drawing.Point(168, 786)
        Me.PicProFeature1.Size = New System.Drawing.Size(150, 24)
        Me.PicProFeature3.Name = "PicProFeature3"
        Me.PicProFeature3.Location = New System.Drawing.Point(324, 786)
        Me.PicProFeature3.Size = New System.Drawing.Size(150, 24)
        Me.PicProFeature4.Name = "PicProFeature4"
        Me.PicProFeature4.Location = New System.Drawing.Point(480, 786)
        Me.PicProFeature4.Size = New System.Drawing.Size(150, 24)
        Me.PicProFeature7.Name = "PicProFeature7"
        Me.PicProFeature7.Location = New System.Drawing.Point(12, 816)
        Me.PicProFeature7.Size = New System.Drawing.Size(150, 24)
        Me.PicProFeature5.Name = "PicProFeature5"
        Me.PicProFeature5.Location = New System.Drawing.Point(168, 816)
        Me.PicProFeature5.Size = New System.Drawing.Size(150, 24)
        Me.PicProFeature6.Name = "PicProFeature6"
        Me.PicProFeature6.Location = New System.Drawing.Point(324, 816)
        Me.PicProFeature6.Size = New System.Drawing.Size(150, 24)
        Me.TxtCustomTempAlarmSound.Name = "TxtCustomTempAlarmSound"
        Me.TxtCustomTempAlarmSound.Location = New System.Drawing.Point(480, 816)
        Me.TxtCustomTempAlarmSound.Size = New System.Drawing.Size(150, 24)
        Me.RdoCustomTempAlarmSound.Name = "RdoCustomTempAlarmSound"
        Me.RdoCustomTempAlarmSound.Text = "Custom Temp Alarm Sound"
        Me.RdoCustomTempAlarmSound.Location = New System.Drawing.Point(12, 846)
        Me.RdoCustomTempAlarmSound.Size = New System.Drawing.Size(150, 24)
        Me.RdoDefaultTempAlarmSound.Name = "RdoDefaultTempAlarmSound"
        Me.RdoDefaultTempAlarmSound.Text = "Default Temp Alarm Sound"
        Me.RdoDefaultTempAlarmSound.Location = New System.Drawing.Point(168, 846)
        Me.RdoDefaultTempAlarmSound.Size = New System.Drawing.Size(150, 24)
        Me.ChkPlayTempAlarmSound.Name = "ChkPlayTempAlarmSound"
        Me.ChkPlayTempAlarmSound.Text = "Play Temp Alarm Sound"
        Me.ChkPlayTempAlarmSound.Location = New System.Drawing.Point(324, 846)
        Me.ChkPlayTempAlarmSound.Size = New System.Drawing.Size(150, 24)
        Me.PicProFeature8.Name = "PicProFeature8"
        Me.PicProFeature8.Location = New System.Drawing.Point(480, 846)
        Me.PicProFeature8.Size = New System.Drawing.Size(150, 24)
        Me.BtnPlayTempAlarmSound.Name = "BtnPlayTempAlarmSound"
        Me.BtnPlayTempAlarmSound.Location = New System.Drawing.Point(12, 876)
        Me.BtnPlayTempAlarmSound.Size = New System.Drawing.Size(150, 24)
        Me.BtnBrowseTempAlarmSound.Name = "BtnBrowseTempAlarmSound"
        Me.BtnBrowseTempAlarmSound.Location = New System.Drawing.Point(168, 876)
        Me.BtnBrowseTempAlarmSound.Size = New System.Drawing.Size(150, 24)
        Me.PicProFeature9.Name = "PicProFeature9"
        Me.PicProFeature9.Location = New System.Drawing.Point(324, 876)
        Me.PicProFeature9.Size = New System.Drawing.Size(150, 24)
        Me.PicProFeature10.Name = "PicProFeature10"
        Me.PicProFeature10.Location = New System.Drawing.Point(480, 876)
        Me.PicProFeature10.Size = New System.Drawing.Size(150, 24)
        Me.ChkRestoreOptimizedSrvcs.Name = "ChkRestoreOptimizedSrvcs"
        Me.ChkRestoreOptimizedSrvcs.Text = "Restore Optimized Srvcs"
        Me.ChkRestoreOptimizedSrvcs.Location = New System.Drawing.Point(12, 906)
        Me.ChkRestoreOptimizedSrvcs.Size = New System.Drawing.Size(150, 24)
        Me.ChkRestoreOptimizedPrcs.Name = "ChkRestoreOptimizedPrcs"
        Me.ChkRestoreOptimizedPrcs.Text = "Restore Optimized Prcs"
        Me.ChkRestoreOptimizedPrcs.Location = New System.Drawing.Point(168, 906)
        Me.ChkRestoreOptimizedPrcs.Size = New System.Drawing.Size(150, 24)
        Me.BoxAppUpdates.Name = "BoxAppUpdates"
        Me.BoxAppUpdates.Text = "App Updates"
        Me.BoxAppUpdates.Location = New System.Drawing.Point(324, 906)
        Me.BoxAppUpdates.Size = New System.Drawing.Size(150, 24)
        Me.ChkAppBetaUpdates.Name = "ChkAppBetaUpdates"
        Me.ChkAppBetaUpdates.Text = "App Beta Updates"
        Me.ChkAppBetaUpdates.Location = New System.Drawing.Point(480, 906)
        Me.ChkAppBetaUpdates.Size = New System.Drawing.Size(150, 24)
        Me.PicProFeature2.Name = "PicProFeature2"
        Me.PicProFeature2.Location = New System.Drawing.Point(12, 936)
        Me.PicProFeature2.Size = New System.Drawing.Size(150, 24)
        Me.BoxImportExport.Name = "BoxImportExport"
        Me.BoxImportExport.Text = "Import Export"
        Me.BoxImportExport.Location = New System.Drawing.Point(168, 936)
        Me.BoxImportExport.Size = New System.Drawing.Size(150, 24)
        Me.BtnImportFile.Name = "BtnImportFile"
        Me.BtnImportFile.Location = New System.Drawing.Point(324, 936)
        Me.BtnImportFile.Size = New System.Drawing.Size(150, 24)
        Me.TxtImportFile.Name = "TxtImportFile"
        Me.TxtImportFile.Location = New System.Drawing.Point(480, 936)
        Me.TxtImportFile.Size = New System.Drawing.Size(150, 24)
        Me.RdoExportSettings.Name = "RdoExportSettings"
        Me.RdoExportSettings.Text = "Export Settings"
        Me.RdoExportSettings.Location = New System.Drawing.Point(12, 966)
        Me.RdoExportSettings.Size = New System.Drawing.Size(150, 24)
        Me.RdoImportSettings.Name = "RdoImportSettings"
        Me.RdoImportSettings.Text = "Import Settings"
        Me.RdoImportSettings.Location = New System.Drawing.Point(168, 966)
        Me.RdoImportSettings.Size = New System.Drawing.Size(150, 24)
        Me.BtnImportExport.Name = "BtnImportExport"
        Me.BtnImportExport.Text = "Import Export"
        Me.BtnImportExport.Location = New System.Drawing.Point(324, 966)
        Me.BtnImportExport.Size = New System.Drawing.Size(150, 24)
        Me.BtnExportFile.Name = "BtnExportFile"
        Me.BtnExportFile.Location = New System.Drawing.Point(480, 966)
        Me.BtnExportFile.Size = New System.Drawing.Size(150, 24)
        Me.TxtExportFile.Name = "TxtExportFile"
        Me.TxtExportFile.Location = New System.Drawing.Point(12, 996)
        Me.TxtExportFile.Size = New System.Drawing.Size(150, 24)
        Me.ChkExportGameModeSettings.Name = "ChkExportGameModeSettings"
        Me.ChkExportGameModeSettings.Text = "Export Game Mode Settings"
        Me.ChkExportGameModeSettings.Location = New System.Drawing.Point(168, 996)
        Me.ChkExportGameModeSettings.Size = New System.Drawing.Size(150, 24)
        Me.ChkExportAppSettings.Name = "ChkExportAppSettings"
        Me.ChkExportAppSettings.Text = "Export App Settings"
        Me.ChkExportAppSettings.Location = New System.Drawing.Point(324, 996)
        Me.ChkExportAppSettings.Size = New System.Drawing.Size(150, 24)
        Me.ChkExportMyGames.Name = "ChkExportMyGames"
        Me.ChkExportMyGames.Text = "Export My Games"
        Me.ChkExportMyGames.Location = New System.Drawing.Point(480, 996)
        Me.ChkExportMyGames.Size = New System.Drawing.Size(150, 24)
        Me.TabSettings.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPageGeneral, Me.TabPageLiveOptimization, Me.TabPageOther, Me.TabPageNotifications, Me.TabPageMyGames})
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "SettingsForm"
        Me.Text = "Settings"
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.BtnCancel, Me.BtnOk, Me.TabSettings, Me.ChkTrayMinimize, Me.ChkAutoStart, Me.ChkGameModeReport, Me.ChkGameModeHotKey, Me.ChkLiveOptimizeLog, Me.ChkGameModeLog, Me.CboGameModeHotKey, Me.LblGMHotKey1, Me.LnkLiveOptimizeExceptions, Me.LnkEditGameModeSrvc, Me.LnkEditGameModePrcs, Me.ChkLiveOptimizeMemory, Me.ChkLiveOptimizePrcs, Me.ChkLiveOptimizeApps, Me.LblGmHotKey2, Me.CboGameModeModifierKey1, Me.CboGameModeModifierKey2, Me.LnkLiveOptimizeHelp, Me.LnkEditGameModeTasks, Me.LblNotificationOpacity, Me.CboNotificationDisplayTime, Me.LblNotificationDisplayTime, Me.CboLang, Me.CboNotificationOpacity, Me.LblMyGamesHotKey2, Me.CboGameInfoWebsite, Me.CboMyGamesModifierKey1, Me.LblGameInfoWebsite, Me.ChkOptimizeExplorer, Me.CboMyGamesModifierKey2, Me.ChkMyGamesHotKey, Me.CboMyGamesHotKey, Me.ChkAutoExitGameMode, Me.ChkAutoGameMode, Me.LblMyGamesHotKey1, Me.PnlBottom, Me.BtnDefaults, Me.ChkExtendFeedbackInfo, Me.ChkAutoSendError, Me.ChkGameScanPinnedApps, Me.ChkGameScanProgramFiles, Me.ChkGameScanStartMenu, Me.ChkGameScanDesktop, Me.LblGameScanCustomDirs, Me.BtnGameScanRemoveDir, Me.BtnGameScanAddDir, Me.LstGameScanDirs, Me.PicLiveOptimizePrcs, Me.PicLiveOptimizeApps, Me.PicLiveOptimizeMemory, Me.ChkSkipUac, Me.ChkNotificationLiveOptimizeMemory, Me.ChkNotificationLiveOptimizePrcs, Me.ChkNotificationLiveOptimizeApp, Me.PicLang, Me.LnkLiveOptimizeNotifications, Me.ChkBoostOptionInShellMenu, Me.ChkAutoGameModeEx, Me.PnlMain, Me.BoxLang, Me.BoxGameMode, Me.BoxSysIntegration, Me.ChkDetectInterference, Me.BoxMyGames, Me.BoxGameScanner, Me.ChkGameScanGameExplorer, Me.BoxLiveOptimization, Me.PicLiveOptimizeLog, Me.LblMainboardTempScale, Me.LblDiskTempScale, Me.LblGpuTempScale, Me.LblCpuTempScale, Me.BoxNotifications, Me.BoxLiveOptimizationNotifications, Me.BoxFeedback, Me.BoxAdvanced, Me.BoxHardwareMonitor, Me.NumTempAlarmMainboard, Me.NumTempAlarmDisk, Me.NumTempAlarmGpu, Me.NumTempAlarmCpu, Me.ChkTempAlarmMainboard, Me.ChkTempAlarmGpu, Me.ChkTempAlarmCpu, Me.ChkTempAlarmDisk, Me.ChkTempAlarm, Me.ChkTempFahrenheitScale, Me.LnlPrivacyPolicy, Me.ChkDebugMode, Me.BtnApply, Me.ChkAutoAddShellGames, Me.LnkGameModeShortcut, Me.LblGameCoverSize, Me.CboGameCoverSize, Me.BoxPromotions, Me.ChkGameFirePromotions, Me.ChkOurSoftwarePromotions, Me.ChkThirdPartyPromotions, Me.PicProFeature1, Me.PicProFeature3, Me.PicProFeature4, Me.PicProFeature7, Me.PicProFeature5, Me.PicProFeature6, Me.TxtCustomTempAlarmSound, Me.RdoCustomTempAlarmSound, Me.RdoDefaultTempAlarmSound, Me.ChkPlayTempAlarmSound, Me.PicProFeature8, Me.BtnPlayTempAlarmSound, Me.BtnBrowseTempAlarmSound, Me.PicProFeature9, Me.PicProFeature10, Me.ChkRestoreOptimizedSrvcs, Me.ChkRestoreOptimizedPrcs, Me.BoxAppUpdates, Me.ChkAppBetaUpdates, Me.PicProFeature2, Me.BoxImportExport, Me.BtnImportFile, Me.TxtImportFile, Me.RdoExportSettings, Me.RdoImportSettings, Me.BtnImportExport, Me.BtnExportFile, Me.TxtExportFile, Me.ChkExportGameModeSettings, Me.ChkExportAppSettings, Me.ChkExportMyGames})
        Me.ResumeLayout(False)
    End Sub
End Class
