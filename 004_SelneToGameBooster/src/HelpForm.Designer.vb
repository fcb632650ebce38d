Imports SelneTo

Partial Friend Class HelpForm
    Inherits FlatUI.FlatForm

    Private Components As System.ComponentModel.IContainer

    Friend WithEvents HelpTitleLabel As System.Windows.Forms.Label
    Friend WithEvents HelpLinkLabel As FlatUI.Controls.FlatLinkLabel
    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents HelpDetailsLabel As System.Windows.Forms.Label

End Class
