' Confirmation menu for an existing check-in identified by the shared xTicketNumber, offering
' edit, reprint, cancellation, deletion, printing, log viewing and edits to driver, passenger and
' drop details. Guarded actions store a label in the shared NextForm string and then open
' frmSupervisor modally, while the other buttons open their dialogs directly. Editing is refused
' once a payment exists, and is otherwise allowed only for the Owner role or on the departure day.
Imports MySql.Data.MySqlClient
Public Class frmKonfirmCheckin

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' The payment check runs first, so a paid transaction gets no database read and no dialog.
        If isSudahAdaPembaayran(xTicketNumber) = True Then
            Peringatan("Transaksi ini sudah ada pembayaran di Accounting, TIDAK BISA DI EDIT !!")
            Exit Sub
        End If
        ' Stays empty if no check-in row matches or the read fails, and an empty value never
        ' equals today's date, so the flow ends at the same-day warning.
        Dim dtDate As String = ""
        Try
            sSql = "Select * from sysoffice_checkin where TicketNumber=@TicketNumber"
            Dim cmd = New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@TicketNumber", xTicketNumber)
            ' The shared connection is closed in Finally, so it is not left open when the query
            ' throws.
            ObjKoneksiMySQL.Open()
            Dim Rd = cmd.ExecuteReader
            If Rd.Read = True Then
                dtDate = CStr(Rd("DateDeparture"))
            End If
            Rd.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        ' The Owner role skips the same-day rule, even though the departure date was already read
        ' above.
        If StatusUserLogin = "Owner" Then
            NextForm = "EDIT"
            frmSupervisor.ShowDialog()
            Exit Sub
        End If
        ' This is a plain string comparison, so the stored departure value must read exactly as
        ' today's date in yyyy-MM-dd form.
        If dtDate = Format(Now, "yyyy-MM-dd") Then
            NextForm = "EDIT"
            frmSupervisor.ShowDialog()
            Exit Sub
        Else
            Peringatan("Edit data checkin hanya bisa dilakukan pada hari yang sama!" & vbCrLf & "Silahklan hubungi owner.")
            Exit Sub
        End If
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        NextForm = "RE-PRINT"
        frmSupervisor.ShowDialog()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        frmEditDriver.ShowDialog()
        ' Runs only after the driver dialog closes, because ShowDialog blocks until then.
        Me.Hide()
    End Sub

    Private Sub frmKonfirmCheckin_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub btnCancellation_Click(sender As Object, e As EventArgs) Handles btnCancellation.Click
        NextForm = "Cancellation Checkin"
        frmSupervisor.ShowDialog()
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Me.Dispose()
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        frmCetakPrebooking.ShowDialog()
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' The supervisor dialog opens only when the deletion prompt is confirmed.
        If KonfirmasiHapus() = True Then
            NextForm = "Hapus Checkin"
            frmSupervisor.ShowDialog()
        End If

    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        frmEditDataPassengerName.ShowDialog()
    End Sub

    Private Sub btnPrintAll_Click(sender As Object, e As EventArgs) Handles btnPrintAll.Click
        ' Set before the dialog opens, so the value is already in place when frmInfoPassenger is
        ' shown.
        StatusPerjalanan = "Checkin"
        frmInfoPassenger.ShowDialog()
    End Sub

    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        frmEditInfoDrop.ShowDialog()
    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        ' The caption is changed before showing, so the check-in form opens labelled for editing.
        frmCheckIn.lblCaption.Text = "Edit Activity"
        frmCheckIn.ShowDialog()
    End Sub

    Private Sub btnEasyBook_Click(sender As Object, e As EventArgs) Handles btnEasyBook.Click
        ' Existing log rows for this ticket are removed before the embedded browser requests the
        ' push page.
        sSql = "delete from easy_log where ticket_number='" & MySqlHelper.EscapeString(xTicketNumber) & "'"
        EksekusiQuery(sSql)
        WebBrowser1.Navigate("https://service.zennerix.com/easy/push.php")
        PesanProses("Re-Push ke EasyBook sukses")
        Me.Dispose()
    End Sub

    Private Sub btnLogCheckin_Click(sender As Object, e As EventArgs) Handles btnLogCheckin.Click
        frmLogCheckin.ShowDialog()
    End Sub

    Private Sub SimpleButton9_Click(sender As Object, e As EventArgs) Handles SimpleButton9.Click
        frmCetakDropSatuan.ShowDialog()
    End Sub
End Class
