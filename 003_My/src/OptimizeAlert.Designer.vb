<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class OptimizeAlert
    Inherits SelneTo.FlatUI.FlatAlert

    Private components As System.ComponentModel.IContainer

    Friend WithEvents OptimizeDetailsLabel As Label
    Friend WithEvents OptimizeTypeLabel As Label

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.OptimizeTypeLabel = New Label()
        Me.OptimizeDetailsLabel = New Label()
        Me.SuspendLayout()
        Me.OptimizeTypeLabel.Location = New System.Drawing.Point(12, 12)
        Me.OptimizeTypeLabel.Size = New System.Drawing.Size(320, 20)
        Me.OptimizeTypeLabel.Text = "Optimization"
        Me.OptimizeTypeLabel.Name = "OptimizeTypeLabel"
        Me.OptimizeDetailsLabel.Location = New System.Drawing.Point(12, 36)
        Me.OptimizeDetailsLabel.Size = New System.Drawing.Size(320, 40)
        Me.OptimizeDetailsLabel.Text = "Nothing optimized yet."
        Me.OptimizeDetailsLabel.Name = "OptimizeDetailsLabel"
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(344, 84)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Optimize"
        Me.Name = "OptimizeAlert"
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.OptimizeDetailsLabel, Me.OptimizeTypeLabel})
        Me.ResumeLayout(False)
    End Sub
End Class
