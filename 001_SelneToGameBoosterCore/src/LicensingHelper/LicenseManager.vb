' Defines the data for licence activation, validation, revocation and update checks. It contains a
' request packet carrying an API key and version, edition, licence type, name, key, email and
' update details, a device description, the request kinds, and the cryptographic values. Two RSA
' public keys in XML form are embedded, one for checking the licence file and one named for the
' server. A public key can verify signatures but cannot create them. Separators repeats the four
' delimiters used by AppUpdater.
Imports System.IO
Imports System.Net.Cache
Imports System.Security
Imports System.Security.Cryptography
Imports System.Security.Cryptography.X509Certificates

Namespace LicensingHelper
    Public NotInheritable Class LicenseManager

#Region " NESTED CLASSES "

        ''' <summary>
        ''' Private nested class, so only LicenseManager can build a request.
        ''' </summary>
        Private NotInheritable Class SoftwareRequestPacket

            Public RequestType As RequestType

            Public ApiKey As String

            Public ApiVersion As Version

            Public Edition As String

            Public LicenseType As LicenseType

            Public LicenseName As String

            Public LicenseKey As String

            Public LicenseEmail As String

            ''' <summary>
            ''' Held as a String even though an UpdateChannel enum exists, so values must be
            ''' converted between the two forms.
            ''' </summary>
            Public UpdateChannel As String

            Public UpdateReleaseDate As String

        End Class

        ''' <summary>
        ''' Private nested class, so only LicenseManager can build a device description.
        ''' </summary>
        Private NotInheritable Class DeviceInfo
            Friend DeviceId As String

            Friend DeviceType As DeviceType

            Friend LocalAppData As String

            Friend Architecture As SystemArchitecture
        End Class

#End Region

#Region " PRIVATE ENUMERATORS "

        ''' <summary>
        ''' Request kinds numbered 0 to 3 in declaration order; ActivateLicense is the default for
        ''' an unset field.
        ''' </summary>
        Private Enum RequestType
            ActivateLicense = 0
            ValidateLicense = 1
            RevokeLicense = 2
            CheckForUpdates = 3
        End Enum

        ''' <summary>
        ''' Undefined is -1, not 0, so an unset DeviceType field reads as Desktop rather than
        ''' Undefined.
        ''' </summary>
        Private Enum DeviceType
            Desktop = 0
            Laptop = 1
            Undefined = -1
        End Enum

        ''' <summary>
        ''' Same pattern as DeviceType: an unset field reads as X86, not Undefined.
        ''' </summary>
        Private Enum SystemArchitecture
            X86 = 0
            X64 = 1
            Undefined = -1
        End Enum

#End Region

#Region " PRIVATE FIELDS "

        ''' <summary>
        ''' ReadOnly fixes only the array reference; the bytes inside it can still be changed.
        ''' </summary>
        Private Shared ReadOnly ProtectionEntropy() As Byte

        ''' <summary>
        ''' Defines the default separator string.
        ''' </summary>
        Private Shared ReadOnly Separators() As Char = {"#"c, ";"c, "|"c, "$"c}

        ''' <summary>
        ''' Contains generic trial license key values.
        ''' </summary>
        Private Shared ReadOnly TrialKeyValues() As String

        ''' <summary>
        ''' Contains generic professional license key values.
        ''' </summary>
        Private Shared ReadOnly ProKeyValues() As String

        ''' <summary>
        ''' AES Encryption Key
        ''' </summary>
        Private Const AesKey As String = "YOUR_AES_KEY"

        ''' <summary>
        ''' AES Encryption IV
        ''' </summary>
        Private Const AesIV As String = "YOUR_AES_IV"

        ''' <summary>
        ''' Contains the public key used to verify the authenticity of the license file.
        ''' </summary>
        Private Const LicensePublicKey As String = "<RSAKeyValue><Modulus>kfGDJzpo6YJfT+01JwA5kZDNkqyEIrtb2yi5/XGKV1MiZV0jGG1IHG1WaULhfPoh7mpdW+NslpCWXh+kjRpptr5oAk14QobySsPJJm0+0TWUoaoBeza8yWXEZOMmhg84wKUInxkI9/saKhtAT2sF3jNEyLxlgrv8Bc6ZJ4vupAeg1LoV7cExxpf5lpzLdoUJLGhoYchtpPKB01E7WcRwgv8rLU6ORxC0hI8GVGA1/TRg8x1dBXzURZqlKFh6sR8fzmKmbgHqFf2ZnsgMwhVM4ZnFnNBLc6wIjRXKTaRzpfLRLt64qGsjx6PjYfpVQlGEJ0VOt8bVIg0qWtzAGRDYZw==</Modulus><Exponent>AQAB</Exponent></RSAKeyValue>"

        ''' <summary>
        ''' An RSA public key in the XML form read by RSA.FromXmlString; as a Const, this text is
        ''' compiled into every place that uses it.
        ''' </summary>
        Private Const ServerPublicKey As String = "<RSAKeyValue><Modulus>zpX8yGO+3rmayYbMacrrBTmYFUroHvZWzhKtXlhNhqo1mNBOEWHqDVZc2Wq1akDaH/ORf0zim4b2cRAEcEb5GfEhh+36BB39btGczNXpujI5TRXQhp1YjZRsif4JyqUQTfydu1Ogj0z8qtaQSs4sR0Kg8cFsJgb/BvYIVU6/kicW3BEwb67ZcQ3qPxCVbkoJBHGOEijJ/M+KnXwSU23Ovmy1DzfVj0CkeBZWE6a4wi6OlnXtTI1496kKUD63foQWaPfH92U9YJ+oa3mAqoHTqb2D0eyLSZ9q8uNjDbMBn2V1nTKfZyWGdcu1ZMtW5iMdDJFbkAZK/RHcrTqPWEM3uw==</Modulus><Exponent>AQAB</Exponent></RSAKeyValue>"

#End Region

    End Class

End Namespace
