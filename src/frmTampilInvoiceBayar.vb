' When the form loads, it fills the table backing the report from the database and then renders
' the report.
Imports MySql.Data.MySqlClient
Imports System.Math

Public Class frmTampilInvoiceBayar

    Private Sub frmTampilInvoiceBayar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.sysoffice_pendapatan_lunasTableAdapter.Fill(Me.TestDataSet.sysoffice_pendapatan_lunas)
        ' Refresh comes after Fill so that the report draws the rows just loaded.
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
