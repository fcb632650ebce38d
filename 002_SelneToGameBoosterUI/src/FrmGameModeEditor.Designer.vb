Imports SelneTo.FlatUI
Imports SelneTo.FlatUI.Controls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmGameModeEditor
    Inherits FlatForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents InfoLabel As System.Windows.Forms.Label
	Friend WithEvents ComponentsListBox As SelneTo.FlatUI.Controls.FlatListBox
	Friend WithEvents MainPanel As System.Windows.Forms.Panel
	Friend WithEvents RemoveButton As FlatImageButton
	Friend WithEvents AddButton As FlatImageButton
	Friend WithEvents BottomPanel As System.Windows.Forms.Panel
	Friend WithEvents OkButton As SelneTo.FlatUI.Controls.FlatButton
	Friend WithEvents CancelButton As SelneTo.FlatUI.Controls.FlatButton
	Friend WithEvents InfoToolTip As FlatToolTip
	Friend WithEvents ComponentsWorker As System.ComponentModel.BackgroundWorker
	Friend WithEvents ComponentsComboBox As SelneTo.FlatUI.Controls.FlatComboBox
	Friend WithEvents Spinner As FlatProgressSpinner
End Class
