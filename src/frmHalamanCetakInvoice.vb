''' <summary>
''' On load, fills the dataset's sysoffice_pendapatan table, then refreshes ReportViewer1 so the
''' report draws from those loaded rows.
''' </summary>
Public Class frmHalamanCetakInvoice

    Private Sub frmHalamanCetakInvoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.sysoffice_pendapatanTableAdapter.Fill(Me.TestDataSet.sysoffice_pendapatan)

        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
