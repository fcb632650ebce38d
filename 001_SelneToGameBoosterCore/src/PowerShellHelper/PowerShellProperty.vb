' One named value, stored as an object with its type name as text.
Namespace PowerShellHelper
    Public Class PowerShellProperty
        Public Property Name As String
        Public Property Value As Object
        Public Property ValueType As String
    End Class
End Namespace
