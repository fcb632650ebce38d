' Holds state for finding Steam games: whether the client is present, its path, a registry path, a
' library file name, and lists of library folders, manifest files and app ids. Each game is
' described by a value-type entry holding its id, names, icon URI, install and library paths,
' manifest path, launch data and version.
Imports System
Imports System.Collections.Generic
Imports Microsoft.Win32

Namespace MyGames
    Public Class SteamClient
        Public Property IsClientAvailable As Boolean

        Public Property ClientPath As String

        Private ReadOnly registryKeyPath As String = "Software\Valve\Steam"
        Private ReadOnly libraryFileName As String
        Private ReadOnly libraryFolders As List(Of String)
        Private ReadOnly manifestFiles As List(Of String)
        Private ReadOnly appIds As List(Of Integer)

        ''' <summary>
        ''' A Structure, so assigning an entry or reading it from a list yields a copy, and edits to
        ''' that copy do not change the stored one.
        ''' </summary>
        Private Structure SteamGameEntry
            Public AppId As Integer
            Public Name As String
            Public DisplayName As String
            Public IconUri As Uri
            Public InstallDir As String
            Public Executable As String
            Public Arguments As String
            Public LibraryPath As String
            Public ManifestPath As String
            Public Version As String

        End Structure
    End Class
End Namespace
