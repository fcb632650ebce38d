' Stand-in for the ObjectListView library (BrightIdeasSoftware), which no registry serves: list
' views built on the Windows Forms ListView, with only the members the files call.
Imports System.Windows.Forms

Namespace BrightIdeasSoftware

    Public Class ObjectListView
        Inherits ListView
    End Class

    Public Class TreeListView
        Inherits ObjectListView
    End Class

    Public Class OLVColumn
        Inherits ColumnHeader
    End Class

    Public Class BaseRenderer
    End Class

    Public Class HotItemStyle
    End Class

    Public Interface IModelFilter
        Function Filter(modelObject As Object) As Boolean
    End Interface

End Namespace
