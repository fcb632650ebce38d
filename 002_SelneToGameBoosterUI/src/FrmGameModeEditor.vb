' Load applies the optional theme, and Shown hands the component-name dictionary to a background
' worker. OK sets the dialog result only after every child control validates.
Imports System.ComponentModel
Imports System.Diagnostics.CodeAnalysis
Imports System.IO
Imports Newtonsoft.Json

Imports SelneTo.FlatUI
Imports SelneTo.GameBooster.Common
Imports SelneTo.FlatUI.Themes
Imports SelneTo.GameBooster.UI.CustomControls


Public Class FrmGameModeEditor
	Inherits FlatForm
	Implements IDebugLoggable

	Private ReadOnly gameMode As String

	Private ReadOnly componentNames As Dictionary(Of String, String)

	Private Shared ReadOnly INVALID_FILENAME_CHARS() As Char = Path.GetInvalidFileNameChars()

	Private Shared ReadOnly SUBKEY_SEPARATOR() As String = {"\"}

	Private componentList As List(Of String)

	Private ReadOnly _theme As IFlatControlTheme

	''' <summary>
	''' Creates the editor for the given game mode, its component names and an optional theme.
	''' </summary>
	Public Sub New(gameMode As String, componentNames As Dictionary(Of String, String), Optional theme As IFlatControlTheme = Nothing)
		InitializeComponent()
		Me.gameMode = gameMode
		Me.componentNames = componentNames
		_theme = theme
	End Sub

	Private Sub FrmModeEditor_Load(sender As Object, e As EventArgs) Handles MyBase.Load

		If _theme IsNot Nothing Then Me.ChangeVisualStyle(_theme)

	End Sub

	Private Sub FrmModeEditor_Shown(sender As Object, e As EventArgs) Handles Me.Shown

		' Starting the worker here rather than in Load lets the form paint first, and Shown is
		' raised only on the first display. RunWorkerAsync would throw if the worker were already
		' busy.
		ComponentsWorker.RunWorkerAsync(componentNames)

	End Sub

	Private Sub BtnOK_Click(sender As Object, e As EventArgs) Handles OkButton.Click

		' If any child control fails validation, the dialog stays open with no result set.
		If Me.ValidateChildren() Then
			Me.DialogResult = DialogResult.OK
		End If

	End Sub

	''' <summary>
	''' The game mode and the component names this editor was given, one per line.
	''' </summary>
	Private Function FormDebuggerLog() As String
		Dim log As New Text.StringBuilder()
		log.AppendLine(String.Concat("Game Mode: ", gameMode))
		If componentNames IsNot Nothing Then
			For Each component In componentNames
				log.AppendLine(String.Concat(component.Key, ": ", component.Value))
			Next
		End If
		Return log.ToString()
	End Function

	Public ReadOnly Property DebuggerLog() As String Implements IDebugLoggable.DebuggerLog
		Get
			Return FormDebuggerLog()
		End Get
	End Property

End Class
