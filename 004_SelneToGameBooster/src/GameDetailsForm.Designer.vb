<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class GameDetailsForm
    Inherits SelneTo.FlatUI.FlatForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PnlBtm As Panel
    Friend WithEvents BtnOk As SelneTo.FlatUI.Controls.FlatButton
    Friend WithEvents BtnEdit As SelneTo.FlatUI.Controls.FlatButton
    Friend WithEvents PnlMain As Panel
    Friend WithEvents LblGameGenre As Label
    Friend WithEvents LblGameLastPlay As Label
    Friend WithEvents LblGamePlayTimes As Label
    Friend WithEvents LblGamePath As Label
    Friend WithEvents LblGameDescription As Label
    Friend WithEvents LblGameTitleValue As Label
    Friend WithEvents PicGameThumbnail As PictureBox
    Friend WithEvents LblGameLocation As Label
    Friend WithEvents LblGameLastPlayValue As Label
    Friend WithEvents LblGamePlayTimesValue As Label
    Friend WithEvents LblGameLocationValue As Label
    Friend WithEvents LblGamePathValue As Label
    Friend WithEvents LblGameGenreValue As Label
    Friend WithEvents LblGameDescriptionValue As Label
    Friend WithEvents LblGamePublisherValue As Label
    Friend WithEvents LblGamePublisher As Label
    Friend WithEvents BtnOpenFileProperties As SelneTo.FlatUI.Controls.FlatImageButton
    Friend WithEvents BtnOpenLocation As SelneTo.FlatUI.Controls.FlatImageButton
    Friend WithEvents LblGamePlatformValue As Label
    Friend WithEvents LblGameSourceValue As Label
    Friend WithEvents LblGamePlatform As Label
    Friend WithEvents LblGameSource As Label
    Friend WithEvents TipInfo As SelneTo.FlatUI.Controls.FlatToolTip
    Friend WithEvents LblGameWebsite As Label
    Friend WithEvents LnkGameWebsiteValue As SelneTo.FlatUI.Controls.FlatLinkLabel
End Class
