' Holds state for finding Ubisoft Connect games: whether the client is present, its path, registry
' and installs key paths, a games folder, a launcher executable, known game ids and the installs
' found. Each install is described by a private entry that keeps its registry key, and a second
' private class describes a game with an icon URI and install path instead.
Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Security
Imports Microsoft.Win32

Namespace MyGames
    Public NotInheritable Class UplayClient
        Public Property IsClientAvailable As Boolean
        Public Property ClientPath As String
        Private ReadOnly registryKeyPath As String
        Private ReadOnly installsKeyPath As String
        Private ReadOnly gamesFolder As String
        Private ReadOnly launcherExecutable As String
        Private ReadOnly knownGameIds As List(Of Integer)
        ''' <summary>
        ''' Not ReadOnly, unlike the other lists, so the whole list can be replaced.
        ''' </summary>
        Private installedGames As List(Of UplayInstallEntry)
        ''' <summary>
        ''' Shared, so every instance sees the same array.
        ''' </summary>
        Private Shared ReadOnly excludedNames() As String

        Private Class UplayInstallEntry
            Public Property Id As Integer
            Public Property Name As String
            Public Property DisplayName As String
            Public Property InstallDir As String
            Public Property Executable As String
            Public Property Arguments As String
            Public Property WorkingDirectory As String
            ''' <summary>
            ''' Stores a reference to a disposable RegistryKey object rather than a copy of its
            ''' values.
            ''' </summary>
            Public Property RegistryKey As RegistryKey
            Public Property Publisher As String
            Public Property Version As String

        End Class

        Private Class UplayGameInfo
            Public Property Id As Integer
            Public Property Name As String
            Public Property DisplayName As String
            Public Property IconUri As Uri
            Public Property InstallPath As String
            Public Property Executable As String
            Public Property Arguments As String
            Public Property WorkingDirectory As String
            Public Property Publisher As String
            Public Property Version As String

        End Class

    End Class
End Namespace
