' Holds a parsed nested configuration file as its elements keyed by name.
Imports System.Collections.Generic

Namespace VDF

    Public Class VdfFile

        ''' <summary>
        ''' ReadOnly fixes only the dictionary reference, so its entries can still change.
        ''' </summary>
        Public ReadOnly Elements As Dictionary(Of String, NestedElement)

    End Class

End Namespace
