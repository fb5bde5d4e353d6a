''' <summary>
''' Cancels the booking whose number is in xTicketNumber. On load it reads the sysoffice_prebooking
''' row into the visible controls and into private string and number fields, and it sets the minimum
''' cancellation amount to the pickup extra charge minus the total down payment, never below zero.
''' Saving first checks the chosen payment type against the agent's balance and checks the entered
''' server code against sysoffice_user. It then records the cancel transaction, marks the prebooking
''' remark CANCEL, rebuilds the row in sysoffice_checkin_view and emails a summary. Nine-character
''' ticket numbers also get a zero-passenger sysoffice_checkin row; other numbers instead clear
''' status_return on the ticket number without its last character. Save depends on the fields filled
''' by Load, and every write goes through JalankanPerintah, which opens and closes the shared
''' ObjKoneksiMySQL connection for each command.
''' </summary>
Public Class frmCancel
    Dim Num_AmbilNetAgent As Decimal
    ''' <summary>
    ''' From here to txtRemark these are plain strings copied from the prebooking row at load time,
    ''' despite their control-like prefixes, and they are later bound as parameters of the
    ''' sysoffice_checkin insert.
    ''' </summary>
    Dim dtBookingDate As String
    Dim txtTicketNumber As String
    Dim cmbAgent As String
    Dim cmbTrip As String
    Dim txtBookedBy As String
    Dim cmbAdaCargo As String
    Dim txtNumWNAAdult As String
    Dim txtNumWNAChild As String
    Dim txtNumWNIADult As String
    Dim txtNumWNICHild As String
    Dim txtNumFOC As String
    Dim txtNumGuide As String
    Dim txtNumInfant As String
    Dim cmbDepart As String
    Dim cmbAdaReturn As String
    Dim dtDateDepart As String
    Dim cmbTimeDepart As String
    Dim cmbPinPoinPickupDepart As String
    Dim txtDriverPinPoinDepart As String
    Dim cmbDropOffDepart As String
    Dim txtDriverDropOffDepart As String
    Dim txtNominalAdditional As String
    Dim cmbPaymentTypeCollect As String
    Dim TempJumlahCollect As String
    Dim cmbBank As String
    Dim txtNominalCargo As String
    Dim txtEstimasiTotal As String
    Dim txtSisaPembayaran As String
    Dim txtHPBooked As String
    Dim txtRemark As String
    ''' <summary>
    ''' Set True at load when the loaded down payment text is "0" or empty.
    ''' </summary>
    Dim HilangkanDP As Boolean = False
    Dim PassName As String
    ''' <summary>
    ''' HargaPickupDepart of the booking as a Decimal, used as the baseline for the minimum
    ''' cancellation amount.
    ''' </summary>
    Dim txtNominalExtra As Decimal

    ''' <summary>
    ''' Sum of downpayment, nominal_DP_BCA and nominal_DP_BRI; kept unformatted so it can be used in
    ''' arithmetic.
    ''' </summary>
    Dim TempDownPayment As Decimal
    ''' <summary>
    ''' Set to TempDownPayment only when the down payment exceeds the extra charge; otherwise it
    ''' keeps its earlier value, which is zero on a fresh form.
    ''' </summary>
    Dim PendapatanDP As Decimal
    Dim AdaReturn As String
    Dim adaExtra As String

    ''' <summary>
    ''' Passenger counts read at load; the checkin insert sends the zeroed string count fields
    ''' instead of these.
    ''' </summary>
    Dim WNA_Adult As Int32
    Dim WNA_Child As Int32
    Dim WNI_Adult As Int32
    Dim WNI_Child As Int32

    ''' <summary>
    ''' Minimum cancellation amount. Extra 150,000 with down payment 100,000 gives 50,000; with down
    ''' payment 200,000 it gives -50,000, which is clamped to 0.
    ''' </summary>
    Dim TempTotalCancel As Decimal
    Dim PendapatanCancel As Decimal
    Dim PendapatanExtra As Decimal
    ''' <summary>
    ''' Raw departure date string, passed to SimpanViewCheckin when the view row is rebuilt.
    ''' </summary>
    Dim TanggalBrgkt As String


    Private Sub frmCancel_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Fills the form from the prebooking row. It uses ObjKoneksiMySQL2, so the txtAgent handler
    ''' triggered below can still use ObjKoneksiMySQL.
    ''' </summary>
    Private Sub frmCancel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cmbBankDP.Enabled = False
        HilangkanDP = False
        sSql = "select * from sysoffice_prebooking where TicketNumber=@TicketNumber"
        Try

            Dim CMD As New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL2)
            CMD.Parameters.AddWithValue("@TicketNumber", xTicketNumber)
            ObjKoneksiMySQL2.Open()
            Dim dr As MySql.Data.MySqlClient.MySqlDataReader = CMD.ExecuteReader
            If dr.Read Then

                TanggalBrgkt = dr("DateDeparture").ToString
                txtBookingDate.Text = dr("BookingDate").ToString
                txtDepart.Text = dr("Departure").ToString
                ' The three down payment columns are added through late binding, and the sum then
                ' goes to the textbox, whose EditValueChanged handler regroups it. A NULL in any
                ' of them makes the addition fail, and the Catch leaves the rest of the form
                ' unfilled.
                txtJumlahDP.Text = dr("downpayment") + dr("nominal_DP_BCA") + dr("nominal_DP_BRI")
                txtNomerTiket.Text = dr("TicketNumber").ToString
                txtTime.Text = dr("TimeDeparture").ToString
                txtPickup.Text = dr("PinPointPickupDep").ToString
                txtHargaExtraCharge.Text = dr("HargaPickupDepart").ToString

                ' This still works after the text has been reformatted, because 0 formatted with
                ' "##,##0" stays "0".
                If txtJumlahDP.Text = "0" Or txtJumlahDP.Text = "" Then
                    HilangkanDP = True
                End If


                AdaReturn = dr("status_return")


                ' adaExtra is "TIDAK" only when TotalHargaExtra is exactly zero.
                If dr("TotalHargaExtra") = 0 Then
                    adaExtra = "TIDAK"
                Else
                    adaExtra = "YA"
                End If

                WNA_Adult = dr("numWNA_Adult")
                WNA_Child = dr("numWNA_Child")
                WNI_Adult = dr("numWNI_Adult")
                WNI_Child = dr("numWNI_Child")
                dtBookingDate = dr("BookingDate").ToString
                txtTicketNumber = dr("TicketNumber").ToString
                cmbAgent = dr("Agent").ToString
                cmbTrip = dr("TipeTrip").ToString
                txtBookedBy = dr("BookedBy").ToString
                cmbAdaCargo = dr("status_cargo").ToString
                ' Counts and amounts are zeroed so that the checkin row written on cancel carries
                ' no passengers or charges; Integer 0 becomes the string "0".
                txtNumWNAAdult = 0
                txtNumWNAChild = 0
                txtNumWNIADult = 0
                txtNumWNICHild = 0
                txtNumFOC = 0
                txtNumGuide = 0
                txtNumInfant = 0
                cmbDepart = dr("Departure").ToString
                cmbAdaReturn = dr("status_return").ToString
                dtDateDepart = dr("DateDeparture").ToString
                cmbTimeDepart = dr("TimeDeparture").ToString
                cmbPinPoinPickupDepart = dr("PinPointPickupDep").ToString
                txtDriverPinPoinDepart = dr("DriverPinPointDep").ToString
                cmbDropOffDepart = dr("DropOffDep").ToString
                txtDriverDropOffDepart = dr("DriverDropOffDep").ToString
                txtNominalAdditional = 0
                ' Preselects the booking's own payment type; the user may change it before saving.
                cmbPaymentType.Text = dr("PaymentType").ToString
                TempJumlahCollect = dr("TotalHargaTIket").ToString
                cmbBank = dr("bank").ToString
                txtNominalCargo = 0
                txtEstimasiTotal = 0

                TempDownPayment = dr("downpayment") + dr("nominal_DP_BCA") + dr("nominal_DP_BRI")

                txtNominalExtra = CDec(dr("HargaPickupDepart"))

                ' Example: 150,000 extra minus 100,000 down payment gives a minimum of 50,000.
                TempTotalCancel = txtNominalExtra - TempDownPayment
                If TempTotalCancel < 0 Then
                    TempTotalCancel = 0
                End If
                ' The default amount is the minimum; txtNominal_EditValueChanged displays 50000 as
                ' "50,000".
                txtNominal.Text = TempTotalCancel

                txtSisaPembayaran = 0
                txtHPBooked = dr("handphone").ToString
                txtRemark = dr("remark").ToString
                PassName = dr("PassangerName").ToString
                ' Setting the agent fires txtAgent_EditValueChanged, which rebuilds the payment
                ' type list for this agent.
                txtAgent.Text = dr("Agent").ToString
            Else
                ' If no row is found, the fields keep their defaults and the form stays open.
                Peringatan("Ticket Number tidak ditemukan")
            End If
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL2.Close()
        End Try

        Num_AmbilNetAgent = 0

    End Sub

    ''' <summary>
    ''' Runs in order: balance check, server code check, then the cancel writes. Any failure inside
    ''' the write sequence ends in the silent Catch at the bottom.
    ''' </summary>
    Private Sub btnSimpanCancel_Click(sender As Object, e As EventArgs) Handles btnSimpanCancel.Click
        ' This repeats the check in cmbPaymentType_SelectedIndexChanged. When Saldo exceeds the
        ' agent's balance, agents for which isAccount returns -1 keep Saldo, and all others are
        ' switched to Cash before saving continues.
        If cmbPaymentType.Text = "Saldo" AndAlso txtNominal.Text > Convert.ToDouble(GetJumlahSaldo(txtAgent.Text)) Then
            If isAccount(txtAgent.Text) = -1 Then
                Peringatan("Saldo tidak mencukupi, sisanya akan masuk ke account.")
            Else
                Peringatan("Saldo tidak mencukupi, silahkan gunakan metode pembayaran yang lain.")
                cmbPaymentType.Text = "Cash"
            End If
        End If
        Try

            ' Any user row whose password equals the entered code is accepted. If there is no row,
            ' the field is cleared and refocused and the save stops; a query error also stops it.
            Dim CMD As New MySql.Data.MySqlClient.MySqlCommand("Select server_kode from sysoffice_user where password =@password", ObjKoneksiMySQL)
            CMD.Parameters.AddWithValue("@password", txtKodeServer.Text)
            ObjKoneksiMySQL.Open()
            Dim dr As MySql.Data.MySqlClient.MySqlDataReader = CMD.ExecuteReader
            If dr.Read Then
            Else
                Peringatan("Kode SERVER salah.")
                txtKodeServer.Text = ""
                txtKodeServer.Focus()
                Exit Sub

            End If
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        Try
        ' Only nine-character ticket numbers take this path, which adds the sysoffice_checkin row
        ' and enforces the minimum amount.
        If Len(txtNomerTiket.Text) = 9 Then
            If TempDownPayment > txtNominalExtra Then
                PendapatanDP = TempDownPayment

            End If

            ' CDec accepts the grouped text such as "50,000". An amount below TempTotalCancel
            ' stops the save before anything is written.
            If Not IsNumeric(txtNominal.Text) OrElse CDec(txtNominal.Text) < TempTotalCancel Then
                Peringatan("Nominal cancel minimum adalah Rp. " & TempTotalCancel)
                Return
            End If

            PendapatanExtra = txtNominalExtra
            ' Income is the amount above the minimum plus any down payment income. Extra 150,000,
            ' down payment 100,000 and entered 80,000 give 30,000. Down payment 200,000 gives a
            ' minimum of 0 and PendapatanDP 200,000, so entering 10,000 gives 210,000.
            PendapatanCancel = txtNominal.Text - TempTotalCancel + PendapatanDP
            sSql = "insert into sysoffice_transaksi_cancel values ('',@TicketNumber,@BookingDate,@Nominal,@Pendapatan,@PaymentType,@Bank,@KodeLogin)"
            Dim CMDCancel As New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL)
            ' After a successful load, xTicketNumber matches the ticket shown in txtNomerTiket,
            ' which the later statements use.
            CMDCancel.Parameters.AddWithValue("@TicketNumber", xTicketNumber)
            CMDCancel.Parameters.AddWithValue("@BookingDate", txtBookingDate.Text)
            CMDCancel.Parameters.AddWithValue("@Nominal", CDbl(txtNominal.Text))
            CMDCancel.Parameters.AddWithValue("@Pendapatan", CDbl(PendapatanCancel))
            CMDCancel.Parameters.AddWithValue("@PaymentType", cmbPaymentType.Text)
            CMDCancel.Parameters.AddWithValue("@Bank", cmbBankDP.Text)
            CMDCancel.Parameters.AddWithValue("@KodeLogin", xKodeLogin)
            JalankanPerintah(CMDCancel)
            sSql = "update sysoffice_prebooking set remark='CANCEL' where TicketNumber=@TicketNumber"
            Dim CMDRemark As New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL)
            CMDRemark.Parameters.AddWithValue("@TicketNumber", txtNomerTiket.Text)
            JalankanPerintah(CMDRemark)
            ' UNTUK CANCEL DENGAN RETURN, BAGIAN DARI EXTRA, BAGIAN DARI HARGA PREBOOKING <<><><><><><><>
            sSql = "insert into sysoffice_checkin values('',@BookingDate,@TicketNumber, @TipeTrip,@BookedBy,@Agent,@WNAAdult,@WNAChild,@WNIAdult, " &
                "@WNIChild,@FOC,@Guide,@Infant,@Departure,@DateDeparture,@TimeDeparture, @PickupDep," &
                "@DriverPickupDep,@DropOffDep,@DriverDropOffDep,@StatusReturn,@StatusCargo, @PaymentType," &
                "@Petugas,@Nominal,'0','0',@NominalExtra, @PaymentType,@Nominal,@NominalCargo,'Belum','1990-01-01','','Belum','0','0','1'," &
                "@PassangerName, '-',0,@PaymentType,@NominalAdditional,'0',@SisaPembayaran," &
                "'0',@Bank,'','','1','-','-',0,0,0,0,now(), @KodeLogin)"
            ' @PaymentType and @Nominal each appear several times in the statement; one
            ' AddWithValue binds every occurrence of the name.
            Dim CMDCheckin As New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL)
            CMDCheckin.Parameters.AddWithValue("@BookingDate", dtBookingDate)
            CMDCheckin.Parameters.AddWithValue("@TicketNumber", txtNomerTiket.Text)
            CMDCheckin.Parameters.AddWithValue("@TipeTrip", cmbTrip)
            CMDCheckin.Parameters.AddWithValue("@BookedBy", txtBookedBy)
            CMDCheckin.Parameters.AddWithValue("@Agent", cmbAgent)
            CMDCheckin.Parameters.AddWithValue("@WNAAdult", txtNumWNAAdult)
            CMDCheckin.Parameters.AddWithValue("@WNAChild", txtNumWNAChild)
            CMDCheckin.Parameters.AddWithValue("@WNIAdult", txtNumWNIADult)
            CMDCheckin.Parameters.AddWithValue("@WNIChild", txtNumWNICHild)
            CMDCheckin.Parameters.AddWithValue("@FOC", txtNumFOC)
            CMDCheckin.Parameters.AddWithValue("@Guide", txtNumGuide)
            CMDCheckin.Parameters.AddWithValue("@Infant", txtNumInfant)
            CMDCheckin.Parameters.AddWithValue("@Departure", cmbDepart)
            CMDCheckin.Parameters.AddWithValue("@DateDeparture", dtDateDepart)
            CMDCheckin.Parameters.AddWithValue("@TimeDeparture", cmbTimeDepart)
            CMDCheckin.Parameters.AddWithValue("@PickupDep", cmbPinPoinPickupDepart)
            CMDCheckin.Parameters.AddWithValue("@DriverPickupDep", txtDriverPinPoinDepart)
            CMDCheckin.Parameters.AddWithValue("@DropOffDep", cmbDropOffDepart)
            CMDCheckin.Parameters.AddWithValue("@DriverDropOffDep", txtDriverDropOffDepart)
            CMDCheckin.Parameters.AddWithValue("@StatusReturn", cmbAdaReturn)
            CMDCheckin.Parameters.AddWithValue("@StatusCargo", cmbAdaCargo)
            CMDCheckin.Parameters.AddWithValue("@PaymentType", cmbPaymentType.Text)
            ' Petugas is whatever GetNamadariPassword returns for the server code verified above.
            CMDCheckin.Parameters.AddWithValue("@Petugas", GetNamadariPassword(txtKodeServer.Text))
            CMDCheckin.Parameters.AddWithValue("@Nominal", CDbl(txtNominal.Text))
            CMDCheckin.Parameters.AddWithValue("@NominalExtra", CDbl(txtNominalExtra))
            CMDCheckin.Parameters.AddWithValue("@NominalCargo", CDbl(txtNominalCargo))
            CMDCheckin.Parameters.AddWithValue("@PassangerName", PassName)
            CMDCheckin.Parameters.AddWithValue("@NominalAdditional", CDbl(txtNominalAdditional))
            CMDCheckin.Parameters.AddWithValue("@SisaPembayaran", CDbl(txtSisaPembayaran))
            CMDCheckin.Parameters.AddWithValue("@Bank", cmbBank)
            CMDCheckin.Parameters.AddWithValue("@KodeLogin", xKodeLogin)

            ' JalankanPerintah rethrows on failure, so the steps after this are skipped. Each
            ' command commits on its own, so the cancel row and the remark written above remain.
            JalankanPerintah(CMDCheckin)

            GeneratePendapatanCancel(txtNomerTiket.Text, cmbPaymentType.Text, CDbl(txtNominal.Text), txtAgent.Text)
            ' The booking's view row is deleted and then rebuilt by SimpanViewCheckin from the
            ' departure date and time.
            Dim CMDHapusView As New MySql.Data.MySqlClient.MySqlCommand("delete from sysoffice_checkin_view where TicketNumber=@TicketNumber", ObjKoneksiMySQL)
            CMDHapusView.Parameters.AddWithValue("@TicketNumber", txtNomerTiket.Text)
            JalankanPerintah(CMDHapusView)
            SimpanViewCheckin(TanggalBrgkt, txtTime.Text, txtNomerTiket.Text)
            ' The HTML body uses the displayed texts, so the amounts appear with the same grouping
            ' as on screen.
            Dim pesan As String = "Transaksi Cancel," &
            "<br>" & "<br>" & "<br>" &
            "Rincian Transaksi : " &
            "<br>" & "<br>" & "<br>" &
           "Booking Date   : <b>" & txtBookingDate.Text & "</b>" &
           "<br>" & "Ticket Number   : <b>" & txtNomerTiket.Text & "</b>" &
           "<br>" & "Depart   : <b>" & txtDepart.Text & "," & txtTime.Text & "</b>" &
           "<br>" & "Downpayment   : " & txtJumlahDP.Text &
           "<br>" & "Extra Charge   : " & txtHargaExtraCharge.Text &
           "<br>" & "<br>" & "<b>Nominal Cancellation : </b>" & txtNominal.Text &
            "<br>" & "<br>" & "<br>" & "<br>" & "<br>" & "Regards" & "<br>" & "Harbor Express Lines" & "<br>" & "Jl. Contoh No.1, Kota Contoh 00000" & "<br>" & "https://booking.example/"

            kirimEmail("reports@office.example", "Transaksi Cancel", pesan)

            PesanProses("Simpan transaksi cancel sukses")
            ' Both booking list grids are refreshed before this form is disposed.
            frmBookingList.IsiGridCancel()
            frmBookingList.IsiGrid2021()
            Me.Dispose()
        Else
            ' This path has no minimum check. A non-numeric amount makes CDbl throw, and the outer
            ' Catch returns after the remark has already been updated.
            sSql = "update sysoffice_prebooking set remark='CANCEL' where TicketNumber=@TicketNumber"
            Dim CMDRemark As New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL)
            CMDRemark.Parameters.AddWithValue("@TicketNumber", txtNomerTiket.Text)
            JalankanPerintah(CMDRemark)
            GeneratePendapatanCancel(txtNomerTiket.Text, cmbPaymentType.Text, CDbl(txtNominal.Text), txtAgent.Text)

            Dim CMDHapusView As New MySql.Data.MySqlClient.MySqlCommand("delete from sysoffice_checkin_view where TicketNumber=@TicketNumber", ObjKoneksiMySQL)
            CMDHapusView.Parameters.AddWithValue("@TicketNumber", txtNomerTiket.Text)
            JalankanPerintah(CMDHapusView)
            SimpanViewCheckin(TanggalBrgkt, txtTime.Text, txtNomerTiket.Text)

            Dim nomerTiket As String = txtNomerTiket.Text
            ' Drops the last character, so "ABCDEFGHIJ" becomes "ABCDEFGHI". An empty ticket
            ' number makes Remove throw, which lands in the outer Catch.
            nomerTiket = nomerTiket.Trim().Remove(nomerTiket.Length - 1)

            ' Clears status_return on the shorter ticket number derived above, not on the ticket
            ' being cancelled.
            sSql = "update sysoffice_prebooking set status_return='TIDAK' where TicketNumber=@TicketNumber"
            Dim CMDReturn As New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL)
            CMDReturn.Parameters.AddWithValue("@TicketNumber", nomerTiket)
            JalankanPerintah(CMDReturn)

            Dim pesan As String = "Transaksi Cancel," &
            "<br>" & "<br>" & "<br>" &
            "Rincian Transaksi : " &
            "<br>" & "<br>" & "<br>" &
           "Booking Date   : <b>" & txtBookingDate.Text & "</b>" &
           "<br>" & "Ticket Number   : <b>" & txtNomerTiket.Text & "</b>" &
           "<br>" & "Depart   : <b>" & txtDepart.Text & "," & txtTime.Text & "</b>" &
           "<br>" & "Downpayment   : " & txtJumlahDP.Text &
           "<br>" & "Extra Charge   : " & txtHargaExtraCharge.Text &
           "<br>" & "<br>" & "<b>Nominal Cancellation : </b>" & txtNominal.Text &
            "<br>" & "<br>" & "<br>" & "<br>" & "<br>" & "Regards" & "<br>" & "Harbor Express Lines" & "<br>" & "Jl. Contoh No.1, Kota Contoh 00000" & "<br>" & "https://booking.example/"

            kirimEmail("reports@office.example", "Transaksi Cancel", pesan)

            PesanProses("Simpan transaksi cancel sukses")
            frmBookingList.IsiGridCancel()
            frmBookingList.IsiGrid2021()
            Me.Dispose()

        End If
        Catch ex As Exception
            Return
        End Try

    End Sub
    ''' <summary>
    ''' Opens the shared connection for a single command and always closes it. Errors are shown and
    ''' then rethrown, so the caller's sequence stops at the failing step.
    ''' </summary>
    Private Sub JalankanPerintah(ByVal CMD As MySql.Data.MySqlClient.MySqlCommand)
        Try
            ObjKoneksiMySQL.Open()
            CMD.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
            Throw
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Turns the agent's four flags into payment type ids 1 to 4, with 0 for any flag that is off,
    ''' and lists the matching sysoffice_PaymenType rows in the combo.
    ''' </summary>
    Private Sub txtAgent_EditValueChanged(sender As Object, e As EventArgs) Handles txtAgent.EditValueChanged

        Dim CashID, CreditID, SaldoId, AccountId, CashFlag, CreditFlag, SaldoFlag, AccountFlag As Int32
        Dim hasil As Decimal = GetSisaSaldoAgent(txtAgent.Text)
        Dim PilTipeBayar, PilTipeBayar2 As String
        PilTipeBayar2 = ""
        PilTipeBayar = ""
        Try
            sSql = "select isCash, isCredit,isSaldo, isAccount,telp  from sysoffice_agent where nama_agent=@nama_agent "
            Dim cmd As New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@nama_agent", txtAgent.Text)
            ObjKoneksiMySQL.Open()
            Dim dr As MySql.Data.MySqlClient.MySqlDataReader = cmd.ExecuteReader
            ' If no agent row matches, all flags stay 0 and only the balance branch below can add
            ' ids.
            If dr.Read Then
                CashFlag = dr(0)
                CreditFlag = dr(1)
                SaldoFlag = dr(2)
                AccountFlag = dr(3)
            End If
            If (CashFlag = 1) Then
                CashID = 1
            End If
            If (CreditFlag = 1) Then
                CreditID = 2
            End If
            If (SaldoFlag = 1) Then
                SaldoId = 3
            End If
            If (AccountFlag = 1) Then
                AccountId = 4
            End If

            ' A positive remaining balance maps both Saldo and Account to id 4. Otherwise an
            ' account agent gets id 3 for both. Cash and Saldo flags with balance 0 give
            ' ('1','0','3','0'); with a positive balance they give ('1','0','4','4').
            If hasil > 0 Then
                SaldoId = 4
                AccountId = 4
            Else
                If AccountFlag = 1 Then
                    SaldoId = 3
                    AccountId = 3
                End If
            End If

            ' Only integer ids are concatenated into the IN list, never user text.
            PilTipeBayar = "SELECT PaymentType as id, PaymentType as name FROM sysoffice_PaymenType where id in ('" & CashID & "','" & CreditID & "','" & SaldoId & "','" & AccountId & "')"
            PilTipeBayar2 = "SELECT PaymentType as id, PaymentType as name FROM sysoffice_PaymenType where id in ('" & CashID & "','" & CreditID & "','" & SaldoId & "','" & AccountId & "')"
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        'retrieve data tipe bayar
        cmbPaymentType.Properties.Items.Clear()

        IsiCombobox(cmbPaymentType, PilTipeBayar)
    End Sub

    ''' <summary>
    ''' Regroups the amount with thousands separators and moves the caret to the end. CLng rounds
    ''' decimals, so 1500.6 shows as "1,501". Empty or non-numeric text is left unchanged.
    ''' </summary>
    Private Sub txtNominal_EditValueChanged(sender As Object, e As EventArgs) Handles txtNominal.EditValueChanged
        If txtNominal.Text = "" Or Not IsNumeric(txtNominal.Text) Then
            Exit Sub
        End If
        Dim s As Long = CLng(txtNominal.Text)
        txtNominal.Text = Format(s, "##,##0")
        txtNominal.SelectionStart = Len(txtNominal.Text)
    End Sub

    ''' <summary>
    ''' Same regrouping as txtNominal, applied to the down payment display.
    ''' </summary>
    Private Sub txtJumlahDP_EditValueChanged(sender As Object, e As EventArgs) Handles txtJumlahDP.EditValueChanged
        If txtJumlahDP.Text = "" Or Not IsNumeric(txtJumlahDP.Text) Then
            Exit Sub
        End If
        Dim s As Long = CLng(txtJumlahDP.Text)
        txtJumlahDP.Text = Format(s, "##,##0")
        txtJumlahDP.SelectionStart = Len(txtJumlahDP.Text)
    End Sub

    ''' <summary>
    ''' Saldo is refused for agents for which isAdaDiskonSaldo is false. When the amount exceeds the
    ''' balance, the same isAccount rule as in the save handler decides whether Saldo stays or
    ''' reverts to Cash.
    ''' </summary>
    Private Sub cmbPaymentType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbPaymentType.SelectedIndexChanged
        If cmbPaymentType.Text = "Saldo" Then
            If Not isAdaDiskonSaldo(txtAgent.Text) Then
                Peringatan("Agent ini tidak memiliki saldo, tidak dapat menggunakan mode pembayaran ini")
                cmbPaymentType.Text = "Cash"
                Exit Sub
            End If
            If txtNominal.Text > Convert.ToDouble(GetJumlahSaldo(txtAgent.Text)) Then
                If isAccount(txtAgent.Text) = -1 Then
                    Peringatan("Saldo tidak mencukupi, sisanya akan masuk ke account.")
                Else
                    Peringatan("Saldo tidak mencukupi, silahkan gunakan metode pembayaran yang lain.")
                    cmbPaymentType.Text = "Cash"
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Same regrouping for the extra charge text, which the cancel email then shows as displayed.
    ''' </summary>
    Private Sub txtHargaExtraCharge_EditValueChanged(sender As Object, e As EventArgs) Handles txtHargaExtraCharge.EditValueChanged

        If txtHargaExtraCharge.Text = "" Or Not IsNumeric(txtHargaExtraCharge.Text) Then
            Exit Sub
        End If
        Dim s As Long = CLng(txtHargaExtraCharge.Text)
        txtHargaExtraCharge.Text = Format(s, "##,##0")
        txtHargaExtraCharge.SelectionStart = Len(txtHargaExtraCharge.Text)

    End Sub
End Class
