' Describes one available product release: status, name and code, version, download link, size,
' MD5 text, release date, notes and channel.
Imports System.Collections.Generic

Namespace LicensingHelper
    Public NotInheritable Class UpdateInfo
        Public Property Status As UpdateStatus
        Public Property ProductName As String
        Public Property ProductCode As String
        ''' <summary>
        ''' Version compares numerically by part, so 1.10 ranks above 1.9, where a string comparison
        ''' would rank it below.
        ''' </summary>
        Public Property ProductVersion As Version
        Public Property DownloadLink As String
        Public Property Size As Single
        Public Property Md5 As String
        Public Property ReleaseDate As Date
        Public Property ReleaseNotes As List(Of String)
        Public Property Channel As UpdateChannel
    End Class
End Namespace
