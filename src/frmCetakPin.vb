''' <summary>
''' On load, fills the dataset's pin table from its adapter, then redraws the report.
''' </summary>
Public Class frmCetakPin

    Private Sub frmCetakPin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.sysoffice_pinTableAdapter.Fill(Me.TestDataSet.sysoffice_pin)
        Me.ReportViewer1.RefreshReport()

    End Sub
End Class
