' Dark color theme based on BaseTheme, keeping one selection back color fixed after construction.
Imports SelneTo.FlatUI
Imports SelneTo.FlatUI.Controls

Namespace ApplicationThemes

    Partial Public Class DarkTheme
        Inherits BaseTheme

#Region " Fields "

        Private ReadOnly selectBackColor As Color

#End Region

    End Class

End Namespace
