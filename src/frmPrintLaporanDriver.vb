' Fills the laporan_driver dataset table when the form loads, then refreshes the report viewer to
' show those rows.
Imports Microsoft.Reporting.WinForms
Public Class frmPrintLaporanDriver

    Private Sub frmPrintLaporanDriver_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.laporan_driverTableAdapter.Fill(Me.calvator_databaseDataSet1.laporan_driver)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
