''' <summary>
''' On load, fills the invoice table through its adapter and then refreshes the report viewer.
''' </summary>
Public Class frmCetakNewInvoice

    Private Sub frmCetakNewInvoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.sysoffice_invoiceTableAdapter.Fill(Me.TestDataSet.sysoffice_invoice)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
