' Builds the income rows for cargo-only and boat-charter bookings and provides the price,
' check-in, PIN, charter-code, passenger-count and version lookups used around them. Each method
' puts its query in the shared sSql string and runs it on ObjKoneksiMySQL or ObjKoneksiMySQL2,
' opening the connection itself and closing it in a Finally block, so callers get it back closed.
' The two Generate routines follow the same path. They read one booking, split the amount owed
' into cash or bank fields by payment type, and record any shortfall or excess. They then delete
' the ticket's existing sysoffice_pendapatan row and insert a new one, so running them again
' replaces that row.
Imports MySql.Data.MySqlClient
Imports System.Data.OleDb
Imports DevExpress.XtraEditors
Imports System.Reflection
Imports System.Drawing.Drawing2D
Imports System.Security
Imports Microsoft.Win32
Imports DevExpress.XtraPrinting
Imports EASendMail


Partial Module Module1


    ''' <summary>
    ''' Reads the cargo booking for TicketNumber and writes one income row for it. Passenger counts
    ''' are fixed at zero, the item count comes from JumlahItem, and the name field holds receiver /
    ''' sender plus the cargo detail text. An unknown ticket shows a warning, and a database or
    ''' conversion error shows a message box. In both cases the method returns before the delete, so
    ''' any existing income row stays as it was.
    ''' </summary>
    Public Sub GeneratePendapatanCargo(ByVal TicketNumber As String)
        Dim JamBerangkat As String
        Dim TanggalBerangkat, Pelabuhan As String
        Dim JumlahItem As Integer = 0
        Dim NamaHotel, NamaDriver As String
        Dim BookDate As String
        Dim ServiceUsed As String
        Dim Transport_Cost, Admin_Fee As Decimal
        Dim debet, Deposit, saran As Decimal
        Dim Grand_Total As Decimal
        Dim TotalDiBayar As Decimal
        Dim CashInHand, CashInLine As Integer
        Dim WNA_Adult, WNA_Child, WNI_Adult, WNI_Child, BookByServer As Integer
        Dim TanggalBooking As Date
        Dim LokasiPickup As String
        Dim PaymentType, JenisBayar, FromBank As String
        Dim CashDollar, Koreksi As Decimal
        Dim Cash_Nominal, BCA_Nominal, BRI_Nominal As Decimal
        Dim Sisa_Keb As Decimal
        Dim AgentName As String
        Dim Catatan, SR As String
        Dim LoadingFee, EntranceFee, MiscFee, OtherFee, SpeedBoat_Fee As Decimal
        Dim InsentifAgent As Decimal = 0
        Dim booking_by, PenumpangNama, Steward As String

        debet = 0
        LoadingFee = 0
        EntranceFee = 0
        JenisBayar = ""
        OtherFee = 0
        MiscFee = 0
        Cash_Nominal = 0

        sSql = "select * from sysoffice_cargoonly where TicketNumber=@TicketNumber"
        Try
            Dim cmd As MySqlCommand = New MySqlCommand(sSql, ObjKoneksiMySQL2)
            cmd.Parameters.AddWithValue("@TicketNumber", TicketNumber)
            ObjKoneksiMySQL2.Open()
            Dim rd As MySqlDataReader
            rd = cmd.ExecuteReader()
            If rd.Read Then
                BookDate = rd("BookingDate")
                booking_by = "CARGO"
                AgentName = rd("Agent")
                ServiceUsed = rd("server")
                BookByServer = 0
                CashInLine = 0
                CashInHand = 0
                WNA_Adult = 0
                WNA_Child = 0
                WNI_Adult = 0
                WNI_Child = 0

                JumlahItem = rd("JumlahItem")
                Pelabuhan = rd("Departure")
                TanggalBerangkat = rd("DateDeparture")
                ' Normalises the departure date to yyyy-MM-dd before it is concatenated into the
                ' insert. A value CDate cannot parse throws into the Catch, and nothing is
                ' written.
                TanggalBerangkat = CDate(TanggalBerangkat).ToString("yyyy-MM-dd")
                JamBerangkat = rd("Time")
                PenumpangNama = rd("Penerima") & " / " & rd("Pengirim")
                Steward = rd("Pengirim")
                LokasiPickup = "Cargo"
                SR = "TIDAK"
                Catatan = ""
                FromBank = ""
                CashDollar = 0
                Sisa_Keb = 0
                Deposit = 0
                Grand_Total = rd("GrandTotal")
                Deposit = rd("GrandTotal")
                PaymentType = rd("PaymentType")
                NamaHotel = ""
                TotalDiBayar = rd("GrandTotal")
                ' The payment type decides which field carries GrandTotal. "Cash" puts it in
                ' TotalDiBayar, "Account" leaves all three fields at zero, and each bank type puts
                ' it in a single bank field. Any other text keeps TotalDiBayar at GrandTotal from
                ' the line above, and both bank fields stay at their default zero.
                If PaymentType = "Cash" Then
                    TotalDiBayar = rd("GrandTotal")
                    BRI_Nominal = 0
                    BCA_Nominal = 0
                ElseIf PaymentType = "Account" Then
                    TotalDiBayar = 0
                    BRI_Nominal = 0
                    BCA_Nominal = 0
                ElseIf PaymentType = "BANK BRI" Then
                    TotalDiBayar = 0
                    BRI_Nominal = 0
                    BCA_Nominal = rd("GrandTotal")
                ElseIf PaymentType = "BANK BCA" Then
                    TotalDiBayar = 0
                    BRI_Nominal = rd("GrandTotal")
                    BCA_Nominal = 0
                End If
                ' Compares what was booked into the cash and bank fields with GrandTotal. Example:
                ' GrandTotal 500000 on "Account" gives total 0, so saran is 500000 and Koreksi is
                ' 0. The same amount on "Cash" gives total 500000, so both are 0.
                Dim total As Decimal = TotalDiBayar + BRI_Nominal + BCA_Nominal
                If Grand_Total = total Then
                    Koreksi = 0
                    saran = 0
                ElseIf Grand_Total > total Then
                    Koreksi = 0
                    saran = Grand_Total - total
                ElseIf Grand_Total < total Then
                    Koreksi = total - Grand_Total
                    saran = 0
                End If

                ' The remainder and the correction are each written twice into the insert, through
                ' these two variables and through saran and Koreksi themselves.
                InsentifAgent = saran
                debet = Koreksi
                JenisBayar = rd("PaymentType")
                Cash_Nominal = 0
                OtherFee = 0
                MiscFee = 0
            Else
                ' The reader is closed here because the Return skips the rd.Close below. The
                ' Finally still closes the connection.
                Call Peringatan("Ticket Number tidak ditemukan")
                rd.Close()
                Return
            End If
            rd.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            Return
        Finally
            ObjKoneksiMySQL2.Close()
        End Try
        ' Runs only after the booking read succeeded and the connection was closed. The cargo
        ' detail text is appended to the name field stored in the income row.
        PenumpangNama = PenumpangNama & ", Detail Cargo : " & GetDetailCargo(TicketNumber)
        ' Deleting first means that regenerating the same ticket replaces its income row instead
        ' of adding a second one.
        sSql = "delete from sysoffice_pendapatan where ticket_number='" & EscapeSqlText(TicketNumber) & "'"
        Call EksekusiQuery(sSql)

        Dim biaya_lain As Decimal = 0
        ' The values are positional, so their order must match the column order of
        ' sysoffice_pendapatan, as in the insert of GeneratePendapatanChartered. Text values pass
        ' through EscapeSqlText, and numbers are concatenated in their default string form. The
        ' constant dates, 'TEMP-INV' and zeros fill the columns that this routine does not
        ' compute.
        sSql = "insert into sysoffice_pendapatan values ('','" & EscapeSqlText(TanggalBerangkat) & "','" & EscapeSqlText(Pelabuhan) & "','" & EscapeSqlText(JamBerangkat) & "','" & EscapeSqlText(TicketNumber) & "','" & EscapeSqlText(PenumpangNama) & "','" & CashInHand & "','" & CashInLine & "','" & BookByServer & "','" & WNA_Adult & "','" & WNA_Child & "','" & WNI_Adult & "','" & WNI_Child & "','" & JumlahItem & "','" & EscapeSqlText(booking_by) & "','" & EscapeSqlText(LokasiPickup) & "','" & EscapeSqlText(AgentName) & "','" & 0 & "','" & 0 & "','" & 0 & "','" & Deposit & "','" & 0 & "','" & 0 & "','" & 0 & "','" & Grand_Total & "','" & 0 & "','" & 0 & "','" & 0 & "','" & TotalDiBayar & "','" & BRI_Nominal & "','" & BCA_Nominal & "','" & biaya_lain & "','" & saran & "','" & Koreksi & "','1990-01-01','None','TEMP-INV','0','0','0','By ME','1990-01-01','0','0','0','0','0','1990-01-01','" & InsentifAgent & "','" & debet & "','',now(),'" & EscapeSqlText(ServiceUsed) & "','" & EscapeSqlText(Steward) & "')"
        Call EksekusiQuery(sSql)

    End Sub
    ''' <summary>
    ''' Looks up the price in sysoffice_extra for the location of the named hotel, joining on the
    ''' hotel's str_lokasi. Only the first matching row is used. The result is 0 when nothing
    ''' matches or when an error has been shown in a message box.
    ''' </summary>
    Public Function GetHargaPickup(ByVal NamaLokasi As String) As Decimal
        Dim HargaSekali As Decimal
        Try
            sSql = "select aa.harga from sysoffice_extra aa, sysoffice_hotels bb where aa.lokasi = bb.str_lokasi and bb.str_nama_hotel = @NamaLokasi "
            Dim cmd As MySqlCommand = New MySqlCommand(sSql, ObjKoneksiMySQL2)
            cmd.Parameters.AddWithValue("@NamaLokasi", NamaLokasi)
            ' Closing first means Open does not throw when the shared connection was left open.
            ObjKoneksiMySQL2.Close()
            ObjKoneksiMySQL2.Open()
            Dim rd As MySqlDataReader
            rd = cmd.ExecuteReader()
            If rd.Read Then
                HargaSekali = rd(0)
            End If
            rd.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL2.Close()
        End Try
        ObjKoneksiMySQL2.Close()
        Return HargaSekali
    End Function


    ''' <summary>
    ''' Reports whether any sysoffice_checkin row has srcServer equal to the ticket number. The
    ''' Boolean is returned through a String result, so callers receive "True" or "False". After a
    ''' database error, shown in a message box, the result is "False".
    ''' </summary>
    Public Function HanyaSekaliLogin(ByVal TicketNumber As String) As String
        Dim Status As Boolean = False
        Try
            sSql = "Select * from sysoffice_checkin where srcServer=@TicketNumber"
            Dim cmd As MySqlCommand = New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@TicketNumber", TicketNumber)
            ObjKoneksiMySQL.Open()
            Dim rd As MySqlDataReader
            rd = cmd.ExecuteReader()
            If rd.Read Then
                Status = True
            End If
            rd.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        Return Status
    End Function


    ''' <summary>
    ''' Database errors reach the caller, after the connection is closed. If the agent is not found,
    ''' the result is 0. For example, with rates of 100000 per adult and 75000 per child, 2 adults
    ''' and 1 child give 275000.
    ''' </summary>
    Public Function GetSplitBoat_ForAccOnly(ByVal NamaAgent As String, ByVal JumlahDewasa As Integer, ByVal JumlahAnak As Integer) As Decimal
        Dim Split As MySqlCommand
        Dim TotalSplit As Decimal
        TotalSplit = 0
        Dim rd As MySqlDataReader
        Dim JumlahPassenger As Integer = 0
        JumlahPassenger = JumlahDewasa + JumlahAnak
        ' When several agents share the name, only the first row the reader returns is priced.
        sSql = "select wna_ow_adult_include, wna_ow_child_include from sysoffice_agent where nama_agent=@NamaAgent"
        Split = New MySqlCommand(sSql, ObjKoneksiMySQL2)
        Split.Parameters.AddWithValue("@NamaAgent", NamaAgent)
        Dim Dewasa, Anak As Decimal
        Try
            ObjKoneksiMySQL2.Open()
            rd = Split.ExecuteReader()
            If rd.Read Then
                Dewasa = rd(0) * JumlahDewasa
                Anak = rd(1) * JumlahAnak
            End If
            rd.Close()
        Finally
            ObjKoneksiMySQL2.Close()
        End Try
        TotalSplit = Dewasa + Anak
        Return TotalSplit
    End Function

    ''' <summary>
    ''' Prices an activity package for a group. Agents named "Direct Passenger" read from
    ''' sysoffice_activity_only_direct, and all other agents read from sysoffice_activity_only. The
    ''' child price is the adult harga less a flat 50000. Example: harga 350000 with 2 adults and 1
    ''' child gives 700000 + 300000 = 1000000. An unknown package gives 0, and database errors reach
    ''' the caller after the connection is closed.
    ''' </summary>
    Public Function GetHargaAktivity(ByVal NamaAgent As String, ByVal NamaPaket As String, ByVal JumlahDewasa As Integer, ByVal JumlahAnak As Integer) As Decimal
        Dim cmd As MySqlCommand
        Dim HargaAnak, HargaDewasa As Decimal
        Dim rd As MySqlDataReader
        Dim TotalAktiviti As Decimal = 0
        If NamaAgent = "Direct Passenger" Then
            sSql = "select harga from sysoffice_activity_only_direct where nama_act=@NamaPaket"
        Else
            sSql = "select harga from sysoffice_activity_only where nama_act=@NamaPaket"
        End If
        cmd = New MySqlCommand(sSql, ObjKoneksiMySQL2)
        cmd.Parameters.AddWithValue("@NamaPaket", NamaPaket)
        Try
            ObjKoneksiMySQL2.Open()
            rd = cmd.ExecuteReader()
            If rd.Read Then
                HargaDewasa = rd(0)
                HargaAnak = rd(0) - 50000
            End If
            rd.Close()
        Finally
            ObjKoneksiMySQL2.Close()
        End Try
        TotalAktiviti = (HargaDewasa * JumlahDewasa) + (HargaAnak * JumlahAnak)
        Return TotalAktiviti
    End Function

    ''' <summary>
    ''' Maps a PIN to its ticket_number through sysoffice_pin. The result is Nothing when no row
    ''' matches or after an error shown in a message box, so callers must handle a missing value.
    ''' </summary>
    Public Function GetTicketNumberfromPIN(ByVal PIN As String) As String
        Dim TicketNumber As String
        Try
            sSql = "Select ticket_number from sysoffice_pin where pin =@PIN"
            Dim cmd As MySqlCommand = New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@PIN", PIN)
            ObjKoneksiMySQL.Open()
            Dim rd As MySqlDataReader
            rd = cmd.ExecuteReader()
            If rd.Read Then

                TicketNumber = rd(0)
            End If
            rd.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        Return TicketNumber
    End Function


    ''' <summary>
    ''' Reads NomerCharter from the first row sysoffice_tiket returns, with no filter or ordering.
    ''' It then prefixes "C" and pads the value with zeros to eight digits. The stored value is used
    ''' unchanged, and only the prefix and padding are added.
    ''' </summary>
    Public Function GenerateKodeCharter() As String
        Dim NomerTerakhir, Awalan, NomerBaru As String
        NomerBaru = ""
        Awalan = ""
        NomerTerakhir = ""
        Try
            sSql = "Select NomerCharter from sysoffice_tiket"
            Dim cmd As MySqlCommand = New MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            Dim rd As MySqlDataReader
            rd = cmd.ExecuteReader()
            If rd.Read Then
                NomerTerakhir = rd(0)
            End If
            rd.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        Awalan = "C"
        ' Example: a stored value "42" has length 2, so six zeros are added and the result is
        ' "C00000042".
        If Len(NomerTerakhir) = 1 Then
            NomerBaru = Awalan & "0000000" & NomerTerakhir
        ElseIf Len(NomerTerakhir) = 2 Then
            NomerBaru = Awalan & "000000" & NomerTerakhir
        ElseIf Len(NomerTerakhir) = 3 Then
            NomerBaru = Awalan & "00000" & NomerTerakhir
        ElseIf Len(NomerTerakhir) = 4 Then
            NomerBaru = Awalan & "0000" & NomerTerakhir
        ElseIf Len(NomerTerakhir) = 5 Then
            NomerBaru = Awalan & "000" & NomerTerakhir
        ElseIf Len(NomerTerakhir) = 6 Then
            NomerBaru = Awalan & "00" & NomerTerakhir
        ElseIf Len(NomerTerakhir) = 7 Then
            NomerBaru = Awalan & "0" & NomerTerakhir
        ElseIf Len(NomerTerakhir) = 8 Then
            ' An empty value, or one longer than eight characters, matches no branch, and the
            ' function returns "".
            NomerBaru = Awalan & NomerTerakhir
        End If
        Return NomerBaru
    End Function

    ''' <summary>
    ''' Adds the seven count columns of the prebooking row, covering foreign and local adults and
    ''' children, FOC, guide and baby, for the ticket. It returns 0 when the ticket has no row. In
    ''' MySQL a NULL in any column makes the sum NULL; converting that NULL to Integer throws, so
    ''' the error is shown and 0 is returned.
    ''' </summary>
    Public Function JumlahPaxTidakBerangkat(ByVal TicketNumber As String) As Integer
        Dim ResultCount As Integer = 0
        Try
            sSql = "Select (numWNA_Adult+numWNA_Child+numWNI_Adult+numWNI_Child+numFOC+numGuide+NumBaby) as 'jum' from sysoffice_prebooking where TicketNumber =@TicketNumber"
            Dim cmd As MySqlCommand = New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@TicketNumber", TicketNumber)
            ObjKoneksiMySQL.Open()
            Dim rd As MySqlDataReader
            rd = cmd.ExecuteReader()
            If rd.Read Then
                ResultCount = rd(0)
            End If
            rd.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        Return ResultCount
    End Function

    ''' <summary>
    ''' Reads the charter booking and writes one income row, following the same delete-then-insert
    ''' path as GeneratePendapatanCargo. For "Transfer" payments the optional Bank argument selects
    ''' the bank field. The agent field stores agent and booker joined by " - ", and the item count
    ''' comes from GetJumlahCargo.
    ''' </summary>
    Public Sub GeneratePendapatanChartered(ByVal TicketNumber As String, Optional ByVal Bank As String = "")
        Dim JamBerangkat As String
        Dim TanggalBerangkat, Pelabuhan As String
        Dim JumlahItem As Integer = 0
        Dim FromBank As String
        Dim BookDate As String
        Dim Transport_Cost As Decimal
        Dim debet, Deposit, saran As Decimal
        Dim TotalDiBayar, NominalDibayar As Decimal
        Dim NoPolisiMobil As String
        Dim CashInHand, CashInLine As Integer
        Dim WNA_Adult, WNA_Child, WNI_Adult, WNI_Child, BookByServer As Integer
        Dim LokasiPickup As String
        Dim PaymentType As String
        Dim CashDollar, Koreksi, Pendapatan_FF As Decimal
        Dim Cash_Nominal, BCA_Nominal, BRI_Nominal As Decimal
        Dim Sisa_Keb As Decimal
        Dim AgentName As String
        Dim SR As String
        Dim SpeedBoat_Fee As Decimal
        Dim InsentifAgent As Decimal
        Dim PenumpangNama, BookingBy, booking_by As String
        Dim Pendapatan_FFNet As Decimal
        Dim NomerKapal, JasaKapal, KodeServer As String
        Dim StillOnBoard As Boolean = False
        Dim total As Decimal

        Pendapatan_FF = 0
        Pendapatan_FFNet = 0
        NoPolisiMobil = ""
        debet = 0
        Cash_Nominal = 0
        InsentifAgent = 0
        total = 0
        KodeServer = ""

        sSql = "select * from sysoffice_chartered where ticketnumber=@TicketNumber "
        Try
            Dim cmd As MySqlCommand = New MySqlCommand(sSql, ObjKoneksiMySQL2)
            cmd.Parameters.AddWithValue("@TicketNumber", TicketNumber)
            ObjKoneksiMySQL2.Open()
            Dim rd As MySqlDataReader
            rd = cmd.ExecuteReader()
            If rd.Read Then
                BookDate = rd("depart_date")
                booking_by = "Boat Chartered"
                AgentName = rd("agent")
                BookingBy = rd("booking_by")
                CashInHand = 0
                CashInLine = 0
                BookByServer = 0
                WNA_Adult = 0
                WNA_Child = 0
                WNI_Adult = 0
                WNI_Child = 0
                KodeServer = rd("kode_server")
                Pelabuhan = rd("depart")
                TanggalBerangkat = rd("depart_date")
                JamBerangkat = rd("depart_time")
                PenumpangNama = rd("booking_by") & " - " & rd("jumlah_pax")
                LokasiPickup = "Chartered"
                SR = "TIDAK"
                NomerKapal = ""
                JasaKapal = ""
                CashDollar = 0
                Sisa_Keb = 0
                Deposit = 0
                NominalDibayar = rd("nominal_bayar")
                Deposit = 0
                PaymentType = rd("payment_type")
                ' When the payment is "Transfer" and Bank is neither "BRI" nor "BCA", including
                ' the default "", the branch below changes nothing. TotalDiBayar then keeps
                ' nominal_bayar, and both bank fields stay at zero.
                FromBank = Bank
                TotalDiBayar = rd("nominal_bayar")
                If PaymentType = "Cash" Then
                    TotalDiBayar = rd("nominal_bayar")
                    BRI_Nominal = 0
                    BCA_Nominal = 0
                ElseIf PaymentType = "Account" Then
                    TotalDiBayar = 0
                    BRI_Nominal = 0
                    BCA_Nominal = 0
                ElseIf PaymentType = "Transfer" Then
                    If FromBank = "BRI" Then
                        TotalDiBayar = 0
                        BRI_Nominal = 0
                        BCA_Nominal = rd("nominal_bayar")
                    ElseIf FromBank = "BCA" Then
                        TotalDiBayar = 0
                        BRI_Nominal = rd("nominal_bayar")
                        BCA_Nominal = 0
                    End If
                End If
                ' Example: nominal_bayar 2000000 on "Account" gives total 0, so saran is 2000000.
                ' The same amount on "Cash" gives total 2000000, so saran and Koreksi are both 0.
                total = TotalDiBayar + BRI_Nominal + BCA_Nominal
                If NominalDibayar = total Then
                    Koreksi = 0
                    saran = 0
                ElseIf NominalDibayar > total Then
                    Koreksi = 0
                    saran = NominalDibayar - total
                ElseIf NominalDibayar < total Then
                    Koreksi = total - NominalDibayar
                    saran = 0
                End If

                NoPolisiMobil = 0
                InsentifAgent = 0
                debet = 0
                Cash_Nominal = 0
            Else
                ' An unknown ticket closes the reader and returns before any delete, so an
                ' existing income row is kept.
                Call Peringatan("Ticket Number tidak ditemukan")
                rd.Close()
                Return
            End If
            rd.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            Return
        Finally
            ObjKoneksiMySQL2.Close()
        End Try
        ' Runs after the booking connection is closed. The count it returns is stored in the
        ' item-count position of the income row.
        JumlahItem = GetJumlahCargo(TicketNumber)
        Dim KepulanganDariHadiah As String
        'jika ke pantai sanur yang bisa plg dari hadiah adalah
        If Pelabuhan = "Sanur" Then
            If NomerKapal = "OT" Then
                KepulanganDariHadiah = "TIDAK"
            Else
                KepulanganDariHadiah = "YA"
            End If
        Else
            'berasal dari nusa lembongan
            If JasaKapal <> "OT" Then
                KepulanganDariHadiah = "YA"
            Else
                KepulanganDariHadiah = "TIDAK"
            End If
        End If

        Dim biaya_lain As Decimal
        Dim TotalPayment As Decimal
        ' The paid amount fills two positions in the insert, once as TotalPayment and once as
        ' NominalDibayar.
        TotalPayment = NominalDibayar
        sSql = "delete from sysoffice_pendapatan where ticket_number='" & EscapeSqlText(TicketNumber) & "'"
        Call EksekusiQuery(sSql)
        biaya_lain = 0
        ' Uses the same positional layout as the cargo insert, so the two inserts must change
        ' together when the table does. Unlike the cargo row, this one fills the fee, deposit and
        ' cash fields from the charter variables, and it ends with fixed values instead of the
        ' server and steward fields.
        sSql = "insert into sysoffice_pendapatan values ('','" & EscapeSqlText(TanggalBerangkat) & "','" & EscapeSqlText(Pelabuhan) & "','" & EscapeSqlText(JamBerangkat) & "','" & EscapeSqlText(TicketNumber) & "','" & EscapeSqlText(PenumpangNama) & "','" & CashInHand & "','" & CashInLine & "','" & BookByServer & "','" & WNA_Adult & "','" & WNA_Child & "','" & WNI_Adult & "','" & WNI_Child & "','" & JumlahItem & "','" & EscapeSqlText(booking_by) & "','" & EscapeSqlText(LokasiPickup) & "','" & EscapeSqlText(AgentName & " - " & BookingBy) & "','" & TotalPayment & "','" & Transport_Cost & "','" & SpeedBoat_Fee & "','" & Deposit & "','" & CashDollar & "','" & Sisa_Keb & "','" & Pendapatan_FF & "','" & NominalDibayar & "','" & InsentifAgent & "','" & debet & "','" & Cash_Nominal & "','" & TotalDiBayar & "','" & BRI_Nominal & "','" & BCA_Nominal & "','" & biaya_lain & "','" & saran & "','" & Koreksi & "','1990-01-01','None','TEMP-INV','0','0','0','By ME','1990-01-01','0','0','0','0','0','1990-01-01','0','0','',now(),'203.0.113.10','-')"
        Call EksekusiQuery(sSql)


    End Sub

    ''' <summary>
    ''' Returns the versi column of the first row of calvator_version. The result is "" when the
    ''' table is empty or after an error shown in a message box.
    ''' </summary>
    Public Function GetVersiServer() As String
        Dim Versi As String = ""
        Try
            sSql = "select * from calvator_version"
            Dim cmd As MySqlCommand = New MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            Dim rd As MySqlDataReader
            rd = cmd.ExecuteReader()
            If rd.Read Then
                Versi = rd("versi")
            End If
            rd.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        Return Versi
    End Function

    ''' <summary>
    ''' Prepares text for the string-built statements, which wrap each value in single quotes.
    ''' Nothing becomes "", and any other value goes through MySqlHelper.EscapeString so that quotes
    ''' and backslashes inside it are escaped.
    ''' </summary>
    Private Function EscapeSqlText(ByVal value As String) As String
        If value Is Nothing Then
            Return ""
        End If
        Return MySqlHelper.EscapeString(value)
    End Function

End Module
