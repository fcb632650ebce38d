Imports SelneTo.FlatUI
Imports SelneTo.FlatUI.Controls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public NotInheritable Class FrmUpgrade
    Inherits FlatForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PicRefund As System.Windows.Forms.PictureBox
    Friend WithEvents BtnUpgradeNow As FlatButton
    Friend WithEvents PnlMain As System.Windows.Forms.Panel
    Friend WithEvents BWDownloadInfo As System.ComponentModel.BackgroundWorker
    Friend WithEvents PnlEditions As Panel
    Friend WithEvents PnlFeaturesColumn As Panel
    Friend WithEvents LblFeature6 As Label
    Friend WithEvents LblFeature4 As Label
    Friend WithEvents LblFeature3 As Label
    Friend WithEvents LblFeature2 As Label
    Friend WithEvents LblFeature1 As Label
    Friend WithEvents LblBlankHdr As Label
    Friend WithEvents PnlFooter As Panel
    Friend WithEvents PnlHdr As Panel
    Friend WithEvents PnlFreeColumn As Panel
    Friend WithEvents PnlProColumn As Panel
    Friend WithEvents LblFeature7 As Label
    Friend WithEvents LblFeature5 As Label
    Friend WithEvents LblFreeColumnHdr As Label
    Friend WithEvents LblProColumnHdr As Label
    Friend WithEvents LblFreeCheck1 As Label
    Friend WithEvents LblFreeCheck7 As Label
    Friend WithEvents LblFreeCheck6 As Label
    Friend WithEvents LblFreeCheck5 As Label
    Friend WithEvents LblFreeCheck4 As Label
    Friend WithEvents LblFreeCheck3 As Label
    Friend WithEvents LblFreeCheck2 As Label
    Friend WithEvents LblProCheck7 As Label
    Friend WithEvents LblProCheck6 As Label
    Friend WithEvents LblProCheck5 As Label
    Friend WithEvents LblProCheck4 As Label
    Friend WithEvents LblProCheck3 As Label
    Friend WithEvents LblProCheck2 As Label
    Friend WithEvents LblProCheck1 As Label
    Friend WithEvents PicSSLSecured As PictureBox
    Friend WithEvents LblHdrPromotion As Label
    Friend WithEvents PnlPrice As Panel
    Friend WithEvents LblPriceOld As Label
    Friend WithEvents LblPriceNew As Label
    Friend WithEvents TipInfo As FlatToolTip
    Friend WithEvents Spinner As FlatProgressSpinner
End Class
