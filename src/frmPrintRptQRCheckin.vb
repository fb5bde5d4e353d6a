' Fills the check-in report for xTicketNumber, saves it as E:\boarding.pdf, loads that file into
' WebBrowser1 and prints it once loading completes. The printOnLoad flag ties Load to
' DocumentCompleted so the automatic print fires once, while SimpleButton3 prints on demand.
Imports System.IO

Public Class frmPrintRptQRCheckin

    Private printOnLoad As Boolean = False

    Private Sub frmPrintRptQRCheckin_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.print_checkinReadyTableAdapter.Fill(Me.calvator_databaseDataSet2.print_checkinReady, xTicketNumber)
        Me.ReportViewer1.RefreshReport()

        ' Every FoxitReader process is killed and waited for before the old PDF is deleted and
        ' rewritten.
        Dim objproceses() As Process
        objproceses = Process.GetProcessesByName("FoxitReader")
        Dim p As Process
        For Each p In objproceses
            p.Kill()
            p.WaitForExit()
        Next

        'Membersihkan File PDF
        Dim MyFiles() As String = Directory.GetFiles("E:\", "boarding.pdf")
        ' The pattern has no wildcard, so only a file named boarding.pdf in the root of E:
        ' matches.
        If MyFiles.Length > 0 Then
            For i As Integer = 0 To MyFiles.Length - 1
                File.Delete(MyFiles(i))
            Next i
        End If

        Call SavePDF(ReportViewer1, "E:\boarding.pdf")

        ' Print once the document has loaded; the Cetak button prints again.
        printOnLoad = True
        WebBrowser1.Navigate("E:\boarding.pdf")
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        If printOnLoad Then
            ' Cleared before printing, so later DocumentCompleted events do not print again.
            printOnLoad = False
            SimpleButton3_Click(sender, EventArgs.Empty)
        End If
    End Sub

    Private Sub SimpleButton3_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton3.Click
        WebBrowser1.Print()
    End Sub
End Class
