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
End Class
