' The game mode helper that GameModeOn, GameModeOff and GameModeRefresh hold; no member of it is called.
Friend NotInheritable Class GameModeHelper
End Class
