' Code half of the game-mode report form, whose fixed settings are ReadOnly and so can be assigned
' only at declaration or in a constructor.
Imports SelneTo.FlatUI.Themes
Imports SelneTo.GameBooster.Core
Public NotInheritable Class FrmGameModeReport

    ''' <summary>
    ''' Edition type from SharedPreferences, which stays fixed while the form exists.
    ''' </summary>
    Private ReadOnly currentEditionType As SharedPreferences.EditionType
    Private ReadOnly ApplicationVersion As Version
    Private ReadOnly BackColorAccent As Color
    Private ReadOnly mode As FlatUI.Controls.ControlUIMode
    Private ReadOnly currentTheme As IFlatControlTheme
    Private ReadOnly upgradeForm As FrmUpgrade

End Class
