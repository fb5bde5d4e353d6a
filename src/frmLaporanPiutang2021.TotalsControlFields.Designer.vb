Partial Class frmLaporanPiutang2021
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents txtTotalGrandTotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTotalBulanBerjalan As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTotalBulanSebelum As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTotalBulanLalu As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSisaFeeTotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSisaFeeBerjalan As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSisaFeeSebelum As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSisaFeeLalu As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPembayaranFeeTotalCash As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPembayaranFeeBerjalanCash As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPembayaranFeeSebelumCash As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPembayaranFeeLaluCash As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSisaPiutanGTotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSisaPiutangBerjalan As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSisaPiutangSebelum As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSisaPiutangLalu As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCashTotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCashBerjalan As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCashSebelum As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCashLalu As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBRITotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBRIBerjalan As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBRISebelum As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBriLalu As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBCATotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBCABerjalan As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBCASebelum As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBCALalu As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridData As DevExpress.XtraGrid.GridControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
End Class
