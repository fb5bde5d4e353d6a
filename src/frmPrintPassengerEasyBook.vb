''' <summary>
''' On load, fills the dataset's tb_print_easy table, then refreshes ReportViewer1 so the report
''' shows it.
''' </summary>
Public Class frmPrintPassengerEasyBook

    Private Sub frmPrintPassengerEasyBook_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.tb_print_easyTableAdapter.Fill(Me.calvator_databaseDataSet1.tb_print_easy)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
