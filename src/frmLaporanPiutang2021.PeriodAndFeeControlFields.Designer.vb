Partial Class frmLaporanPiutang2021
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbTahun As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbBulan As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtPiutangAwalGrandTotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPiutangAwalBulanBerjalan As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPiutangAwalBulanSebelum As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPiutangAwalBulanLalu As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFeeAwalGrandTotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFeeAwalBulanBerjalan As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFeeAwalBulanSebelum As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFeeAwalBulanLalu As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit2 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PictureEdit3 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPembayaranFeeTotalBCA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPembayaranFeeBerjalanBCA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPembayaranFeeSebelumBCA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPembayaranFeeLaluBCA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPembayaranFeeTotalBRI As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPembayaranFeeBerjalanBRI As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPembayaranFeeSebelumBRI As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPembayaranFeeLaluBRI As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTotalGrandTotalFee As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTotalBulanBerjalanFee As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTotalBulanSebelumFee As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTotalBulanLaluFee As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
End Class
