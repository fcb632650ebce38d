' Describes a Windows service together with the process and files behind it: process id, icon,
' description, publisher and product names, the image path, and separate DLL and executable paths.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Management
Imports Microsoft.Win32

Public Class WinServiceExInfo

#Region " PUBLIC FIELDS "

    ''' <summary>
    ''' Zero while no process id has been stored, because Integer fields default to 0.
    ''' </summary>
    Public ProcessId As Integer

    ''' <summary>
    ''' Contains the process icon.
    ''' </summary>
    ''' <remarks>
    ''' This property is not set by the standard constructor of <see cref="WinServiceExInfo"/> class.
    ''' You must set this property outside the constructor.
    ''' </remarks>
    Public ExeIcon As Image

    ''' <summary>
    ''' Specifies the file description.
    ''' </summary>
    Public Description As String

    Public PublisherName As String

    Public ProductName As String

    ''' <summary>
    ''' Kept apart from ExePath and DllPath, because a service hosted in a shared host process
    ''' has an executable that differs from the DLL implementing it.
    ''' </summary>
    Public ImagePath As String

    ''' <summary>
    ''' Contains the dynamic library path.
    ''' </summary>
    Public DllPath As String

    ''' <summary>
    ''' Contains the executable path.
    ''' </summary>
    Public ExePath As String

#End Region

End Class
