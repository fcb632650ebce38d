' Holds the state behind the live sensor tree: a LibreHardwareMonitor Computer object, a closing
' flag, and string constants naming kinds of hardware and sensors.
Imports Aga.Controls.Tree
Imports LibreHardwareMonitor.Hardware
Imports SelneTo.FlatUI
Imports SelneTo.GameBooster.UI

Friend Class PerfMonForm
#Region "Declarations"
    ''' <summary>
    ''' LibreHardwareMonitor's Computer type, which exposes the machine's hardware and the sensors
    ''' on each piece.
    ''' </summary>
    Dim PerformanceMonitor As Computer
    ''' <summary>
    ''' Starts False, the default for a Boolean field.
    ''' </summary>
    Dim isClosing As Boolean
#End Region

#Region "Constants"
    ''' <summary>
    ''' Each constant's value is the same text as its name; for example, CPU holds "CPU".
    ''' </summary>
    Private Const Computer As String = "Computer"
    Private Const Network As String = "Network"
    Private Const GraphicsCard As String = "GraphicsCard"
    Private Const Mainboard As String = "Mainboard"
    Private Const Chip As String = "Chip"
    Private Const CPU As String = "CPU"
    Private Const RAM As String = "RAM"
    Private Const DiskDrive As String = "DiskDrive"
    Private Const Fan As String = "Fan"
    Private Const Fan2 As String = "Fan2"
    Private Const Flash As String = "Flash"
    Private Const Control As String = "Control"
    Private Const Temp As String = "Temp"
    Private Const Chart As String = "Chart"
    Private Const Data As String = "Data"
    Private Const Clock As String = "Clock"
    Private Const Power As String = "Power"
    Private Const Flow As String = "Flow"
    Private Const UpDown As String = "UpDown"
    Private Const Speed As String = "Speed"
    Private Const Signal As String = "Signal"
#End Region

End Class
