''' <summary>
''' Fills the invoice table from its adapter, then refreshes the report viewer when the form loads.
''' </summary>
Public Class frmCetakInvoiceFee

    Private Sub frmCetakInvoiceFee_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.sysoffice_invoiceTableAdapter.Fill(Me.TestDataSet.sysoffice_invoice)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
