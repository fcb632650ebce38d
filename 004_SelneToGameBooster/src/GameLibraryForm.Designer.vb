<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class GameLibraryForm
    Inherits SelneTo.FlatUI.FlatForm

    Private components As System.ComponentModel.IContainer
    Friend WithEvents DirectoryDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents MyGamesTypeMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AllGamesItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MyGamesTypeSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SteamGamesItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MyGamesTypeSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OtherGamesItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MyGamesTypeSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OnlineGamesItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MyGamesMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents PlayGameItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenLocationItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MyGamesSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EditGameItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MyGamesSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CreateShortcutItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MyGamesSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DefragGameItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchGameInfoItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MyGamesSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RemoveGameItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MyGamesSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GameFilePropertiesItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MyGamesSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LargeThumbnailList As System.Windows.Forms.ImageList
    Friend WithEvents SmallThumbnailList As System.Windows.Forms.ImageList
    Friend WithEvents GameScannerWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents MyGamesListView As SelneTo.GameBooster.UI.ObjectListViewEx
    Friend WithEvents GameNameColumn As BrightIdeasSoftware.OLVColumn
    Friend WithEvents GameGetterWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents GameDescriptionColumn As BrightIdeasSoftware.OLVColumn
    Friend WithEvents GameGenreColumn As BrightIdeasSoftware.OLVColumn
    Friend WithEvents GroupByMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents GroupByGenreItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupByLastPlayedItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupByPlayCountItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupByTitleItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupByPlatformItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupByPublisherItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SortByMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SortByTitleItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SortByLastPlayedItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SortByPlayCountItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SortBySeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SortByAscendingItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SortByDescendingItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HideGameItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GamePathColumn As BrightIdeasSoftware.OLVColumn
    Friend WithEvents GameLastPlayedColumn As BrightIdeasSoftware.OLVColumn
    Friend WithEvents GamePlayCountColumn As BrightIdeasSoftware.OLVColumn
    Friend WithEvents GamePlatformColumn As BrightIdeasSoftware.OLVColumn
    Friend WithEvents GamePublisherColumn As BrightIdeasSoftware.OLVColumn
    Friend WithEvents GameInfoItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NoGroupsItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBySeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MoreMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents GamesViewItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewLargeIconsItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewDetailsItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoreSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RefreshGamesItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoreSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MyGamesSettingsItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoreSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HelpItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetGameCoverItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GameFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents UplayGamesItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MyGamesTypeSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OpenGameWebsiteItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SortByDescriptionItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SortByGenreItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SortByPlatformItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SortByPublisherItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SortByLauncherPathItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearGamesCacheItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EpicGamesItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MyGamesTypeSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FooterPanel As SelneTo.FlatUI.Controls.FlatPanel
    Friend WithEvents GamesSearchTextBox As SelneTo.FlatUI.Controls.FlatTextBox
    Friend WithEvents MicrosoftStoreGamesItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MyGamesTypeSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HeaderToolStrip As SelneTo.FlatUI.Controls.FlatToolStrip
    Friend WithEvents GameScannerButton As SelneTo.FlatUI.Controls.FlatToolStripButton
    Friend WithEvents AddGameButton As SelneTo.FlatUI.Controls.FlatToolStripButton
    Friend WithEvents PlayGameButton As SelneTo.FlatUI.Controls.FlatToolStripButton
    Friend WithEvents SeparatorButton1 As SelneTo.FlatUI.Controls.FlatToolStripButton
    Friend WithEvents EditGameButton As SelneTo.FlatUI.Controls.FlatToolStripButton
    Friend WithEvents MoreButton As SelneTo.FlatUI.Controls.FlatToolStripButton
    Friend WithEvents FooterToolStrip As SelneTo.FlatUI.Controls.FlatToolStrip
    Friend WithEvents SeparatorButton2 As SelneTo.FlatUI.Controls.FlatToolStripButton
    Friend WithEvents GroupByButton As SelneTo.FlatUI.Controls.FlatToolStripButton
    Friend WithEvents SortByButton As SelneTo.FlatUI.Controls.FlatToolStripButton
    Friend WithEvents SeparatorButton3 As SelneTo.FlatUI.Controls.FlatToolStripButton
    Friend WithEvents MyGamesTypeButton As SelneTo.FlatUI.Controls.FlatToolStripButton
    Friend WithEvents GamesSearchPanel As System.Windows.Forms.Panel
    Friend WithEvents MoreViewSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ShowHiddenGamesItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProgressSpinner As SelneTo.FlatUI.Controls.FlatProgressSpinner

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.DirectoryDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.MyGamesTypeMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AllGamesItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MyGamesTypeSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.SteamGamesItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MyGamesTypeSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.OtherGamesItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MyGamesTypeSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.OnlineGamesItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MyGamesMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PlayGameItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenLocationItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MyGamesSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.EditGameItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MyGamesSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CreateShortcutItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MyGamesSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.DefragGameItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchGameInfoItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MyGamesSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.RemoveGameItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MyGamesSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.GameFilePropertiesItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MyGamesSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.LargeThumbnailList = New System.Windows.Forms.ImageList(Me.components)
        Me.SmallThumbnailList = New System.Windows.Forms.ImageList(Me.components)
        Me.GameScannerWorker = New System.ComponentModel.BackgroundWorker()
        Me.MyGamesListView = New SelneTo.GameBooster.UI.ObjectListViewEx()
        Me.GameNameColumn = New BrightIdeasSoftware.OLVColumn()
        Me.GameGetterWorker = New System.ComponentModel.BackgroundWorker()
        Me.GameDescriptionColumn = New BrightIdeasSoftware.OLVColumn()
        Me.GameGenreColumn = New BrightIdeasSoftware.OLVColumn()
        Me.GroupByMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.GroupByGenreItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupByLastPlayedItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupByPlayCountItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupByTitleItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupByPlatformItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupByPublisherItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SortByMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SortByTitleItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SortByLastPlayedItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SortByPlayCountItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SortBySeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.SortByAscendingItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SortByDescendingItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HideGameItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GamePathColumn = New BrightIdeasSoftware.OLVColumn()
        Me.GameLastPlayedColumn = New BrightIdeasSoftware.OLVColumn()
        Me.GamePlayCountColumn = New BrightIdeasSoftware.OLVColumn()
        Me.GamePlatformColumn = New BrightIdeasSoftware.OLVColumn()
        Me.GamePublisherColumn = New BrightIdeasSoftware.OLVColumn()
        Me.GameInfoItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NoGroupsItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBySeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.MoreMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.GamesViewItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewLargeIconsItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewDetailsItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoreSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.RefreshGamesItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoreSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.MyGamesSettingsItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoreSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.HelpItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetGameCoverItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GameFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.UplayGamesItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MyGamesTypeSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.OpenGameWebsiteItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SortByDescriptionItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SortByGenreItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SortByPlatformItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SortByPublisherItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SortByLauncherPathItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearGamesCacheItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EpicGamesItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MyGamesTypeSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.FooterPanel = New SelneTo.FlatUI.Controls.FlatPanel()
        Me.GamesSearchTextBox = New SelneTo.FlatUI.Controls.FlatTextBox()
        Me.MicrosoftStoreGamesItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MyGamesTypeSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.HeaderToolStrip = New SelneTo.FlatUI.Controls.FlatToolStrip()
        Me.GameScannerButton = New SelneTo.FlatUI.Controls.FlatToolStripButton()
        Me.AddGameButton = New SelneTo.FlatUI.Controls.FlatToolStripButton()
        Me.PlayGameButton = New SelneTo.FlatUI.Controls.FlatToolStripButton()
        Me.SeparatorButton1 = New SelneTo.FlatUI.Controls.FlatToolStripButton()
        Me.EditGameButton = New SelneTo.FlatUI.Controls.FlatToolStripButton()
        Me.MoreButton = New SelneTo.FlatUI.Controls.FlatToolStripButton()
        Me.FooterToolStrip = New SelneTo.FlatUI.Controls.FlatToolStrip()
        Me.SeparatorButton2 = New SelneTo.FlatUI.Controls.FlatToolStripButton()
        Me.GroupByButton = New SelneTo.FlatUI.Controls.FlatToolStripButton()
        Me.SortByButton = New SelneTo.FlatUI.Controls.FlatToolStripButton()
        Me.SeparatorButton3 = New SelneTo.FlatUI.Controls.FlatToolStripButton()
        Me.MyGamesTypeButton = New SelneTo.FlatUI.Controls.FlatToolStripButton()
        Me.GamesSearchPanel = New System.Windows.Forms.Panel()
        Me.MoreViewSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.ShowHiddenGamesItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgressSpinner = New SelneTo.FlatUI.Controls.FlatProgressSpinner()
        Me.SuspendLayout()
        Me.MyGamesTypeMenu.Name = "MyGamesTypeMenu"
        Me.AllGamesItem.Name = "AllGamesItem"
        Me.AllGamesItem.Text = "Games Item"
        Me.MyGamesTypeSeparator1.Name = "MyGamesTypeSeparator1"
        Me.SteamGamesItem.Name = "SteamGamesItem"
        Me.SteamGamesItem.Text = "Steam Games Item"
        Me.MyGamesTypeSeparator2.Name = "MyGamesTypeSeparator2"
        Me.OtherGamesItem.Name = "OtherGamesItem"
        Me.OtherGamesItem.Text = "Other Games Item"
        Me.MyGamesTypeSeparator3.Name = "MyGamesTypeSeparator3"
        Me.OnlineGamesItem.Name = "OnlineGamesItem"
        Me.OnlineGamesItem.Text = "Online Games Item"
        Me.MyGamesMenu.Name = "MyGamesMenu"
        Me.PlayGameItem.Name = "PlayGameItem"
        Me.PlayGameItem.Text = "Game Item"
        Me.OpenLocationItem.Name = "OpenLocationItem"
        Me.OpenLocationItem.Text = "Location Item"
        Me.MyGamesSeparator1.Name = "MyGamesSeparator1"
        Me.EditGameItem.Name = "EditGameItem"
        Me.EditGameItem.Text = "Game Item"
        Me.MyGamesSeparator2.Name = "MyGamesSeparator2"
        Me.CreateShortcutItem.Name = "CreateShortcutItem"
        Me.CreateShortcutItem.Text = "Create Shortcut Item"
        Me.MyGamesSeparator3.Name = "MyGamesSeparator3"
        Me.DefragGameItem.Name = "DefragGameItem"
        Me.DefragGameItem.Text = "Defrag Game Item"
        Me.SearchGameInfoItem.Name = "SearchGameInfoItem"
        Me.SearchGameInfoItem.Text = "Search Game Info Item"
        Me.MyGamesSeparator4.Name = "MyGamesSeparator4"
        Me.RemoveGameItem.Name = "RemoveGameItem"
        Me.RemoveGameItem.Text = "Remove Game Item"
        Me.MyGamesSeparator5.Name = "MyGamesSeparator5"
        Me.GameFilePropertiesItem.Name = "GameFilePropertiesItem"
        Me.GameFilePropertiesItem.Text = "File Properties Item"
        Me.MyGamesSeparator6.Name = "MyGamesSeparator6"
        Me.MyGamesListView.Name = "MyGamesListView"
        Me.MyGamesListView.Location = New System.Drawing.Point(12, 36)
        Me.MyGamesListView.Size = New System.Drawing.Size(150, 24)
        Me.GroupByMenu.Name = "GroupByMenu"
        Me.GroupByGenreItem.Name = "GroupByGenreItem"
        Me.GroupByGenreItem.Text = "Group By Genre Item"
        Me.GroupByLastPlayedItem.Name = "GroupByLastPlayedItem"
        Me.GroupByLastPlayedItem.Text = "Group By Last Played Item"
        Me.GroupByPlayCountItem.Name = "GroupByPlayCountItem"
        Me.GroupByPlayCountItem.Text = "Group By Play Count Item"
        Me.GroupByTitleItem.Name = "GroupByTitleItem"
        Me.GroupByTitleItem.Text = "Group By Title Item"
        Me.GroupByPlatformItem.Name = "GroupByPlatformItem"
        Me.GroupByPlatformItem.Text = "Group By Platform Item"
        Me.GroupByPublisherItem.Name = "GroupByPublisherItem"
        Me.GroupByPublisherItem.Text = "Group By Publisher Item"
        Me.SortByMenu.Name = "SortByMenu"
        Me.SortByTitleItem.Name = "SortByTitleItem"
        Me.SortByTitleItem.Text = "By Title Item"
        Me.SortByLastPlayedItem.Name = "SortByLastPlayedItem"
        Me.SortByLastPlayedItem.Text = "By Last Played Item"
        Me.SortByPlayCountItem.Name = "SortByPlayCountItem"
        Me.SortByPlayCountItem.Text = "By Play Count Item"
        Me.SortBySeparator.Name = "SortBySeparator"
        Me.SortByAscendingItem.Name = "SortByAscendingItem"
        Me.SortByAscendingItem.Text = "By Ascending Item"
        Me.SortByDescendingItem.Name = "SortByDescendingItem"
        Me.SortByDescendingItem.Text = "By Descending Item"
        Me.HideGameItem.Name = "HideGameItem"
        Me.HideGameItem.Text = "Game Item"
        Me.GameInfoItem.Name = "GameInfoItem"
        Me.GameInfoItem.Text = "Info Item"
        Me.NoGroupsItem.Name = "NoGroupsItem"
        Me.NoGroupsItem.Text = "Groups Item"
        Me.GroupBySeparator.Name = "GroupBySeparator"
        Me.MoreMenu.Name = "MoreMenu"
        Me.GamesViewItem.Name = "GamesViewItem"
        Me.GamesViewItem.Text = "Games View Item"
        Me.ViewLargeIconsItem.Name = "ViewLargeIconsItem"
        Me.ViewLargeIconsItem.Text = "Large Icons Item"
        Me.ViewDetailsItem.Name = "ViewDetailsItem"
        Me.ViewDetailsItem.Text = "Details Item"
        Me.MoreSeparator1.Name = "MoreSeparator1"
        Me.RefreshGamesItem.Name = "RefreshGamesItem"
        Me.RefreshGamesItem.Text = "Refresh Games Item"
        Me.MoreSeparator2.Name = "MoreSeparator2"
        Me.MyGamesSettingsItem.Name = "MyGamesSettingsItem"
        Me.MyGamesSettingsItem.Text = "Games Settings Item"
        Me.MoreSeparator3.Name = "MoreSeparator3"
        Me.HelpItem.Name = "HelpItem"
        Me.HelpItem.Text = "Item"
        Me.SetGameCoverItem.Name = "SetGameCoverItem"
        Me.SetGameCoverItem.Text = "Game Cover Item"
        Me.UplayGamesItem.Name = "UplayGamesItem"
        Me.UplayGamesItem.Text = "Uplay Games Item"
        Me.MyGamesTypeSeparator4.Name = "MyGamesTypeSeparator4"
        Me.OpenGameWebsiteItem.Name = "OpenGameWebsiteItem"
        Me.OpenGameWebsiteItem.Text = "Game Website Item"
        Me.SortByDescriptionItem.Name = "SortByDescriptionItem"
        Me.SortByDescriptionItem.Text = "By Description Item"
        Me.SortByGenreItem.Name = "SortByGenreItem"
        Me.SortByGenreItem.Text = "By Genre Item"
        Me.SortByPlatformItem.Name = "SortByPlatformItem"
        Me.SortByPlatformItem.Text = "By Platform Item"
        Me.SortByPublisherItem.Name = "SortByPublisherItem"
        Me.SortByPublisherItem.Text = "By Publisher Item"
        Me.SortByLauncherPathItem.Name = "SortByLauncherPathItem"
        Me.SortByLauncherPathItem.Text = "By Launcher Path Item"
        Me.ClearGamesCacheItem.Name = "ClearGamesCacheItem"
        Me.ClearGamesCacheItem.Text = "Clear Games Cache Item"
        Me.EpicGamesItem.Name = "EpicGamesItem"
        Me.EpicGamesItem.Text = "Games Item"
        Me.MyGamesTypeSeparator5.Name = "MyGamesTypeSeparator5"
        Me.FooterPanel.Name = "FooterPanel"
        Me.FooterPanel.Location = New System.Drawing.Point(168, 36)
        Me.FooterPanel.Size = New System.Drawing.Size(150, 24)
        Me.GamesSearchTextBox.Name = "GamesSearchTextBox"
        Me.GamesSearchTextBox.Location = New System.Drawing.Point(324, 36)
        Me.GamesSearchTextBox.Size = New System.Drawing.Size(150, 24)
        Me.MicrosoftStoreGamesItem.Name = "MicrosoftStoreGamesItem"
        Me.MicrosoftStoreGamesItem.Text = "Microsoft Store Games Item"
        Me.MyGamesTypeSeparator6.Name = "MyGamesTypeSeparator6"
        Me.HeaderToolStrip.Name = "HeaderToolStrip"
        Me.HeaderToolStrip.Dock = System.Windows.Forms.DockStyle.Top
        Me.GameScannerButton.Name = "GameScannerButton"
        Me.GameScannerButton.Text = "Scanner Button"
        Me.AddGameButton.Name = "AddGameButton"
        Me.AddGameButton.Text = "Game Button"
        Me.PlayGameButton.Name = "PlayGameButton"
        Me.PlayGameButton.Text = "Game Button"
        Me.SeparatorButton1.Name = "SeparatorButton1"
        Me.SeparatorButton1.Text = "Separator Button1"
        Me.EditGameButton.Name = "EditGameButton"
        Me.EditGameButton.Text = "Game Button"
        Me.MoreButton.Name = "MoreButton"
        Me.MoreButton.Text = "Button"
        Me.FooterToolStrip.Name = "FooterToolStrip"
        Me.FooterToolStrip.Dock = System.Windows.Forms.DockStyle.Top
        Me.SeparatorButton2.Name = "SeparatorButton2"
        Me.SeparatorButton2.Text = "Separator Button2"
        Me.GroupByButton.Name = "GroupByButton"
        Me.GroupByButton.Text = "Group By Button"
        Me.SortByButton.Name = "SortByButton"
        Me.SortByButton.Text = "By Button"
        Me.SeparatorButton3.Name = "SeparatorButton3"
        Me.SeparatorButton3.Text = "Separator Button3"
        Me.MyGamesTypeButton.Name = "MyGamesTypeButton"
        Me.MyGamesTypeButton.Text = "Games Type Button"
        Me.GamesSearchPanel.Name = "GamesSearchPanel"
        Me.GamesSearchPanel.Location = New System.Drawing.Point(480, 36)
        Me.GamesSearchPanel.Size = New System.Drawing.Size(150, 24)
        Me.MoreViewSeparator.Name = "MoreViewSeparator"
        Me.ShowHiddenGamesItem.Name = "ShowHiddenGamesItem"
        Me.ShowHiddenGamesItem.Text = "Hidden Games Item"
        Me.ProgressSpinner.Name = "ProgressSpinner"
        Me.ProgressSpinner.Location = New System.Drawing.Point(12, 66)
        Me.ProgressSpinner.Size = New System.Drawing.Size(150, 24)
        Me.MyGamesTypeMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AllGamesItem, Me.MyGamesTypeSeparator1, Me.SteamGamesItem, Me.MyGamesTypeSeparator2, Me.OtherGamesItem, Me.MyGamesTypeSeparator3, Me.OnlineGamesItem, Me.PlayGameItem, Me.OpenLocationItem, Me.MyGamesSeparator1, Me.EditGameItem, Me.MyGamesSeparator2, Me.CreateShortcutItem, Me.MyGamesSeparator3, Me.DefragGameItem, Me.SearchGameInfoItem, Me.MyGamesSeparator4, Me.RemoveGameItem, Me.MyGamesSeparator5, Me.GameFilePropertiesItem, Me.MyGamesSeparator6, Me.GroupByGenreItem, Me.GroupByLastPlayedItem, Me.GroupByPlayCountItem, Me.GroupByTitleItem, Me.GroupByPlatformItem, Me.GroupByPublisherItem, Me.SortByTitleItem, Me.SortByLastPlayedItem, Me.SortByPlayCountItem, Me.SortBySeparator, Me.SortByAscendingItem, Me.SortByDescendingItem, Me.HideGameItem, Me.GameInfoItem, Me.NoGroupsItem, Me.GroupBySeparator, Me.GamesViewItem, Me.ViewLargeIconsItem, Me.ViewDetailsItem, Me.MoreSeparator1, Me.RefreshGamesItem, Me.MoreSeparator2, Me.MyGamesSettingsItem, Me.MoreSeparator3, Me.HelpItem, Me.SetGameCoverItem, Me.UplayGamesItem, Me.MyGamesTypeSeparator4, Me.OpenGameWebsiteItem, Me.SortByDescriptionItem, Me.SortByGenreItem, Me.SortByPlatformItem, Me.SortByPublisherItem, Me.SortByLauncherPathItem, Me.ClearGamesCacheItem, Me.EpicGamesItem, Me.MyGamesTypeSeparator5, Me.MicrosoftStoreGamesItem, Me.MyGamesTypeSeparator6, Me.MoreViewSeparator, Me.ShowHiddenGamesItem})
        Me.HeaderToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GameScannerButton, Me.AddGameButton, Me.PlayGameButton, Me.SeparatorButton1, Me.EditGameButton, Me.MoreButton, Me.SeparatorButton2, Me.GroupByButton, Me.SortByButton, Me.SeparatorButton3, Me.MyGamesTypeButton})
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "GameLibraryForm"
        Me.Text = "My Games"
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.MyGamesListView, Me.FooterPanel, Me.GamesSearchTextBox, Me.HeaderToolStrip, Me.FooterToolStrip, Me.GamesSearchPanel, Me.ProgressSpinner})
        Me.ResumeLayout(False)
    End Sub
End Class
