' Shared helpers used across the app. The members here are the delimiter sets for encoded strings
' and keys, three system DLL names, lists for the two Edge engines, and a type that pairs a flag
' bitmap with the corner where it is drawn.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Imports System.Security.Cryptography
Imports System.Windows.Forms
Imports Microsoft.Win32

''' <summary>
''' Provides some methods that can be used in multiple parts of the application.
''' </summary>
Public NotInheritable Class Utils

#Region "Private Constants"

    ''' <summary>
    ''' Contains an array of characters used to delimit the encoded string.
    ''' </summary>
    Private Shared ReadOnly EncodedStringDelimiters As Char() = {"{"c, "}"c, "-"c}

    ''' <summary>
    ''' The same three characters as EncodedStringDelimiters, kept as a separate array.
    ''' </summary>
    Private Shared ReadOnly KeyDelimiters As Char() = {"{"c, "}"c, "-"c}

    ''' <summary>
    ''' File names only, with no path.
    ''' </summary>
    Private Shared ReadOnly SystemLibraries() As String = {"Kernel32.dll", "Crypt32.dll", "Rstrtmgr.dll"}

#End Region

#Region "Private Fields"

    Private Shared ReadOnly EdgeChromiumItems As List(Of String) ' Edge (Chromium, 2019+)

    Private Shared ReadOnly EdgeHtmlItems As List(Of String) ' EdgeHTML (Edge, 2015+)

#End Region

#Region "Nested Types"

    ''' <summary>
    ''' A value type, so copying it copies the Bitmap reference, not the image itself.
    ''' </summary>
    Public Structure FlagImageInfo
        Public FlagImage As Bitmap

        Public FlagPosition As FlagImagePosition
    End Structure

    ''' <summary>
    ''' Corners numbered 0 to 3, top row first, so TopLeft is the default value.
    ''' </summary>
    Public Enum FlagImagePosition
        TopLeft = 0
        TopRight = 1
        BottomLeft = 2
        BottomRight = 3
    End Enum

#End Region

End Class
