''' <summary>
''' On load, fills the dataset's sysoffice_invoice table before refreshing ReportViewer1, so the
''' report renders the freshly loaded rows.
''' </summary>
Public Class frmCetakInvoiceBayar

    Private Sub frmCetakInvoiceBayar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.sysoffice_invoiceTableAdapter.Fill(Me.TestDataSet.sysoffice_invoice)

        Me.ReportViewer1.RefreshReport()


    End Sub
End Class
