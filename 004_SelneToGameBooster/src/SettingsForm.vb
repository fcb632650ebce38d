' Adds private state to the settings form: a loading flag, a read-only edition, three modifier-key
' name constants and shared split characters.
Imports SelneTo.GameBooster.Core.SharedPreferences

Partial Class SettingsForm

  Private isLoading As Boolean
  Private ReadOnly edition As EditionType
  Private Const KeyAlt As String = "Alt"
  Private Const KeyCtrl As String = "Ctrl"
  Private Const KeyShift As String = "Shift"
  Private Shared ReadOnly SplitChars As Char()
End Class
