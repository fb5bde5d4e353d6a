' On load, fills the print table through its table adapter, then refreshes the report viewer to
' show it.
Imports DevExpress.XtraEditors

Public Class frmPrintPassengerList
    Private Sub frmPrintPassengerList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.tb_print_easyTableAdapter.Fill(Me.calvator_databaseDataSet1.tb_print_easy)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
