' Holds the form's per-instance state (a current tree node, a game data catalog, a loaded flag, a
' report title) and eight string constants, one per information section.
Imports System.ComponentModel
Imports System.ServiceProcess

Partial Friend Class SystemInfoForm
    Private _currentNode As TreeNode
    Private _gameData As GameDataCatalog

    Private _isLoaded As Boolean
    ''' <summary>
    ''' ReadOnly, so only an initializer or a constructor of this class can assign it.
    ''' </summary>
    Private ReadOnly _reportTitle As String

    Private Const OsKey As String = "OS"
    Private Const MotherboardKey As String = "Motherboard"
    Private Const CpuKey As String = "CPU"
    Private Const RamKey As String = "RAM"
    Private Const HddKey As String = "Hdd"
    Private Const GraphicsCardKey As String = "GraphicsCard"
    Private Const AudioKey As String = "Audio"
    Private Const NetworkKey As String = "Network"

End Class
