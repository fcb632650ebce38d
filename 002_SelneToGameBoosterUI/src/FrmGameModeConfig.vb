' Holds the model types and form-level state for the gaming mode settings window. ComponentInfo
' records one app, process, service or scheduled task, and raises change notices when its live
' CPU, memory, disk, impact or child list changes. Fields pair the selected and excluded name
' lists with observable component collections, lock objects, request flags and a colour for each
' impact level. The registry uninstall paths and refresh periods are constants. DebuggerLog
' reports the edition, OS version and memory size this form was given.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Diagnostics.CodeAnalysis
Imports System.Drawing.Drawing2D
Imports System.Security.AccessControl
Imports System.Text
Imports Microsoft.VisualBasic.CallType
Imports Microsoft.Win32
Imports Microsoft.Win32.TaskScheduler
Imports Newtonsoft.Json
Imports SelneTo.FlatUI
Imports SelneTo.FlatUI.Controls
Imports SelneTo.FlatUI.Themes
Imports SelneTo.GameBooster.BackEnd
Imports SelneTo.GameBooster.Compatibility
Imports SelneTo.GameBooster.Core
Imports SelneTo.GameBooster.Core.SharedPreferences
Imports SelneTo.GameBooster.Mode
Imports SelneTo.GameBooster.Service
Imports SelneTo.GameBooster.UI.FrmMain


Partial Public NotInheritable Class FrmGameModeConfig
    Inherits FlatForm
    Implements IDebugLoggable

    ''' <summary>
    ''' One toggleable entry with a code, display text, tooltip and enabled state.
    ''' </summary>
    Private Class GameModeConfig

#Region "Public Properties"

        Public Property Code As String

        Public Property Text As String

        Public Property ToolTip As String

        Public Property Enabled As Boolean

#End Region

    End Class

    ''' <summary>
    ''' Fields marked JsonIgnore hold live readings and runtime paths. When Newtonsoft.Json
    ''' serializes an instance, only the identity fields are written: Id, Name, DisplayName,
    ''' Description, Publisher, Version, Location, Type, AppFiles and IsGenericIcon.
    ''' </summary>
    <Serializable>
    Private Class ComponentInfo
        Implements INotifyPropertyChanged

        ''' <summary>
        ''' Occurs when [property changed].
        ''' </summary>
        Private Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Public Property Id As String

        <JsonIgnore>
        Public Property PID As Integer

        Public Property Name As String

        Public Property DisplayName As String

        Public Property Description As String

        Public Property Publisher As String

        Public Property Version As String

        Private _cpu As Double

        <JsonIgnore>
        Public Property CPU As Double
            Get
                Return _cpu
            End Get

            Set(value As Double)
                ' Setting the same value again returns early, so no event is raised. Assigning
                ' 12.5 twice notifies once. The comparison is exact Double equality.
                If (value = _cpu) Then
                    Return
                End If

                _cpu = value

                NotifyPropertyChanged("CPU")
            End Set
        End Property

        Private _memory As Double

        <JsonIgnore>
        Public Property Memory As Double
            Get
                Return _memory
            End Get

            Set(value As Double)
                If (value = _memory) Then
                    Return
                End If

                _memory = value

                NotifyPropertyChanged("Memory")
            End Set
        End Property

        Private _disk As Double

        <JsonIgnore>
        Public Property Disk As Double
            Get
                Return _disk
            End Get

            Set(value As Double)
                If (value = _disk) Then
                    Return
                End If

                _disk = value

                NotifyPropertyChanged("Disk")
            End Set
        End Property

        Private _impact As ImpactInfo

        <JsonIgnore>
        Public Property Impact As ImpactInfo
            Get
                Return _impact
            End Get

            Set(value As ImpactInfo)
                ' A new instance starts at High, because that is the enum's zero value. So
                ' assigning High to a fresh object raises nothing.
                If (value = _impact) Then
                    Return
                End If

                _impact = value

                NotifyPropertyChanged("Impact")
            End Set
        End Property

        <JsonIgnore>
        Public Property ExePath As String

        <JsonIgnore>
        Public Property CommandLine As String

        Public Property Location As String

        Public Property Type As ComponentType

        <JsonIgnore>
        Public Property TotalProcessorTime As TimeSpan

        <JsonIgnore>
        Public Property TotalProcessorTimeDate As Date

        <JsonIgnore>
        Public Property TotalBytesTransfered As Double

        <JsonIgnore>
        Public Property TotalBytesTransferedDate As Date

        Private _subComponents As List(Of ComponentInfo)

        <JsonIgnore>
        Public Property SubComponents() As List(Of ComponentInfo)
            Get
                Return _subComponents
            End Get
            Set(ByVal value As List(Of ComponentInfo))
                ' The check compares references. Assigning a new list with the same items still
                ' notifies. Adding to or removing from the current list notifies nothing.
                If (value Is _subComponents) Then
                    Return
                End If

                _subComponents = value

                NotifyPropertyChanged("SubComponents")
            End Set
        End Property

        Public Property AppFiles As List(Of String)

        <JsonIgnore>
        Public Property IsChecked As Boolean

        Public Property IsGenericIcon As Boolean

        ''' <summary>
        ''' Notifies the property changed.
        ''' </summary>
        ''' <param name="name">The name.</param>
        Private Sub NotifyPropertyChanged(ByVal name As String)
            ' VB's RaiseEvent does nothing when no handler is attached, so the setters need no
            ' null check.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(name))
        End Sub

    End Class

    Private Class MsiProductInfo

#Region "Public Properties"

        Public Property ProductCode As String

        Public Property ProductName As String

#End Region

    End Class

    ''' <summary>
    ''' App is the zero value, so it is the Type of any ComponentInfo whose Type is never set.
    ''' </summary>
    Private Enum ComponentType
        App
        Process
        Service
        ScheduledTask
    End Enum

    ''' <summary>
    ''' The declared order gives High = 0, Medium = 1, Low = 2 and Unknown = 3. Reordering these
    ''' members changes that mapping.
    ''' </summary>
    Private Enum ImpactInfo
        High
        Medium
        Low
        Unknown
    End Enum

    ''' <summary>
    ''' Uninstall registry paths. The first is the native view. The second is the Wow6432Node view,
    ''' where 64-bit Windows lists 32-bit programs.
    ''' </summary>
    Private Const UNINSTALL_KEY = "Software\Microsoft\Windows\CurrentVersion\Uninstall"
    Private Const UNINSTALL_KEY_WOW64 = "Software\Wow6432Node\Microsoft\Windows\CurrentVersion\Uninstall"

    ''' <summary>
    ''' Refresh periods for each list. The process resource period, 1000, is shorter than the
    ''' process list period, 1500.
    ''' </summary>
    Private Const PROCESS_LIST_REFRESH As Integer = 1500
    Private Const PROCESS_RESOURCE_REFRESH As Integer = 1000
    Private Const SERVICES_LIST_REFRESH As Integer = 2000
    Private Const SCH_TASKS_LIST_REFRESH As Integer = 1500

    ''' <summary>
    ''' One colour for each ImpactInfo value, plus a separate colour for invalid items.
    ''' </summary>
    Private ReadOnly _highImpactColor As Color = Color.FromArgb(190, 82, 74)
    Private ReadOnly _mediumImpactColor As Color = Color.FromArgb(255, 104, 37)
    Private ReadOnly _lowImpactColor As Color = Color.FromArgb(112, 173, 71)
    Private ReadOnly _unknownImpactColor As Color = Color.FromArgb(166, 166, 166)
    Private ReadOnly _invalidItemColor As Color = Color.FromArgb(189, 215, 238)

    Private ReadOnly _edition As EditionType
    Private ReadOnly _osVersion As Version
    Private ReadOnly _installedMemorySize As Double
    Private ReadOnly _winInstaller As WindowsInstaller.Installer

    Private _suspendUpgradeDlg As Boolean

    ''' <summary>
    ''' Name lists of the items chosen for gaming mode and of the items excluded from it, kept per
    ''' category, plus excluded vendors.
    ''' </summary>
    Private _gameModePrcsLst As List(Of String)
    Private _gameModeSvcsLst As List(Of String)
    Private _gameModeSchTasksLst As List(Of String)
    Private _prcsExcepLst As List(Of String)
    Private _svcsExcepLst As List(Of String)
    Private _schTasksExcepLst As List(Of String)
    Private _vendorsExcepLst As List(Of String)
    Private _isProcessesAvailable As Boolean
    Private _isServicesAvailable As Boolean
    Private _isSchTasksAvailable As Boolean
    Private _appsComLst As List(Of ComponentInfo)
    ''' <summary>
    ''' Only the collection references are ReadOnly. Their contents can still be added, removed or
    ''' replaced.
    ''' </summary>
    Private ReadOnly _prcsComLst As ObservableCollection(Of ComponentInfo)
    Private ReadOnly _svcsComLst As ObservableCollection(Of ComponentInfo)
    Private ReadOnly _schTasksComLst As ObservableCollection(Of ComponentInfo)
    Private ReadOnly _windowsProductLst As List(Of String)
    ''' <summary>
    ''' One request flag for each background worker field declared in the designer file.
    ''' </summary>
    Private _isAppsWorkerRequested As Boolean
    Private _isPrcsWorkerRequested As Boolean
    Private _isSvcsWorkerRequested As Boolean
    Private _isSchTasksWorkerRequested As Boolean
    Private _isWinDefenderTPWorkerRequested As Boolean

    ''' <summary>
    ''' ReadOnly keeps each lock reference fixed. A SyncLock only excludes other code if every
    ''' caller locks the same object.
    ''' </summary>
    Private ReadOnly _appsComLock As Object
    Private ReadOnly _prcsComLock As Object
    Private ReadOnly _svcsComLock As Object
    Private ReadOnly _schTasksComLock As Object

    Private ReadOnly _appTheme As IFlatControlTheme
    Private ReadOnly _toolStripRenderer As ToolStripProfessionalRenderer

    ''' <summary>
    ''' These arrays are Shared, so every form instance uses the same arrays. ReadOnly fixes the
    ''' references, but the elements can still be changed.
    ''' </summary>
    Private Shared ReadOnly _separatorComma As Char() = New [Char]() {","c}
    Private Shared ReadOnly _separatorSemiColon As Char() = New [Char]() {";"c}
    ''' <summary>
    ''' Two version-resource field names, ProductName and Comments.
    ''' </summary>
    Private Shared ReadOnly _fileVersionInfo As String() = New String() {"ProductName", "Comments"}

    Private ReadOnly _lstSystemFeatures As List(Of String)
    Private ReadOnly _lstOptimizations As List(Of String)
    Private ReadOnly _lstProFeatures As List(Of String)

    Private ReadOnly _dlgUpgrade As FrmUpgrade

#Region "Constructors"

    ''' <summary>
    ''' Creates the window for the given edition, operating system version and installed memory
    ''' size in GB.
    ''' </summary>
    Public Sub New(edition As EditionType, osVersion As Version, installedMemorySize As Double)
        InitializeComponent()
        _edition = edition
        _osVersion = osVersion
        _installedMemorySize = installedMemorySize
    End Sub

    ''' <summary>
    ''' Opens the editor for the list that the chosen menu item names.
    ''' </summary>
    Private Sub MnuItmEdit_Click(sender As Object, e As EventArgs) Handles MnuItmEditPrcs.Click, MnuItmEditSrvcs.Click, MnuItmEditSchTasks.Click, MnuItmEditExcludedPrcs.Click, MnuItmEditExcludedSrvcs.Click, MnuItmEditExcludedSchTasks.Click
        Using editor As New FrmGameModeEditor(DirectCast(sender, ToolStripItem).Text, New Dictionary(Of String, String), _appTheme)
            editor.ShowDialog(Me)
        End Using
    End Sub

#End Region

#Region "Public Properties"

    ''' <summary>
    ''' Gets the unique diagnostics information.
    ''' </summary>
    Public ReadOnly Property DebuggerLog As String Implements IDebugLoggable.DebuggerLog
        Get
            ' Builds three labelled lines. _osVersion must be set before this is read, or ToString
            ' throws NullReferenceException. The memory size is formatted with the current
            ' culture, so 15.9 may appear as 15,9.
            Dim strLog = New StringBuilder()

            strLog.AppendLine(String.Concat("Edition: ", _edition.ToString()))
            strLog.AppendLine(String.Concat("Operating System Version: ", _osVersion.ToString()))
            strLog.AppendLine(String.Concat("Installed Memory Size (GB): ", _installedMemorySize))

            Return strLog.ToString()
        End Get
    End Property

#End Region

End Class
