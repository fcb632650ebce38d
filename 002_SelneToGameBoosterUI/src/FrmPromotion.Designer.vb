Imports SelneTo.FlatUI.Controls
Imports SelneTo.FlatUI.Themes

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class FrmPromotion
    Inherits SelneTo.FlatUI.FlatAlert

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PicPromotion As PictureBox
    Friend WithEvents ChkSkipPromotion As FlatCheckBox
    Friend WithEvents PnlBtm As Panel
End Class
