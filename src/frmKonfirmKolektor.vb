' Acts on one ticket, usually the row focused in frmPendapatanKolektor2021's GridView1, through a
' set of buttons. Each handler stores shared values such as xTicketNumber, TiketNumberBayarFee,
' StatusAccountingView or NomerRePrint, then opens another form modally. No state is kept on this
' form itself.
Imports DevExpress.XtraEditors

Public Class frmKonfirmKolektor
    ''' <summary>
    ''' Disposing rather than hiding means a later use of the default instance gets a fresh form.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Me.Dispose()
    End Sub

    Private Sub SimpleButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton4.Click
        StatusAccountingView = "YA"
        ' The starting ticket number is taken from xTicketNumber as it stands, not from the grid.
        Dim ticketNumber As String = xTicketNumber
        Try
            sSql = "select srcServer from sysoffice_checkin where TicketNumber=@TicketNumber"
            Dim cmd As New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@TicketNumber", ticketNumber)
            ObjKoneksiMySQL.Open()
            Dim dr As MySql.Data.MySqlClient.MySqlDataReader
            dr = cmd.ExecuteReader
            ' If no check-in row matches, xTicketNumber keeps its previous value.
            If dr.Read Then
                ' This replaces the shared ticket number with the row's srcServer value before
                ' frmEditBooking opens.
                xTicketNumber = dr("srcServer")
            End If
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' The shared connection is closed even on error, and the edit dialog still opens after
            ' a failed query.
            ObjKoneksiMySQL.Close()
        End Try
        frmEditBooking.ShowDialog()
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        StatusAccountingView = "YA"
        NextCheckInForm = "EDIT"
        frmCheckIn.ShowDialog()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim adacetak As Boolean
        adacetak = XtraMessageBox.Show("Cetak receipt ??", "Konfirmasi Cetak", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes
        If adacetak = True Then
            ' Column index 4 is read by position, so reordering the grid's columns changes which
            ' value is used as the ticket.
            xTicketNumber = (frmPendapatanKolektor2021.GridView1.GetRowCellValue(frmPendapatanKolektor2021.GridView1.FocusedRowHandle, frmPendapatanKolektor2021.GridView1.Columns(4)))
            CopyTabletoTableTicket(xTicketNumber)

            ' CopyTabletoTableTicket always runs first; the second copy takes the prebooking route
            ' only when CekAdaPreBooking finds one, else the check-in route.
            If CekAdaPreBooking(xTicketNumber) = True Then
                CopyTabletoTable(xTicketNumber)
            Else
                CopyTabletoTableCheckin(xTicketNumber)
            End If
            frmCetakPrebooking.ShowDialog()
        End If
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        TiketNumberBayarFee = (frmPendapatanKolektor2021.GridView1.GetRowCellValue(frmPendapatanKolektor2021.GridView1.FocusedRowHandle, frmPendapatanKolektor2021.GridView1.Columns(4)))
        frmBayarPiutangsatuan.Text = "Bayar Invoice Kolektor"
        frmBayarPiutangsatuan.ShowDialog()
    End Sub

    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        TiketNumberBayarFee = (frmPendapatanKolektor2021.GridView1.GetRowCellValue(frmPendapatanKolektor2021.GridView1.FocusedRowHandle, frmPendapatanKolektor2021.GridView1.Columns(4)))
        frmBayarFeeSatuan.ShowDialog()
    End Sub

    Private Sub btnRePrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRePrint.Click
        ' Columns 35 and 16 are read by position, as with column 4 above.
        NomerRePrint = (frmPendapatanKolektor2021.GridView1.GetRowCellValue(frmPendapatanKolektor2021.GridView1.FocusedRowHandle, frmPendapatanKolektor2021.GridView1.Columns(35)))
        AgentReprint = (frmPendapatanKolektor2021.GridView1.GetRowCellValue(frmPendapatanKolektor2021.GridView1.FocusedRowHandle, frmPendapatanKolektor2021.GridView1.Columns(16)))
        frmReprintInvoice.ShowDialog()
    End Sub

    Private Sub frmKonfirmKolektor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
