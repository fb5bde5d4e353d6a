' On load, fills the prebooking table, refreshes the report, deletes any old prebooking.pdf at the
' root of drive E, passes the viewer and that path to SavePDF, and opens the file in the embedded
' browser, which the button then prints.
Imports Microsoft.Reporting.WinForms

Public Class frmCetakPrebooking

    Private Sub frmCetakPrebooking_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.sysoffice_prebookingTableAdapter.Fill(Me.TestDataSet.sysoffice_prebooking)
        Me.ReportViewer1.RefreshReport()
        ' Matching processes are killed and awaited first, so none holds the old PDF open when it
        ' is deleted.
        Dim processes As Process()
        processes = Process.GetProcessesByName("FoxitReader")
        For Each p As Process In processes
            p.Kill()
            p.WaitForExit()
        Next
        Dim files() As String = IO.Directory.GetFiles("E:\", "prebooking.pdf")
        If files.Length > 0 Then

            Dim i As Integer
            For i = 0 To files.Length - 1
                System.IO.File.Delete(files(i))
            Next
        End If
        SavePDF(Me.ReportViewer1, "E:\prebooking.pdf")

        Me.WebBrowser1.Navigate("E:\prebooking.pdf")
    End Sub

    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        Me.WebBrowser1.Print()
    End Sub
End Class
