' Handles the crash-report window. Load applies the optional theme, and Continue shows the main
' form again if one exists, then closes this window. Exit ends the process with code 0. The
' details check box shows or hides the error panel and resizes the form to match.
Imports System.Diagnostics.CodeAnalysis

Imports SelneTo.GameBooster.Common
Imports SelneTo.FlatUI.Themes
Public NotInheritable Class FrmExceptionReport

	Private ReadOnly _errorReport As String

	Private ReadOnly _theme As IFlatControlTheme

	Public Sub New(errorReport As String, Optional theme As IFlatControlTheme = Nothing)

		InitializeComponent()
		_errorReport = errorReport
		_theme = theme
		ExceptionTextBox.Text = errorReport

	End Sub

	Private Sub FrmError_Load(sender As Object, e As EventArgs) Handles MyBase.Load

		If _theme IsNot Nothing Then Me.ChangeVisualStyle(_theme)

	End Sub

	Private Sub BtnRestart_Click(sender As Object, e As EventArgs) Handles RestartButton.Click

		RestartApp()

	End Sub

	Private Sub BtnContinue_Click(sender As Object, e As EventArgs) Handles ContinueButton.Click

		If Not FrmMain.Instance Is Nothing Then FrmMain.Instance.Visible = True

		Me.Close()

	End Sub

	Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles ExitButton.Click

		Environment.Exit(0)

	End Sub

	Private Sub ChkDetails_CheckedChanged(sender As Object, e As EventArgs) Handles DetailsCheckBox.CheckedChanged

		'Show error console?
		MainPanel.Visible = DetailsCheckBox.Checked

		' When expanded, the form ends 15 pixels below the bottom panel; when collapsed, only the
		' header's height remains.
		Me.Height = If(MainPanel.Visible, (BottomPanel.Top + BottomPanel.Height + 15), HeaderPanel.Height)

	End Sub

	Public WriteOnly Property SendButtonVisible() As Boolean
		Set(value As Boolean)

			SendButton.Enabled = value
			SendButton.Visible = value

		End Set
	End Property

End Class
