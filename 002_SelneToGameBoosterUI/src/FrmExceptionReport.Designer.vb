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

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.HeaderPanel = New System.Windows.Forms.Panel()
        Me.HeaderPicture = New System.Windows.Forms.PictureBox()
        Me.HeaderLabel = New System.Windows.Forms.Label()
        Me.MessageLabel = New System.Windows.Forms.Label()
        Me.DetailsCheckBox = New FlatCheckBox()
        Me.RestartButton = New FlatButton()
        Me.ContinueButton = New FlatButton()
        Me.ExitButton = New FlatButton()
        Me.MainPanel = New System.Windows.Forms.Panel()
        Me.ExceptionTextBox = New FlatTextBox()
        Me.BottomPanel = New System.Windows.Forms.Panel()
        Me.SendButton = New FlatButton()
        Me.SuspendLayout()
        Me.HeaderPanel.Location = New System.Drawing.Point(0, 0)
        Me.HeaderPanel.Size = New System.Drawing.Size(520, 150)
        Me.HeaderPanel.Name = "HeaderPanel"
        Me.HeaderPicture.Location = New System.Drawing.Point(12, 12)
        Me.HeaderPicture.Size = New System.Drawing.Size(48, 48)
        Me.HeaderPicture.Image = System.Drawing.SystemIcons.Error.ToBitmap()
        Me.HeaderPicture.Name = "HeaderPicture"
        Me.HeaderLabel.Location = New System.Drawing.Point(72, 12)
        Me.HeaderLabel.Size = New System.Drawing.Size(430, 20)
        Me.HeaderLabel.Text = "The program has stopped because of an error."
        Me.HeaderLabel.Name = "HeaderLabel"
        Me.MessageLabel.Location = New System.Drawing.Point(72, 36)
        Me.MessageLabel.Size = New System.Drawing.Size(430, 36)
        Me.MessageLabel.Text = "You can restart it, continue, or exit. The details show what went wrong."
        Me.MessageLabel.Name = "MessageLabel"
        Me.DetailsCheckBox.Location = New System.Drawing.Point(72, 80)
        Me.DetailsCheckBox.Size = New System.Drawing.Size(200, 22)
        Me.DetailsCheckBox.Text = "Show details"
        Me.DetailsCheckBox.Name = "DetailsCheckBox"
        Me.RestartButton.Location = New System.Drawing.Point(200, 110)
        Me.RestartButton.Size = New System.Drawing.Size(100, 28)
        Me.RestartButton.Text = "Restart"
        Me.RestartButton.Name = "RestartButton"
        Me.ContinueButton.Location = New System.Drawing.Point(306, 110)
        Me.ContinueButton.Size = New System.Drawing.Size(100, 28)
        Me.ContinueButton.Text = "Continue"
        Me.ContinueButton.Name = "ContinueButton"
        Me.ExitButton.Location = New System.Drawing.Point(412, 110)
        Me.ExitButton.Size = New System.Drawing.Size(100, 28)
        Me.ExitButton.Text = "Exit"
        Me.ExitButton.Name = "ExitButton"
        Me.MainPanel.Location = New System.Drawing.Point(0, 150)
        Me.MainPanel.Size = New System.Drawing.Size(520, 220)
        Me.MainPanel.Visible = False
        Me.MainPanel.Name = "MainPanel"
        Me.ExceptionTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExceptionTextBox.Multiline = True
        Me.ExceptionTextBox.ReadOnly = True
        Me.ExceptionTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.ExceptionTextBox.Name = "ExceptionTextBox"
        Me.BottomPanel.Location = New System.Drawing.Point(0, 370)
        Me.BottomPanel.Size = New System.Drawing.Size(520, 40)
        Me.BottomPanel.Name = "BottomPanel"
        Me.SendButton.Location = New System.Drawing.Point(412, 6)
        Me.SendButton.Size = New System.Drawing.Size(100, 28)
        Me.SendButton.Text = "Send"
        Me.SendButton.Name = "SendButton"
        Me.HeaderPanel.Controls.AddRange(New System.Windows.Forms.Control() {Me.ExitButton, Me.ContinueButton, Me.RestartButton, Me.DetailsCheckBox, Me.MessageLabel, Me.HeaderLabel, Me.HeaderPicture})
        Me.MainPanel.Controls.AddRange(New System.Windows.Forms.Control() {Me.ExceptionTextBox})
        Me.BottomPanel.Controls.AddRange(New System.Windows.Forms.Control() {Me.SendButton})
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 150)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "FrmExceptionReport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Error Report"
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.BottomPanel, Me.MainPanel, Me.HeaderPanel})
        Me.ResumeLayout(False)
    End Sub
End Class
