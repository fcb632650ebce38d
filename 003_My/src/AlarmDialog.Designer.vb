<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class AlarmDialog
    Inherits SelneTo.FlatUI.FlatAlert

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainPanel As Panel
    Friend WithEvents BottomPanel As Panel
    Friend WithEvents DetailsLabel As Label
    Friend WithEvents IgnoreButton As SelneTo.FlatUI.Controls.FlatButton
    Friend WithEvents OkButton As SelneTo.FlatUI.Controls.FlatButton
    Friend WithEvents AlarmIcon As PictureBox
    Friend WithEvents HeaderLabel As Label

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.MainPanel = New Panel()
        Me.AlarmIcon = New PictureBox()
        Me.HeaderLabel = New Label()
        Me.DetailsLabel = New Label()
        Me.BottomPanel = New Panel()
        Me.IgnoreButton = New SelneTo.FlatUI.Controls.FlatButton()
        Me.OkButton = New SelneTo.FlatUI.Controls.FlatButton()
        Me.SuspendLayout()
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Name = "MainPanel"
        Me.AlarmIcon.Location = New System.Drawing.Point(12, 12)
        Me.AlarmIcon.Size = New System.Drawing.Size(48, 48)
        Me.AlarmIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.AlarmIcon.Image = System.Drawing.SystemIcons.Warning.ToBitmap()
        Me.AlarmIcon.Name = "AlarmIcon"
        Me.HeaderLabel.Location = New System.Drawing.Point(72, 12)
        Me.HeaderLabel.Size = New System.Drawing.Size(300, 20)
        Me.HeaderLabel.Text = "Hardware alarm"
        Me.HeaderLabel.Name = "HeaderLabel"
        Me.DetailsLabel.Location = New System.Drawing.Point(72, 36)
        Me.DetailsLabel.Size = New System.Drawing.Size(300, 50)
        Me.DetailsLabel.Text = "A sensor has passed its alarm limit."
        Me.DetailsLabel.Name = "DetailsLabel"
        Me.BottomPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomPanel.Size = New System.Drawing.Size(384, 44)
        Me.BottomPanel.Name = "BottomPanel"
        Me.IgnoreButton.Location = New System.Drawing.Point(186, 8)
        Me.IgnoreButton.Size = New System.Drawing.Size(90, 28)
        Me.IgnoreButton.Text = "Ignore"
        Me.IgnoreButton.DialogResult = System.Windows.Forms.DialogResult.Ignore
        Me.IgnoreButton.Name = "IgnoreButton"
        Me.OkButton.Location = New System.Drawing.Point(282, 8)
        Me.OkButton.Size = New System.Drawing.Size(90, 28)
        Me.OkButton.Text = "OK"
        Me.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OkButton.Name = "OkButton"
        Me.MainPanel.Controls.AddRange(New System.Windows.Forms.Control() {Me.DetailsLabel, Me.HeaderLabel, Me.AlarmIcon})
        Me.BottomPanel.Controls.AddRange(New System.Windows.Forms.Control() {Me.OkButton, Me.IgnoreButton})
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 144)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Alarm"
        Me.Name = "AlarmDialog"
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.MainPanel, Me.BottomPanel})
        Me.ResumeLayout(False)
    End Sub
End Class
