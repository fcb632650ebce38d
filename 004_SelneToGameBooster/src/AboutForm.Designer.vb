Imports ComponentFactory.Krypton.Toolkit
Imports SelneTo
Imports SelneTo.FlatUI.Controls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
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


    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.LicenseSubscriptionLabel = New System.Windows.Forms.Label()
        Me.LicenseKeyLabel = New System.Windows.Forms.Label()
        Me.LicenseUserNameLabel = New System.Windows.Forms.Label()
        Me.EditionLabel = New System.Windows.Forms.Label()
        Me.LblAppCopyRight = New System.Windows.Forms.Label()
        Me.LicenseAgreementLink = New FlatUI.Controls.FlatLinkLabel()
        Me.ProductPageLink = New FlatUI.Controls.FlatLinkLabel()
        Me.AppVersionLabel = New System.Windows.Forms.Label()
        Me.StartTrialButton = New FlatUI.Controls.FlatButton()
        Me.PrivacyPolicyLink = New FlatUI.Controls.FlatLinkLabel()
        Me.RevokeLicenseButton = New FlatUI.Controls.FlatButton()
        Me.UpgradeButton = New FlatUI.Controls.FlatButton()
        Me.ProductFaqsLink = New FlatUI.Controls.FlatLinkLabel()
        Me.AppInfoPanel = New System.Windows.Forms.Panel()
        Me.AppLogoPicture = New System.Windows.Forms.PictureBox()
        Me.PnlLicInfo = New System.Windows.Forms.Panel()
        Me.LicenseInfoLabel = New System.Windows.Forms.Label()
        Me.AppNameLabel = New System.Windows.Forms.Label()
        Me.WebResourcesPanel = New System.Windows.Forms.Panel()
        Me.FollowUsPanel = New System.Windows.Forms.Panel()
        Me.WebResourcesLabel = New System.Windows.Forms.Label()
        Me.FollowUsLabel = New System.Windows.Forms.Label()
        Me.FacebookButton = New KryptonButton()
        Me.YouTubeButton = New KryptonButton()
        Me.InfoToolTip = New FlatToolTip()
        Me.LinkedInButton = New KryptonButton()
        Me.TwitterButton = New KryptonButton()
        Me.RenewSubscriptionButton = New FlatButton()
        Me.SuspendLayout()
        Me.LicenseSubscriptionLabel.Name = "LicenseSubscriptionLabel"
        Me.LicenseSubscriptionLabel.Text = "License Subscription Label"
        Me.LicenseSubscriptionLabel.Location = New System.Drawing.Point(12, 36)
        Me.LicenseSubscriptionLabel.Size = New System.Drawing.Size(150, 24)
        Me.LicenseKeyLabel.Name = "LicenseKeyLabel"
        Me.LicenseKeyLabel.Text = "License Key Label"
        Me.LicenseKeyLabel.Location = New System.Drawing.Point(168, 36)
        Me.LicenseKeyLabel.Size = New System.Drawing.Size(150, 24)
        Me.LicenseUserNameLabel.Name = "LicenseUserNameLabel"
        Me.LicenseUserNameLabel.Text = "License User Name Label"
        Me.LicenseUserNameLabel.Location = New System.Drawing.Point(324, 36)
        Me.LicenseUserNameLabel.Size = New System.Drawing.Size(150, 24)
        Me.EditionLabel.Name = "EditionLabel"
        Me.EditionLabel.Text = "Edition Label"
        Me.EditionLabel.Location = New System.Drawing.Point(480, 36)
        Me.EditionLabel.Size = New System.Drawing.Size(150, 24)
        Me.LblAppCopyRight.Name = "LblAppCopyRight"
        Me.LblAppCopyRight.Text = "App Copy Right"
        Me.LblAppCopyRight.Location = New System.Drawing.Point(12, 66)
        Me.LblAppCopyRight.Size = New System.Drawing.Size(150, 24)
        Me.LicenseAgreementLink.Name = "LicenseAgreementLink"
        Me.LicenseAgreementLink.Text = "License Agreement Link"
        Me.LicenseAgreementLink.Location = New System.Drawing.Point(168, 66)
        Me.LicenseAgreementLink.Size = New System.Drawing.Size(150, 24)
        Me.ProductPageLink.Name = "ProductPageLink"
        Me.ProductPageLink.Text = "Product Page Link"
        Me.ProductPageLink.Location = New System.Drawing.Point(324, 66)
        Me.ProductPageLink.Size = New System.Drawing.Size(150, 24)
        Me.AppVersionLabel.Name = "AppVersionLabel"
        Me.AppVersionLabel.Text = "Version Label"
        Me.AppVersionLabel.Location = New System.Drawing.Point(480, 66)
        Me.AppVersionLabel.Size = New System.Drawing.Size(150, 24)
        Me.StartTrialButton.Name = "StartTrialButton"
        Me.StartTrialButton.Text = "Start Trial Button"
        Me.StartTrialButton.Location = New System.Drawing.Point(12, 96)
        Me.StartTrialButton.Size = New System.Drawing.Size(150, 24)
        Me.PrivacyPolicyLink.Name = "PrivacyPolicyLink"
        Me.PrivacyPolicyLink.Text = "Privacy Policy Link"
        Me.PrivacyPolicyLink.Location = New System.Drawing.Point(168, 96)
        Me.PrivacyPolicyLink.Size = New System.Drawing.Size(150, 24)
        Me.RevokeLicenseButton.Name = "RevokeLicenseButton"
        Me.RevokeLicenseButton.Text = "Revoke License Button"
        Me.RevokeLicenseButton.Location = New System.Drawing.Point(324, 96)
        Me.RevokeLicenseButton.Size = New System.Drawing.Size(150, 24)
        Me.UpgradeButton.Name = "UpgradeButton"
        Me.UpgradeButton.Text = "Upgrade Button"
        Me.UpgradeButton.Location = New System.Drawing.Point(480, 96)
        Me.UpgradeButton.Size = New System.Drawing.Size(150, 24)
        Me.ProductFaqsLink.Name = "ProductFaqsLink"
        Me.ProductFaqsLink.Text = "Product Faqs Link"
        Me.ProductFaqsLink.Location = New System.Drawing.Point(12, 126)
        Me.ProductFaqsLink.Size = New System.Drawing.Size(150, 24)
        Me.AppInfoPanel.Name = "AppInfoPanel"
        Me.AppInfoPanel.Location = New System.Drawing.Point(168, 126)
        Me.AppInfoPanel.Size = New System.Drawing.Size(150, 24)
        Me.AppLogoPicture.Name = "AppLogoPicture"
        Me.AppLogoPicture.Location = New System.Drawing.Point(324, 126)
        Me.AppLogoPicture.Size = New System.Drawing.Size(150, 24)
        Me.PnlLicInfo.Name = "PnlLicInfo"
        Me.PnlLicInfo.Location = New System.Drawing.Point(480, 126)
        Me.PnlLicInfo.Size = New System.Drawing.Size(150, 24)
        Me.LicenseInfoLabel.Name = "LicenseInfoLabel"
        Me.LicenseInfoLabel.Text = "License Info Label"
        Me.LicenseInfoLabel.Location = New System.Drawing.Point(12, 156)
        Me.LicenseInfoLabel.Size = New System.Drawing.Size(150, 24)
        Me.AppNameLabel.Name = "AppNameLabel"
        Me.AppNameLabel.Text = "Name Label"
        Me.AppNameLabel.Location = New System.Drawing.Point(168, 156)
        Me.AppNameLabel.Size = New System.Drawing.Size(150, 24)
        Me.WebResourcesPanel.Name = "WebResourcesPanel"
        Me.WebResourcesPanel.Location = New System.Drawing.Point(324, 156)
        Me.WebResourcesPanel.Size = New System.Drawing.Size(150, 24)
        Me.FollowUsPanel.Name = "FollowUsPanel"
        Me.FollowUsPanel.Location = New System.Drawing.Point(480, 156)
        Me.FollowUsPanel.Size = New System.Drawing.Size(150, 24)
        Me.WebResourcesLabel.Name = "WebResourcesLabel"
        Me.WebResourcesLabel.Text = "Resources Label"
        Me.WebResourcesLabel.Location = New System.Drawing.Point(12, 186)
        Me.WebResourcesLabel.Size = New System.Drawing.Size(150, 24)
        Me.FollowUsLabel.Name = "FollowUsLabel"
        Me.FollowUsLabel.Text = "Follow Us Label"
        Me.FollowUsLabel.Location = New System.Drawing.Point(168, 186)
        Me.FollowUsLabel.Size = New System.Drawing.Size(150, 24)
        Me.FacebookButton.Name = "FacebookButton"
        Me.FacebookButton.Text = "Facebook Button"
        Me.FacebookButton.Location = New System.Drawing.Point(324, 186)
        Me.FacebookButton.Size = New System.Drawing.Size(150, 24)
        Me.YouTubeButton.Name = "YouTubeButton"
        Me.YouTubeButton.Text = "Tube Button"
        Me.YouTubeButton.Location = New System.Drawing.Point(480, 186)
        Me.YouTubeButton.Size = New System.Drawing.Size(150, 24)
        Me.LinkedInButton.Name = "LinkedInButton"
        Me.LinkedInButton.Text = "Linked In Button"
        Me.LinkedInButton.Location = New System.Drawing.Point(12, 216)
        Me.LinkedInButton.Size = New System.Drawing.Size(150, 24)
        Me.TwitterButton.Name = "TwitterButton"
        Me.TwitterButton.Text = "Twitter Button"
        Me.TwitterButton.Location = New System.Drawing.Point(168, 216)
        Me.TwitterButton.Size = New System.Drawing.Size(150, 24)
        Me.RenewSubscriptionButton.Name = "RenewSubscriptionButton"
        Me.RenewSubscriptionButton.Text = "Renew Subscription Button"
        Me.RenewSubscriptionButton.Location = New System.Drawing.Point(324, 216)
        Me.RenewSubscriptionButton.Size = New System.Drawing.Size(150, 24)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "AboutForm"
        Me.Text = "About"
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LicenseSubscriptionLabel, Me.LicenseKeyLabel, Me.LicenseUserNameLabel, Me.EditionLabel, Me.LblAppCopyRight, Me.LicenseAgreementLink, Me.ProductPageLink, Me.AppVersionLabel, Me.StartTrialButton, Me.PrivacyPolicyLink, Me.RevokeLicenseButton, Me.UpgradeButton, Me.ProductFaqsLink, Me.AppInfoPanel, Me.AppLogoPicture, Me.PnlLicInfo, Me.LicenseInfoLabel, Me.AppNameLabel, Me.WebResourcesPanel, Me.FollowUsPanel, Me.WebResourcesLabel, Me.FollowUsLabel, Me.FacebookButton, Me.YouTubeButton, Me.LinkedInButton, Me.TwitterButton, Me.RenewSubscriptionButton})
        Me.ResumeLayout(False)
    End Sub
End Class
