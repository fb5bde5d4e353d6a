' Deletes or posts a single ticket or cargo booking, chosen by the shared TiketNomerPushAcc value
' and routed by EksekusiPilih: "Tiket" uses the sysoffice_checkin path, and any other value uses
' the cargo path. The delete button needs a Yes answer and the "Owner" role. The push button calls
' one of the two generators, which read the booking, split its paid amount by payment type, then
' replace the ticket's rows in sysoffice_pendapatan with one newly inserted row. Both buttons
' refresh frmMonitoringAcc's two grids afterwards. PushGagal links the push button to the
' generators: it is cleared before a push and set when the booking is missing or reading it
' throws.
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Public Class frmKonfirmMonitoringAcc

    ''' <summary>
    ''' Failure flag for the current push. SimpleButton4_Click sets it False and the generators only
    ''' ever set it True, so after a push it tells whether a generator stopped early.
    ''' </summary>
    Private PushGagal As Boolean

    ''' <summary>
    ''' Removes the selected booking after a Yes answer, but only when StatusUserLogin is "Owner".
    ''' Any other role gets a warning, and nothing is deleted or refreshed.
    ''' </summary>
    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        Dim NoTIcket As String
        NoTIcket = TiketNomerPushAcc

        If XtraMessageBox.Show("Yakin hapus data ini ?", "Konfirmasi", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
            If StatusUserLogin = "Owner" Then
                ' Only the exact value "Tiket" takes the check-in path. Every other EksekusiPilih
                ' value is treated as cargo.
                If EksekusiPilih = "Tiket" Then
                    ' SqlText escapes the number before it is concatenated inside the quoted
                    ' literal.
                    sSql = "delete from sysoffice_checkin  where TicketNumber ='" & SqlText(NoTIcket) & "'"
                    EksekusiQuery(sSql)
                Else
                    ' A cargo booking is stored in two tables, so the header rows are deleted
                    ' first and the matching detail rows second.
                    sSql = "delete from sysoffice_cargoonly  where TicketNumber  ='" & SqlText(NoTIcket) & "'"
                    EksekusiQuery(sSql)

                    sSql = "delete from sysoffice_cargoonly_detail  where TicketNumber  ='" & SqlText(NoTIcket) & "'"
                    EksekusiQuery(sSql)
                End If
                ' Both grids are refreshed whichever table was touched, so the monitoring form
                ' reflects the deletion in either branch.
                frmMonitoringAcc.IsiGridCargo()
                frmMonitoringAcc.IsiGridTiket()
            Else
                Peringatan("Fitur ini hanya bisa digunakan oleh Owner")
            End If


        End If
    End Sub

    ''' <summary>
    ''' Asks for confirmation, then dispatches to the ticket or cargo generator using the same
    ''' EksekusiPilih switch as the delete button.
    ''' </summary>
    Private Sub SimpleButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton4.Click
        If XtraMessageBox.Show("Push Data ini ke Pendapatan?", "Konfirmasi", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
            ' Cleared here because the generators can only set the flag, never clear it.
            PushGagal = False
            If EksekusiPilih = "Tiket" Then
                GeneratePendapatan2022(TiketNomerPushAcc)
            Else
                GeneratePendapatanCargo2022(TiketNomerPushAcc)
            End If
            ' The grids refresh even after a failed push. Only the success message depends on the
            ' flag.
            frmMonitoringAcc.IsiGridCargo()
            frmMonitoringAcc.IsiGridTiket()
            If Not PushGagal Then PesanProses("Proses push sukses")

        End If
    End Sub


    ''' <summary>
    ''' Disposing closes the form; nothing is saved on this path.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Builds the row for a passenger ticket. It reads the booking and assigns the paid amount to
    ''' one payment column, then compares that amount with GrandTotal to get the shortfall or
    ''' overpayment. It splits GrandTotal into SplitBoat_TripID, splitHotel_TripID and HargaBBY
    ''' according to TipeTrip. Finally it deletes any existing rows for the ticket and inserts one
    ''' new row.
    ''' </summary>
    Sub GeneratePendapatan2022(ByVal TicketNumber As String)
        Dim BookingDate, TicketDate, Departure, TimeDeparture, NumWNA, NumWNI, GrandTotal, HargaPelengkap, PassangerName, PushDataToHotel As String
        Dim NumFoc, NumGuide, numBaby As Integer
        Dim HargaTiketOnly As Decimal
        Dim JumlahTiket, JumlahCargo As Integer
        Dim TotalItemCargo As Integer
        Dim HargaCargo, TotalQty_Cargo, Bank As String
        Dim TotalPushItem As Decimal
        JumlahCargo = 0
        Dim HargaSewaBoat, HargaDriver, GrandTotalCargo As Decimal
        Dim jumlahQtyItemTransit As Integer
        Dim HargaTransitTotal As Decimal

        Dim TotalCash, TotalDebit, TotalTransferBRI As Decimal
        Dim unitPrice_Rate, Total_Rate, PinPointPickupDep, Nationality, Agent, BookedBy As String
        Dim UnitKey As String
        Dim DropOffPenerima As String
        Dim DownPayment, nominal_dp_bri, nominal_dp_BCA As Decimal
        Dim paymenttype_DP As String
        Dim NumWNA_adult, NumWNA_child, NumWNI_adult, NumWNI_child As Integer
        Dim groupserver_server As String
        Dim GrandTotal_Transport As Decimal

        Dim comp_RTN, TambahanHarga, TambahanKeterangan, Harga_KLOTER As String
        Dim strcount As Integer
        Dim namaHotel As String
        Dim hargahotel As Decimal
        Dim SplitBoat_TripID, splitHotel_TripID As Decimal

        Dim totalHargaExtra As Decimal
        Dim ServerID, RumusHargaBBY, TempRumusHargaBBY, TipeTrip, Nama_Extra, Qty_Extra, harga_Extra, totalHargaExtraPerItem As String
        Dim statusSpeedBoat As Boolean
        Dim Selisih, KelebihanBayar, TotalHargaTiket As Decimal
        Dim ipaddress As String
        statusSpeedBoat = False
        Dim bonusBBY, totalBBY, paymentExtra, ActualBBYExraPushData, bankExtra As String
        Dim satuan, hargaSParator, nilaiBBy, SingleRouteName, ReturnRouteName As String
        Dim AdditionalCharges, SisaPembayaranBBY, HargaBBY, KelebihanBBY As Decimal
        Dim PaymentType, statusReturn As String
        Dim ActualBBY_PushData As Boolean

        HargaSewaBoat = 0
        ipaddress = ""
        DownPayment = 0
        nominal_dp_bri = 0
        nominal_dp_BCA = 0
        paymenttype_DP = ""
        HargaTiketOnly = 0
        TotalHargaTiket = 0


        ' Only the row with TicketNumber_Count=1 is read, so that row alone supplies the totals
        ' for the whole ticket.
        sSql = "select * from sysoffice_checkin where TicketNumber=@TicketNumber and TicketNumber_Count=1"
        Dim cmd As MySqlCommand
        Dim HRD As MySqlDataReader
        Try
            cmd = New MySqlCommand(sSql, ObjKoneksiMySQL2)
            cmd.Parameters.AddWithValue("@TicketNumber", TicketNumber)
            ' The shared connection is opened here and closed in Finally, which also runs when
            ' Exit Sub leaves the Try. It is therefore closed before the later lookups and
            ' EksekusiQuery calls.
            ObjKoneksiMySQL2.Open()
            HRD = cmd.ExecuteReader
            If HRD.Read Then
                ' Each column is converted implicitly from the reader value. A DBNull in any of
                ' these columns raises an exception, which the Catch shows as a message and
                ' records as a failed push.
                BookingDate = HRD.Item("BookingDate")
                TipeTrip = HRD.Item("TipeTrip")
                Agent = HRD.Item("Agent")
                BookedBy = HRD.Item("BookedBy")
                NumWNA_adult = HRD.Item("numWNA_Adult")
                NumWNA_child = HRD.Item("numWNA_Child")
                NumWNI_adult = HRD.Item("numWNI_Adult")
                NumWNI_child = HRD.Item("numWNI_Child")
                NumFoc = HRD.Item("numFOC")
                NumGuide = HRD.Item("numGuide")
                numBaby = HRD.Item("NumBaby")
                ServerID = HRD.Item("ServerID")
                ipaddress = HRD.Item("srcServer")
                ' A srcServer value starting with "A" sets statusSpeedBoat. Later this zeroes the
                ' boat split for day trips and adds " (Act Only)" to the stored trip type.
                If Mid(ipaddress, 1, 1) = "A" Then
                    statusSpeedBoat = True
                Else
                    statusSpeedBoat = False
                End If
                Departure = HRD.Item("Departure")
                ' TicketDate is the date of the push, not a column of the booking.
                TicketDate = Format(Now(), "yyyy-MM-dd")
                TimeDeparture = HRD.Item("TimeDeparture")
                PassangerName = HRD.Item("PassangerName")
                Nationality = HRD.Item("Nationality")
                statusReturn = HRD.Item("status_return")
                PinPointPickupDep = HRD.Item("PinPointPickupDep")
                DropOffPenerima = HRD.Item("DropOffDep")

                totalHargaExtra = HRD.Item("TotalHargaExtra")
                AdditionalCharges = HRD.Item("AdditionalCharges")
                GrandTotalCargo = HRD.Item("GrandTotalCargo")
                GrandTotal_Transport = HRD.Item("GrandTotal")
                GrandTotalCargo = HRD.Item("GrandTotalCargo")
                PaymentType = HRD.Item("PaymentType")
                Bank = HRD.Item("bank")

                ' The paid amount goes into exactly one column chosen by PaymentType: Cash to
                ' TotalCash, BANK BCA to TotalDebit and BANK BRI to TotalTransferBRI. Account goes
                ' to none of them. Any other PaymentType keeps the amount assigned here in
                ' TotalCash, with the other two left at their default 0.
                TotalCash = HRD.Item("TotalHargaTIket")
                If PaymentType = "Cash" Then
                    TotalCash = HRD.Item("TotalHargaTIket")
                    TotalDebit = 0
                    TotalTransferBRI = 0
                ElseIf PaymentType = "Account" Then
                    TotalCash = 0
                    TotalDebit = 0
                    TotalTransferBRI = 0
                ElseIf PaymentType = "BANK BRI" Then
                    TotalCash = 0
                    TotalDebit = 0
                    TotalTransferBRI = HRD.Item("TotalHargaTIket")
                ElseIf PaymentType = "BANK BCA" Then
                    TotalCash = 0
                    TotalDebit = HRD.Item("TotalHargaTIket")
                    TotalTransferBRI = 0
                End If
                TotalHargaTiket = TotalCash + TotalDebit + TotalTransferBRI
                ' Example: GrandTotal 500000 paid 450000 by BANK BRI gives TotalHargaTiket 450000,
                ' Selisih 50000 and KelebihanBayar 0. With Account the paid sum is 0, so Selisih
                ' equals the whole GrandTotal.
                If GrandTotal_Transport = TotalHargaTiket Then
                    KelebihanBayar = 0
                    Selisih = 0
                ElseIf GrandTotal_Transport > TotalHargaTiket Then
                    KelebihanBayar = 0
                    Selisih = GrandTotal_Transport - TotalHargaTiket
                ElseIf GrandTotal_Transport < TotalHargaTiket Then
                    KelebihanBayar = TotalHargaTiket - GrandTotal_Transport
                    Selisih = 0
                End If
                ' The same shortfall and overpayment are written again into the two BBY columns
                ' near the end of the insert.
                SisaPembayaranBBY = Selisih
                KelebihanBBY = KelebihanBayar

                paymenttype_DP = HRD.Item("paymenttype_DP")
                DownPayment = HRD.Item("downpayment")
                nominal_dp_BCA = HRD.Item("nominal_DP_BCA")
                nominal_dp_bri = HRD.Item("nominal_DP_BRI")


            Else
                Peringatan("Ticket Number tidak ditemukan")
                PushGagal = True
                Exit Sub
            End If

            HRD.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            PushGagal = True
            Exit Sub
        Finally
            ObjKoneksiMySQL2.Close()
        End Try


        ' The cargo count comes from a separate lookup made after the connection is closed.
        JumlahCargo = GetJumlahCargo(TicketNumber)
        If Departure = "Sanur" Then
            If PinPointPickupDep <> "OT" Then
                PushDataToHotel = "YA"
            Else
                PushDataToHotel = "TIDAK"
            End If
        Else
            If DropOffPenerima <> "OT" Then
                PushDataToHotel = "YA"
            Else
                PushDataToHotel = "TIDAK"
            End If
        End If


        ' Example for One Day Trip: GrandTotal 1000000, extras 100000, additional charges 50000
        ' and a boat split of 300000 give HargaBBY 550000. With statusSpeedBoat the boat split is
        ' 0 and HargaBBY becomes 850000. Ticket-only trips put the remainder in SplitBoat_TripID
        ' and leave HargaBBY at 0. Any TipeTrip not listed leaves all three split values at 0.
        If TipeTrip = "Ticket Only (Stay)" Or TipeTrip = "Ticket Only Return Today" Then
            SplitBoat_TripID = GrandTotal_Transport - (totalHargaExtra + AdditionalCharges)
        ElseIf TipeTrip = "Snorkeling Trip" Or TipeTrip = "One Day Trip" Or TipeTrip = "Nusa Penida West Trip" Or TipeTrip = "Nusa Ceningan Trip" Then
            If statusSpeedBoat <> True Then
                SplitBoat_TripID = GetSplitBoat(Agent, NumWNA_adult, NumWNA_child)
            Else
                SplitBoat_TripID = 0
            End If
            HargaBBY = GrandTotal_Transport - (SplitBoat_TripID + totalHargaExtra + AdditionalCharges)
        ElseIf TipeTrip = "Stay Well Package" Or TipeTrip = "Nusa Penida Twin Islands" Then
            ' Package trips subtract both the boat split and the hotel split, each looked up by
            ' agent and the foreign adult and child counts. This branch does not check
            ' statusSpeedBoat.
            SplitBoat_TripID = GetSplitBoat(Agent, NumWNA_adult, NumWNA_child)
            splitHotel_TripID = GetSplitHotel(Agent, NumWNA_adult, NumWNA_child)

            HargaBBY = GrandTotal_Transport - (SplitBoat_TripID + splitHotel_TripID + totalHargaExtra + AdditionalCharges)
        End If

        HargaTiketOnly = 0

        ' This check comes after the split, so the suffix changes only the stored trip label and
        ' not which branch ran above.
        If Mid(ipaddress, 1, 1) = "A" Then
            TipeTrip = TipeTrip + " (Act Only)"
        End If

        ' Existing rows for the ticket are removed first, so pushing the same ticket again
        ' replaces its row instead of adding a second one.
        sSql = "delete from sysoffice_pendapatan where ticket_number='" & SqlText(TicketNumber) & "'"
        EksekusiQuery(sSql)
        ' Ticket numbers longer than nine characters have all three split values zeroed.
        ' GrandTotal and the payment columns are still written as computed.
        If Len(TicketNumber) > 9 Then
            SplitBoat_TripID = 0
            HargaBBY = 0
            splitHotel_TripID = 0
        End If
        comp_RTN = ""

        ' Any status_return other than "YA" is stored as one-way. The label is saved as "TipeTrip
        ' / RTN" or "TipeTrip / OW".
        If statusReturn = "YA" Then
            comp_RTN = "RTN"
        Else
            comp_RTN = "OW"
        End If

        TotalPushItem = 0

        ' The values list is positional, so its order must match the column order of
        ' sysoffice_pendapatan. After KelebihanBayar come fixed dates, 'None', 'TEMP-INV' and
        ' zeros, then the two BBY amounts, now(), ServerID and BookedBy.
        sSql = "insert into sysoffice_pendapatan values ('','" & TicketDate & "','" & SqlText(Departure) & "','" & SqlText(TimeDeparture) & "','" & SqlText(TicketNumber) & "','" & SqlText(PassangerName) & "','" & NumWNA_adult & "','" & NumWNA_child & "','" & NumWNI_adult & "','" & NumWNI_child & "','" & NumFoc & "','" & NumGuide & "','" & numBaby & "','" & JumlahCargo & "','" & SqlText(TipeTrip) & " / " & comp_RTN & "','" & SqlText(Nationality) & "','" & SqlText(Agent) & "','" & SplitBoat_TripID & "','" & HargaBBY & "','" & splitHotel_TripID & "','" & GrandTotalCargo & "','" & totalHargaExtra & "','" & AdditionalCharges & "','" & HargaTiketOnly & "','" & GrandTotal_Transport & "','" & DownPayment & "','" & nominal_dp_BCA & "','" & nominal_dp_bri & "','" & TotalCash & "','" & TotalDebit & "','" & TotalTransferBRI & "','" & TotalPushItem & "','" & Selisih & "','" & KelebihanBayar & "','1990-01-01','None','TEMP-INV','0','0','0','By ME','1990-01-01','0','0','0','0','0','1990-01-01','" & SisaPembayaranBBY & "','" & KelebihanBBY & "','',now(),'" & SqlText(ServerID) & "','" & SqlText(BookedBy) & "')"

        EksekusiQuery(sSql)

    End Sub


    ''' <summary>
    ''' The cargo version of the ticket generator. It reads the booking from sysoffice_cargoonly and
    ''' uses its GrandTotal both as the cargo total and as the amount paid. It then replaces the
    ''' ticket's sysoffice_pendapatan rows with one row whose passenger counts and trip splits are
    ''' zero.
    ''' </summary>
    Sub GeneratePendapatanCargo2022(ByVal TicketNumber As String)
        Dim BookingDate, TicketDate, Departure, TimeDeparture, PassangerName, TipeTrip As String
        Dim JumlahTiket, JumlahCargo As Integer
        Dim TotalItemCargo As Integer
        Dim HargaCargo, Bank As String
        Dim TotalQty_Cargo As Decimal
        Dim TotalPushItem As Decimal
        JumlahCargo = 0
        Dim HargaSewaBoat, HargaDriver, GrandTotalCargo As Decimal
        Dim jumlahQtyItemTransit As Integer
        Dim HargaTransitTotal As Decimal
        Dim TotalCash, TotalDebit, TotalTransferBRI As Decimal
        Dim unitPrice_Rate, Total_Rate, PinPointPickupDep, Agent, Nationality, BookedBy As String
        Dim NumFoc, NumGuide, numBaby As Integer
        Dim NumWNA_adult, NumWNA_child, NumWNI_adult, NumWNI_child As Integer
        Dim UnitKey, DropOffPenerima, Pengirim, serverID As String
        Dim DownPayment, nominal_dp_bri, nominal_dp_BCA As Decimal
        Dim paymenttype_DP As String
        Dim paymentExtra, PaymentType As String
        Dim satuan, hargaSParator, nilaiBBy As String
        Dim AdditionalCharges, SisaPembayaranBBY, HargaBBY, Selisih, TotalHargaTiket As Decimal
        Dim HargaTiketOnly, totalHargaExtra, HargaHotel As Decimal
        Dim ActualBBY_PushData As Boolean
        SisaPembayaranBBY = 0
        HargaBBY = 0
        HargaTransitTotal = 0
        DownPayment = 0
        paymenttype_DP = ""
        HargaTiketOnly = 0
        totalHargaExtra = 0
        HargaHotel = 0

        sSql = "select * from sysoffice_cargoonly where TicketNumber=@TicketNumber"
        Dim cmd As MySqlCommand
        Dim HRD As MySqlDataReader
        Try
            cmd = New MySqlCommand(sSql, ObjKoneksiMySQL2)
            cmd.Parameters.AddWithValue("@TicketNumber", TicketNumber)
            ObjKoneksiMySQL2.Open()
            HRD = cmd.ExecuteReader
            If HRD.Read Then
                BookingDate = HRD.Item("BookingDate")
                PassangerName = "CARGO"

                Agent = HRD.Item("Agent")
                serverID = HRD.Item("server")
                NumWNA_adult = 0
                NumWNA_child = 0
                NumWNI_adult = 0
                NumWNI_child = 0
                NumFoc = 0
                NumGuide = 0
                numBaby = 0
                ' JumlahItem supplies the cargo count directly, where the ticket path uses a
                ' lookup.
                JumlahCargo = HRD.Item("JumlahItem")

                Departure = HRD.Item("Departure")
                TicketDate = HRD.Item("DateDeparture")
                TicketDate = Format(Now(), "yyyy-MM-dd")
                TimeDeparture = HRD.Item("Time")
                ' UnitKey joins Penerima and Pengirim with " / ". It is stored in the slot where
                ' the ticket path stores the passenger name.
                UnitKey = HRD.Item("Penerima") & " / " & HRD.Item("Pengirim")
                Pengirim = HRD.Item("Pengirim")
                TipeTrip = "Cargo"
                paymentExtra = "TIDAK"
                nilaiBBy = ""
                Nationality = ""
                HargaSewaBoat = 0
                HargaDriver = 0
                TotalQty_Cargo = 0

                GrandTotalCargo = HRD.Item("GrandTotal")
                TotalQty_Cargo = HRD.Item("GrandTotal")

                PaymentType = HRD.Item("PaymentType")
                Bank = ""
                ' The same payment-type split as for tickets, applied to GrandTotal.
                TotalCash = HRD.Item("GrandTotal")

                If PaymentType = "Cash" Then
                    TotalCash = HRD.Item("GrandTotal")
                    TotalDebit = 0
                    TotalTransferBRI = 0
                ElseIf PaymentType = "Account" Then
                    TotalCash = 0
                    TotalDebit = 0
                    TotalTransferBRI = 0
                ElseIf PaymentType = "BANK BRI" Then
                    TotalCash = 0
                    TotalDebit = 0
                    TotalTransferBRI = HRD.Item("GrandTotal")
                ElseIf PaymentType = "BANK BCA" Then
                    TotalCash = 0
                    TotalDebit = HRD.Item("GrandTotal")
                    TotalTransferBRI = 0
                End If
                ' Because the paid amount is GrandTotal itself, Cash, BANK BRI, BANK BCA and any
                ' unrecognised type all give Selisih 0. Account gives a paid sum of 0, so for
                ' example GrandTotal 200000 gives Selisih 200000. Any overpayment is held in
                ' AdditionalCharges and copied to HargaBBY.
                TotalHargaTiket = TotalCash + TotalDebit + TotalTransferBRI
                If GrandTotalCargo = TotalHargaTiket Then
                    AdditionalCharges = 0
                    Selisih = 0
                ElseIf GrandTotalCargo > TotalHargaTiket Then
                    AdditionalCharges = 0
                    Selisih = GrandTotalCargo - TotalHargaTiket
                ElseIf GrandTotalCargo < TotalHargaTiket Then
                    AdditionalCharges = TotalHargaTiket - GrandTotalCargo
                    Selisih = 0
                End If
                SisaPembayaranBBY = Selisih
                HargaBBY = AdditionalCharges
                paymenttype_DP = HRD.Item("PaymentType")


                HargaTiketOnly = 0
                totalHargaExtra = 0
                HargaHotel = 0
            Else
                Peringatan("Ticket Number tidak ditemukan")
                PushGagal = True
                Exit Sub
            End If

            HRD.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            PushGagal = True
            Exit Sub
        Finally
            ObjKoneksiMySQL2.Close()
        End Try

        ' The text from GetDetailCargo is appended after the connection closes, so the stored name
        ' slot holds the Penerima / Pengirim pair followed by the detail summary.
        UnitKey = UnitKey & ", Detail Cargo : " & GetDetailCargo(TicketNumber)


        sSql = "delete from sysoffice_pendapatan where ticket_number='" & SqlText(TicketNumber) & "'"
        EksekusiQuery(sSql)

        TotalPushItem = 0
        ' Same positional layout as the ticket insert. The string CARGO takes the trip-label slot,
        ' Cargo takes the Nationality slot, and Pengirim fills the last column, which the ticket
        ' path fills with BookedBy.
        sSql = "insert into sysoffice_pendapatan values ('','" & TicketDate & "','" & SqlText(Departure) & "','" & SqlText(TimeDeparture) & "','" & SqlText(TicketNumber) & "','" & SqlText(UnitKey) & "','" & 0 & "','" & 0 & "','" & 0 & "','" & 0 & "','" & 0 & "','" & 0 & "','" & 0 & "','" & JumlahCargo & "','" & PassangerName & "','" & TipeTrip & "','" & SqlText(Agent) & "','" & 0 & "','" & 0 & "','" & 0 & "','" & TotalQty_Cargo & "','" & 0 & "','" & 0 & "','" & 0 & "','" & GrandTotalCargo & "','" & 0 & "','" & 0 & "','" & 0 & "','" & TotalCash & "','" & TotalDebit & "','" & TotalTransferBRI & "','" & TotalPushItem & "','" & Selisih & "','" & AdditionalCharges & "','1990-01-01','None','TEMP-INV','0','0','0','By ME','1990-01-01','0','0','0','0','0','1990-01-01','" & SisaPembayaranBBY & "','" & HargaBBY & "','',now(),'" & SqlText(serverID) & "','" & SqlText(Pengirim) & "')"
        EksekusiQuery(sSql)

    End Sub

    ''' <summary>
    ''' Returns an empty string for Nothing; otherwise returns MySqlHelper.EscapeString's escaped
    ''' form, for use inside single-quoted literals built by concatenation.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return MySqlHelper.EscapeString(value)
    End Function

End Class
