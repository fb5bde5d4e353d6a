' On load, fills the dataset's tb_invoice_driver table through its table adapter, then refreshes
' the report viewer.
Imports Microsoft.Reporting.WinForms
Public Class frmCetakInvoiceDriver

    Private Sub frmCetakInvoiceDriver_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.tb_invoice_driverTableAdapter.Fill(Me.calvator_databaseDataSet1.tb_invoice_driver)

        ' Refresh comes after Fill, once the table holds its rows.
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
