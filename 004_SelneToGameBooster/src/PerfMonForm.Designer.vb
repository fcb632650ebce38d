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
End Class
