' State for the expired-licence form. The licence information and the label colour can be assigned
' only at construction.
Imports SelneTo.FlatUI
Imports SelneTo.GameBooster.Core

Public NotInheritable Class FrmLicExpired

    ''' <summary>
    ''' Current silent license info.
    ''' </summary>
    Private ReadOnly Lic As LicensingHelper.LicenseInfo
    ''' <summary>
    ''' Feature Label forecolor.
    ''' </summary>
    Private ReadOnly LabelColor As Color

End Class
