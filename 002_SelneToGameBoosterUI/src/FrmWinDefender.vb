' Antivirus exclusion prompt that keeps a reference to a flat UI theme.
Imports SelneTo.FlatUI.Themes

Public NotInheritable Class FrmWinDefender

    Private ReadOnly uiTheme As IFlatControlTheme
End Class
