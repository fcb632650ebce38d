<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class OptimizeAlert
    Inherits SelneTo.FlatUI.FlatAlert

    Private components As System.ComponentModel.IContainer

    Friend WithEvents OptimizeDetailsLabel As Label
    Friend WithEvents OptimizeTypeLabel As Label
End Class
