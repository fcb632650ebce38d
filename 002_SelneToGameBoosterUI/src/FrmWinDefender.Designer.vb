<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmWinDefender
    Inherits SelneTo.FlatUI.FlatForm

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

    Friend WithEvents PanelHeader As System.Windows.Forms.Panel
    Friend WithEvents LabelHeader As System.Windows.Forms.Label
    Friend WithEvents PictureHeader As System.Windows.Forms.PictureBox
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents ButtonExit As SelneTo.FlatUI.Controls.FlatButton
    Friend WithEvents ButtonContinue As SelneTo.FlatUI.Controls.FlatButton
    Friend WithEvents PanelMain As System.Windows.Forms.Panel
    Friend WithEvents LabelMessage As System.Windows.Forms.Label
    Friend WithEvents ButtonExclude As SelneTo.FlatUI.Controls.FlatButton
End Class
