' Adds the page's shared and per-form state to the partial form: a shared event with its private
' delegate type, a two-character wildcard set, read-only edition and client references, and sort
' and column-display fields.
#Region " Imports "

Imports System.Runtime.InteropServices.Marshal
Imports BrightIdeasSoftware
Imports SelneTo.FlatUI
Imports SelneTo.FlatUI.Controls
Imports SelneTo.GameBooster.Core
Imports SelneTo.GameBooster.Core.MyGames
Imports SelneTo.GameBooster.Core.SharedPreferences
Imports SelneTo.GameBooster.SimpleControls
Imports SelneTo.GameBooster.UI
Imports SelneTo.Win32.Win32_API.User32
Imports SelneTo.Windows.Native_API

#End Region

#Region " My Games "

Partial Class GameLibraryForm
    Inherits FlatForm

#Region " Members - Private Shared "

    ''' <summary>
    ''' Being Shared, any handler attached here is common to every GameLibraryForm instance, not
    ''' kept per form.
    ''' </summary>
    Private Shared Event Checkit As SenderEventHandler

    Private Shared ReadOnly WildcardChars As Char() = {"*"c, "?"c}

#End Region

#Region " Members - Private "

    ''' <summary>
    ''' These three fields are ReadOnly, so they can only be set in a constructor or initializer and
    ''' stay fixed for the form's lifetime.
    ''' </summary>
    Private ReadOnly _editionType As EditionType
    Private ReadOnly _steamClient As SteamClient
    Private ReadOnly _myGamesClient As MyGamesClient

    ' Other
    Private _sortingColumn As System.Windows.Forms.SortOrder ' ListView Column SortOrder
    Private _osdPanelColumn As OLVColumn = Nothing
    Private _showOsdPanel As Boolean

#End Region

#Region " Delegates "

    ''' <summary>
    ''' Uses the standard sender and EventArgs shape and serves as the type of the Checkit event.
    ''' </summary>
    Private Delegate Sub SenderEventHandler(sender As Object, e As EventArgs)

#End Region

End Class

#End Region
