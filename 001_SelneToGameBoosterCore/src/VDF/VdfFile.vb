' Defines the node types of a parsed VDF tree and what is read from a Steam configuration: install
' folders, accounts keyed by a string, and the root element. A node's name, value and children can
' be assigned until Ready is True; later assignments are ignored without error. VdfElement hides
' the base Children with a typed dictionary kept in its own field.

Namespace VDF
    Public Class NestedElement
        Private Shared ReadOnly ValueOnlyRegex As Text.RegularExpressions.Regex
        Private Shared ReadOnly NameValueRegex As Text.RegularExpressions.Regex
        Private Shared ReadOnly NameOnlyRegex As Text.RegularExpressions.Regex
        Private mValue As String
        Private mName As String
        Public Property Name As String
            Get
                Return mName
            End Get
            Set(value As String)
                ' Writes after Ready are dropped silently; Ready itself can still be set back to
                ' False.
                If Ready Then Return
                mName = value
            End Set
        End Property
        Public Property Value As String
            Get
                Return mValue
            End Get
            Set(value As String)
                If Ready Then Return
                mValue = value
            End Set
        End Property
        Public Property Ready As Boolean
        Private mChildren As Dictionary(Of String, NestedElement)

        Public Property Children As Dictionary(Of String, NestedElement)
            Get
                Return mChildren
            End Get
            Set(value As Dictionary(Of String, NestedElement))
                If Ready Then Return
                mChildren = value
            End Set
        End Property

    End Class

    Public NotInheritable Class SteamAccount
        Public Property Name As String
        Public Property SteamID As String
    End Class

    Public Class SteamConfigFile
        Inherits VdfFile
        ''' <summary>
        ''' ReadOnly auto-properties can be assigned only in this class's constructor or
        ''' initializers.
        ''' </summary>
        Public ReadOnly Property BaseInstallFolders As List(Of String)
        Public ReadOnly Property Users As Dictionary(Of String, SteamAccount)
        Public ReadOnly Property SteamElement As NestedElement
    End Class

    Public Class VdfElement
        Inherits NestedElement
        Private mChildren As Dictionary(Of String, VdfElement)

        ''' <summary>
        ''' Shadows, not Overrides: code holding the object as NestedElement reads the base
        ''' dictionary, not this one.
        ''' </summary>
        Public Shadows Property Children As Dictionary(Of String, VdfElement)
            Get
                Return mChildren
            End Get
            Set(value As Dictionary(Of String, VdfElement))
                If Ready Then Return
                mChildren = value
            End Set
        End Property

    End Class

End Namespace
