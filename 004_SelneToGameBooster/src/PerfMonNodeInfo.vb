' Defines one item of a performance-monitor tree: a tree node that carries an id, a display name,
' a value text, an image and an image key. Each property only reads or writes its own backing
' field, so setting one raises no event and changes no other property.
Imports Microsoft.Win32
Imports System.Management
Imports LibreHardwareMonitor.Hardware

Friend Class PerfMonNodeInfo
    Inherits Aga.Controls.Tree.Node

    Private _dataID As String
    Private _dataName As String
    Private _dataValue As String
    Private _dataImage As Image
    Private _imageKey As String
    Private ReadOnly _imageList As ImageList

    Public Sub New()

    End Sub

    ''' <summary>
    ''' Runs the base constructor first and then assigns Parent, so the node is linked to the given
    ''' tree node as soon as it exists.
    ''' </summary>
    Public Sub New(ByVal parent As Aga.Controls.Tree.Node)
        MyBase.New()
        Me.Parent = parent
    End Sub

    Public Property DataName() As String
        Get
            Return (Me._dataName)
        End Get
        Set(value As String)
            Me._dataName = value
        End Set
    End Property

    ''' <summary>
    ''' Held as text, so a reading must be formatted before it is stored.
    ''' </summary>
    Public Property DataValue() As String
        Get
            Return (Me._dataValue)
        End Get
        Set(value As String)
            Me._dataValue = value
        End Set
    End Property

    Public Property DataImage() As Image
        Get
            Return (Me._dataImage)
        End Get
        Set(value As Image)
            Me._dataImage = value
        End Set
    End Property

    Public Property DataID() As String
        Get
            Return (Me._dataID)
        End Get
        Set(value As String)
            Me._dataID = value
        End Set
    End Property

    Public Property ImageKey() As String
        Get
            Return _imageKey
        End Get
        Set(value As String)
            _imageKey = value
        End Set
    End Property
End Class
