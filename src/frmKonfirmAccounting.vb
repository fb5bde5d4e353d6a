' Acts on the row currently focused in an income grid, either frmPendapatan or, when this form's
' caption is "Pendapatan Kolektor", frmPendapatanKolektor2021 for some buttons. Each button reads
' cells from that row, mostly column 4, which the code treats as the ticket number. It then either
' opens another modal form, handing values over through variables such as xTicketNumber,
' TiketNumberBayarFee and NomerRePrint, or writes directly to sysoffice_pendapatan through
' EksekusiQuery. Those SQL strings are built by concatenation, with each text value passed through
' EscapeSql. Only the srcServer lookup uses a parameterised command on ObjKoneksiMySQL.
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraEditors

Public Class frmKonfirmAccounting

    ''' <summary>
    ''' Returns Nothing unchanged. VB's &amp; operator then treats it as an empty string, so the
    ''' literal becomes ''. Any other value goes through MySqlHelper.EscapeString, which escapes
    ''' quotes and backslashes so the value can sit inside a single-quoted SQL literal.
    ''' </summary>
    Private Function EscapeSql(value As String) As String
        If value Is Nothing Then Return value
        Return MySqlHelper.EscapeString(value)
    End Function

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Me.Dispose()
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Dim cetak As Boolean
        cetak = XtraMessageBox.Show("Cetak receipt ??", "Konfirmasi Cetak", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes

        If cetak Then
            ' Always reads from frmPendapatan, whatever this form's caption is.
            ' CopyTabletoTableTicket runs for every print, before the prebooking check picks one
            ' of the two other copy routines.
            xTicketNumber = frmPendapatan.GridView1.GetRowCellValue(frmPendapatan.GridView1.FocusedRowHandle, frmPendapatan.GridView1.Columns(4))
            CopyTabletoTableTicket(xTicketNumber)

            Dim adaPrebooking As Boolean
            adaPrebooking = CekAdaPreBooking(xTicketNumber)
            If adaPrebooking Then
                CopyTabletoTable(xTicketNumber)
            Else
                CopyTabletoTableCheckin(xTicketNumber)
            End If

            frmCetakPrebooking.ShowDialog()
        End If


    End Sub


    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        StatusAccountingView = "YA"
        Dim Ticketnumber As String
        Ticketnumber = xTicketNumber
        Try

            ' Parameterised lookup. Only the first matching row is read; when no row matches,
            ' xTicketNumber keeps the ticket number.
            sSql = "select srcServer from sysoffice_checkin where TicketNumber=@TicketNumber"
            Dim CmDB As New MySqlCommand(sSql, ObjKoneksiMySQL)
            CmDB.Parameters.AddWithValue("@TicketNumber", Ticketnumber)
            Dim drD As MySqlDataReader
            ObjKoneksiMySQL.Open()
            drD = CmDB.ExecuteReader()

            If drD.Read Then
                ' Overwrites xTicketNumber with the srcServer value. From here on, anything
                ' reading that variable sees the server value rather than the ticket number.
                xTicketNumber = drD.Item("srcServer")
            End If
            drD.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs on success and on failure, so the connection is closed before frmEditBooking
            ' opens. That form still opens even when the lookup threw.
            ObjKoneksiMySQL.Close()
        End Try

        frmEditBooking.ShowDialog()

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        StatusAccountingView = "YA"
        NextCheckInForm = "EDIT"
        frmCheckIn.ShowDialog()

    End Sub

    Private Sub btnFixExtra_Click(sender As Object, e As EventArgs) Handles btnFixExtra.Click
        ' The caption decides which grid supplies the focused row's ticket number.
        If Me.Text = "Pendapatan Kolektor" Then
            xTicketNumber = frmPendapatanKolektor2021.GridView1.GetRowCellValue(frmPendapatanKolektor2021.GridView1.FocusedRowHandle, frmPendapatanKolektor2021.GridView1.Columns(4))
        Else
            xTicketNumber = frmPendapatan.GridView1.GetRowCellValue(frmPendapatan.GridView1.FocusedRowHandle, frmPendapatan.GridView1.Columns(4))
        End If

        ' Rejects short ticket numbers, for example a 9-character one. Len of an empty or Nothing
        ' cell is 0, so a row without a ticket number is rejected too.
        If Len(xTicketNumber) < 10 Then

            Peringatan("Fitur ini hanya untuk Ticket Return")
            Exit Sub

        End If

        Dim Ans As Boolean
        Ans = XtraMessageBox.Show("Yakin Fix untuk Nominal Extra Data ini?", "Konfirmasi", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes

        If Ans Then


            ' Sets all seven amount columns to 0 on every row with this ticket_number, not only
            ' the focused one.
            sSql = "update sysoffice_pendapatan set  nominal_extra_charge=0, nominal_total_price=0, nominal_account=0, TotalInvoice=0, nominal_collect_cash=0,nominal_collect_BCA=0, nominal_collect_BRI=0  where ticket_number='" & EscapeSql(xTicketNumber) & "'"
            EksekusiQuery(sSql)
            frmPendapatan.IsiGrid()

        Else

            Exit Sub

        End If
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click

        Dim TiketNumberEDC, GuestNameEDC As String
        Dim nominalBCAEDC, nominalBRIEDC As Decimal
        ' Columns 29 and 30 are read as the BCA and BRI amounts that decide which bank the
        ' receivable is booked under.
        If Me.Text = "Pendapatan Kolektor" Then
            TiketNumberEDC = frmPendapatanKolektor2021.GridView1.GetRowCellValue(frmPendapatanKolektor2021.GridView1.FocusedRowHandle, frmPendapatanKolektor2021.GridView1.Columns(4))
            GuestNameEDC = frmPendapatanKolektor2021.GridView1.GetRowCellValue(frmPendapatanKolektor2021.GridView1.FocusedRowHandle, frmPendapatanKolektor2021.GridView1.Columns(5))
            nominalBCAEDC = frmPendapatanKolektor2021.GridView1.GetRowCellValue(frmPendapatanKolektor2021.GridView1.FocusedRowHandle, frmPendapatanKolektor2021.GridView1.Columns(29))
            nominalBRIEDC = frmPendapatanKolektor2021.GridView1.GetRowCellValue(frmPendapatanKolektor2021.GridView1.FocusedRowHandle, frmPendapatanKolektor2021.GridView1.Columns(30))
        Else
            TiketNumberEDC = frmPendapatan.GridView1.GetRowCellValue(frmPendapatan.GridView1.FocusedRowHandle, frmPendapatan.GridView1.Columns(4))
            GuestNameEDC = frmPendapatan.GridView1.GetRowCellValue(frmPendapatan.GridView1.FocusedRowHandle, frmPendapatan.GridView1.Columns(5))
            nominalBCAEDC = frmPendapatan.GridView1.GetRowCellValue(frmPendapatan.GridView1.FocusedRowHandle, frmPendapatan.GridView1.Columns(29))
            nominalBRIEDC = frmPendapatan.GridView1.GetRowCellValue(frmPendapatan.GridView1.FocusedRowHandle, frmPendapatan.GridView1.Columns(30))
        End If

        Dim Ans As Boolean

        ' Checked before asking for confirmation, so a ticket already recorded as an EDC
        ' receivable is never inserted twice through this button.
        If IsSudahPiutangEDC(TiketNumberEDC) Then
            Peringatan("Transaksi ini sudah menjadi piutang EDC")
            Exit Sub
        End If

        Ans = XtraMessageBox.Show("Yakin jadikan Transaksi ini sebagai piutang EDC?", "Konfirmasi", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes

        If Ans Then

            ' BCA takes precedence. With BCA 150000 and BRI 50000, only a BCA receivable of 150000
            ' is inserted, and nominal_collect_BRI stays 50000. When both amounts are 0 or less,
            ' nothing is written.
            If nominalBCAEDC > 0 Then


                ' Positional insert: an empty first value, the server's current time, the ticket,
                ' the bank name and the amount as a quoted literal. The column order of
                ' sysoffice_piutang_edc must match this order.
                sSql = "insert into sysoffice_piutang_edc values ('',now(),'" & EscapeSql(TiketNumberEDC) & "','BCA','" & Convert.ToDouble(nominalBCAEDC) & "')"
                EksekusiQuery(sSql)

                sSql = "update sysoffice_pendapatan set guest_name='PIUTANG EDC - " & EscapeSql(GuestNameEDC) & "'where ticket_number='" & EscapeSql(TiketNumberEDC) & "'"

                EksekusiQuery(sSql)

                ' Must run before the next statement. If nominal_collect_BCA were zeroed first,
                ' nominal_account would receive 0 instead of, say, 150000.
                sSql = "update sysoffice_pendapatan set  nominal_account=nominal_collect_BCA where ticket_number='" & EscapeSql(TiketNumberEDC) & "'"

                EksekusiQuery(sSql)

                sSql = "update sysoffice_pendapatan set  nominal_collect_BCA=0 where ticket_number='" & EscapeSql(TiketNumberEDC) & "'"

                EksekusiQuery(sSql)


                PesanProses("Transaksi dengan nomer Tiker : " & TiketNumberEDC & ", sukses dijadikan piutang EDC")

                ' Only frmPendapatan's grid is refreshed, even when the row came from the
                ' collector grid.
                frmPendapatan.IsiGrid()

            ElseIf nominalBRIEDC > 0 Then

                sSql = "insert into sysoffice_piutang_edc values ('',now(),'" & EscapeSql(TiketNumberEDC) & "','BRI','" & Convert.ToDouble(nominalBRIEDC) & "')"
                EksekusiQuery(sSql)

                sSql = "update sysoffice_pendapatan set guest_name='PIUTANG EDC - " & EscapeSql(GuestNameEDC) & "' where ticket_number='" & EscapeSql(TiketNumberEDC) & "'"
                EksekusiQuery(sSql)

                ' Same copy-then-zero order as the BCA branch, here moving nominal_collect_BRI
                ' into nominal_account.
                sSql = "update sysoffice_pendapatan set  nominal_account=nominal_collect_BRI where ticket_number='" & EscapeSql(TiketNumberEDC) & "'"
                EksekusiQuery(sSql)
                sSql = "update sysoffice_pendapatan set  nominal_collect_BRI=0 where ticket_number='" & EscapeSql(TiketNumberEDC) & "'"
                EksekusiQuery(sSql)


                PesanProses("Transaksi dengan nomer Tiker : " & TiketNumberEDC & ", sukses dijadikan piutang EDC")

                frmPendapatan.IsiGrid()

            Else

                Peringatan("Transaksi ini tidak dapat dijadikan piutang EDC")

                Exit Sub

            End If
        Else
            Exit Sub
        End If

    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        ' Closes the shared connection before the fee form opens, so that form starts with it
        ' closed.
        ObjKoneksiMySQL.Close()
        ' The ticket number reaches frmBayarFeeSatuan only through TiketNumberBayarFee, so it must
        ' be set before ShowDialog.
        TiketNumberBayarFee = frmPendapatan.GridView1.GetRowCellValue(frmPendapatan.GridView1.FocusedRowHandle, frmPendapatan.GridView1.Columns(4))
        frmBayarFeeSatuan.ShowDialog()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' Uses the same hand-over variable as the fee button, here read by frmBayarPiutangsatuan.
        TiketNumberBayarFee = frmPendapatan.GridView1.GetRowCellValue(frmPendapatan.GridView1.FocusedRowHandle, frmPendapatan.GridView1.Columns(4))
        frmBayarPiutangsatuan.ShowDialog()
    End Sub

    Private Sub btnRePrint_Click(sender As Object, e As EventArgs) Handles btnRePrint.Click
        ' Columns 36 (invoice number) and 16 are passed to the reprint form through shared variables.
        NomerRePrint = frmPendapatan.GridView1.GetRowCellValue(frmPendapatan.GridView1.FocusedRowHandle, frmPendapatan.GridView1.Columns(36))
        AgentReprint = frmPendapatan.GridView1.GetRowCellValue(frmPendapatan.GridView1.FocusedRowHandle, frmPendapatan.GridView1.Columns(16))
        frmReprintInvoice.ShowDialog()
    End Sub

    Private Sub frmKonfirmAccounting_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        If StatusUserLogin = "Collector" Then

        End If

    End Sub


End Class
