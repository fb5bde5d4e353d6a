Partial Class frmDataAgent
    Inherits DevExpress.XtraEditors.XtraForm

End Class
