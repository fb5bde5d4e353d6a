Imports System.Drawing.Printing
Imports MySql.Data.MySqlClient
Imports System.Windows.Forms
Imports System.IO
Imports Microsoft.Win32
Imports System.Net.Mail
Imports EASendMail

Partial Module Module1

    ''' <summary>
    ''' Builds the income row for one ticket. It reads the first sysoffice_checkin row with
    ''' TicketNumber_Count=1 on ObjKoneksiMySQL2 and splits the ticket price by PaymentType and the
    ''' down payment by paymenttype_DP. It compares their sum with GrandTotal and may take money
    ''' from the agent's saldo. It then works out the fees by service type, and finally deletes and
    ''' reinserts the ticket's sysoffice_pendapatan row. Every write waits until the reader's
    ''' connection is closed, because EksekusiPerintah opens that same connection again for each
    ''' command.
    ''' </summary>
    Public Sub GeneratePendapatan(ByVal TicketNumber As String, ByVal xNominalBoat As Decimal)
        Dim xSisaSaldoAgent, xSaldoAgent As Decimal
        Dim BookingDate, Departure, DateDeparture, NameofGuest, Nationality, DropOffDep As String
        Dim AdditionalCharges As Decimal
        Dim Agent, BookedBy, Service_Type As String
        Dim NumChild, NumBaby As Integer
        Dim dr As MySqlDataReader
        Dim NumAdult As Integer
        Dim GrandTotal, TanggungAgent As Decimal
        Dim GrandTotalDP As Decimal
        Dim NumAdultRet, NumChildRet As Integer
        Dim NumFoc, NumGuide As Integer
        Dim NumCargo As Integer = 0
        Dim xGrandTotalCargo As Decimal
        Dim PaymentType, PickTimeReturn As String
        Dim TotalHargaTiketType1 As Decimal
        Dim PickupFromPendapatan As String
        Dim sStaffName As String
        Dim xTotalHargaVAT As Decimal
        Dim xNominalBCA As Decimal
        Dim xNominalBRI As Decimal
        Dim xBayarHutang As Decimal
        Dim TotalFee As Decimal
        Dim xNamaBank As String
        Dim xLebihBayar As Decimal
        Dim xstatus_return_pemulangan As String
        Dim xIsAct As Boolean = False
        Dim Service_Fee, Serivefeehotel As Decimal

        Dim xTanggungAgentAkhir As Decimal = 0
        Dim xLebihBayarAkhir As Decimal = 0
        Dim xPendapatanRefund As Decimal = 0
        Dim xNominalSaldo_DP As Decimal = 0
        Dim PaymentType_DP As String = ""
        Dim xNominalBCA_DP As Decimal = 0
        Dim xNominalBRI_DP As Decimal = 0
        GrandTotalDP = 0
        Dim xTotalSemua As Decimal = 0
        Dim sDBAgent As String = ""
        Dim xNominalSaldo As Decimal = 0
        Dim xAdaPotongSaldo As Boolean = False
        Dim xPotongSaldoAgent As Decimal = 0

        ' If the ticket has several rows with TicketNumber_Count=1, only the first one returned is
        ' used by the single Read below.
        sSql = "select * from sysoffice_checkin where TicketNumber=@TicketNumber and TicketNumber_Count=1"

        Try

            Dim mycommand As New MySqlCommand(sSql, ObjKoneksiMySQL2)
            mycommand.Parameters.AddWithValue("@TicketNumber", TicketNumber)
            ObjKoneksiMySQL2.Open()

            dr = mycommand.ExecuteReader
            If dr.Read Then
                ' Each of these typed assignments throws InvalidCastException when the column is
                ' NULL. The Catch below then shows the message and leaves the sub, so nothing is
                ' written for that ticket.
                BookingDate = dr("BookingDate")
                Service_Type = dr("TipeTrip")
                Agent = dr("Agent")
                ' This is the agent balance at read time. The Saldo branch uses it to cap how much
                ' of GrandTotal the balance can cover.
                xSaldoAgent = GetSisaSaldoAgent(Agent)
                BookedBy = dr("BookedBy")
                NumAdult = dr("numWNA_Adult")
                NumChild = dr("numWNA_Child")
                NumAdultRet = dr("numWNI_Adult")
                NumChildRet = dr("numWNI_Child")
                NumFoc = dr("numFOC")
                NumGuide = dr("numGuide")
                NumBaby = dr("NumBaby")
                sStaffName = dr("ServerID")
                sDBAgent = dr("srcServer")
                ' A srcServer that starts with "A" sets xIsAct. This zeroes the boat split for
                ' trip types and later adds " (Act Only)" to the service type. An empty srcServer
                ' gives "" from Mid, so it counts as not Act.
                If Mid(sDBAgent, 1, 1) = "A" Then
                    xIsAct = True
                Else
                    xIsAct = False
                End If
                Departure = dr("Departure")

                DateDeparture = dr("DateDeparture")
                PickTimeReturn = dr("TimeDeparture")
                NameofGuest = dr("PassangerName")
                Nationality = dr("Nationality")
                xstatus_return_pemulangan = dr("status_return")
                PickupFromPendapatan = dr("PinPointPickupDep")

                DropOffDep = dr("DropOffDep")

                xTotalHargaVAT = dr("TotalHargaExtra")
                AdditionalCharges = dr("AdditionalCharges")
                xGrandTotalCargo = dr("GrandTotalCargo")
                GrandTotal = dr("GrandTotal")
                xGrandTotalCargo = dr("GrandTotalCargo")
                PaymentType = dr("PaymentType")
                xNamaBank = dr("bank")
                TotalHargaTiketType1 = dr("TotalHargaTIket")

                ' Each PaymentType puts the ticket price into exactly one bucket:
                ' TotalHargaTiketType1 for Cash, xNominalBRI, xNominalBCA, or xNominalSaldo for
                ' Saldo. "Account" fills none of them. An unmatched value keeps
                ' TotalHargaTiketType1 from the line above, and the other buckets stay at their
                ' Decimal default of 0.
                If PaymentType = "Cash" Then
                    TotalHargaTiketType1 = dr("TotalHargaTIket")

                    xNominalBCA = 0.0
                    xNominalBRI = 0.0
                    xNominalSaldo = 0.0
                ElseIf PaymentType = "Account" Then
                    TotalHargaTiketType1 = 0.0

                    xNominalBCA = 0.0
                    xNominalBRI = 0.0
                    xNominalSaldo = 0.0

                ElseIf PaymentType = "BANK BRI" Then
                    TotalHargaTiketType1 = 0.0

                    xNominalBCA = 0.0
                    xNominalBRI = dr("TotalHargaTIket")
                    xNominalSaldo = 0.0

                ElseIf PaymentType = "BANK BCA" Then
                    TotalHargaTiketType1 = 0.0

                    xNominalBCA = dr("TotalHargaTIket")
                    xNominalBRI = 0.0
                    xNominalSaldo = 0.0

                ElseIf PaymentType = "Saldo" Then
                    TotalHargaTiketType1 = 0.0

                    xNominalBCA = 0.0
                    xNominalBRI = 0.0

                    ' Saldo covers at most GrandTotal, not TotalHargaTIket. For example, with
                    ' GrandTotal 500000 and a balance of 300000, xNominalSaldo becomes 300000.
                    If xSaldoAgent > GrandTotal Then
                        xNominalSaldo = GrandTotal
                    Else
                        xNominalSaldo = xSaldoAgent
                    End If

                    ' The deduction is only recorded here. The update of sysoffice_agent runs
                    ' after the reader is closed.
                    If xNominalSaldo > 0 Then
                        xAdaPotongSaldo = True
                        xPotongSaldoAgent = xNominalSaldo
                    End If
                End If

                'JIKA BAYAR DOWN PAYMENT
                PaymentType_DP = dr("paymenttype_DP")

                ' After these branches, GrandTotalDP holds only a cash down payment, and the BCA
                ' and BRI amounts are kept only for their own type. With any other paymenttype_DP,
                ' the three raw column values are kept, but xBayarHutang stays 0, so none of them
                ' counts toward xTotalSemua.
                xBayarHutang = 0
                GrandTotalDP = dr("downpayment")
                xNominalBCA_DP = dr("nominal_DP_BCA")
                xNominalBRI_DP = dr("nominal_DP_BRI")

                If PaymentType_DP = "Cash" Then

                    GrandTotalDP = dr("downpayment")

                    xNominalBCA_DP = 0
                    xNominalBRI_DP = 0

                    xBayarHutang = GrandTotalDP

                ElseIf PaymentType_DP = "BANK BCA" Then
                    GrandTotalDP = 0

                    xNominalBCA_DP = dr("nominal_DP_BCA")
                    xNominalBRI_DP = 0

                    xBayarHutang = xNominalBCA_DP
                ElseIf PaymentType_DP = "BANK BRI" Then
                    GrandTotalDP = 0

                    xNominalBCA_DP = 0
                    xNominalBRI_DP = dr("nominal_DP_BRI")

                    xBayarHutang = xNominalBRI_DP
                End If

                ' For example, with GrandTotal 1000000, a cash price of 600000 and a BCA down
                ' payment of 200000, xTotalSemua is 800000. The next branch then sets
                ' TanggungAgent to 200000.
                xTotalSemua = TotalHargaTiketType1 + xNominalBCA + xNominalBRI + xBayarHutang + xNominalSaldo

                If GrandTotal = xTotalSemua Then
                    xLebihBayar = 0
                    TanggungAgent = 0
                ElseIf GrandTotal > xTotalSemua Then
                    xLebihBayar = 0
                    TanggungAgent = GrandTotal - xTotalSemua

                    ' GetSisaSaldoAgent still returns the balance before this ticket's deduction,
                    ' because the update only runs after the Try block. That is why xNominalSaldo
                    ' is subtracted here.
                    xSisaSaldoAgent = GetSisaSaldoAgent(Agent) - xNominalSaldo
                    Dim PakaiSaldoAgent As Decimal = 0

                    If xSisaSaldoAgent >= TanggungAgent Then
                        PakaiSaldoAgent = TanggungAgent
                        TanggungAgent = 0
                    Else
                        PakaiSaldoAgent = xSisaSaldoAgent
                        TanggungAgent = TanggungAgent - xSisaSaldoAgent
                    End If

                    xNominalSaldo = xNominalSaldo + PakaiSaldoAgent

                    Dim xNominalSaldoAgent As Decimal = 0

                    ' The amount actually deducted is capped once more by the current balance.
                    ' xPotongSaldoAgent is what the update below subtracts.
                    If xNominalSaldo > 0 Then

                        If CDbl(GetSisaSaldoAgent(Agent)) >= CDbl(xNominalSaldo) Then
                            xNominalSaldoAgent = CDbl(xNominalSaldo)
                        Else
                            xNominalSaldoAgent = GetSisaSaldoAgent(Agent)
                        End If

                        xAdaPotongSaldo = True
                        xPotongSaldoAgent = xNominalSaldoAgent

                    End If

                ElseIf GrandTotal < xTotalSemua Then

                    ' An overpayment is only recorded in xLebihBayar. The agent balance is not
                    ' changed.
                    xLebihBayar = xTotalSemua - GrandTotal
                    TanggungAgent = 0

                End If

                ' The Akhir columns start equal to the values worked out for this check-in.
                xTanggungAgentAkhir = TanggungAgent
                xLebihBayarAkhir = xLebihBayar

            Else
                ' When no row is found, the sub leaves before any write. The Finally block still
                ' closes ObjKoneksiMySQL2.
                Peringatan("Ticket Number tidak ditemukan")
                Exit Sub

            End If

            dr.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        Finally

            ObjKoneksiMySQL2.Close()

        End Try

        ' The balance update and the history insert each open and close the connection on their
        ' own, with no shared transaction. EksekusiPerintah only shows a message on failure, so
        ' the second command runs even if the first fails.
        If xAdaPotongSaldo Then
            Dim cmdSaldo As New MySqlCommand("update sysoffice_agent set saldo=saldo - @Nominal where nama_agent=@Agent")
            cmdSaldo.Parameters.AddWithValue("@Nominal", CDbl(xPotongSaldoAgent))
            cmdSaldo.Parameters.AddWithValue("@Agent", Agent)
            EksekusiPerintah(cmdSaldo, ObjKoneksiMySQL2)

            ' The insert has no column list, so sysoffice_history_topup must have eleven columns
            ' in this order, with the deducted amount in the eighth position.
            Dim cmdHistory As New MySqlCommand("insert into sysoffice_history_topup values ('',@TicketNumber,@Agent,@Tanggal,0,0,0,@Nominal,0,@Keterangan,@StaffName)")
            cmdHistory.Parameters.AddWithValue("@TicketNumber", TicketNumber)
            cmdHistory.Parameters.AddWithValue("@Agent", Agent)
            cmdHistory.Parameters.AddWithValue("@Tanggal", Format(Now, "yyyy-MM-dd"))
            cmdHistory.Parameters.AddWithValue("@Nominal", CDbl(xPotongSaldoAgent))
            cmdHistory.Parameters.AddWithValue("@Keterangan", "Transaksi Checkin #" & TicketNumber)
            cmdHistory.Parameters.AddWithValue("@StaffName", sStaffName)
            EksekusiPerintah(cmdHistory, ObjKoneksiMySQL2)
        End If

        NumCargo = GetJumlahCargo(TicketNumber)
        Dim xPickupFrom As String
        If Departure = "Sanur" Then
            If PickupFromPendapatan <> "OT" Then
                xPickupFrom = "YA"
            Else
                xPickupFrom = "TIDAK"
            End If
        Else
            If DropOffDep <> "OT" Then
                xPickupFrom = "YA"
            Else
                xPickupFrom = "TIDAK"
            End If
        End If

        ' Ticket Only types put everything except extras, additional charges and cargo into
        ' Service_Fee, and leave TotalFee at 0. Service types that match no branch leave
        ' Service_Fee, TotalFee and Serivefeehotel at 0.
        If Service_Type = "Ticket Only (Stay)" Or Service_Type = "Ticket Only Return Today" Then

            Service_Fee = GrandTotal - (xTotalHargaVAT + AdditionalCharges + xGrandTotalCargo)

        ElseIf Service_Type = "Snorkeling Trip" Or Service_Type = "One Day Trip" Or Service_Type = "Nusa Penida West Trip" Or Service_Type = "Nusa Ceningan Trip" Then

            If xIsAct = True Then
                Service_Fee = 0
            Else

                Service_Fee = GetSplitBoat(Agent, NumAdult, NumChild)

            End If

            ' For example, with GrandTotal 1000000, a split of 600000, VAT 100000, additional
            ' charges of 50000 and no cargo, TotalFee is 250000. An Act ticket has a split of 0,
            ' so the whole remainder goes to TotalFee.
            TotalFee = GrandTotal - (Service_Fee + xTotalHargaVAT + AdditionalCharges + xGrandTotalCargo)

        ElseIf Service_Type = "Stay Well Package" Or Service_Type = "Nusa Penida Twin Islands" Then

            Service_Fee = GetSplitBoat(Agent, NumAdult, NumChild)
            Serivefeehotel = GetSplitHotel(Agent, NumAdult, NumChild)

            TotalFee = GrandTotal - (Service_Fee + Serivefeehotel + xTotalHargaVAT + AdditionalCharges + xGrandTotalCargo)

        End If

        xPendapatanRefund = 0

        ' The suffix is added after the fee branches, so the string comparisons above still match
        ' the plain service type.
        If Mid(sDBAgent, 1, 1) = "A" Then
            Service_Type &= " (Act Only)"
        End If

        ' Deleting first lets the sub run again for the same ticket and replace its row instead of
        ' adding a second one.
        sSql = "delete from sysoffice_pendapatan where ticket_number=@TicketNumber"
        Dim cmdDelete As New MySqlCommand(sSql)
        cmdDelete.Parameters.AddWithValue("@TicketNumber", TicketNumber)
        EksekusiPerintah(cmdDelete, ObjKoneksiMySQL2)

        ' A ticket number with "R" anywhere in it keeps its payment figures but gets zero fees.
        ' This overrides whatever the branches above computed.
        If TicketNumber.Contains("R") Then
            Service_Fee = 0.0
            TotalFee = 0.0
            Serivefeehotel = 0.0
        End If

        'JIKA YG DILIHAT RETURN MAKA KALAU ADA STATUS RETURN AKAN DINAMAKAN RTN
        Dim xRtn As String = ""
        ' Only "YA" gives RTN. Any other value, including an empty one, gives OW. The stored type
        ' then reads like "One Day Trip / RTN".
        If xstatus_return_pemulangan = "YA" Then
            xRtn = "RTN"
        Else
            xRtn = "OW"
        End If

        Dim xTopupDipakai As Decimal = 0

        ' Values are matched to sysoffice_pendapatan by position, so the table's column count and
        ' order must match this list exactly. The quoted literals and now() fill the columns that
        ' this sub does not compute.
        sSql = "insert into sysoffice_pendapatan values " _
            & "('',@DateDeparture,@Departure,@PickTimeReturn,@TicketNumber,@NameofGuest,@NumAdult" _
            & ",@NumChild,@NumAdultRet,@NumChildRet,@NumFoc,@NumGuide,@NumBaby" _
            & ",@NumCargo,@ServiceType,@Nationality" _
            & ",@Agent,@ServiceFee,@TotalFee,@ServiceFeeHotel,@GrandTotalCargo,@TotalHargaVAT" _
            & ",@AdditionalCharges,@PendapatanRefund,@GrandTotal,@GrandTotalDP,@NominalBCA_DP,@NominalBRI_DP" _
            & ",@TotalHargaTiket,@NominalBCA,@NominalBRI,@TopupDipakai,@TanggungAgent,@LebihBayar" _
            & ",'1990-01-01','None','TEMP-INV','0','0','0','By ME','1990-01-01','0',@NominalSaldo" _
            & ",'0','0','0','1990-01-01',@TanggungAgentAkhir,@LebihBayarAkhir,'',now(),@StaffName,@BookedBy)"

        ' Connector/NET binds parameters by name, so the order of the AddWithValue calls does not
        ' have to follow the VALUES list.
        Dim cmdInsert As New MySqlCommand(sSql)
        cmdInsert.Parameters.AddWithValue("@DateDeparture", DateDeparture)
        cmdInsert.Parameters.AddWithValue("@Departure", Departure)
        cmdInsert.Parameters.AddWithValue("@PickTimeReturn", PickTimeReturn)
        cmdInsert.Parameters.AddWithValue("@TicketNumber", TicketNumber)
        cmdInsert.Parameters.AddWithValue("@NameofGuest", NameofGuest)
        cmdInsert.Parameters.AddWithValue("@NumAdult", NumAdult)
        cmdInsert.Parameters.AddWithValue("@NumChild", NumChild)
        cmdInsert.Parameters.AddWithValue("@NumAdultRet", NumAdultRet)
        cmdInsert.Parameters.AddWithValue("@NumChildRet", NumChildRet)
        cmdInsert.Parameters.AddWithValue("@NumFoc", NumFoc)
        cmdInsert.Parameters.AddWithValue("@NumGuide", NumGuide)
        cmdInsert.Parameters.AddWithValue("@NumBaby", NumBaby)
        cmdInsert.Parameters.AddWithValue("@NumCargo", NumCargo)
        cmdInsert.Parameters.AddWithValue("@ServiceType", Service_Type & " / " & xRtn)
        cmdInsert.Parameters.AddWithValue("@Nationality", Nationality)
        cmdInsert.Parameters.AddWithValue("@Agent", Agent)
        cmdInsert.Parameters.AddWithValue("@ServiceFee", Service_Fee)
        cmdInsert.Parameters.AddWithValue("@TotalFee", TotalFee)
        cmdInsert.Parameters.AddWithValue("@ServiceFeeHotel", Serivefeehotel)
        cmdInsert.Parameters.AddWithValue("@GrandTotalCargo", xGrandTotalCargo)
        cmdInsert.Parameters.AddWithValue("@TotalHargaVAT", xTotalHargaVAT)
        cmdInsert.Parameters.AddWithValue("@AdditionalCharges", AdditionalCharges)
        cmdInsert.Parameters.AddWithValue("@PendapatanRefund", xPendapatanRefund)
        cmdInsert.Parameters.AddWithValue("@GrandTotal", GrandTotal)
        cmdInsert.Parameters.AddWithValue("@GrandTotalDP", GrandTotalDP)
        cmdInsert.Parameters.AddWithValue("@NominalBCA_DP", xNominalBCA_DP)
        cmdInsert.Parameters.AddWithValue("@NominalBRI_DP", xNominalBRI_DP)
        cmdInsert.Parameters.AddWithValue("@TotalHargaTiket", TotalHargaTiketType1)
        cmdInsert.Parameters.AddWithValue("@NominalBCA", xNominalBCA)
        cmdInsert.Parameters.AddWithValue("@NominalBRI", xNominalBRI)
        cmdInsert.Parameters.AddWithValue("@TopupDipakai", xTopupDipakai)
        cmdInsert.Parameters.AddWithValue("@TanggungAgent", TanggungAgent)
        cmdInsert.Parameters.AddWithValue("@LebihBayar", xLebihBayar)
        cmdInsert.Parameters.AddWithValue("@NominalSaldo", xNominalSaldo)
        cmdInsert.Parameters.AddWithValue("@TanggungAgentAkhir", xTanggungAgentAkhir)
        cmdInsert.Parameters.AddWithValue("@LebihBayarAkhir", xLebihBayarAkhir)
        cmdInsert.Parameters.AddWithValue("@StaffName", sStaffName)
        cmdInsert.Parameters.AddWithValue("@BookedBy", BookedBy)

        EksekusiPerintah(cmdInsert, ObjKoneksiMySQL2)

    End Sub

    ''' <summary>
    ''' Attaches the given connection, runs the command and always closes the connection. The
    ''' connection must be closed on entry, because Open on an open connection throws. Every error
    ''' is swallowed after the message box, so callers cannot tell whether the command ran.
    ''' </summary>
    Private Sub EksekusiPerintah(ByVal cmd As MySqlCommand, ByVal conn As MySqlConnection)
        Try
            cmd.Connection = conn
            conn.Open()
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            conn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' The loop keeps the value of the last row returned. The result is "" when the agent is not
    ''' found or the query fails.
    ''' </summary>
    Function GetKodeAgentGroup(ByVal NamaAgent As String) As String
        Dim dr As MySqlDataReader
        Dim xKode As String = ""
        Try
            Dim mycommand As New MySqlCommand("Select kode_agent from sysoffice_agent where nama_agent=@NamaAgent", ObjKoneksiMySQL9)
            mycommand.Parameters.AddWithValue("@NamaAgent", NamaAgent)
            ObjKoneksiMySQL9.Open()
            dr = mycommand.ExecuteReader

            While dr.Read
                xKode = dr(0).ToString
            End While

            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL9.Close()
        End Try

        Return xKode

    End Function

    Function GetMaxBoat(ByVal NamaBoat As String) As String
        Dim dr As MySqlDataReader
        Dim xKapasitas As String = ""
        Try
            Dim NB() As String = NamaBoat.Split(","c)
            Dim sCollect As String = ""
            Dim mycommand As New MySqlCommand()
            Dim nIdx As Integer = 0
            For Each iNB As String In NB
                sCollect &= "@nb" & nIdx & ","
                mycommand.Parameters.AddWithValue("@nb" & nIdx, Trim(iNB))
                nIdx += 1
            Next

            ' This drops the trailing comma left by the loop. An empty NamaBoat still yields one
            ' empty name, @nb0, so the SQL stays valid.
            sCollect = sCollect.Trim().Remove(sCollect.Length - 1)

            sSql = "select ifnull(sum(kapasitas),0) as jumlah from sysoffice_boat where nama_boat in (" & sCollect & ")"
            mycommand.CommandText = sSql
            mycommand.Connection = ObjKoneksiMySQL9
            ObjKoneksiMySQL9.Open()
            dr = mycommand.ExecuteReader

            While dr.Read
                xKapasitas = dr(0).ToString
            End While

            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL9.Close()
        End Try

        Return xKapasitas

    End Function

    ''' <summary>
    ''' Returns nama_boat from the first mapping row for the slot, or "" when there is none. In that
    ''' case it also inserts a default mapping row, so the next call for the same slot finds it. The
    ''' insert runs after Finally has closed ObjKoneksiMySQL9, because EksekusiPerintah opens it
    ''' again. If the query throws, xBelumAda stays False and nothing is inserted.
    ''' </summary>
    Function GetBoatRunning(ByVal DateDepart As String, ByVal TimeDepart As String) As String
        Dim dr As MySqlDataReader
        Dim xRes As String = ""
        Dim xBelumAda As Boolean = False
        Try
            sSql = "select nama_boat from sysoffice_boat_mapping where date_depart=@DateDepart and time_depart=@TimeDepart"
            Dim mycommand As New MySqlCommand(sSql, ObjKoneksiMySQL9)
            mycommand.Parameters.AddWithValue("@DateDepart", DateDepart)
            mycommand.Parameters.AddWithValue("@TimeDepart", TimeDepart)
            ObjKoneksiMySQL9.Open()
            dr = mycommand.ExecuteReader

            If dr.Read Then
                xRes = dr(0).ToString
            Else
                xBelumAda = True
            End If

            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL9.Close()
        End Try

        If xBelumAda Then
            Dim cmdMapping As New MySqlCommand("insert into sysoffice_boat_mapping values ('',@DateDepart,@TimeDepart,'Max','137','0')")
            cmdMapping.Parameters.AddWithValue("@DateDepart", DateDepart)
            cmdMapping.Parameters.AddWithValue("@TimeDepart", TimeDepart)
            EksekusiPerintah(cmdMapping, ObjKoneksiMySQL9)
        End If

        Return xRes

    End Function

    ''' <summary>
    ''' Brings TotalInvoice (receivable) and TotalFee of sysoffice_pendapatan up to date with the
    ''' payments booked so far, with the same sums frmPendapatanKolektor2021 works out on its copy.
    ''' </summary>
    Sub UpdateTotalFeePiutang()
        ' S and L tickets are always recomputed. P tickets only have TotalInvoice or TotalFee
        ' recomputed when the matching nominal is above 0. A ticket that matches both patterns
        ' gets the same sums twice, so the result is the same.
        Try
            EksekusiQuery("update sysoffice_pendapatan set TotalInvoice = (nominal_account + InvoicePayment_Cash + InvoicePayment_BCA + InvoicePayment_BRI) where (ticket_number like '%S%' or ticket_number like '%L%')")
            EksekusiQuery("update sysoffice_pendapatan set TotalFee = (nominal_fee + FeePaidRp ) where (ticket_number like '%S%' or ticket_number like '%L%')")
            EksekusiQuery("update sysoffice_pendapatan set TotalInvoice = (nominal_account + InvoicePayment_Cash + InvoicePayment_BCA + InvoicePayment_BRI) where nominal_account>0 and ticket_number like '%P%'")
            EksekusiQuery("update sysoffice_pendapatan set TotalFee = (nominal_fee + FeePaidRp ) where nominal_fee>0 and ticket_number like '%P%'")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when the first matching agent row has statusAgentKhusus equal to 1. An
    ''' unknown agent or a failed query gives False.
    ''' </summary>
    Function ValidasiHarusSupervisor(ByVal NamaAgent As String) As Boolean
        Dim dr As MySqlDataReader
        Dim sResult As Boolean = False
        Try
            sSql = "Select statusAgentKhusus from sysoffice_agent where nama_agent=@NamaAgent "
            Dim mycommand As New MySqlCommand(sSql, ObjKoneksiMySQL)
            mycommand.Parameters.AddWithValue("@NamaAgent", NamaAgent)
            ObjKoneksiMySQL.Open()
            dr = mycommand.ExecuteReader

            If dr.Read Then

                If dr(0) = 1 Then
                    sResult = True
                End If
            End If

            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Return sResult

    End Function

    ''' <summary>
    ''' Any user row with this server_kode and status_supervisor 'YA' makes the result True. No row
    ''' or an error gives False.
    ''' </summary>
    Function CekSupervisorSave(ByVal server_kode As String) As Boolean
        Dim dr As MySqlDataReader
        Dim xVal As Boolean = False
        Try
            Dim mycommand As New MySqlCommand("Select * from sysoffice_user where server_kode=@server_kode and status_supervisor='YA'", ObjKoneksiMySQL)
            mycommand.Parameters.AddWithValue("@server_kode", server_kode)
            ObjKoneksiMySQL.Open()
            dr = mycommand.ExecuteReader

            While dr.Read
                xVal = True
            End While

            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Return xVal

    End Function

    ''' <summary>
    ''' For Cash, the result is the collected amounts plus the deposits, minus the extra charge and
    ''' cargo. For example, 500000 collected in cash plus a 100000 deposit, minus a 50000 extra
    ''' charge, gives 550000. No row gives 0. A NULL in any of the summed columns makes the SQL
    ''' result NULL, and assigning that throws, so the Catch shows the message and 0 is returned.
    ''' </summary>
    Function GetJumlahRefund(ByVal TicketNumber As String, ByVal PaymentType As String) As Decimal
        Dim dr As MySqlDataReader
        Dim Total As Decimal = 0

        Try

            If PaymentType = "Cash" Then
                sSql = "select   (nominal_collect_cash + nominal_collect_BCA +  nominal_collect_BRI + nominal_deposit + nominal_deposit_BCA + nominal_deposit_BRI) - (nominal_extra_charge + nominal_cargo)  from sysoffice_pendapatan where ticket_number=@TicketNumber"
            End If

            Dim mycommand As New MySqlCommand(sSql, ObjKoneksiMySQL9)
            mycommand.Parameters.AddWithValue("@TicketNumber", TicketNumber)
            ObjKoneksiMySQL9.Open()
            dr = mycommand.ExecuteReader
            If dr.Read Then
                Total = dr(0)
            End If

            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL9.Close()
        End Try

        Return Total

    End Function

    ''' <summary>
    ''' Fills the module-level contact_person, telp and office_address from the first matching agent
    ''' row. contact_person takes the email column. When the agent is not found, the three fields
    ''' keep their previous values.
    ''' </summary>
    Sub GetDetailAgent(ByVal NamaAgent As String)

        Try
            Dim dr As MySqlDataReader
            sSql = "select * from sysoffice_agent where nama_agent=@NamaAgent"
            Dim mycommand As New MySqlCommand(sSql, ObjKoneksiMySQL9)
            mycommand.Parameters.AddWithValue("@NamaAgent", NamaAgent)
            ObjKoneksiMySQL9.Open()
            dr = mycommand.ExecuteReader
            If dr.Read Then
                contact_person = dr("email")
                telp = dr("telp")
                office_address = dr("alamat")
            End If

            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL9.Close()
        End Try

    End Sub

    Function IsValidEmailFormat(ByVal s As String) As Boolean
        Try
            Dim xAddress As New System.Net.Mail.MailAddress(s)
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Reads the whole file into memory. Missing-file and access errors reach the caller, because
    ''' this function has no Try.
    ''' </summary>
    Function ConvertFileToBase64(ByVal fileName As String) As String

        Return Convert.ToBase64String(File.ReadAllBytes(fileName))

    End Function

    ''' <summary>
    ''' Drops the last character before the lookup, so "T1230" is checked as "T123". An empty
    ''' TicketNumber makes Remove throw, which the Catch turns into a message and a False result.
    ''' </summary>
    Function MasihAdaTiketBerangkat(ByVal TicketNumber As String) As Boolean
        Dim dr As MySqlDataReader
        Dim xVal As Boolean = False

        Try
            sSql = "Select * from view_prebooking where TicketNumber=@TicketNumber"
            Dim mycommand As New MySqlCommand(sSql, ObjKoneksiMySQL)
            mycommand.Parameters.AddWithValue("@TicketNumber", TicketNumber.Remove(TicketNumber.Length - 1))
            ObjKoneksiMySQL.Open()
            dr = mycommand.ExecuteReader
            If dr.Read Then
                xVal = True
            End If
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        Return xVal
    End Function

    ''' <summary>
    ''' Returns nama_user from the first user row whose password column equals the argument exactly.
    ''' It returns "" when none matches or the query fails.
    ''' </summary>
    Function GetNamadariPassword(ByVal Password As String) As String
        Dim dr As MySqlDataReader
        Dim xVal As String = ""

        Try
            sSql = "select nama_user from sysoffice_user where password=@Password"
            Dim mycommand As New MySqlCommand(sSql, ObjKoneksiMySQL9)
            mycommand.Parameters.AddWithValue("@Password", Password)
            ObjKoneksiMySQL9.Open()
            dr = mycommand.ExecuteReader
            If dr.Read Then
                xVal = dr("nama_user")
            End If

            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL9.Close()
        End Try

        Return xVal
    End Function

End Module
