' Holds a default count of four SID sub-authorities.
Public NotInheritable Class SidHelper

#Region " PRIVATE CONSTANTS "

    Private Const DefaultSubAuthorityCount As Integer = 4

#End Region


End Class
