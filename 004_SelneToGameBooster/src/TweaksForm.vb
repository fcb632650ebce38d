' Declares the read-only state of the tweaks window and the two data shapes it works with. A tweak
' entry holds display text, a path, a key path, a value name, a category, a reboot flag and a
' compatibility verdict, plus a list of registry value records. Each record pairs a registry key
' with a value name, a value to write, a default value and a value kind.
Imports Microsoft.Win32
Imports System.Management
Imports System.ServiceProcess
Imports System.Security.Permissions
Imports System.IO
Imports System.Drawing.Imaging
Imports System.ComponentModel
Imports Microsoft.Win32.TaskScheduler
Imports SelneTo.GameBooster.Core.SharedPreferences
Imports SelneTo.GameBooster.Core
Imports SelneTo.GameBooster.UI
Imports System.IO.Compression

Partial Class TweaksForm

    ''' <summary>
    ''' These fields are ReadOnly, so only a constructor or initializer of this class can assign
    ''' them; later code can change array elements but cannot replace the arrays.
    ''' </summary>
    Private ReadOnly _edition As EditionType
    Private ReadOnly _tweaks As TweakItem()
    Private ReadOnly _selectedTweaks As TweakItem()
    Private ReadOnly _isLoaded As Boolean
    Private Const DefaultItemHeight As Integer = 36
#Region "Classes|Structure|Enums|Interfaces"
    Partial Private Class TweakItem
        Implements ICloneable

        ''' <summary>
        ''' Each property passes straight through to its private backing field with no checks, so
        ''' Nothing and empty strings are stored as given.
        ''' </summary>
        Public Property Title As String
            Get
                Return _title
            End Get
            Set(ByVal value As String)
                _title = value
            End Set
        End Property

        Public Property Notes As String
            Get
                Return _notes
            End Get
            Set(ByVal value As String)
                _notes = value
            End Set
        End Property
        Public Property Path As String
            Get
                Return _path
            End Get
            Set(ByVal value As String)
                _path = value
            End Set
        End Property
        Public Property KeyPath As String
            Get
                Return _keyPath
            End Get
            Set(ByVal value As String)
                _keyPath = value
            End Set
        End Property
        Public Property ValueName As String
            Get
                Return _valueName
            End Get
            Set(ByVal value As String)
                _valueName = value
            End Set
        End Property
        Public Property Category As String
            Get
                Return _category
            End Get
            Set(ByVal value As String)
                _category = value
            End Set
        End Property
        Public Property RequiresReboot As Boolean
            Get
                Return Me._requiresReboot
            End Get
            Set(ByVal value As Boolean)
                Me._requiresReboot = value
            End Set
        End Property
        ''' <summary>
        ''' This field has no initializer, so it is Nothing until assigned, and a list must be
        ''' created before entries are added.
        ''' </summary>
        Public RegistryEntries As List(Of RegistryEntry)
        Private _title, _notes, _path, _keyPath, _valueName, _category As String
        Private _requiresReboot As Boolean
        ''' <summary>
        ''' Compatible is the first member and so equals 0, which is what Compatibility holds on a
        ''' new TweakItem until it is set.
        ''' </summary>
        Public Enum TweakCompatibility
            Compatible
            IncompatibleOS
            IncompatibleWithSSD
            IncompatibleWithHDD
        End Enum
        Public Property Compatibility As TweakCompatibility
            Get
                Return Me._compatibility
            End Get
            Set(ByVal value As TweakCompatibility)
                Me._compatibility = value
            End Set
        End Property
        Private _compatibility As TweakCompatibility

        ''' <summary>
        ''' A copy of the item, with its own list of the same registry value records.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim copy = DirectCast(MemberwiseClone(), TweakItem)
            If RegistryEntries IsNot Nothing Then copy.RegistryEntries = New List(Of RegistryEntry)(RegistryEntries)
            Return copy
        End Function
    End Class
    ''' <summary>
    ''' All fields are ReadOnly, so a record's contents are fixed once it is built; copying the
    ''' structure copies the Key reference, not the registry key itself.
    ''' </summary>
    Private Structure RegistryEntry
        Public ReadOnly Key As RegistryKey, Path, ValueName As String
        Public ReadOnly Value, DefaultValue As Object
        Public ReadOnly ValueKind As RegistryValueKind
    End Structure
#End Region

End Class
