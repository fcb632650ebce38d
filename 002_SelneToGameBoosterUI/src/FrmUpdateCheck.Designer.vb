<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmUpdateCheck
    Inherits SelneTo.FlatUI.FlatAlert

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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

    Friend WithEvents PicUpdate As Windows.Forms.PictureBox
    Friend WithEvents LblTitle As System.Windows.Forms.Label
    Friend WithEvents BtnAction As SelneTo.FlatUI.Controls.FlatButton
    Friend WithEvents BwCheckForUpdates As System.ComponentModel.BackgroundWorker

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PicUpdate = New System.Windows.Forms.PictureBox()
        Me.LblTitle = New System.Windows.Forms.Label()
        Me.BtnAction = New SelneTo.FlatUI.Controls.FlatButton()
        Me.BwCheckForUpdates = New System.ComponentModel.BackgroundWorker()
        Me.PicUpdate.Location = New System.Drawing.Point(12, 12)
        Me.PicUpdate.Size = New System.Drawing.Size(48, 48)
        Me.LblTitle.Location = New System.Drawing.Point(72, 12)
        Me.LblTitle.Size = New System.Drawing.Size(300, 48)
        Me.LblTitle.Text = "Check for updates"
        Me.BtnAction.Location = New System.Drawing.Point(282, 72)
        Me.BtnAction.Size = New System.Drawing.Size(90, 28)
        Me.BtnAction.Text = "Close"
        Me.BtnAction.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ClientSize = New System.Drawing.Size(384, 112)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.PicUpdate, Me.LblTitle, Me.BtnAction})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.CancelButton = Me.BtnAction
        Me.Name = "FrmUpdateCheck"
        Me.Text = "Check for updates"
    End Sub
End Class
