''' <summary>
''' Checks a supervisor password and, depending on the shared NextForm value, either opens a
''' follow-up dialog or deletes the ticket held in xTicketNumber. Every branch relies on NextForm
''' and xTicketNumber being set before this form is shown, and the check-in deletion also relies on
''' NamaAgentHapus. The "Hapus Checkin" path runs in order: record the reason, read the trip
''' details, credit the used balance back to the agent, write a history row, delete the ticket's
''' rows, notify the owner, log the action and refresh the booking grid. Loading the form shows the
''' reason field only for that path, and pressing Enter in the password box runs the same check as
''' the button.
''' </summary>
Public Class frmSupervisor
    Private Sub btnVerifikasi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVerifikasi.Click
        ' CekSupervisor gets an empty first argument and the typed password. On success the
        ' password is kept in SPVEdit for the dialog that opens next.
        If CekSupervisor("", txtPassword.Text) = True Then
            SPVEdit = txtPassword.Text
            If NextForm = "EDIT" Then
                ' Unlike the other branches, the EDIT branch does not dispose this form after the
                ' modal dialog closes.
                frmCheckIn.ShowDialog()
            ElseIf NextForm = "Cancellation Checkin" Then
                frmCancelPasCheckin.ShowDialog()
                Me.Dispose()
            ElseIf NextForm = "Hapus Checkin" Then
                ' An empty reason skips the reason row, but the deletion below still runs.
                If txtAlasan.Text <> "" Then
                    sSql = "insert into sysoffice_alasan values ('',now(),'Hapus Check-In','" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(txtAlasan.Text) & "','" & _
                        SqlTeks(GetNamadariPassword(txtPassword.Text)) & "')"
                    EksekusiQuery(sSql)
                End If
                ' If no check-in row matches, these stay Nothing. VB concatenation treats Nothing
                ' as an empty string, so the email body still builds.
                Dim Tipetrip, NamaAgent, DepartDate, DepartTime, DepartFrom As String
                Try

                    ' The ticket number is passed as a parameter here, while later statements
                    ' embed it through SqlTeks.
                    sSql = "Select * from sysoffice_checkin where TicketNumber=@TicketNumber"

                    Dim MyCommand As New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL)
                    MyCommand.Parameters.AddWithValue("@TicketNumber", xTicketNumber)
                    ' The Finally block closes the connection even when the read throws. The error
                    ' is only shown in a message box, and the deletion goes on.
                    ObjKoneksiMySQL.Open()
                    Dim myreader As MySql.Data.MySqlClient.MySqlDataReader
                    myreader = MyCommand.ExecuteReader()

                    ' Only the first matching row is read.
                    If myreader.Read = True Then
                        Tipetrip = myreader.Item("TipeTrip")

                        NamaAgent = myreader.Item("Agent")
                        DepartDate = myreader.Item("DateDeparture")
                        DepartTime = myreader.Item("TimeDeparture")
                        DepartFrom = myreader.Item("Departure")

                    End If
                    myreader.Close()


                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    ObjKoneksiMySQL.Close()
                End Try
                Dim sisa As Decimal = 0
                Dim KodeHistory As String
                Dim NamaSupervisor As String
                Dim jumlahsaldo As Decimal
                Dim body As String
                ' The refund amount is fetched while the ticket's rows still exist, before the
                ' deletes further down.
                sisa = GetJumlahSaldoDigunakan(xTicketNumber)
                NamaSupervisor = GetNamadariPassword(txtPassword.Text)
                ' Invariant culture keeps "." as the decimal separator. For example, 12500.5 is
                ' written as 12500.5, not 12500,5 under a comma-decimal locale. The credit goes to
                ' NamaAgentHapus, not to the NamaAgent read above.
                sSql = "update sysoffice_agent set saldo = saldo + " & sisa.ToString(System.Globalization.CultureInfo.InvariantCulture) & " where nama_agent='" & SqlTeks(NamaAgentHapus) & "'"
                EksekusiQuery(sSql)
                'hapus data di web
                WebBrowser1.Navigate("https://service.booking-portal.example/easy/delete.php?tiket=" & xTicketNumber)
                Dim keteranganny As String = "Pengembalian Saldo dari Transaksi Hapus Checkin"
                ' The history row is written with zero amounts, and its SisaSaldo is filled in by
                ' the next steps.
                sSql = "insert into sysoffice_history_topup values ('','" & SqlTeks(xTicketNumber) & "','" & SqlTeks(NamaAgentHapus) & "','" & _
                  Format(Now, "yyyy-MM-dd") & "','" & 0 & "','" & 0 & "','" & 0 & "','0','0','" & keteranganny & "','" & SqlTeks(NamaSupervisor) & "')"
                EksekusiQuery(sSql)
                ' The agent's balance is read after the refund update, so it already includes the
                ' credit.
                jumlahsaldo = GetSisaSaldoAgent(NamaAgentHapus)
                ' The row to update is picked as the agent's highest history id. This assumes that
                ' id belongs to the row just inserted.
                KodeHistory = GetMaxIDHistoryTopup(NamaAgentHapus)
                sSql = "update sysoffice_history_topup set SisaSaldo = '" & jumlahsaldo.ToString(System.Globalization.CultureInfo.InvariantCulture) & "' where nama_agent='" & SqlTeks(NamaAgentHapus) & "' and kode_history='" & _
                    SqlTeks(KodeHistory) & "'"
                EksekusiQuery(sSql)

                ' The ticket is removed from the check-in, cargo, cargo detail, revenue and
                ' check-in view tables.
                EksekusiQuery("delete from sysoffice_checkin where TicketNumber='" & SqlTeks(xTicketNumber) & "'")

                EksekusiQuery("delete from sysoffice_cargoonly where TicketNumber='" & SqlTeks(xTicketNumber) & "'")

                EksekusiQuery("delete from sysoffice_cargoonly_detail where TicketNumber ='" & SqlTeks(xTicketNumber) & "'")
                EksekusiQuery("delete from sysoffice_pendapatan where ticket_number='" & SqlTeks(xTicketNumber) & "'")

                EksekusiQuery("delete from sysoffice_checkin_view where TicketNumber='" & SqlTeks(xTicketNumber) & "'")

                body = "Info Hapus Data Checkin <br><br><br>Alasan Hapus Check-In : " & txtAlasan.Text & "<br><br>" & _
                    "Supervisor Hapus : " & NamaSupervisor & "<br>Ticket Number : " & xTicketNumber & "<br>Type Trip : " & _
                    Tipetrip & "<br>Agent : " & NamaAgent & "<br>Depart Date : " & DepartDate & "<br>From : " & DepartFrom & _
                    "<br>Time Depart : " & DepartTime & "<br><br><br>Terimakasih"
                KirimLogOwner(NamaSupervisor, body, "Hapus Check-In")
                SaveLog(NamaSupervisor, "Proses Hapus Check-In, No. Tiket : " & xTicketNumber)
                SaveLogHapus(xTicketNumber, "Check-In", NamaSupervisor)

                ' Refreshes the booking list so the deleted ticket disappears before this form
                ' closes.
                Call frmBookingList.IsiGridCheckin2021()
                Me.Dispose()
            ElseIf NextForm = "Hapus Transaksi Chartered" Then
                ' Chartered deletion gives no refund, records no reason and sends no owner notice,
                ' only the two logs.
                EksekusiQuery("delete from sysoffice_chartered where ticketnumber='" & SqlTeks(xTicketNumber) & "'")
                EksekusiQuery("delete from sysoffice_checkin where TicketNumber='" & SqlTeks(xTicketNumber) & "'")
                EksekusiQuery("delete from sysoffice_pendapatan where ticket_number='" & SqlTeks(xTicketNumber) & "'")
                SaveLog(GetNamadariPassword(txtPassword.Text), "Proses Hapus Transaksi Chartered, No. Tiket : " & xTicketNumber)
                SaveLogHapus(xTicketNumber, "Transaksi Chartered", GetNamadariPassword(txtPassword.Text))
                Call frmBookingList.IsiGridCheckin2021()
                Me.Dispose()
            ElseIf NextForm = "Hapus Cargo" Then
                ' The cargo branch leaves this form open, shows a success message and refreshes
                ' the cargo details grid instead of the booking list.
                EksekusiQuery("delete from sysoffice_cargoonly where TicketNumber='" & SqlTeks(xTicketNumber) & "'")
                Dim username, body As String
                username = GetNamadariPassword(txtPassword.Text)
                EksekusiQuery("delete from sysoffice_cargoonly_detail where TicketNumber='" & SqlTeks(xTicketNumber) & "'")
                EksekusiQuery("delete from sysoffice_pendapatan where ticket_number='" & SqlTeks(xTicketNumber) & "'")
                SaveLog(username, "Hapus cargo dengan nomer tiket : " & xTicketNumber)
                PesanProses("Proses Cargo Hapus Sukses")
                body = "Info Hapus Data Carg o <br><br><br>Nomet Tiket : " & xTicketNumber & "<br><br><br>Terimakasih"
                KirimLogOwner(username, body, "Hapus Cargo")
                Call frmPopUpCargoDetails.IsiGrid()
            Else

                ' Any NextForm value not matched above is treated as a reprint. The ticket is
                ' handed over through TiketNomerQR.
                TiketNomerQR = xTicketNumber
                rptPrintCheckinReprint.ShowDialog()
                Me.Dispose()
            End If
        Else
            ' A failed check shows a warning and closes the form, so each attempt needs a fresh
            ' instance.
            Peringatan("Kode Server Salah")
            Me.Dispose()
        End If
    End Sub

    Private Sub frmSupervisor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Clearing the password on load keeps a previous entry from being reused.
        txtPassword.Text = ""
        txtPassword.Focus()
        lblAlasan.Visible = False
        txtAlasan.Visible = False
        ' The reason field appears only for check-in deletion, the only branch that stores it.
        If NextForm = "Hapus Checkin" Then
            lblAlasan.Visible = True
            txtAlasan.Visible = True
        End If

    End Sub

    Private Sub frmSupervisor_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub txtPassword_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPassword.Validated

    End Sub

    Private Sub txtPassword_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPassword.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter reuses the button handler, passing the key event arguments as plain event
            ' arguments.
            btnVerifikasi_Click(sender, e)
        End If
    End Sub

    Private Sub txtAlasan_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAlasan.EditValueChanged

    End Sub

    ''' <summary>
    ''' Convert.ToString turns Nothing into an empty string. The escaped result is only fit for
    ''' placing inside single-quoted SQL literals.
    ''' </summary>
    Private Shared Function SqlTeks(ByVal value As Object) As String
        Return MySql.Data.MySqlClient.MySqlHelper.EscapeString(Convert.ToString(value))
    End Function
End Class
