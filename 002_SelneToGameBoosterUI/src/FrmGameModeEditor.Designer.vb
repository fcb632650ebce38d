Imports SelneTo.FlatUI
Imports SelneTo.FlatUI.Controls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmGameModeEditor
    Inherits FlatForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents InfoLabel As System.Windows.Forms.Label
	Friend WithEvents ComponentsListBox As SelneTo.FlatUI.Controls.FlatListBox
	Friend WithEvents MainPanel As System.Windows.Forms.Panel
	Friend WithEvents RemoveButton As FlatImageButton
	Friend WithEvents AddButton As FlatImageButton
	Friend WithEvents BottomPanel As System.Windows.Forms.Panel
	Friend WithEvents OkButton As SelneTo.FlatUI.Controls.FlatButton
	Friend WithEvents CancelButton As SelneTo.FlatUI.Controls.FlatButton
	Friend WithEvents InfoToolTip As FlatToolTip
	Friend WithEvents ComponentsWorker As System.ComponentModel.BackgroundWorker
	Friend WithEvents ComponentsComboBox As SelneTo.FlatUI.Controls.FlatComboBox
	Friend WithEvents Spinner As FlatProgressSpinner
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.InfoLabel = New System.Windows.Forms.Label()
        Me.MainPanel = New System.Windows.Forms.Panel()
        Me.ComponentsComboBox = New SelneTo.FlatUI.Controls.FlatComboBox()
        Me.AddButton = New FlatImageButton()
        Me.RemoveButton = New FlatImageButton()
        Me.ComponentsListBox = New SelneTo.FlatUI.Controls.FlatListBox()
        Me.Spinner = New FlatProgressSpinner()
        Me.BottomPanel = New System.Windows.Forms.Panel()
        Me.OkButton = New SelneTo.FlatUI.Controls.FlatButton()
        Me.CancelButton = New SelneTo.FlatUI.Controls.FlatButton()
        Me.InfoToolTip = New FlatToolTip()
        Me.ComponentsWorker = New System.ComponentModel.BackgroundWorker()
        Me.SuspendLayout()
        Me.InfoLabel.Location = New System.Drawing.Point(12, 12)
        Me.InfoLabel.Size = New System.Drawing.Size(396, 20)
        Me.InfoLabel.Text = "Choose the components to add to the list."
        Me.InfoLabel.Name = "InfoLabel"
        Me.MainPanel.Location = New System.Drawing.Point(0, 40)
        Me.MainPanel.Size = New System.Drawing.Size(420, 260)
        Me.MainPanel.Name = "MainPanel"
        Me.ComponentsComboBox.Location = New System.Drawing.Point(12, 4)
        Me.ComponentsComboBox.Size = New System.Drawing.Size(300, 24)
        Me.ComponentsComboBox.Name = "ComponentsComboBox"
        Me.AddButton.Location = New System.Drawing.Point(318, 2)
        Me.AddButton.Size = New System.Drawing.Size(42, 28)
        Me.AddButton.Text = "+"
        Me.AddButton.Name = "AddButton"
        Me.RemoveButton.Location = New System.Drawing.Point(366, 2)
        Me.RemoveButton.Size = New System.Drawing.Size(42, 28)
        Me.RemoveButton.Text = "-"
        Me.RemoveButton.Name = "RemoveButton"
        Me.ComponentsListBox.Location = New System.Drawing.Point(12, 36)
        Me.ComponentsListBox.Size = New System.Drawing.Size(396, 200)
        Me.ComponentsListBox.Name = "ComponentsListBox"
        Me.Spinner.Location = New System.Drawing.Point(12, 240)
        Me.Spinner.Size = New System.Drawing.Size(396, 12)
        Me.Spinner.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.Spinner.Name = "Spinner"
        Me.BottomPanel.Location = New System.Drawing.Point(0, 300)
        Me.BottomPanel.Size = New System.Drawing.Size(420, 44)
        Me.BottomPanel.Name = "BottomPanel"
        Me.OkButton.Location = New System.Drawing.Point(212, 8)
        Me.OkButton.Size = New System.Drawing.Size(95, 28)
        Me.OkButton.Text = "OK"
        Me.OkButton.Name = "OkButton"
        Me.CancelButton.Location = New System.Drawing.Point(313, 8)
        Me.CancelButton.Size = New System.Drawing.Size(95, 28)
        Me.CancelButton.Text = "Cancel"
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton.Name = "CancelButton"
        Me.InfoToolTip.SetToolTip(Me.AddButton, "Add")
        Me.InfoToolTip.SetToolTip(Me.RemoveButton, "Remove")
        Me.MainPanel.Controls.AddRange(New System.Windows.Forms.Control() {Me.Spinner, Me.ComponentsListBox, Me.RemoveButton, Me.AddButton, Me.ComponentsComboBox})
        Me.BottomPanel.Controls.AddRange(New System.Windows.Forms.Control() {Me.CancelButton, Me.OkButton})
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 344)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "FrmGameModeEditor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Game Mode Editor"
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.BottomPanel, Me.MainPanel, Me.InfoLabel})
        Me.ResumeLayout(False)
    End Sub
End Class
