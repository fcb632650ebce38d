<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GameInfoForm
    Inherits SelneTo.FlatUI.FlatForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TipInfo As SelneTo.FlatUI.Controls.FlatToolTip
    Friend WithEvents TitleTextBox As SelneTo.FlatUI.Controls.FlatTextBox
    Friend WithEvents PathTextBox As SelneTo.FlatUI.Controls.FlatTextBox
    Friend WithEvents ParametersTextBox As SelneTo.FlatUI.Controls.FlatTextBox
    Friend WithEvents BrowsePathButton As SelneTo.FlatUI.Controls.FlatImageButton
    Friend WithEvents DescriptionTextBox As SelneTo.FlatUI.Controls.FlatTextBox
    Friend WithEvents OkButton As SelneTo.FlatUI.Controls.FlatButton
    Friend WithEvents CancelButton As SelneTo.FlatUI.Controls.FlatButton
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents BottomPanel As Panel
    Friend WithEvents AmethystColorPicture As SelneTo.FlatUI.Controls.FlatPictureBox
    Friend WithEvents NephritisColorPicture As SelneTo.FlatUI.Controls.FlatPictureBox
    Friend WithEvents BelizeHoleColorPicture As SelneTo.FlatUI.Controls.FlatPictureBox
    Friend WithEvents PomegranateColorPicture As SelneTo.FlatUI.Controls.FlatPictureBox
    Friend WithEvents BlackColorPicture As SelneTo.FlatUI.Controls.FlatPictureBox
    Friend WithEvents ColorDialog As System.Windows.Forms.ColorDialog
    Friend WithEvents CarrotColorPicture As SelneTo.FlatUI.Controls.FlatPictureBox
    Friend WithEvents GenreComboBox As SelneTo.FlatUI.Controls.FlatComboBox
    Friend WithEvents CoverArtColorsPanel As FlowLayoutPanel
    Friend WithEvents WebsiteTextBox As SelneTo.FlatUI.Controls.FlatTextBox
    Friend WithEvents GameInfoTabControl As SelneTo.FlatUI.Controls.FlatTabControl
    Friend WithEvents InfoTabPage As TabPage
    Friend WithEvents MediaTabPage As TabPage
    Friend WithEvents CoverArtPicture As SelneTo.FlatUI.Controls.FlatPictureBox
    Friend WithEvents ThumbnailPicture As SelneTo.FlatUI.Controls.FlatPictureBox
    Friend WithEvents CoverArtLabel As SelneTo.FlatUI.Controls.FlatLabel
    Friend WithEvents ThumbnailLabel As SelneTo.FlatUI.Controls.FlatLabel
    Friend WithEvents CoverArtColorsLabel As SelneTo.FlatUI.Controls.FlatLabel
    Friend WithEvents CustomColorPicture As SelneTo.FlatUI.Controls.FlatPictureBox
    Friend WithEvents CoverArtSizeLabel As SelneTo.FlatUI.Controls.FlatLabel
    Friend WithEvents CoverArtSizeTitleLabel As SelneTo.FlatUI.Controls.FlatLabel
    Friend WithEvents ThumbnailAspectRatioLabel As SelneTo.FlatUI.Controls.FlatLabel
    Friend WithEvents ThumbnailAspectRatioTitleLabel As SelneTo.FlatUI.Controls.FlatLabel
End Class
