' Describes one licence: owner, key, device binding, three dates, type, status and a lifetime
' flag.
Namespace LicensingHelper
    Public NotInheritable Class LicenseInfo
        Public Property Name As String
        Public Property Email As String
        Public Property Key As String
        Public Property DeviceId As String
        ''' <summary>
        ''' Date is a value type, so any unset date here reads as Date.MinValue, not Nothing.
        ''' </summary>
        Public Property ExpireDate As Date
        Public Property SubscriptionDate As Date
        Public Property ActivationDate As Date
        Public Property Type As LicenseType
        Public Property Status As LicenseStatus
        Public Property Lifetime As Boolean
    End Class
End Namespace
