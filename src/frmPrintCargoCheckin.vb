' On load, fills the cargo receipt table through its table adapter, then refreshes the report
' viewer to show it.
Imports DevExpress.XtraEditors

Public Class frmPrintCargoCheckin

    Private Sub frmPrintCargoCheckin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.sysoffice_cargo_receiptTableAdapter.Fill(Me.TestDataSet.sysoffice_cargo_receipt)

        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
