<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmUpdateNotify
    Inherits SelneTo.FlatUI.FlatAlert

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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

    Friend WithEvents LnkReleaseNotes As SelneTo.FlatUI.Controls.FlatLinkLabel
    Friend WithEvents BtnLater As SelneTo.FlatUI.Controls.FlatButton
    Friend WithEvents BtnSkip As SelneTo.FlatUI.Controls.FlatButton
    Friend WithEvents LblDiagnosticInfo As System.Windows.Forms.Label
    Friend WithEvents TxtReleaseNotes As SelneTo.FlatUI.Controls.FlatTextBox
    Friend WithEvents LblUpdateStatus As System.Windows.Forms.Label
    Friend WithEvents BtnAction As SelneTo.FlatUI.Controls.FlatButton
End Class
