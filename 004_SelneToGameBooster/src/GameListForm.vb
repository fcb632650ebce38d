' Declares no members beyond the designer's game list, links and buttons.
Imports SelneTo.FlatUI
Imports SelneTo.GameBooster.UI

Friend Class GameListForm

End Class
