' Adds only one nullable flag to the designer's licence and trial controls.
Imports SelneTo.FlatUI

Friend Class LicenseForm

#Region "Declarations"
    ''' <summary>
    ''' Holds Nothing until set, so an unknown state stays apart from False.
    ''' </summary>
    Private isTrialValid As System.Nullable(Of Boolean)
#End Region
End Class
