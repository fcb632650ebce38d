' Stand-in for the TreeViewAdv library (Aga.Controls.Tree), which no registry serves: a tree model
' node and a tree control built on the Windows Forms TreeView, with only the members the files call.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace Aga.Controls.Tree

    Public Class Node
        Private _parent As Node
        Private ReadOnly _nodes As New Collection(Of Node)

        Public Property Text As String

        Public ReadOnly Property Nodes As Collection(Of Node)
            Get
                Return _nodes
            End Get
        End Property

        ''' <summary>
        ''' Moves the node under another parent: it leaves the old parent's Nodes and joins the new one's.
        ''' </summary>
        Public Property Parent As Node
            Get
                Return _parent
            End Get
            Set(value As Node)
                If value Is _parent Then Return
                If _parent IsNot Nothing Then _parent._nodes.Remove(Me)
                _parent = value
                If value IsNot Nothing Then value._nodes.Add(Me)
            End Set
        End Property
    End Class

    Public Class TreeViewAdv
        Inherits TreeView
    End Class

    Public Class TreeColumn
        Inherits Component
    End Class

End Namespace

Namespace Aga.Controls.Tree.NodeControls

    Public Class NodeIcon
        Inherits Component
    End Class

    Public Class NodeTextBox
        Inherits Component
    End Class

End Namespace
