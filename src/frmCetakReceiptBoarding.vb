' Fills the check-in table, refreshes the report, saves it as a PDF at a fixed drive path and
' opens that PDF in the embedded browser, which prints it when loading completes. Before saving,
' FoxitReader processes are ended and any existing boarding.pdf is deleted.
Imports Microsoft.Reporting.WinForms
Public Class frmCetakReceiptBoarding

    Private Sub frmCetakReceiptBoarding_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Me.sysoffice_checkinTableAdapter.Fill(Me.TestDataSet.sysoffice_checkin) 'Load Data

        Me.ReportViewer1.RefreshReport()

        '======================================= Cek Foxit Reader ============================================'

        Dim proc() As Process = Process.GetProcessesByName("FoxitReader")
        For Each p As Process In proc
            p.Kill()
            ' Waiting after Kill makes sure each process has exited before the delete and export
            ' below run.
            p.WaitForExit()
        Next

        '======================================= Cek Apakah File Sudah ada ??? ============================================'

        Dim files = System.IO.Directory.GetFiles("E:\", "boarding.pdf")
        If files.Length > 0 Then
            For i As Integer = 0 To files.Length - 1
                System.IO.File.Delete(files(i))
            Next
        End If
        SavePDF(ReportViewer1, "E:\boarding.pdf")
        ' Navigating only after the export makes the browser load, and then print, the file just
        ' written.
        Me.WebBrowser1.Navigate("E:\boarding.pdf")


    End Sub

    ' Prints once the PDF has finished loading, the same as pressing Cetak.
    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        SimpleButton3_Click(sender, EventArgs.Empty)
    End Sub

    Private Sub SimpleButton3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SimpleButton3.Click
        Me.WebBrowser1.Print()
    End Sub
End Class
