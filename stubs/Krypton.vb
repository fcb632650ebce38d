' Stand-in for the Krypton toolkit (ComponentFactory.Krypton.Toolkit), which no registry serves:
' its controls built on plain Windows Forms controls, with only the members the files call.
Imports System.Windows.Forms

Namespace ComponentFactory.Krypton.Toolkit

    Public Class KryptonButton
        Inherits Button
    End Class

    Public Class KryptonHeaderGroup
        Inherits GroupBox
    End Class

End Namespace
