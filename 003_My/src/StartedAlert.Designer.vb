<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class StartedAlert
    Inherits SelneTo.FlatUI.FlatAlert

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents StartedPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents SubTitleLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.StartedPictureBox = New System.Windows.Forms.PictureBox()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.SubTitleLabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        Me.StartedPictureBox.Location = New System.Drawing.Point(12, 12)
        Me.StartedPictureBox.Size = New System.Drawing.Size(48, 48)
        Me.StartedPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.StartedPictureBox.Image = System.Drawing.SystemIcons.Information.ToBitmap()
        Me.StartedPictureBox.Name = "StartedPictureBox"
        Me.TitleLabel.Location = New System.Drawing.Point(72, 12)
        Me.TitleLabel.Size = New System.Drawing.Size(260, 20)
        Me.TitleLabel.Text = "Running"
        Me.TitleLabel.Name = "TitleLabel"
        Me.SubTitleLabel.Location = New System.Drawing.Point(72, 36)
        Me.SubTitleLabel.Size = New System.Drawing.Size(260, 36)
        Me.SubTitleLabel.Text = "Started and running in the notification area."
        Me.SubTitleLabel.Name = "SubTitleLabel"
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(344, 84)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Started"
        Me.Name = "StartedAlert"
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.SubTitleLabel, Me.TitleLabel, Me.StartedPictureBox})
        Me.ResumeLayout(False)
    End Sub
End Class
