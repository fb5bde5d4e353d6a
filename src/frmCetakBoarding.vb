' On load, fills the check-in table, refreshes the report, ends any FoxitReader processes, deletes
' any existing E:\boarding.pdf, passes the report to SavePDF with that path, then opens that path
' in the browser, whose finished load triggers printing.
Imports Microsoft.Reporting.WinForms
Imports System
Public Class frmCetakBoarding
    Private Sub frmCetakBoarding_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.sysoffice_checkinTableAdapter.Fill(Me.TestDataSet.sysoffice_checkin)
        ReportViewer1.RefreshReport()

        ' Each FoxitReader process is killed and waited on before the delete below runs, so none
        ' is still running when the file is removed.
        Dim processes = Process.GetProcessesByName("FoxitReader")
        For Each p In processes
            p.Kill()
            p.WaitForExit()
        Next

        'delete file jika ada
        Dim files() As String = System.IO.Directory.GetFiles("E:\", "boarding.pdf")
        If files.Length > 0 Then
            For i As Integer = 0 To files.Length - 1
                System.IO.File.Delete(files(i))
            Next i
        End If

        SavePDF(ReportViewer1, "E:\boarding.pdf")
        WebBrowser1.Navigate("E:\boarding.pdf")
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        ' Loading prints once the page has loaded; the Cetak button prints the same page again.
        SimpleButton3_Click(sender, e)
    End Sub

    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        WebBrowser1.Print()

    End Sub
End Class
