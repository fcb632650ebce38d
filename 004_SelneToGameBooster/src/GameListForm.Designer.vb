<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class GameListForm
    Inherits SelneTo.FlatUI.FlatForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainPanel As Panel
    Friend WithEvents GameImages As ImageList
    Friend WithEvents OkButton As SelneTo.FlatUI.Controls.FlatButton
    Friend WithEvents FileDialog As OpenFileDialog
    Friend WithEvents BottomPanel As Panel
    Friend WithEvents AddGameLink As SelneTo.FlatUI.Controls.FlatLinkLabel
    Friend WithEvents CancelButton As SelneTo.FlatUI.Controls.FlatButton
    Friend WithEvents GamesListView As SelneTo.GameBooster.UI.ObjectListViewEx
    Friend WithEvents DisplayNameColumn As BrightIdeasSoftware.OLVColumn
    Friend WithEvents GenreColumn As BrightIdeasSoftware.OLVColumn
    Friend WithEvents FullPathColumn As BrightIdeasSoftware.OLVColumn
    Friend WithEvents SelectAllLink As SelneTo.FlatUI.Controls.FlatLinkLabel
    Friend WithEvents DeselectAllLink As SelneTo.FlatUI.Controls.FlatLinkLabel
    Friend WithEvents OptionsPanel As Panel
End Class
