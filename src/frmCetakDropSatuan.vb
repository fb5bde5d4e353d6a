' On load, fills the check-in dataset using TiketNomerQR, renders the report, saves it as
' E:\boarding.pdf and opens that file in WebBrowser1. When the browser finishes loading it,
' SimpleButton3's handler prints the page.
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors
Imports System.Data.OleDb
Public Class frmCetakDropSatuan
    Private Sub frmCetakDropSatuan_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.print_checkinReadyTableAdapter.Fill(Me.calvator_databaseDataSet2.print_checkinReady, TiketNomerQR)

        Me.ReportViewer1.RefreshReport()
        ' Any running FoxitReader process is ended, and the code waits for it to exit before the
        ' old PDF is deleted and rewritten.
        For Each p As Process In Process.GetProcessesByName("FoxitReader")
            p.Kill()
            p.WaitForExit()
        Next
        ' If the search finds no earlier boarding.pdf, nothing is deleted.
        Dim sFiles As String() = System.IO.Directory.GetFiles("E:\", "boarding.pdf")
        If sFiles.Length > 0 Then
            For i As Integer = 0 To sFiles.Length - 1
                System.IO.File.Delete(sFiles(i))
            Next
        End If
        SavePDF(Me.ReportViewer1, "E:\boarding.pdf")
        ' Navigation finishes later and raises DocumentCompleted, which starts printing.
        Me.WebBrowser1.Navigate("E:\boarding.pdf")
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        ' Printing starts once the loaded ticket is shown, as if Cetak were pressed.
        SimpleButton3_Click(sender, e)
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        WebBrowser1.Print()

    End Sub
End Class
