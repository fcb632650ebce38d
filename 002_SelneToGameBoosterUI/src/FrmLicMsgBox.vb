' Holds the state behind the licence message dialog. The theme, licence information, message text,
' operation response, validity flag and sender string are all read-only, so they can only be set
' where declared or in a constructor. Two mutable fields track a pending action: a status flag and
' which LicenseAction was confirmed. That field starts as Undefined, the enum's first member and
' so its default value, until something assigns it. The public ContinueButtonEnabled auto-property
' is a plain Boolean with no logic of its own.
Imports SelneTo.FlatUI
Imports SelneTo.FlatUI.Themes
Imports SelneTo.GameBooster.Core
Imports SelneTo.GameBooster.Properties

''' <summary>
''' The class pairs with its designer-generated part, which supplies the FlatAlert base and the
''' panels, status picture, message label and the Fix, Support and Continue buttons.
''' </summary>
Public NotInheritable Class FrmLicMsgBox

    ''' <summary>
    ''' Open confirmed action.
    ''' </summary>
    Private Enum LicenseAction
        ''' <summary>
        ''' Undefined operation.
        ''' </summary>
        Undefined
        ''' <summary>
        ''' Renew subscription.
        ''' </summary>
        RenewSubscription
        ''' <summary>
        ''' Renew license.
        ''' </summary>
        RenewLicense
        ''' <summary>
        ''' Adjust system date time.
        ''' </summary>
        AdjustDateTime
        ''' <summary>
        ''' Reset license file.
        ''' </summary>
        ResetLicense
        ''' <summary>
        ''' Buy license.
        ''' </summary>
        BuyLicense
        ''' <summary>
        ''' Recover username.
        ''' </summary>
        RecoverUsername
    End Enum
    ''' <summary>
    ''' Theme interface.
    ''' </summary>
    Private ReadOnly Theme As IFlatControlTheme
    ''' <summary>
    ''' Current license information.
    ''' </summary>
    Private ReadOnly LicInfo As LicensingHelper.LicenseInfo
    ''' <summary>
    ''' Current license message content.
    ''' </summary>
    Private ReadOnly LicContent As String
    ''' <summary>
    ''' Current license operation status.
    ''' </summary>
    Private ReadOnly LicStatus As LicensingHelper.OperationResponse
    ''' <summary>
    ''' Current license operation Is valid.
    ''' </summary>
    Private ReadOnly LicValid As Boolean
    ''' <summary>
    ''' Operation sender.
    ''' </summary>
    Private ReadOnly LicOpenSender As String
    ''' <summary>
    ''' Open action status.
    ''' </summary>
    Private LicOpenActionStatus As Boolean
    ''' <summary>
    ''' Open action confirmed.
    ''' </summary>
    Private LicOpenActionConfirmed As LicenseAction

    ''' <summary>
    ''' Gets or sets continue button enabled.
    ''' </summary>
    Public Property ContinueButtonEnabled As Boolean
End Class
