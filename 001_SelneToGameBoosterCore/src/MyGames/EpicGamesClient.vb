' Holds state for finding Epic Games installations: whether the client is present, its path, a
' registry path and a list of manifest folders. Each game is described by a private entry with its
' app and display names, install location, launch data, catalog ids, installed flag and image
' path.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Security
Imports Microsoft.Win32


Namespace MyGames
    Public NotInheritable Class EpicGamesClient
        Public Property IsClientAvailable As Boolean
        ''' <summary>
        ''' A relative key path; no registry hive is part of it.
        ''' </summary>
        Private ReadOnly registryKeyPath As String = "Software\Epic Games"
        Public Property ClientPath As String
        ''' <summary>
        ''' ReadOnly fixes only the list reference, so items can still be added or removed.
        ''' </summary>
        Private ReadOnly manifestFolders As List(Of String)

        Private Class EpicGameEntry
            Public Property Id As Integer
            Public Property AppName As String
            Public Property DisplayName As String
            Public Property InstallLocation As String
            Public Property LaunchExecutable As String
            Public Property LaunchCommand As String
            Public Property CatalogNamespace As String
            Public Property CatalogItemId As String
            Public Property IsInstalled As Boolean
            Public Property ImagePath As String

        End Class
    End Class
End Namespace
