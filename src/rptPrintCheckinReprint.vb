Imports Microsoft.Reporting.WinForms
Imports MySql.Data.MySqlClient

''' <summary>
''' Reprint of a check-in receipt and boarding pass after the supervisor check in frmSupervisor,
''' on the report of frmCetakReceiptBoarding. The rows of the ticket in TiketNomerQR are read
''' from sysoffice_checkin into the report's table each time the form is shown.
''' </summary>
Public Class rptPrintCheckinReprint

    Private Sub rptPrintCheckinReprint_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Me.VisibleChanged
        If Me.Visible = False Then Exit Sub
        Try
            Me.TestDataSet.sysoffice_checkin.Clear()
            ObjKoneksiMySQL.Close()
            Dim da As New MySqlDataAdapter("select * from sysoffice_checkin where TicketNumber=@TicketNumber", ObjKoneksiMySQL)
            da.SelectCommand.Parameters.AddWithValue("@TicketNumber", If(TiketNomerQR, ""))
            da.Fill(Me.TestDataSet.sysoffice_checkin)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>The browser the saved PDF is printed from, as in the neighbouring print forms.</summary>
    Dim WebBrowser1 As New WebBrowser

    ''' <summary>
    ''' Prints as the neighbouring print forms do: the report is saved as E:\boarding.pdf, opened
    ''' in the browser and printed from it. A failed print (under Mono the browser cannot print)
    ''' is told and the form stays open.
    ''' </summary>
    Private Sub SimpleButton3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SimpleButton3.Click
        SavePDF(ReportViewer1, "E:\boarding.pdf")
        Try
            WebBrowser1.Navigate("E:\boarding.pdf")
            WebBrowser1.Print()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
