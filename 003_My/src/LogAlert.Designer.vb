<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class LogAlert
    Inherits SelneTo.FlatUI.FlatAlert

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents LogListView As SelneTo.FlatUI.Controls.FlatListView
    Friend WithEvents OkButton As SelneTo.FlatUI.Controls.FlatButton
    Friend WithEvents ClearButton As SelneTo.FlatUI.Controls.FlatButton
    Friend WithEvents BottomPanel As System.Windows.Forms.Panel
    Friend WithEvents ExportButton As SelneTo.FlatUI.Controls.FlatButton
    Friend WithEvents LogImageList As System.Windows.Forms.ImageList
    Friend WithEvents OptionsMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents OpenLocationMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchInternetMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExcludeProcessesMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OptionsSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ProcessEndMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProcessEndTreeMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AutoScrollCheckBox As SelneTo.FlatUI.Controls.FlatCheckBox
    Friend WithEvents OptionsSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CopyToClipboardMenuItem As System.Windows.Forms.ToolStripMenuItem

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.BottomPanel = New System.Windows.Forms.Panel()
        Me.AutoScrollCheckBox = New SelneTo.FlatUI.Controls.FlatCheckBox()
        Me.ExportButton = New SelneTo.FlatUI.Controls.FlatButton()
        Me.ClearButton = New SelneTo.FlatUI.Controls.FlatButton()
        Me.OkButton = New SelneTo.FlatUI.Controls.FlatButton()
        Me.LogListView = New SelneTo.FlatUI.Controls.FlatListView()
        Me.LogImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.OptionsMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.OpenLocationMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchInternetMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExcludeProcessesMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ProcessEndMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProcessEndTreeMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.CopyToClipboardMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveDialog = New System.Windows.Forms.SaveFileDialog()
        Me.SuspendLayout()
        Me.BottomPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomPanel.Size = New System.Drawing.Size(560, 44)
        Me.BottomPanel.Name = "BottomPanel"
        Me.AutoScrollCheckBox.Location = New System.Drawing.Point(12, 12)
        Me.AutoScrollCheckBox.Size = New System.Drawing.Size(120, 22)
        Me.AutoScrollCheckBox.Text = "Auto scroll"
        Me.AutoScrollCheckBox.Checked = True
        Me.AutoScrollCheckBox.Name = "AutoScrollCheckBox"
        Me.ExportButton.Location = New System.Drawing.Point(266, 8)
        Me.ExportButton.Size = New System.Drawing.Size(90, 28)
        Me.ExportButton.Text = "Export"
        Me.ExportButton.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.ExportButton.Name = "ExportButton"
        Me.ClearButton.Location = New System.Drawing.Point(362, 8)
        Me.ClearButton.Size = New System.Drawing.Size(90, 28)
        Me.ClearButton.Text = "Clear"
        Me.ClearButton.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.ClearButton.Name = "ClearButton"
        Me.OkButton.Location = New System.Drawing.Point(458, 8)
        Me.OkButton.Size = New System.Drawing.Size(90, 28)
        Me.OkButton.Text = "OK"
        Me.OkButton.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkButton.Name = "OkButton"
        Me.LogListView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LogListView.View = System.Windows.Forms.View.Details
        Me.LogListView.FullRowSelect = True
        Me.LogListView.ContextMenuStrip = Me.OptionsMenu
        Me.LogListView.SmallImageList = Me.LogImageList
        Me.LogListView.Name = "LogListView"
        Me.OptionsMenu.Name = "OptionsMenu"
        Me.OpenLocationMenuItem.Text = "Open file location"
        Me.OpenLocationMenuItem.Name = "OpenLocationMenuItem"
        Me.SearchInternetMenuItem.Text = "Search the Internet"
        Me.SearchInternetMenuItem.Name = "SearchInternetMenuItem"
        Me.OptionsSeparator1.Name = "OptionsSeparator1"
        Me.ExcludeProcessesMenuItem.Text = "Exclude process"
        Me.ExcludeProcessesMenuItem.Name = "ExcludeProcessesMenuItem"
        Me.OptionsSeparator2.Name = "OptionsSeparator2"
        Me.ProcessEndMenuItem.Text = "End process"
        Me.ProcessEndMenuItem.Name = "ProcessEndMenuItem"
        Me.ProcessEndTreeMenuItem.Text = "End process tree"
        Me.ProcessEndTreeMenuItem.Name = "ProcessEndTreeMenuItem"
        Me.OptionsSeparator3.Name = "OptionsSeparator3"
        Me.CopyToClipboardMenuItem.Text = "Copy to clipboard"
        Me.CopyToClipboardMenuItem.Name = "CopyToClipboardMenuItem"
        Me.SaveDialog.Filter = "Text files (*.txt)|*.txt"
        Me.BottomPanel.Controls.AddRange(New System.Windows.Forms.Control() {Me.OkButton, Me.ClearButton, Me.ExportButton, Me.AutoScrollCheckBox})
        Me.OptionsMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenLocationMenuItem, Me.SearchInternetMenuItem, Me.OptionsSeparator1, Me.ExcludeProcessesMenuItem, Me.OptionsSeparator2, Me.ProcessEndMenuItem, Me.ProcessEndTreeMenuItem, Me.OptionsSeparator3, Me.CopyToClipboardMenuItem})
        Me.AcceptButton = Me.OkButton
        Me.ClientSize = New System.Drawing.Size(560, 360)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "LogAlert"
        Me.Text = "Live Optimize Log"
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LogListView, Me.BottomPanel})
        Me.ResumeLayout(False)
    End Sub
End Class
