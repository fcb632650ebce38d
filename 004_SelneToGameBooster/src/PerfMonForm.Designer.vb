<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PerfMonForm
    Inherits SelneTo.FlatUI.FlatForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PerfMonTree As Aga.Controls.Tree.TreeViewAdv
    Friend WithEvents PerfMonWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents OptionsMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ExpandMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExpandAllMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CollapseMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CollapseAllMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PerfMonImages As System.Windows.Forms.ImageList
    Friend WithEvents DataNameColumn As Aga.Controls.Tree.TreeColumn
    Friend WithEvents DataValueColumn As Aga.Controls.Tree.TreeColumn
    Friend WithEvents DataImageControl As Aga.Controls.Tree.NodeControls.NodeIcon
    Friend WithEvents DataNameControl As Aga.Controls.Tree.NodeControls.NodeTextBox
    Friend WithEvents DataValueControl As Aga.Controls.Tree.NodeControls.NodeTextBox
    Friend WithEvents BottomPanel As Panel
    Friend WithEvents OkButton As SelneTo.FlatUI.Controls.FlatButton
    Friend WithEvents MainPanel As Panel
    Friend WithEvents ProgressSpinner As SelneTo.FlatUI.Controls.FlatProgressSpinner

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.PerfMonTree = New Aga.Controls.Tree.TreeViewAdv()
        Me.PerfMonWorker = New System.ComponentModel.BackgroundWorker()
        Me.OptionsMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ExpandMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExpandAllMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.CollapseMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CollapseAllMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PerfMonImages = New System.Windows.Forms.ImageList(Me.components)
        Me.DataNameColumn = New Aga.Controls.Tree.TreeColumn()
        Me.DataValueColumn = New Aga.Controls.Tree.TreeColumn()
        Me.DataImageControl = New Aga.Controls.Tree.NodeControls.NodeIcon()
        Me.DataNameControl = New Aga.Controls.Tree.NodeControls.NodeTextBox()
        Me.DataValueControl = New Aga.Controls.Tree.NodeControls.NodeTextBox()
        Me.BottomPanel = New Panel()
        Me.OkButton = New SelneTo.FlatUI.Controls.FlatButton()
        Me.MainPanel = New Panel()
        Me.ProgressSpinner = New SelneTo.FlatUI.Controls.FlatProgressSpinner()
        Me.SuspendLayout()
        Me.PerfMonTree.Name = "PerfMonTree"
        Me.PerfMonTree.Location = New System.Drawing.Point(12, 36)
        Me.PerfMonTree.Size = New System.Drawing.Size(150, 24)
        Me.OptionsMenu.Name = "OptionsMenu"
        Me.ExpandMenuItem.Name = "ExpandMenuItem"
        Me.ExpandMenuItem.Text = "Expand Menu Item"
        Me.ExpandAllMenuItem.Name = "ExpandAllMenuItem"
        Me.ExpandAllMenuItem.Text = "Expand All Menu Item"
        Me.OptionsSeparator.Name = "OptionsSeparator"
        Me.CollapseMenuItem.Name = "CollapseMenuItem"
        Me.CollapseMenuItem.Text = "Collapse Menu Item"
        Me.CollapseAllMenuItem.Name = "CollapseAllMenuItem"
        Me.CollapseAllMenuItem.Text = "Collapse All Menu Item"
        Me.BottomPanel.Name = "BottomPanel"
        Me.BottomPanel.Location = New System.Drawing.Point(168, 36)
        Me.BottomPanel.Size = New System.Drawing.Size(150, 24)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Text = "Button"
        Me.OkButton.Location = New System.Drawing.Point(324, 36)
        Me.OkButton.Size = New System.Drawing.Size(150, 24)
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.Location = New System.Drawing.Point(480, 36)
        Me.MainPanel.Size = New System.Drawing.Size(150, 24)
        Me.ProgressSpinner.Name = "ProgressSpinner"
        Me.ProgressSpinner.Location = New System.Drawing.Point(12, 66)
        Me.ProgressSpinner.Size = New System.Drawing.Size(150, 24)
        Me.OptionsMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExpandMenuItem, Me.ExpandAllMenuItem, Me.OptionsSeparator, Me.CollapseMenuItem, Me.CollapseAllMenuItem})
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "PerfMonForm"
        Me.Text = "Performance Monitor"
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.PerfMonTree, Me.BottomPanel, Me.OkButton, Me.MainPanel, Me.ProgressSpinner})
        Me.ResumeLayout(False)
    End Sub
End Class
