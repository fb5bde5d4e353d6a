' Cancels a passenger check-in identified by the shared ticket number `xTicketNumber`, and records
' what the cancellation earned. On load, the form reads the `sysoffice_checkin` row once. It fills
' the read-only display boxes and copies the remaining columns into private fields, which are
' later written back unchanged. Assigning the agent name during load fires
' `txtAgent_EditValueChanged`, which fills the payment-type list. Choosing a payment type then
' enables or disables the bank list. Saving checks the entered amount against the minimum computed
' at load, then runs four SQL statements in sequence, emails an HTML summary, refreshes three
' grids on the booking list and disposes the form.
Imports MySql.Data.MySqlClient
Imports DevExpress.Skins
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Layout
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraPrinting
''' <summary>
''' Form whose private fields act as a snapshot of the check-in row between `Load` and the save
''' click, so the update statement can rewrite the row without re-reading it.
''' </summary>
Public Class frmCancelPasCheckin

    ''' <summary>
    ''' `Load` resets this to zero at its end; the agent handler computes its balance in a local
    ''' variable of the same name instead of using this field.
    ''' </summary>
    Private Num_AmbilNetAgent As Decimal
    ''' <summary>
    ''' These string fields through `txtRemark` hold column values copied from the check-in row (or
    ''' "0" placeholders) and feed the `WHERE` key and `SET` values of the save update.
    ''' </summary>
    Private dtBookingDate As String
    Private txtTicketNumber As String
    Private cmbAgent As String
    Private cmbTrip As String
    Private txtBookedBy As String
    Private cmbAdaCargo As String
    Private txtNumWNAAdult As String
    Private txtNumWNAChild As String
    Private txtNumWNIADult As String
    Private txtNumWNICHild As String
    Private txtNumFOC As String
    Private txtNumGuide As String
    Private txtNumInfant As String
    Private cmbDepart As String
    Private cmbAdaReturn As String
    Private dtDateDepart As String
    Private cmbTimeDepart As String
    Private cmbPinPoinPickupDepart As String
    Private txtDriverPinPoinDepart As String
    Private cmbDropOffDepart As String
    Private txtDriverDropOffDepart As String
    Private txtNominalAdditional As String
    Private cmbPaymentTypeCollect As String
    Private TempJumlahCollect As String
    Private cmbBank As String
    Private txtNominalCargo As String
    Private txtEstimasiTotal As String
    Private txtSisaPembayaran As String
    Private txtHPBooked As String
    Private txtRemark As String
    ''' <summary>
    ''' Set to `True` by `Load` when the combined down payment shows as "0" or empty.
    ''' </summary>
    Private HilangkanDP As Boolean = False
    Private PassName As String
    ''' <summary>
    ''' Departure pickup price from the row, kept as `Decimal` despite its prefix; it is the basis
    ''' of the minimum cancellation amount.
    ''' </summary>
    Private txtNominalExtra As Decimal
    ''' <summary>
    ''' Sum of the three down-payment columns (general, BCA and BRI), kept numeric because the
    ''' matching text box holds formatted text.
    ''' </summary>
    Private TempDownPayment As Decimal
    ''' <summary>
    ''' Stays 0 unless the down payment exceeds the pickup price at save time, in which case the
    ''' whole down payment counts as cancellation income.
    ''' </summary>
    Private PendapatanDP As Decimal
    Private HargaPickupDepart As Decimal
    Private HargaPickupReturn As Decimal
    Private HargaTotalPickup As Decimal
    Private AdaReturn As String
    Private adaExtra As String
    Private WNA_Adult As Integer
    Private WNA_Child As Integer
    Private WNI_Adult As Integer
    Private WNI_Child As Integer
    ''' <summary>
    ''' Minimum cancellation amount: pickup price minus down payment, floored at zero.
    ''' </summary>
    Private TempTotalCancel As Decimal
    Private PendapatanCancel As Decimal
    Private PendapatanExtra As Decimal

    ''' <summary>
    ''' Returns an empty string for `Nothing`; otherwise `MySqlHelper.EscapeString` escapes quotes
    ''' and backslashes so the value can sit inside a quoted SQL literal. Numeric values in the save
    ''' statements are concatenated directly and do not pass through here.
    ''' </summary>
    Private Function EscapeSql(ByVal nilai As String) As String
        If nilai Is Nothing Then
            Return ""
        End If
        Return MySqlHelper.EscapeString(nilai)
    End Function

    Private Sub frmCancelPasCheckin_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Bank selection starts disabled and is only enabled by the payment-type handler for card
        ' or transfer payments.
        cmbBankDP.Enabled = False
        HilangkanDP = False
        sSql = "select * from sysoffice_checkin where TicketNumber=@TicketNumber"

        Try
            ' Uses the second shared connection; the agent handler uses `ObjKoneksiMySQL` instead,
            ' so both can be open during load.
            Dim command As New MySqlCommand(sSql, ObjKoneksiMySQL2)
            command.Parameters.AddWithValue("@TicketNumber", xTicketNumber)
            ObjKoneksiMySQL2.Open()
            Dim dataReader As MySqlDataReader = command.ExecuteReader

            If dataReader.Read Then


                txtBookingDate.Text = dataReader.Item("BookingDate").ToString
                txtDepart.Text = dataReader.Item("Departure").ToString
                ' Assigning the numeric sum converts it to text and fires the formatting handler,
                ' so the box ends up showing, for example, "1,500,000" rather than "1500000".
                txtJumlahDP.Text = dataReader.Item("downpayment") + dataReader.Item("nominal_DP_BCA") + dataReader.Item("nominal_DP_BRI")
                txtNomerTiket.Text = dataReader.Item("TicketNumber").ToString
                txtTime.Text = dataReader.Item("TimeDeparture").ToString
                txtPickup.Text = dataReader.Item("PinPointPickupDep").ToString
                txtHargaExtraCharge.Text = dataReader.Item("HargaPickupDepart").ToString

                ' A zero sum still formats as "0", so this test catches both a zero and an empty
                ' down payment after formatting.
                If txtJumlahDP.Text = "0" Or txtJumlahDP.Text = "" Then
                    HilangkanDP = True
                End If


                AdaReturn = dataReader.Item("status_return")

                ' `adaExtra` becomes "TIDAK" when the row has no extra charge total and "YA"
                ' otherwise.
                If dataReader.Item("TotalHargaExtra") = 0 Then
                    adaExtra = "TIDAK"
                Else
                    adaExtra = "YA"
                End If
                WNA_Adult = dataReader.Item("numWNA_Adult")
                WNA_Child = dataReader.Item("numWNA_Child")
                WNI_Adult = dataReader.Item("numWNI_Adult")
                WNI_Child = dataReader.Item("numWNI_Child")

                dtBookingDate = dataReader.Item("BookingDate").ToString
                txtTicketNumber = dataReader.Item("TicketNumber").ToString
                cmbAgent = dataReader.Item("Agent").ToString
                cmbTrip = dataReader.Item("TipeTrip").ToString
                txtBookedBy = dataReader.Item("BookedBy").ToString
                cmbAdaCargo = dataReader.Item("status_cargo").ToString
                ' Passenger counts are stored as "0" because the cancelled check-in is rewritten
                ' with no passengers.
                txtNumWNAAdult = 0
                txtNumWNAChild = 0
                txtNumWNIADult = 0
                txtNumWNICHild = 0
                txtNumFOC = 0
                txtNumGuide = 0
                txtNumInfant = 0

                cmbDepart = dataReader.Item("Departure").ToString
                cmbAdaReturn = dataReader.Item("status_return").ToString
                dtDateDepart = dataReader.Item("DateDeparture").ToString
                cmbTimeDepart = dataReader.Item("TimeDeparture").ToString
                cmbPinPoinPickupDepart = dataReader.Item("PinPointPickupDep").ToString
                txtDriverPinPoinDepart = dataReader.Item("DriverPinPointDep").ToString
                cmbDropOffDepart = dataReader.Item("DropOffDep").ToString
                txtDriverDropOffDepart = dataReader.Item("DriverDropOffDep").ToString
                txtNominalAdditional = 0
                ' Setting the text can fire `cmbPaymentType_SelectedIndexChanged`, which toggles
                ' the bank list.
                cmbPaymentType.Text = dataReader.Item("PaymentType").ToString
                TempJumlahCollect = dataReader.Item("TotalHargaTIket").ToString
                cmbBank = dataReader.Item("bank").ToString
                txtNominalCargo = 0
                txtEstimasiTotal = 0
                TempDownPayment = dataReader.Item("downpayment") + dataReader.Item("nominal_DP_BCA") + dataReader.Item("nominal_DP_BRI")
                txtNominalExtra = dataReader.Item("HargaPickupDepart")

                ' Example: a pickup price of 150,000 with a 100,000 down payment gives a minimum
                ' of 50,000; a 200,000 down payment gives -50,000, which the next step raises to
                ' 0.
                TempTotalCancel = txtNominalExtra - TempDownPayment

                If TempTotalCancel < 0 Then
                    TempTotalCancel = 0
                End If
                ' Showing the minimum as the default amount also runs the `txtNominal` formatting
                ' handler.
                txtNominal.Text = TempTotalCancel
                txtSisaPembayaran = 0
                txtHPBooked = dataReader.Item("handphone").ToString
                txtRemark = dataReader.Item("remark").ToString
                PassName = dataReader.Item("PassangerName").ToString
                ' Setting the agent name fires `txtAgent_EditValueChanged`, which clears and
                ' refills the payment-type list for that agent.
                txtAgent.Text = dataReader.Item("Agent").ToString
                HargaPickupDepart = dataReader.Item("HargaPickupDepart")
                HargaPickupReturn = dataReader.Item("HargaPickupReturn")
                HargaTotalPickup = dataReader.Item("TotalHargaExtra")
            Else
                Peringatan("Ticket Number tidak ditemukan")
            End If

            dataReader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs even after an exception, so the shared connection is not left open for the next
            ' `Open` call.
            ObjKoneksiMySQL2.Close()
        End Try

        Num_AmbilNetAgent = 0

    End Sub
    Private Sub frmCancelPasCheckin_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Reformats the box with thousands separators. Empty or non-numeric text is left as typed.
    ''' </summary>
    Private Sub txtJumlahDP_EditValueChanged(sender As Object, e As EventArgs) Handles txtJumlahDP.EditValueChanged
        If txtJumlahDP.Text = "" Or Not IsNumeric(txtJumlahDP.Text) Then
            Exit Sub
        Else
            ' The implicit conversion from the text to `Long` rounds away any fractional part
            ' before formatting.
            Dim txt As Long = txtJumlahDP.Text
            txtJumlahDP.Text = Format(txt, "##,##0")
            ' Rewriting `Text` would move the caret, so it is put back at the end to let typing
            ' continue naturally.
            txtJumlahDP.SelectionStart = Len(txtJumlahDP.Text)
        End If
    End Sub
    ''' <summary>
    ''' Same reformatting as the down-payment box, applied to the extra-charge display.
    ''' </summary>
    Private Sub txtHargaExtraCharge_EditValueChanged(sender As Object, e As EventArgs) Handles txtHargaExtraCharge.EditValueChanged
        If txtHargaExtraCharge.Text = "" Or Not IsNumeric(txtHargaExtraCharge.Text) Then
            Exit Sub
        Else
            Dim txt As Long = txtHargaExtraCharge.Text
            txtHargaExtraCharge.Text = Format(txt, "##,##0")
            txtHargaExtraCharge.SelectionStart = Len(txtHargaExtraCharge.Text)
        End If
    End Sub

    ''' <summary>
    ''' Same reformatting for the cancellation amount, which the save click later reads back with
    ''' `CDec` and `CDbl`.
    ''' </summary>
    Private Sub txtNominal_EditValueChanged(sender As Object, e As EventArgs) Handles txtNominal.EditValueChanged
        If txtNominal.Text = "" Or Not IsNumeric(txtNominal.Text) Then
            Exit Sub
        Else
            Dim txt As Long = txtNominal.Text
            txtNominal.Text = Format(txt, "##,##0")
            txtNominal.SelectionStart = Len(txtNominal.Text)
        End If
    End Sub

    Private Sub cmbPaymentType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbPaymentType.SelectedIndexChanged
        ' Only these two payment types need a bank; choosing one preselects the first bank. Any
        ' other type clears and disables the bank list, so an empty bank name is saved.
        If cmbPaymentType.Text = "Card (CC)" Or cmbPaymentType.Text = "Transfer" Then
            cmbBankDP.SelectedIndex = 0
            cmbBankDP.Enabled = True
        Else
            cmbBankDP.Text = ""
            cmbBankDP.Enabled = False
        End If
    End Sub

    Private Sub btnSimpanCancel_Click(sender As Object, e As EventArgs) Handles btnSimpanCancel.Click
        ' Example: a down payment of 200,000 against a pickup price of 150,000 makes
        ' `PendapatanDP` 200,000; otherwise it keeps its earlier value, which starts at 0.
        If TempDownPayment > txtNominalExtra Then
            PendapatanDP = TempDownPayment
        End If

        ' txtNominal.Text holds the "##,##0" formatted text and is converted with CDec for the
        ' numeric comparison. Empty or non-numeric text is treated as below the minimum.
        If Not IsNumeric(txtNominal.Text) OrElse CDec(txtNominal.Text) < TempTotalCancel Then
            Peringatan("Nominal cancel minimum adalah Rp. " & TempTotalCancel)
        Else


            PendapatanExtra = txtNominalExtra
            ' Income is the amount paid above the minimum, plus any down payment counted above.
            ' Example: minimum 50,000 and entered 80,000 gives 30,000. With minimum 0, entered
            ' 50,000 and `PendapatanDP` 200,000, it gives 250,000.
            PendapatanCancel = (txtNominal.Text - TempTotalCancel) + PendapatanDP

            ' Cancel record columns: an empty first value, ticket number, server time from
            ' `now()`, entered amount, computed income, payment type, bank and login code.
            sSql = "insert into sysoffice_transaksi_cancel values ('','" & EscapeSql(xTicketNumber) & "',now(),'" & CDbl(txtNominal.Text) & "','" & CDbl(PendapatanCancel) & "','" & EscapeSql(cmbPaymentType.Text) & "','" & EscapeSql(cmbBankDP.Text) & "','" & EscapeSql(xKodeLogin) & "')"

            ' Each statement runs through its own `EksekusiQuery` call, so a later failure does
            ' not undo the rows already written.
            EksekusiQuery(sSql)

            ' Rewrites the check-in row as cancelled. All passenger counts, ticket prices and
            ' payment totals become zero, and only the departure pickup price remains as extra
            ' charge and grand total. The entered amount is stored as `nominal_refund`. The row is
            ' keyed by the ticket number read at load.
            sSql = " update sysoffice_checkin set " &
                    "TipeTrip='" & EscapeSql(cmbTrip) & "', " &
                    "BookedBy='" & EscapeSql(txtBookedBy) & "', " &
                    "Agent='" & EscapeSql(cmbAgent) & "', " &
                    " numWNA_Adult ='0', " &
                    "numWNA_Child='0', " &
                    "numWNI_Adult='0', " &
                    "numWNI_Child='0', " &
                    "numFOC='0', " &
                    "numGuide='0', " &
                    "NumBaby='0', " &
                    "Departure='" & EscapeSql(cmbDepart) & "', " &
                    "DateDeparture='" & EscapeSql(dtDateDepart) & "', " &
                    "TimeDeparture='" & EscapeSql(cmbTimeDepart) & "', " &
                    "PinPointPickupDep='" & EscapeSql(cmbPinPoinPickupDepart) & "', " &
                    " DriverPinPointDep='" & EscapeSql(txtDriverPinPoinDepart) & "', " &
                    "DropOffDep='" & EscapeSql(cmbDropOffDepart) & "', " &
                    "DriverDropOffDep='" & EscapeSql(txtDriverDropOffDepart) & "', " &
                    "status_return='" & EscapeSql(cmbAdaReturn) & "', " &
                    "status_cargo='" & EscapeSql(cmbAdaCargo) & "', " &
                    "PaymentType='" & EscapeSql(cmbPaymentType.Text) & "', " &
                    "ServerID='" & EscapeSql(xKodeLogin) & "', " &
                    "TotalHargaTIket='0', " &
                    "HargaPickupDepart='" & HargaPickupDepart & "'," &
                    "HargaPickupReturn='0', " &
                    "TotalHargaExtra='" & HargaPickupDepart & "', " &
                    "PaymentTypeExtra='" & EscapeSql(cmbPaymentType.Text) & "', " &
                    " GrandTotal='" & HargaPickupDepart & "', " &
                    "GrandTotalCargo='0', " &
                    "nominal_bayar_piutang='0', " &
                    "nominal_bayar_fee='0', " &
                    "AdditionalTypeExtra='0', " &
                    "AdditionalCharges='0', " &
                    "downpayment='0', " &
                    "sisabayar='0', " &
                    " jumlah_bayar='0', " &
                    " nominal_refund='" & CDbl(txtNominal.Text) & "' " &
                    " where TicketNumber='" & EscapeSql(txtTicketNumber) & "'"

            EksekusiQuery(sSql)

            ' Marked in a separate statement, keyed by the displayed ticket number, which `Load`
            ' filled from the same row.
            sSql = "update sysoffice_checkin set remark='CANCEL' where TicketNumber='" & EscapeSql(txtNomerTiket.Text) & "'"
            EksekusiQuery(sSql)

            ' Zeroes the revenue row for the ticket except the pickup price, which is kept as
            ' extra charge, total price and account amount. The computed income is stored as the
            ' cancellation fee.
            sSql = "  update sysoffice_pendapatan set wna_adult='0', wna_child='0', wni_adult='0', wni_child='0', foc='0',  " &
                    " guide='0', infant='0', cargo='0', nominal_boat=0, nominal_activity=0, nominal_hotel=0, nominal_cargo=0, " &
                    "nominal_extra_charge='" & HargaPickupDepart & "' ,nominal_additional=0, nominal_cancellatin_fee='" & PendapatanCancel & "', " &
                    "nominal_total_price ='" & HargaPickupDepart & "', nominal_fee=0,   nominal_account='" & HargaPickupDepart &
                    "' where ticket_number='" & EscapeSql(txtTicketNumber) & "'"
            EksekusiQuery(sSql)

            PesanProses("Simpan transaksi cancel sukses")

            ' HTML body built from the display boxes, so the amounts appear with the same
            ' thousands formatting the user saw.
            Dim laporan As String = "Transaksi Cancel,<br><br><br>" &
                                    "Rincian Transaksi : <br><br><br>" &
                                     "Booking Date   : <b>" + txtBookingDate.Text + "</b><br>" &
                                     "Ticket Number   : <b>" + txtNomerTiket.Text + "</b><br>" &
                                     "Depart   : <b>" + txtDepart.Text + "," + txtTime.Text + "</b><br>" &
                                     "Downpayment   : " + txtJumlahDP.Text + "<br>" &
                                     "Extra Charge   : " + txtHargaExtraCharge.Text + "<br><br>" &
                                     "<b>Nominal Cancellation : </b>" + txtNominal.Text + "<br><br><br><br>" &
                                     "Regards<br>Example Boat Co<br>Jl. Contoh No.1, Kota Contoh<br>https://www.company.example/"

            kirimEmail("reports@company.example", "Transaksi Cancel (Checkin)", laporan)


            ' Refreshes the booking list's cancel and 2021 grids so the cancelled ticket moves out
            ' of the active lists before this form is disposed.
            frmBookingList.IsiGridCancel()
            frmBookingList.IsiGrid2021()
            frmBookingList.IsiGridCheckin2021()
            Dispose()
        End If


    End Sub

    ''' <summary>
    ''' Rebuilds the payment-type choices from the agent's flags and remaining balance. Each allowed
    ''' method maps to a payment-type id (cash 1, credit 2, balance 3, account 4), and methods that
    ''' are not allowed stay 0.
    ''' </summary>
    Private Sub txtAgent_EditValueChanged(sender As Object, e As EventArgs) Handles txtAgent.EditValueChanged
        ' Remaining agent balance; it decides below whether the balance and account methods use id
        ' 4 or id 3.
        Dim Num_AmbilNetAgent As Decimal = GetSisaSaldoAgent(txtAgent.Text)
        Dim IndCash As Integer
        Dim IndCredit As Integer
        Dim IndSaldo As Integer
        Dim IndAccount As Integer

        Dim NumCash = 0
        Dim NumCredit = 0
        Dim NumSaldo = 0
        Dim NumAccount = 0

        Dim sSqlAbis As String = ""
        Dim sSqlPreferedPayment As String = ""

        Try
            sSql = "select isCash, isCredit,isSaldo, isAccount,telp  from sysoffice_agent where nama_agent=@nama_agent "
            Dim command As New MySqlCommand(sSql, ObjKoneksiMySQL)
            command.Parameters.AddWithValue("@nama_agent", txtAgent.Text)
            ObjKoneksiMySQL.Open()
            Dim dataReader As MySqlDataReader = command.ExecuteReader
            ' If no agent row matches, all flags stay 0 and the query below asks only for id 0.
            If dataReader.Read Then
                IndCash = dataReader(0)
                IndCredit = dataReader(1)
                IndSaldo = dataReader(2)
                IndAccount = dataReader(3)
            End If

            If IndCash = 1 Then
                NumCash = 1
            End If

            If IndCredit = 1 Then
                NumCredit = 2
            End If

            If IndSaldo = 1 Then
                NumSaldo = 3
            End If

            If IndAccount = 1 Then
                NumAccount = 4
            End If

            ' Example: an agent allowing cash and balance but not account gives ids
            ' ('1','0','3','0') with a zero balance. With a positive balance the list becomes
            ' ('1','0','4','4'), overriding the balance flag.
            If Num_AmbilNetAgent > 0 Then
                NumSaldo = 4
                NumAccount = 4
            Else
                If IndAccount = 1 Then
                    NumSaldo = 3
                    NumAccount = 3
                End If
            End If

            sSqlPreferedPayment = "SELECT PaymentType as id, PaymentType as name FROM sysoffice_PaymenType where id in ('" + NumCash.ToString + "','" + NumCredit.ToString + "','" + NumSaldo.ToString + "','" + NumAccount.ToString + "')"
            sSqlAbis = "SELECT PaymentType as id, PaymentType as name FROM sysoffice_PaymenType where id in ('" + NumCash.ToString + "','" + NumCredit.ToString + "','" + NumSaldo.ToString + "','" + NumAccount.ToString + "')"

            dataReader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        cmbPaymentType.Properties.Items.Clear()
        ' Runs after the connection is closed; the list is cleared first so the choices of a
        ' previously loaded agent do not remain.
        IsiCombobox(cmbPaymentType, sSqlAbis)
    End Sub
End Class
