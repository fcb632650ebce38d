' Dialog that checks for a newer version. It keeps the edition and license passed to it, along
' with a response value and a Boolean flag.
Imports System.ComponentModel

Public NotInheritable Class FrmUpdateCheck
    Implements IDebugLoggable

    Private ReadOnly SelectedEdition As Core.SharedPreferences.EditionType
    Private ReadOnly LicenseInfo As Core.LicensingHelper.LicenseInfo
    Private CheckResponse As Core.LicensingHelper.OperationResponse
    Private UserAcceptAutoDL As Boolean
    ''' <summary>
    ''' Both fields are ReadOnly, so they can be set only here, after InitializeComponent has built
    ''' the controls.
    ''' </summary>
    Sub New(editionType As Core.SharedPreferences.EditionType, licInfo As Core.LicensingHelper.LicenseInfo)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        SelectedEdition = editionType
        LicenseInfo = licInfo

    End Sub

    Public ReadOnly Property DebuggerLog As String Implements IDebugLoggable.DebuggerLog

End Class
