Imports ComponentFactory.Krypton.Toolkit
Imports SelneTo
Imports SelneTo.FlatUI.Controls

Partial Friend Class AboutForm
    Inherits FlatUI.FlatForm

    Private Components As System.ComponentModel.IContainer

    Friend WithEvents LicenseSubscriptionLabel As System.Windows.Forms.Label
    Friend WithEvents LicenseKeyLabel As System.Windows.Forms.Label
    Friend WithEvents LicenseUserNameLabel As System.Windows.Forms.Label
    Friend WithEvents EditionLabel As System.Windows.Forms.Label
    Friend WithEvents LblAppCopyRight As System.Windows.Forms.Label
    Friend WithEvents LicenseAgreementLink As FlatUI.Controls.FlatLinkLabel
    Friend WithEvents ProductPageLink As FlatUI.Controls.FlatLinkLabel
    Friend WithEvents AppVersionLabel As System.Windows.Forms.Label
    Friend WithEvents StartTrialButton As FlatUI.Controls.FlatButton
    Friend WithEvents PrivacyPolicyLink As FlatUI.Controls.FlatLinkLabel
    Friend WithEvents RevokeLicenseButton As FlatUI.Controls.FlatButton
    Friend WithEvents UpgradeButton As FlatUI.Controls.FlatButton
    Friend WithEvents ProductFaqsLink As FlatUI.Controls.FlatLinkLabel
    Friend WithEvents AppInfoPanel As System.Windows.Forms.Panel
    Friend WithEvents AppLogoPicture As System.Windows.Forms.PictureBox
    Friend WithEvents PnlLicInfo As System.Windows.Forms.Panel
    Friend WithEvents LicenseInfoLabel As System.Windows.Forms.Label
    Friend WithEvents AppNameLabel As System.Windows.Forms.Label
    Friend WithEvents WebResourcesPanel As System.Windows.Forms.Panel
    Friend WithEvents FollowUsPanel As System.Windows.Forms.Panel
    Friend WithEvents WebResourcesLabel As System.Windows.Forms.Label
    Friend WithEvents FollowUsLabel As System.Windows.Forms.Label
    Friend WithEvents FacebookButton As KryptonButton
    Friend WithEvents YouTubeButton As KryptonButton
    Friend WithEvents InfoToolTip As FlatToolTip
    Friend WithEvents LinkedInButton As KryptonButton
    Friend WithEvents TwitterButton As KryptonButton
    Friend WithEvents RenewSubscriptionButton As FlatButton

End Class
