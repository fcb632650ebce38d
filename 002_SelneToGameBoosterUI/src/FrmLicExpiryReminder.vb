' Read-only state for the expiry reminder. It holds a days-left renewal target stored as a Double,
' so it can carry fractions of a day, along with licence information and the theme. All three are
' fixed once the constructor finishes.
Imports SelneTo.FlatUI
Imports SelneTo.FlatUI.Themes
Imports SelneTo.GameBooster.Core

Public NotInheritable Class FrmLicExpiryReminder

    ''' <summary>
    ''' Renewal target days left.
    ''' </summary>
    Private ReadOnly TargetRenewal As Double
    ''' <summary>
    ''' Silent license info.
    ''' </summary>
    Private ReadOnly Lic As LicensingHelper.LicenseInfo
    ''' <summary>
    ''' Current theme.
    ''' </summary>
    Private ReadOnly Theme As IFlatControlTheme

End Class
