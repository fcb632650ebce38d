<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class LicenseForm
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

    Friend WithEvents RegisterLicenseLabel As Label
    Friend WithEvents WelcomeLabel As Label
    Friend WithEvents RegisterLicenseButton As SelneTo.FlatUI.Controls.FlatButton
    Friend WithEvents StartTrialLabel As Label
    Friend WithEvents StartTrialButton As SelneTo.FlatUI.Controls.FlatButton
    Friend WithEvents ContinueLabel As Label
    Friend WithEvents ContinueButton As SelneTo.FlatUI.Controls.FlatButton
    Friend WithEvents ProgressSpinner As SelneTo.FlatUI.Controls.FlatProgressSpinner


    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.RegisterLicenseLabel = New Label()
        Me.WelcomeLabel = New Label()
        Me.RegisterLicenseButton = New SelneTo.FlatUI.Controls.FlatButton()
        Me.StartTrialLabel = New Label()
        Me.StartTrialButton = New SelneTo.FlatUI.Controls.FlatButton()
        Me.ContinueLabel = New Label()
        Me.ContinueButton = New SelneTo.FlatUI.Controls.FlatButton()
        Me.ProgressSpinner = New SelneTo.FlatUI.Controls.FlatProgressSpinner()
        Me.SuspendLayout()
        Me.RegisterLicenseLabel.Name = "RegisterLicenseLabel"
        Me.RegisterLicenseLabel.Text = "Register License Label"
        Me.RegisterLicenseLabel.Location = New System.Drawing.Point(12, 36)
        Me.RegisterLicenseLabel.Size = New System.Drawing.Size(150, 24)
        Me.WelcomeLabel.Name = "WelcomeLabel"
        Me.WelcomeLabel.Text = "Welcome Label"
        Me.WelcomeLabel.Location = New System.Drawing.Point(168, 36)
        Me.WelcomeLabel.Size = New System.Drawing.Size(150, 24)
        Me.RegisterLicenseButton.Name = "RegisterLicenseButton"
        Me.RegisterLicenseButton.Text = "Register License Button"
        Me.RegisterLicenseButton.Location = New System.Drawing.Point(324, 36)
        Me.RegisterLicenseButton.Size = New System.Drawing.Size(150, 24)
        Me.StartTrialLabel.Name = "StartTrialLabel"
        Me.StartTrialLabel.Text = "Start Trial Label"
        Me.StartTrialLabel.Location = New System.Drawing.Point(480, 36)
        Me.StartTrialLabel.Size = New System.Drawing.Size(150, 24)
        Me.StartTrialButton.Name = "StartTrialButton"
        Me.StartTrialButton.Text = "Start Trial Button"
        Me.StartTrialButton.Location = New System.Drawing.Point(12, 66)
        Me.StartTrialButton.Size = New System.Drawing.Size(150, 24)
        Me.ContinueLabel.Name = "ContinueLabel"
        Me.ContinueLabel.Text = "Continue Label"
        Me.ContinueLabel.Location = New System.Drawing.Point(168, 66)
        Me.ContinueLabel.Size = New System.Drawing.Size(150, 24)
        Me.ContinueButton.Name = "ContinueButton"
        Me.ContinueButton.Text = "Continue Button"
        Me.ContinueButton.Location = New System.Drawing.Point(324, 66)
        Me.ContinueButton.Size = New System.Drawing.Size(150, 24)
        Me.ProgressSpinner.Name = "ProgressSpinner"
        Me.ProgressSpinner.Location = New System.Drawing.Point(480, 66)
        Me.ProgressSpinner.Size = New System.Drawing.Size(150, 24)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "LicenseForm"
        Me.Text = "Activate"
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.RegisterLicenseLabel, Me.WelcomeLabel, Me.RegisterLicenseButton, Me.StartTrialLabel, Me.StartTrialButton, Me.ContinueLabel, Me.ContinueButton, Me.ProgressSpinner})
        Me.ResumeLayout(False)
    End Sub
End Class
