' Stores the edited game's details in private fields, images and the cover art's dominant color
' included, and exposes the ID and text details through auto-properties.
Imports System.Windows.Forms

Partial Friend Class GameInfoForm
    Private _categoryID As Integer
    Private _customCategory As String
    Private _title As String
    Private _path As String
    Private _parameters As String
    Private _description As String
    Private _website As String
    Private _genre As String
    Private _platform As SelneTo.GameBooster.Core.MyGames.GamePlatform
    Private _coverArtImage As Image
    Private _thumbnailImage As Image
    Private _coverArtDominantColor As Color

    ''' <summary>
    ''' ReadOnly pins the list reference once it is set, but items can still be added to or removed
    ''' from the list.
    ''' </summary>
    Private ReadOnly _gameIDs As List(Of Integer)

    Friend Property GameId As Integer

    Friend Property GameTitle As String

    Friend Property GamePath As String

    Friend Property GameParameters As String

    Friend Property GameDescription As String

    Friend Property GameWebsite As String

    Friend Property GameGenre As String
End Class
