' Carries the product edition the updater works with and a shared set of separator characters for
' splitting delimited text.
Imports System.Windows.Forms
Imports Microsoft.Win32

''' <summary>
''' Checks for software updates and downloads the installation files of the latest version. It also
''' asks the user to purchase a subscription in order to keep software updates always up to date.
''' </summary>
Public NotInheritable Class AppUpdater

#Region " PRIVATE FIELDS "

    ''' <summary>
    ''' Specifies the product edition.
    ''' </summary>
    Private ReadOnly EditionType As SharedPreferences.EditionType

#End Region

#Region " PRIVATE CONSTANTS "

    ''' <summary>
    ''' Passed to String.Split, any of # ; | $ ends a field. For example, "a#b|c" splits into a,
    ''' b and c. LicenseManager.Separators holds the same four characters.
    ''' </summary>
    Private Shared ReadOnly SeparatorChars() As Char = {"#"c, ";"c, "|"c, "$"c}

#End Region

End Class
