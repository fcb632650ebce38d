Imports SelneTo.FlatUI
Imports SelneTo.FlatUI.Themes
Imports SelneTo.FlatUI.Controls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmExceptionReport
    Inherits FlatForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents HeaderPanel As System.Windows.Forms.Panel
    Friend WithEvents RestartButton As FlatButton
	Friend WithEvents HeaderPicture As System.Windows.Forms.PictureBox
	Friend WithEvents HeaderLabel As System.Windows.Forms.Label
	Friend WithEvents ContinueButton As FlatButton
	Friend WithEvents ExitButton As FlatButton
	Friend WithEvents MainPanel As System.Windows.Forms.Panel
	Friend WithEvents DetailsCheckBox As FlatCheckBox
	Friend WithEvents BottomPanel As System.Windows.Forms.Panel
	Friend WithEvents MessageLabel As System.Windows.Forms.Label
	Friend WithEvents SendButton As FlatButton
	Friend WithEvents ExceptionTextBox As FlatTextBox
End Class
