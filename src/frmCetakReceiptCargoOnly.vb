''' <summary>
''' Fills the cargo receipt table from its adapter, then refreshes the report viewer to show it.
''' </summary>
Public Class frmCetakReceiptCargoOnly

    Private Sub frmCetakReceiptCargoOnly_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load

        Me.sysoffice_cargo_receiptTableAdapter.Fill(Me.TestDataSet.sysoffice_cargo_receipt) 'Load Data

        Me.ReportViewer1.RefreshReport()
    End Sub

End Class
