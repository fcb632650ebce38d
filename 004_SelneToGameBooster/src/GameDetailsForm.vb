' Adds a read-only accent color field to the game details dialog's class.
Imports System.Drawing.Drawing2D

Partial Friend Class GameDetailsForm
    Private ReadOnly _accentColor As Color
End Class
