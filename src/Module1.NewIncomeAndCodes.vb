Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.IO.Ports
Imports MySql.Data.MySqlClient
Imports EASendMail
Imports MessagingToolkit.QRCode.Codec
Imports MessagingToolkit.QRCode.Codec.Data
Imports MessagingToolkit.QRCode.Codec.Util
Partial Module Module1


#Region "FUNGSI2"


    ''' <summary>
    ''' Adds up all six passenger-count columns over the matching sysoffice_pendapatan rows,
    ''' excluding infants, which JumlahPenumpangSekarangPendapatanInfant counts separately. The
    ''' total comes back as a single value. It uses the shared ObjKoneksiMySQL connection and the
    ''' module-wide sSql, and expects the connection to be closed on entry because it opens and
    ''' closes it itself. On any error it shows a message box and returns the Integer default 0.
    ''' </summary>
    Public Function JumlahPenumpangSekarangPendapatan(ByVal DateDepartureAwal As String, ByVal DateDepartureAkhir As String, ByVal TimeDeparture As String, ByVal CKAll As Boolean) As Integer
        Try
            sSql = "Select sum(wna_adult + wna_child + wni_adult + wni_child + foc + guide) as Jum from sysoffice_pendapatan"
            ' When CKAll is False, the rows are limited to the departure-date range. When CKAll is
            ' True, "where 1=1" stands in so the "and depart_time" clause below can always be
            ' appended the same way. The two date parameters are still added in that case but
            ' nothing in the query references them.
            If CKAll = False Then
                sSql = sSql + "  where depart_date between @DateDepartureAwal and @DateDepartureAkhir"
            Else
                sSql = sSql + "  where 1=1"
            End If
            ' TimeDeparture is pasted into the SQL text as-is, so the caller must pass an already
            ' formatted IN-list. For example, "'08:00','13:00'" produces "depart_time in
            ' ('08:00','13:00')". An empty string produces "in ()", which MySQL rejects, and that
            ' ends in the catch branch.
            sSql = sSql + " and depart_time in (" + TimeDeparture + ")"
            sSql = sSql + " order by depart_date, depart_time"


            Dim MysqlCommand As MySqlCommand = New MySqlCommand(sSql, ObjKoneksiMySQL)
            MysqlCommand.Parameters.AddWithValue("@DateDepartureAwal", DateDepartureAwal)
            MysqlCommand.Parameters.AddWithValue("@DateDepartureAkhir", DateDepartureAkhir)
            ObjKoneksiMySQL.Open()
            Dim MysqlDataReader As MySqlDataReader = MysqlCommand.ExecuteReader

            If MysqlDataReader.Read = True Then
                ' SUM over zero matching rows returns a NULL in the single result row. Converting
                ' that NULL to Integer throws, the catch shows the message, and the function
                ' returns its default 0.
                JumlahPenumpangSekarangPendapatan = MysqlDataReader(0)
            Else
                JumlahPenumpangSekarangPendapatan = 0
            End If
            MysqlDataReader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function

    ''' <summary>
    ''' Works the same way as JumlahPenumpangSekarangPendapatan, with the same CKAll, IN-list and
    ''' connection rules, but sums only the infant column. Callers that need everyone on board add
    ''' the two results together.
    ''' </summary>
    Public Function JumlahPenumpangSekarangPendapatanInfant(ByVal DateDepartureAwal As String, ByVal DateDepartureAkhir As String, ByVal TimeDeparture As String, ByVal CKAll As Boolean) As Integer
        Try
            sSql = "Select sum(infant) as Jum from sysoffice_pendapatan"
            If CKAll = False Then
                sSql = sSql + "  where depart_date between @DateDepartureAwal and @DateDepartureAkhir"
            Else
                sSql = sSql + "  where 1=1"
            End If
            sSql = sSql + " and depart_time in (" + TimeDeparture + ")"
            sSql = sSql + " order by depart_date, depart_time"


            Dim MysqlCommand As MySqlCommand = New MySqlCommand(sSql, ObjKoneksiMySQL)
            MysqlCommand.Parameters.AddWithValue("@DateDepartureAwal", DateDepartureAwal)
            MysqlCommand.Parameters.AddWithValue("@DateDepartureAkhir", DateDepartureAkhir)
            ObjKoneksiMySQL.Open()
            Dim MysqlDataReader As MySqlDataReader = MysqlCommand.ExecuteReader

            If MysqlDataReader.Read = True Then
                JumlahPenumpangSekarangPendapatanInfant = MysqlDataReader(0)
            Else
                JumlahPenumpangSekarangPendapatanInfant = 0
            End If
            MysqlDataReader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function

    ''' <summary>
    ''' Looks up an agent by its exact nama_agent and returns the first column of that
    ''' sysoffice_agent row, whatever that column holds. It returns "" when no row matches or when
    ''' the query fails.
    ''' </summary>
    Function GetKodeAgent(ByVal NamaAgent As String) As String
        GetKodeAgent = ""
        Try
            sSql = "Select * from sysoffice_agent where nama_agent=@NamaAgent"
            Dim MysqlCommand As MySqlCommand = New MySqlCommand(sSql, ObjKoneksiMySQL)
            MysqlCommand.Parameters.AddWithValue("@NamaAgent", NamaAgent)
            ObjKoneksiMySQL.Open()
            Dim MysqlDataReader As MySqlDataReader = MysqlCommand.ExecuteReader

            If MysqlDataReader.Read = True Then
                ' "select *" makes column 0 depend on the table's column order. Any change to the
                ' sysoffice_agent layout changes what this method returns.
                GetKodeAgent = MysqlDataReader(0)
            End If
            MysqlDataReader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function


    ''' <summary>
    ''' Returns the Agent stored on the sysoffice_checkin row for the given ticket. If several rows
    ''' share the ticket number, the first row the reader returns is used. It returns "" when the
    ''' ticket is not found or the query fails.
    ''' </summary>
    Public Function GetNamaAgentEdit(ByVal xTicketNumber As String) As String
        GetNamaAgentEdit = ""
        Try
            sSql = "Select Agent from sysoffice_checkin where TicketNumber=@TicketNumber"
            Dim MysqlCommand As MySqlCommand = New MySqlCommand(sSql, ObjKoneksiMySQL)
            MysqlCommand.Parameters.AddWithValue("@TicketNumber", xTicketNumber)
            ObjKoneksiMySQL.Open()
            Dim MysqlDataReader As MySqlDataReader = MysqlCommand.ExecuteReader

            If MysqlDataReader.Read = True Then
                GetNamaAgentEdit = MysqlDataReader(0)
            End If
            MysqlDataReader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function


    ''' <summary>
    ''' Builds a booking code from the NomerPrebooking value found in the first row of
    ''' sysoffice_tiket. The code is the letter "P" followed by that value zero-padded to eight
    ''' characters. It only reads the counter and never writes it, so two calls with no update in
    ''' between return the same code.
    ''' </summary>
    Public Function GenerateKodePreboking(ByVal BerangkatDari As String) As String
        Dim Awalan, NomerPrebooking, KodeNomerPrebooking As String
        KodeNomerPrebooking = ""
        Awalan = ""
        NomerPrebooking = ""

        Try
            If BerangkatDari = "Sanur" Then
                sSql = "Select NomerPrebooking from sysoffice_tiket"
            Else
                sSql = "Select NomerPrebooking from sysoffice_tiket"
            End If


            Dim MysqlCommand As MySqlCommand = New MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            Dim MysqlDataReader As MySqlDataReader = MysqlCommand.ExecuteReader

            ' Only the first row's value is read. If the table is empty, or the query fails,
            ' NomerPrebooking stays "" and the padding below yields "".
            If MysqlDataReader.Read = True Then
                NomerPrebooking = MysqlDataReader(0)
            End If
            MysqlDataReader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        If BerangkatDari = "Sanur" Then
            Awalan = "P"
        Else
            Awalan = "P"
        End If

        ' The padding brings the number to eight characters. For example, "42" has length 2 and
        ' gets six zeros, giving "P00000042". A value longer than eight characters matches no
        ' branch, and the method returns "".
        If Len(NomerPrebooking) = 1 Then
            KodeNomerPrebooking = Awalan & "0000000" & NomerPrebooking
        ElseIf Len(NomerPrebooking) = 2 Then
            KodeNomerPrebooking = Awalan & "000000" & NomerPrebooking
        ElseIf Len(NomerPrebooking) = 3 Then
            KodeNomerPrebooking = Awalan & "00000" & NomerPrebooking
        ElseIf Len(NomerPrebooking) = 4 Then
            KodeNomerPrebooking = Awalan & "0000" & NomerPrebooking
        ElseIf Len(NomerPrebooking) = 5 Then
            KodeNomerPrebooking = Awalan & "000" & NomerPrebooking
        ElseIf Len(NomerPrebooking) = 6 Then
            KodeNomerPrebooking = Awalan & "00" & NomerPrebooking
        ElseIf Len(NomerPrebooking) = 7 Then
            KodeNomerPrebooking = Awalan & "0" & NomerPrebooking
        ElseIf Len(NomerPrebooking) = 8 Then
            KodeNomerPrebooking = Awalan & NomerPrebooking
        End If

        Return KodeNomerPrebooking
    End Function

    ''' <summary>
    ''' Produces a check-in code from a per-origin counter in sysoffice_tiket. A departure of
    ''' exactly "Sanur" reads nomerSanur and uses the prefix "S". Every other value, including a
    ''' different spelling or case, reads nomerLembongan and uses "L". The counter is only read here
    ''' and nothing changes it.
    ''' </summary>
    Public Function GenerateKodeCheckin(ByVal BerangkatDari As String) As String
        Dim Awalan, NomerCheckin, KodeNomerCheckin As String
        KodeNomerCheckin = ""
        Awalan = ""
        NomerCheckin = ""

        Try
            If BerangkatDari = "Sanur" Then
                sSql = "Select nomerSanur from sysoffice_tiket"
            Else
                sSql = "Select nomerLembongan from sysoffice_tiket"
            End If


            Dim MysqlCommand As MySqlCommand = New MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            Dim MysqlDataReader As MySqlDataReader = MysqlCommand.ExecuteReader

            If MysqlDataReader.Read = True Then
                NomerCheckin = MysqlDataReader(0)
            End If
            MysqlDataReader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        If BerangkatDari = "Sanur" Then
            Awalan = "S"
        Else
            Awalan = "L"
        End If

        ' The value is zero-padded to eight characters after the prefix. For example, nomerSanur
        ' "123" becomes "S00000123". An empty value (no row or a failed query) or a value longer
        ' than eight characters returns "".
        If Len(Nomercheckin) = 1 Then
            KodeNomerCheckin = Awalan & "0000000" & Nomercheckin
        ElseIf Len(Nomercheckin) = 2 Then
            KodeNomerCheckin = Awalan & "000000" & Nomercheckin
        ElseIf Len(Nomercheckin) = 3 Then
            KodeNomerCheckin = Awalan & "00000" & Nomercheckin
        ElseIf Len(Nomercheckin) = 4 Then
            KodeNomerCheckin = Awalan & "0000" & Nomercheckin
        ElseIf Len(Nomercheckin) = 5 Then
            KodeNomerCheckin = Awalan & "000" & Nomercheckin
        ElseIf Len(Nomercheckin) = 6 Then
            KodeNomerCheckin = Awalan & "00" & Nomercheckin
        ElseIf Len(Nomercheckin) = 7 Then
            KodeNomerCheckin = Awalan & "0" & Nomercheckin
        ElseIf Len(Nomercheckin) = 8 Then
            KodeNomerCheckin = Awalan & Nomercheckin
        End If

        Return KodeNomerCheckin
    End Function

    ''' <summary>
    ''' Produces the activity-only code as "A" plus NomerAccOnly from the first sysoffice_tiket row,
    ''' zero-padded to eight characters. For example, "7" becomes "A00000007". The same empty-result
    ''' and length limits apply as in GenerateKodeCheckin.
    ''' </summary>
    Public Function GenerateKodeActivity() As String
        Dim Awalan, NomerCheckin, KodeNomerCheckin As String
        KodeNomerCheckin = ""
        Awalan = ""
        NomerCheckin = ""

        Try
            sSql = "Select NomerAccOnly from sysoffice_tiket"


            Dim MysqlCommand As MySqlCommand = New MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            Dim MysqlDataReader As MySqlDataReader = MysqlCommand.ExecuteReader

            If MysqlDataReader.Read = True Then
                NomerCheckin = MysqlDataReader(0)
            End If
            MysqlDataReader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Awalan = "A"

        If Len(Nomercheckin) = 1 Then
            KodeNomerCheckin = Awalan & "0000000" & Nomercheckin
        ElseIf Len(Nomercheckin) = 2 Then
            KodeNomerCheckin = Awalan & "000000" & Nomercheckin
        ElseIf Len(Nomercheckin) = 3 Then
            KodeNomerCheckin = Awalan & "00000" & Nomercheckin
        ElseIf Len(Nomercheckin) = 4 Then
            KodeNomerCheckin = Awalan & "0000" & Nomercheckin
        ElseIf Len(Nomercheckin) = 5 Then
            KodeNomerCheckin = Awalan & "000" & Nomercheckin
        ElseIf Len(Nomercheckin) = 6 Then
            KodeNomerCheckin = Awalan & "00" & Nomercheckin
        ElseIf Len(Nomercheckin) = 7 Then
            KodeNomerCheckin = Awalan & "0" & Nomercheckin
        ElseIf Len(Nomercheckin) = 8 Then
            KodeNomerCheckin = Awalan & Nomercheckin
        End If

        Return KodeNomerCheckin
    End Function


    ''' <summary>
    ''' Computes the boat share of a package from the agent's per-person adult and child rates. For
    ''' example, rates of 100000 and 50000 with 2 adults and 1 child give 2*100000 + 1*50000 =
    ''' 250000. An unknown agent gives 0.
    ''' </summary>
    Function GetSplitBoat(ByVal NamaAgent As String, ByVal JumlahDewasa As Integer, ByVal JumlahAnak As Integer) As Decimal
        Dim BoatDwsa, BoatAnak As Decimal
        GetSplitBoat = 0
        BoatDwsa = 0
        BoatAnak = 0
        sSql = "select wna_rt_adult_include, wna_rt_child_include from sysoffice_agent where nama_agent=@NamaAgent"
        ' There is no Catch here, so a database error propagates to the caller after Finally
        ' closes the connection. It runs on ObjKoneksiMySQL2, which must be closed when this is
        ' called.
        Try
            Dim MysqlCommand As MySqlCommand = New MySqlCommand(sSql, ObjKoneksiMySQL2)
            MysqlCommand.Parameters.AddWithValue("@NamaAgent", NamaAgent)
            ObjKoneksiMySQL2.Open()
            Dim MysqlDataReader As MySqlDataReader = MysqlCommand.ExecuteReader

            If MysqlDataReader.Read = True Then
                BoatDwsa = MysqlDataReader(0) * JumlahDewasa
                BoatAnak = MysqlDataReader(1) * JumlahAnak
            End If
            MysqlDataReader.Close()
        Finally
            ObjKoneksiMySQL2.Close()
        End Try

        GetSplitBoat = BoatDwsa + BoatAnak

    End Function

    ''' <summary>
    ''' Computes the hotel share as one per-person rate from the agent's hotels column times adults
    ''' plus children. For example, a rate of 75000 with 2 adults and 1 child gives 225000. An
    ''' unknown agent gives 0. Like GetSplitBoat, it lets errors propagate and needs
    ''' ObjKoneksiMySQL2 closed on entry.
    ''' </summary>
    Function GetSplitHotel(ByVal NamaAgent As String, ByVal JumlahDewasa As Integer, ByVal JumlahAnak As Integer) As Decimal
        Dim HotelAgent As Decimal
        GetSplitHotel = 0
        HotelAgent = 0
        sSql = "select hotels from sysoffice_agent where nama_agent=@NamaAgent"
        Try
            Dim MysqlCommand As MySqlCommand = New MySqlCommand(sSql, ObjKoneksiMySQL2)
            MysqlCommand.Parameters.AddWithValue("@NamaAgent", NamaAgent)
            ObjKoneksiMySQL2.Open()
            Dim MysqlDataReader As MySqlDataReader = MysqlCommand.ExecuteReader

            If MysqlDataReader.Read = True Then
                HotelAgent = MysqlDataReader(0) * (JumlahDewasa + JumlahAnak)
            End If
            MysqlDataReader.Close()
        Finally
            ObjKoneksiMySQL2.Close()
        End Try

        GetSplitHotel = HotelAgent

    End Function

    ''' <summary>
    ''' Rebuilds the sysoffice_pendapatan row for one ticket. It first reads the check-in row and
    ''' works out how the payment and GrandTotal are divided. It then calls the agent-rate helpers
    ''' while the connection is closed. Finally it deletes any existing income row for the ticket
    ''' and inserts a fresh one inside a single transaction. Calling it again for the same ticket
    ''' replaces the row instead of adding a second one.
    ''' </summary>
    Public Sub GeneratePendapatanNew(ByVal TicketNumber As String)
        Dim Agent, BookedBy, Departure, DateDeparture, Nationality As String
        Dim TotalHargaExtra As Decimal
        Dim BookingDate As String
        Dim numWNA_Adult, numWNA_Child, numWNI_Adult, numWNI_Child, numFOC, numGuide, numBaby As Integer
        Dim BoatRp, BoatUsd, GrandTotalCommision, BoatAcc, BoatPlnt, BoatZone, BoatTOD, HotelRp, Additional, HotelUsdB2B, GrandTotal As Decimal
        Dim Cargo As Integer = 0
        Dim GrandTotalCargo As Decimal
        Dim PickupDetail As String
        Dim DropOff, TipeTrip, ReturnTicket, PassangerName As String
        Dim ReturnPickup As String
        Dim BayarTunai, BayarBank As Decimal
        Dim bank, TimeDeparture As String
        Dim PaymentType As String

        Dim BoatBCAL As Decimal = 0
        Dim BoatCashL As Decimal = 0
        Dim BoatDiBayarAgentL As Decimal = 0
        Dim DBYCash As Decimal = 0
        Dim DBYBCA As Decimal = 0
        Dim DBYBRI As Decimal = 0
        Dim ServerID As String
        Dim srcServer As String = ""
        Dim DariActivity As Boolean = False
        Dim PaymentTypeDP As String = ""

        ' Only the row with TicketNumber_Count=1 is read, so a multi-row ticket contributes its
        ' figures once.
        sSql = "select * from sysoffice_checkin where TicketNumber=@TicketNumber and TicketNumber_Count=1"
        Try
            Dim MysqlCommand As MySqlCommand = New MySqlCommand(sSql, ObjKoneksiMySQL2)
            MysqlCommand.Parameters.AddWithValue("@TicketNumber", TicketNumber)
            ObjKoneksiMySQL2.Open()
            Dim MysqlDataReader As MySqlDataReader = MysqlCommand.ExecuteReader
            If MysqlDataReader.Read = True Then
                BookingDate = MysqlDataReader("BookingDate")
                TipeTrip = MysqlDataReader("TipeTrip")
                Agent = MysqlDataReader("Agent")
                BookedBy = MysqlDataReader("BookedBy")

                numWNA_Adult = MysqlDataReader("numWNA_Adult")
                numWNA_Child = MysqlDataReader("numWNA_Child")
                numWNI_Adult = MysqlDataReader("numWNI_Adult")
                numWNI_Child = MysqlDataReader("numWNI_Child")
                numFOC = MysqlDataReader("numFOC")
                numGuide = MysqlDataReader("numGuide")
                numBaby = MysqlDataReader("NumBaby")
                ServerID = MysqlDataReader("ServerID")
                srcServer = MysqlDataReader("srcServer")
                ' A srcServer value beginning with "A" sets DariActivity. Further down, this
                ' zeroes the agent boat share for the day-trip types and adds " (Act Only)" to the
                ' stored trip type.
                If Mid(srcServer, 1, 1) = "A" Then
                    DariActivity = True
                Else
                    DariActivity = False
                End If
                Departure = MysqlDataReader("Departure")
                DateDeparture = MysqlDataReader("DateDeparture")
                TimeDeparture = MysqlDataReader("TimeDeparture")
                PassangerName = MysqlDataReader("PassangerName")
                Nationality = MysqlDataReader("Nationality")
                ReturnTicket = MysqlDataReader("status_return")
                PickupDetail = MysqlDataReader("PinPointPickupDep")
                DropOff = MysqlDataReader("DropOffDep")

                TotalHargaExtra = MysqlDataReader("TotalHargaExtra")
                Additional = MysqlDataReader("AdditionalCharges")
                GrandTotalCargo = MysqlDataReader("GrandTotalCargo")
                GrandTotal = MysqlDataReader("GrandTotal")

                GrandTotalCargo = MysqlDataReader("GrandTotalCargo")

                PaymentType = MysqlDataReader("PaymentType")
                bank = MysqlDataReader("bank")

                ' BoatCashL is preset to the ticket total. If PaymentType matches none of the four
                ' listed values, the whole ticket total is therefore still treated as cash, while
                ' the BCA and agent amounts stay 0.
                BoatCashL = MysqlDataReader("TotalHargaTIket")
                If PaymentType = "Cash" Then
                    BoatCashL = MysqlDataReader("TotalHargaTIket")
                    BoatBCAL = 0
                    BoatDiBayarAgentL = 0
                ElseIf PaymentType = "Account" Then
                    BoatCashL = 0
                    BoatBCAL = 0
                    BoatDiBayarAgentL = 0
                ElseIf PaymentType = "BANK BRI" Then
                    BoatCashL = 0
                    BoatBCAL = 0
                    BoatDiBayarAgentL = MysqlDataReader("TotalHargaTIket")
                ElseIf PaymentType = "BANK BCA" Then
                    BoatCashL = 0
                    BoatBCAL = MysqlDataReader("TotalHargaTIket")
                    BoatDiBayarAgentL = 0
                End If

                ' At most one of the three buckets is nonzero, so DBYCash briefly holds the ticket
                ' amount already paid. For example, with GrandTotal 500000 and a cash ticket total
                ' of 400000, BoatRp is 100000 and BoatAcc is 0. With "Account" all buckets are 0,
                ' so BoatRp equals GrandTotal.
                DBYCash = BoatCashL + BoatBCAL + BoatDiBayarAgentL
                If GrandTotal = DBYCash Then
                    BoatAcc = 0
                    BoatRp = 0
                ElseIf GrandTotal > DBYCash Then
                    BoatAcc = 0
                    BoatRp = GrandTotal - DBYCash
                ElseIf GrandTotal < DBYCash Then
                    BoatAcc = DBYCash - GrandTotal
                    BoatRp = 0
                End If
                GrandTotalCommision = BoatRp

                BoatUsd = BoatAcc

                PaymentTypeDP = MysqlDataReader("paymenttype_DP")
                ' From this point DBYCash holds the downpayment read from the row. The earlier sum
                ' was used only to split BoatRp and BoatAcc, and it is the downpayment that gets
                ' inserted.
                DBYCash = MysqlDataReader("downpayment")
                DBYBCA = MysqlDataReader("nominal_DP_BCA")
                DBYBRI = MysqlDataReader("nominal_DP_BRI")
            Else
                ' A missing ticket stops the method before any delete, so an existing income row
                ' is left unchanged. Exit Sub inside Try still runs the Finally block and closes
                ' the connection.
                Peringatan("Ticket Number tidak ditemukan")
                Exit Sub
            End If
            MysqlDataReader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        Finally
            ObjKoneksiMySQL2.Close()
        End Try

        ' This runs only after the read block has closed ObjKoneksiMySQL2. GetSplitBoat and
        ' GetSplitHotel below also open that connection, so they have to run here and not inside a
        ' Try that holds it open.
        Cargo = GetJumlahCargo(TicketNumber)

        ' For Sanur departures the decision uses the pickup pin point; otherwise it uses the
        ' drop-off. Only the value "OT" yields "TIDAK".
        If Departure = "Sanur" Then
            If PickupDetail <> "OT" Then
                ReturnPickup = "YA"
            Else
                ReturnPickup = "TIDAK"
            End If
        Else
            If DropOff <> "OT" Then
                ReturnPickup = "YA"
            Else
                ReturnPickup = "TIDAK"
            End If

        End If
        ' GrandTotal is divided according to the trip type. For a ticket-only trip of 600000 with
        ' 50000 extras and 25000 additional, BoatZone is 525000 and BoatPlnt and BoatTOD stay 0.
        ' Trip types not listed leave all three at 0.
        If TipeTrip = "Ticket Only (Stay)" Or TipeTrip = "Ticket Only Return Today" Then
            BoatZone = GrandTotal - (TotalHargaExtra + Additional)
        ElseIf TipeTrip = "Snorkeling Trip" Or TipeTrip = "One Day Trip" Or TipeTrip = "Nusa Penida West Trip" Or TipeTrip = "Nusa Ceningan Trip" Then
            If DariActivity = False Then
                ' Only the WNA adult and child counts are priced here. WNI, FOC, guide and infant
                ' passengers add nothing to BoatZone.
                BoatZone = GetSplitBoat(Agent, numWNA_Adult, numWNA_Child)
            Else
                BoatZone = 0
            End If
            ' BoatPlnt is the remainder. For example, GrandTotal 1000000 with BoatZone 250000 and
            ' 50000 extras leaves 700000. If the agent rates exceed what was charged, the
            ' remainder becomes negative.
            BoatPlnt = GrandTotal - (BoatZone + TotalHargaExtra + Additional)
        ElseIf TipeTrip = "Stay Well Package" Or TipeTrip = "Nusa Penida Twin Islands" Then
            BoatZone = GetSplitBoat(Agent, numWNA_Adult, numWNA_Child)
            BoatTOD = GetSplitHotel(Agent, numWNA_Adult, numWNA_Child)
            BoatPlnt = GrandTotal - (BoatZone + BoatTOD + TotalHargaExtra + Additional)
        End If

        HotelRp = 0
        ' The suffix is added after the trip-type comparisons above, so those comparisons still
        ' see the plain type. The stored value then reads like "Snorkeling Trip (Act Only) / OW".
        If Mid(srcServer, 1, 1) = "A" Then
            TipeTrip = TipeTrip + " (Act Only)"
        End If
        ' The delete and the insert share TransPendapatan, so the old row is removed only if the
        ' new one is committed. If this block fails, the connection is closed and the transaction
        ' cleared, and the insert below then reopens the connection and runs without a
        ' transaction.
        Dim TransPendapatan As MySqlTransaction = Nothing
        sSql = "delete from sysoffice_pendapatan where ticket_number=@TicketNumber"
        Try
            Dim MysqlCommandHapus As MySqlCommand = New MySqlCommand(sSql, ObjKoneksiMySQL2)
            MysqlCommandHapus.Parameters.AddWithValue("@TicketNumber", TicketNumber)
            ObjKoneksiMySQL2.Open()
            TransPendapatan = ObjKoneksiMySQL2.BeginTransaction()
            MysqlCommandHapus.Transaction = TransPendapatan
            MysqlCommandHapus.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
            ObjKoneksiMySQL2.Close()
            TransPendapatan = Nothing
        End Try

        ' Ticket numbers longer than nine characters get no boat or hotel split at all, whatever
        ' the trip type.
        If Len(TicketNumber) > 9 Then
            BoatZone = 0
            BoatPlnt = 0
            BoatTOD = 0
        End If

        Dim idReturn As String = ""
        If ReturnTicket = "YA" Then
            idReturn = "RTN"
        Else
            idReturn = "OW"
        End If

        HotelUsdB2B = 0
        ' The insert lists no column names, so every value must follow the table's column order
        ' exactly. Adding or reordering a column in sysoffice_pendapatan requires editing this
        ' list.
        sSql = "insert into sysoffice_pendapatan values ('',@DateDeparture,@Departure,@TimeDeparture,@TicketNumber,@PassangerName,@numWNA_Adult,@numWNA_Child,@numWNI_Adult,@numWNI_Child,@numFOC,@numGuide,@numBaby,@Cargo,@TipeTrip,@Nationality,@Agent,@BoatZone,@BoatPlnt,@BoatTOD,@GrandTotalCargo,@TotalHargaExtra,@Additional,@HotelRp,@GrandTotal,@DBYCash,@DBYBCA,@DBYBRI,@BoatCashL,@BoatBCAL,@BoatDiBayarAgentL,@HotelUsdB2B,@BoatRp,@BoatAcc,'1990-01-01','None','TEMP-INV','0','0','0','By ME','1990-01-01','0','0','0','0','0','1990-01-01',@GrandTotalCommision,@BoatUsd,'',now(),@ServerID,@BookedBy)"

        Try
            Dim MysqlCommandSimpan As MySqlCommand = New MySqlCommand(sSql, ObjKoneksiMySQL2)
            MysqlCommandSimpan.Parameters.AddWithValue("@DateDeparture", DateDeparture)
            MysqlCommandSimpan.Parameters.AddWithValue("@Departure", Departure)
            MysqlCommandSimpan.Parameters.AddWithValue("@TimeDeparture", TimeDeparture)
            MysqlCommandSimpan.Parameters.AddWithValue("@TicketNumber", TicketNumber)
            MysqlCommandSimpan.Parameters.AddWithValue("@PassangerName", PassangerName)
            MysqlCommandSimpan.Parameters.AddWithValue("@numWNA_Adult", numWNA_Adult)
            MysqlCommandSimpan.Parameters.AddWithValue("@numWNA_Child", numWNA_Child)
            MysqlCommandSimpan.Parameters.AddWithValue("@numWNI_Adult", numWNI_Adult)
            MysqlCommandSimpan.Parameters.AddWithValue("@numWNI_Child", numWNI_Child)
            MysqlCommandSimpan.Parameters.AddWithValue("@numFOC", numFOC)
            MysqlCommandSimpan.Parameters.AddWithValue("@numGuide", numGuide)
            MysqlCommandSimpan.Parameters.AddWithValue("@numBaby", numBaby)
            MysqlCommandSimpan.Parameters.AddWithValue("@Cargo", Cargo)
            MysqlCommandSimpan.Parameters.AddWithValue("@TipeTrip", TipeTrip + " / " + idReturn)
            MysqlCommandSimpan.Parameters.AddWithValue("@Nationality", Nationality)
            MysqlCommandSimpan.Parameters.AddWithValue("@Agent", Agent)
            MysqlCommandSimpan.Parameters.AddWithValue("@BoatZone", BoatZone)
            MysqlCommandSimpan.Parameters.AddWithValue("@BoatPlnt", BoatPlnt)
            MysqlCommandSimpan.Parameters.AddWithValue("@BoatTOD", BoatTOD)
            MysqlCommandSimpan.Parameters.AddWithValue("@GrandTotalCargo", GrandTotalCargo)
            MysqlCommandSimpan.Parameters.AddWithValue("@TotalHargaExtra", TotalHargaExtra)
            MysqlCommandSimpan.Parameters.AddWithValue("@Additional", Additional)
            MysqlCommandSimpan.Parameters.AddWithValue("@HotelRp", HotelRp)
            MysqlCommandSimpan.Parameters.AddWithValue("@GrandTotal", GrandTotal)
            MysqlCommandSimpan.Parameters.AddWithValue("@DBYCash", DBYCash)
            MysqlCommandSimpan.Parameters.AddWithValue("@DBYBCA", DBYBCA)
            MysqlCommandSimpan.Parameters.AddWithValue("@DBYBRI", DBYBRI)
            MysqlCommandSimpan.Parameters.AddWithValue("@BoatCashL", BoatCashL)
            MysqlCommandSimpan.Parameters.AddWithValue("@BoatBCAL", BoatBCAL)
            MysqlCommandSimpan.Parameters.AddWithValue("@BoatDiBayarAgentL", BoatDiBayarAgentL)
            MysqlCommandSimpan.Parameters.AddWithValue("@HotelUsdB2B", HotelUsdB2B)
            MysqlCommandSimpan.Parameters.AddWithValue("@BoatRp", BoatRp)
            MysqlCommandSimpan.Parameters.AddWithValue("@BoatAcc", BoatAcc)
            MysqlCommandSimpan.Parameters.AddWithValue("@GrandTotalCommision", GrandTotalCommision)
            MysqlCommandSimpan.Parameters.AddWithValue("@BoatUsd", BoatUsd)
            MysqlCommandSimpan.Parameters.AddWithValue("@ServerID", ServerID)
            MysqlCommandSimpan.Parameters.AddWithValue("@BookedBy", BookedBy)
            ' With a live transaction, the connection is still open from the delete and must not
            ' be opened again. Without one, the catch above has closed it, so it is reopened here.
            If TransPendapatan Is Nothing Then ObjKoneksiMySQL2.Open()
            MysqlCommandSimpan.Transaction = TransPendapatan
            MysqlCommandSimpan.ExecuteNonQuery()
            ' If the insert throws, Commit is skipped and Finally closes the connection. The
            ' pending delete is therefore never committed either, and the previous row remains.
            If TransPendapatan IsNot Nothing Then TransPendapatan.Commit()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL2.Close()
        End Try
    End Sub

#End Region


End Module
