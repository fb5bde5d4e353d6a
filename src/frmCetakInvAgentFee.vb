''' <summary>
''' On load, fills the sysoffice_fee data, then refreshes the report viewer to render it.
''' </summary>
Public Class frmCetakInvAgentFee
    Private Sub frmCetakInvAgentFee_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.sysoffice_feeTableAdapter.Fill(Me.TestDataSet.sysoffice_fee)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
