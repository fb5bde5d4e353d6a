' Provides the MySQL lookups for a fastboat booking back office: member codes and discounts,
' check-in groups in a temporary member table, duplicate-ticket and accounting checks, and agent
' net prices, plus one SQL Server insert of a ticket QR image. Nearly every function builds a
' command on a shared module connection, opens it, reads, and closes it in Finally, so two calls
' must not use the same connection at once while a reader is open. Several functions overwrite the
' module-level sSql before running it. Most failures show a message box and return the default
' False, 0 or ""; CekDobelTiket, SimpanQRCode, GetMasterTrip and CariNominalNetAgentNewJourney let
' exceptions reach the caller instead.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient
Imports System.Security.Cryptography
Imports DevExpress.XtraPrinting

Partial Module Module1

#Region "Function-Function Code Pindah"

    ''' <summary>
    ''' Builds the next member code by reading the highest stored nomer_member, taking its numeric
    ''' part, adding one and zero-padding it back to five digits after the "DC" prefix.
    ''' </summary>
    Public Function GenerateKodeMember() As String
        Dim hasil As String = ""
        Dim Awalan As String = "DC"
        Dim MaxKode As String = ""
        Try
            ' The query text goes into the shared sSql field, so it replaces whatever query
            ' another function left there.
            sSql = "Select ifnull(max(nomer_member),0) as 'MaxKode' from sysoffice_member"
            Dim Command1 As New MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            Dim Reader As MySqlDataReader
            Reader = Command1.ExecuteReader
            If Reader.Read Then
                ' Mid skips the two-letter prefix and keeps characters 3 to 7, the five-digit
                ' counter, so stored codes must keep the "DC" plus five digits layout.
                MaxKode = Mid(Reader.Item(0), 3, 5)
            End If
            Reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            Return hasil
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        ' An empty MaxKode here comes only from an empty table, so numbering starts at
        ' DC00001. A failed query returns "" above.
        If MaxKode = "" Then MaxKode = "0000000"

        ' CInt turns the padded digits back into a number before the increment, and the result is
        ' stored as text. For example, a stored "DC00041" gives "00041", then 41 + 1, so NomerJadi
        ' is "42".
        Dim NomerJadi As String = CInt(MaxKode) + 1

        ' Pads to five digits by length: "42" has length 2 and becomes "DC" & "000" & "42" =
        ' "DC00042". A counter that reaches six digits matches no branch, and the function returns
        ' "".
        If Len(NomerJadi) = 1 Then
            hasil = Awalan & "0000" & NomerJadi
        ElseIf Len(NomerJadi) = 2 Then
            hasil = Awalan & "000" & NomerJadi
        ElseIf Len(NomerJadi) = 3 Then
            hasil = Awalan & "00" & NomerJadi
        ElseIf Len(NomerJadi) = 4 Then
            hasil = Awalan & "0" & NomerJadi
        ElseIf Len(NomerJadi) = 5 Then
            hasil = Awalan & NomerJadi
        End If

        Return hasil
    End Function

    ''' <summary>
    ''' Returns True when at least one sysoffice_member row has this code. The loop only sets the
    ''' flag, so duplicate rows change nothing. Returns False on a query error, after the message
    ''' box.
    ''' </summary>
    Public Function isAdaMember(ByVal KodeMember As String) As Boolean
        Dim hasil As Boolean = False
        Try
            Dim Command1 As New MySqlCommand("Select * from sysoffice_member where nomer_member =@KodeMember ", ObjKoneksiMySQL)
            Command1.Parameters.AddWithValue("@KodeMember", KodeMember)
            ObjKoneksiMySQL.Open()
            Dim Reader As MySqlDataReader
            Reader = Command1.ExecuteReader
            While Reader.Read
                hasil = True
            End While
            Reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Return hasil
    End Function

    ''' <summary>
    ''' Checks whether the member is already in the temporary check-in group identified by
    ''' RandomKey. A match needs both the member code and the group key.
    ''' </summary>
    Public Function isAdaMemberCheckin(ByVal KodeMember As String, ByVal RandomKey As String) As Boolean
        Dim hasil As Boolean = False
        Try
            Dim Command1 As New MySqlCommand("Select * from sysoffice_temp_member where kode_member =@KodeMember and random_id=@RandomKey ", ObjKoneksiMySQL)
            Command1.Parameters.AddWithValue("@KodeMember", KodeMember)
            Command1.Parameters.AddWithValue("@RandomKey", RandomKey)
            ObjKoneksiMySQL.Open()
            Dim Reader As MySqlDataReader
            Reader = Command1.ExecuteReader
            While Reader.Read
                hasil = True
            End While
            Reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Return hasil
    End Function

    ''' <summary>
    ''' Returns the agent of the earliest row (lowest idnya) in the check-in group, or "" when the
    ''' group has no rows or the query fails.
    ''' </summary>
    Public Function AgentCheckinMember(ByVal RandomKey As String) As String
        Dim hasil As String = ""
        Try
            Dim Command1 As New MySqlCommand("SELECT agent FROM sysoffice_temp_member WHERE random_id=@RandomKey order by idnya limit 1  ", ObjKoneksiMySQL)
            Command1.Parameters.AddWithValue("@RandomKey", RandomKey)
            ObjKoneksiMySQL.Open()
            Dim Reader As MySqlDataReader
            Reader = Command1.ExecuteReader
            While Reader.Read
                hasil = Reader.Item(0).ToString
            End While
            Reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Return hasil
    End Function

    ''' <summary>
    ''' Returns True if any sysoffice_user row has a password column equal to the given value. The
    ''' selected server_kode is never used.
    ''' </summary>
    Public Function isLoginReservasi(ByVal KodeServer As String) As Boolean
        Dim hasil As Boolean = False
        Try
            Dim Command1 As New MySqlCommand("Select server_kode from sysoffice_user where password =@KodeServer", ObjKoneksiMySQL)
            Command1.Parameters.AddWithValue("@KodeServer", KodeServer)
            ObjKoneksiMySQL.Open()
            Dim Reader As MySqlDataReader
            Reader = Command1.ExecuteReader
            If Reader.Read Then
                hasil = True
            End If
            Reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Return hasil
    End Function


    ''' <summary>
    ''' Counts every temporary member row in the group, whatever its status. An unknown group gives
    ''' 0, the same as a failed query.
    ''' </summary>
    Public Function JumlahMemberBerangkat(ByVal RandomID As String) As Integer
        Dim hasil As Integer = 0
        Try
            Dim Command1 As New MySqlCommand("Select count(*) from sysoffice_temp_member  where random_id =@RandomID", ObjKoneksiMySQL)
            Command1.Parameters.AddWithValue("@RandomID", RandomID)
            ObjKoneksiMySQL.Open()
            Dim Reader As MySqlDataReader
            Reader = Command1.ExecuteReader
            If Reader.Read Then
                hasil = CInt(Reader.Item(0))
            End If
            Reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Return hasil
    End Function

    ''' <summary>
    ''' Counts the group's rows whose status_ equals statusnya exactly, so the two counters can be
    ''' compared to get the share in one status.
    ''' </summary>
    Public Function JumlahMemberStatus(ByVal RandomID As String, ByVal statusnya As String) As Integer
        Dim hasil As Integer = 0
        Try
            Dim Command1 As New MySqlCommand("Select count(*) from sysoffice_temp_member  where random_id =@RandomID and status_ =@statusnya", ObjKoneksiMySQL)
            Command1.Parameters.AddWithValue("@RandomID", RandomID)
            Command1.Parameters.AddWithValue("@statusnya", statusnya)
            ObjKoneksiMySQL.Open()
            Dim Reader As MySqlDataReader
            Reader = Command1.ExecuteReader
            If Reader.Read Then
                hasil = CInt(Reader.Item(0))
            End If
            Reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Return hasil
    End Function

    ''' <summary>
    ''' Reads the member's diskon through the separate ObjKoneksiMySQL9 connection. It returns 0 for
    ''' an unknown member, and also when diskon is NULL, because CDec then throws and the Catch
    ''' returns the default.
    ''' </summary>
    Public Function DiskonMember(ByVal KodeMembernya As String) As Decimal
        Dim hasil As Decimal = 0.0
        Try
            Dim Command1 As New MySqlCommand("Select diskon from sysoffice_member where nomer_member =@KodeMembernya", ObjKoneksiMySQL9)
            Command1.Parameters.AddWithValue("@KodeMembernya", KodeMembernya)
            ObjKoneksiMySQL9.Open()
            Dim Reader As MySqlDataReader
            Reader = Command1.ExecuteReader
            If Reader.Read Then
                hasil = CDec(Reader.Item(0))
            End If
            Reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL9.Close()
        End Try

        Return hasil
    End Function

    ''' <summary>
    ''' Returns True for FOC and Guide passengers and for the three local nationalities that
    ''' CariNominalNetAgentNewJourney also treats as local. The string comparisons are exact and
    ''' case-sensitive.
    ''' </summary>
    Public Function isDisablePickupDrop(ByVal Nationalitynya As String, ByVal Statusnya As String) As Boolean
        Dim hasil As Boolean = False
        If Statusnya = "FOC" Then
            Return True
        ElseIf Statusnya = "Guide" Then
            Return True
        ElseIf Nationalitynya = "Bali" Then
            Return True
        ElseIf Nationalitynya = "Lembongan" Then
            Return True
        ElseIf Nationalitynya = "Kitas" Then
            Return True
        End If
        Return hasil

    End Function
    ''' <summary>
    ''' Reads tanggalupdate through ObjKoneksiMySQL9 and returns it as text, or "" when the table is
    ''' empty or the query fails.
    ''' </summary>
    Public Function GetTanggalUpdate() As String
        Dim hasil As String = ""
        Try
            Dim Command1 As New MySqlCommand("Select tanggalupdate from calvator_version", ObjKoneksiMySQL9)
            ObjKoneksiMySQL9.Open()
            Dim Reader As MySqlDataReader
            Reader = Command1.ExecuteReader
            If Reader.Read Then
                ' Only the first row of calvator_version is read.
                hasil = Reader.Item(0)
            End If
            Reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL9.Close()
        End Try

        Return hasil
    End Function
    ''' <summary>
    ''' Returns True when any TicketNumber occurs on more than one sysoffice_checkin row flagged
    ''' TicketNumber_Count=1. Each row returned is one duplicated ticket number.
    ''' </summary>
    Public Function CekDobelTiket() As Boolean
        Dim hasil As Boolean
        Dim Ada As Boolean = False
        Dim Command1 As MySqlCommand
        Dim Reader As MySqlDataReader

        Dim Jumlah As Integer = 0
        sSql = "SELECT TicketNumber,count(*) as 'Jumlah' FROM sysoffice_checkin WHERE TicketNumber_Count=1 GROUP by TicketNumber having count(*) > 1 "

        ' There is no Catch, so a query error propagates to the caller; Finally still closes the
        ' shared connection.
        Try
            Command1 = New MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            Reader = Command1.ExecuteReader
            While Reader.Read
                Jumlah = Jumlah + 1

            End While
            Reader.Close()
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        ' Jumlah counts duplicated ticket numbers, not rows. hasil stays at its default False when
        ' there are none.
        If Jumlah > 0 Then
            'ada double tidak boleh ada yang double
            hasil = True
            'berhenti sampai disni periksa data double
        Else
        End If
        Return hasil
    End Function
    ''' <summary>
    ''' True when the location has at least one sysoffice_extra row with a price above zero.
    ''' Zero-priced rows count as no extra.
    ''' </summary>
    Public Function isLokasiExtra(ByVal Lokasi As String) As Boolean
        Dim hasil As Boolean = False
        Try
            sSql = "select * from sysoffice_extra where lokasi = @Lokasi and harga>0"
            Dim Command1 As New MySqlCommand(sSql, ObjKoneksiMySQL)
            Command1.Parameters.AddWithValue("@Lokasi", Lokasi)
            ObjKoneksiMySQL.Open()
            Dim Reader As MySqlDataReader
            Reader = Command1.ExecuteReader
            While Reader.Read
                hasil = True
            End While
            Reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Return hasil
    End Function

    ''' <summary>
    ''' True when any fee payment row already exists for the ticket number.
    ''' </summary>
    Public Function isSudahAdaPembaayran(ByVal TicketNumber As String) As Boolean
        Dim hasil As Boolean = False
        Try
            sSql = "select * from sysoffice_bayar_acc_fee where ticket_nomer  = @TicketNumber "
            Dim Command1 As New MySqlCommand(sSql, ObjKoneksiMySQL)
            Command1.Parameters.AddWithValue("@TicketNumber", TicketNumber)
            ObjKoneksiMySQL.Open()
            Dim Reader As MySqlDataReader
            Reader = Command1.ExecuteReader
            While Reader.Read
                hasil = True
            End While
            Reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Return hasil
    End Function

    ''' <summary>
    ''' Encodes the ticket number as a QR image and stores the image bytes, together with the ticket
    ''' number and its alias, in the SQL Server mapping table. The alias is stored but not encoded.
    ''' </summary>
    Sub SimpanQRCode(ByVal TicketNomer As String, ByVal TicketNomerAlias As String)
        Dim qrCoder As New MessagingToolkit.QRCode.Codec.QRCodeEncoder()

        Dim barcode As Image = qrCoder.Encode(TicketNomer)
        Dim converter As ImageConverter = New ImageConverter()
        ' ImageConverter turns the Image into a Byte array, which the third parameter passes as
        ' the binary value.
        Dim bArray As Byte() = DirectCast(converter.ConvertTo(barcode, GetType(Byte())), Byte())

        ' The INSERT has no column list, so its three values fill the table's columns in their
        ' defined order.
        Dim sSqlIns As String = "INSERT INTO sysoffice_ticket_mapping VALUES (@ticket_number, @ticket_number_alias, @sysoffice_ticket_mapping)"
        Using command As SqlCommand = New SqlCommand(sSqlIns, OBJKoneksiSQL)
            command.Connection = OBJKoneksiSQL
            command.Parameters.AddWithValue("@ticket_number", TicketNomer)
            command.Parameters.AddWithValue("@ticket_number_alias", TicketNomerAlias)
            command.Parameters.AddWithValue("@sysoffice_ticket_mapping", bArray)
            ' Only Finally is present: an insert error propagates after the SQL Server connection
            ' is closed.
            Try
                OBJKoneksiSQL.Open()
                command.ExecuteNonQuery()
            Finally
                OBJKoneksiSQL.Close()
            End Try
        End Using
    End Sub

#End Region

#Region "function akunting Fastboat "
    ''' <summary>
    ''' Returns True when at least one checked-in ticket from the cutoff year onward has no
    ''' sysoffice_pendapatan entry yet. Tickets whose number contains "C" and rows with
    ''' TicketNumber_Count other than 1 are excluded. The selected columns only matter for row
    ''' presence.
    ''' </summary>
    Public Function isAkuntingTiket() As Boolean
        Dim hasil As Boolean = False
        Try
            sSql = "select DateDeparture, TimeDeparture, TicketNumber, Agent, PaymentType,GrandTotal from sysoffice_checkin where YEAR(DateDeparture)>='2022' and TicketNumber_Count=1 and TicketNumber not in (select ticket_number from sysoffice_pendapatan ) and TicketNumber not like '%C%'; "
            Dim Command1 As New MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            Dim Reader As MySqlDataReader
            Reader = Command1.ExecuteReader
            While Reader.Read
                hasil = True
            End While
            Reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Return hasil
    End Function

    ''' <summary>
    ''' Does the same check for cargo-only shipments. Here there is no "C" or count filter, and the
    ''' ORDER BY does not affect the Boolean result.
    ''' </summary>
    Public Function isAkuntingCargo() As Boolean
        Dim hasil As Boolean = False
        Try
            sSql = "select DateDeparture, Time,TicketNumber,Agent, PaymentType, GrandTotal from sysoffice_cargoonly where YEAR(DateDeparture)>='2022' and TicketNumber not in (select ticket_number from sysoffice_pendapatan ) order by DateDeparture"
            Dim Command1 As New MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            Dim Reader As MySqlDataReader
            Reader = Command1.ExecuteReader
            While Reader.Read
                hasil = True
            End While
            Reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Return hasil
    End Function

    ''' <summary>
    ''' Reads the first nominal_harga_foc value through its own connection, then zeroes it unless
    ''' DepartFrom is exactly "Sanur". For any other departure the query still runs, but its result
    ''' is discarded.
    ''' </summary>
    Public Function GetHargaFOC(ByVal DepartFrom As String) As Decimal
        Dim hasil As Decimal = 0
        Try
            sSql = "select nominal_harga_foc from sysoffice_harga_foc"
            Dim Command1 As New MySqlCommand(sSql, ObjKoneksiMySQLFOC)
            ObjKoneksiMySQLFOC.Open()
            Dim Reader As MySqlDataReader
            Reader = Command1.ExecuteReader
            If Reader.Read Then
                hasil = Reader.Item(0)
            End If
            Reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQLFOC.Close()
        End Try

        If Not DepartFrom = "Sanur" Then
            hasil = 0
        End If

        Return hasil
    End Function


    ''' <summary>
    ''' Computes a net fare for NumJumlah passengers. It builds a price column name from
    ''' nationality, return, age and extras, reads it from the local or agent rate table for the
    ''' journey, multiplies by the count, applies the child deduction for packages, and applies the
    ''' agent's saldo discount for non-local payments.
    ''' </summary>
    Public Function CariNominalNetAgentNewJourney(ByVal NamaAgent As String, ByVal TypeTrip As String, ByVal AdaReturn As String, ByVal adaExtra As String, ByVal NumJumlah As Integer, ByVal Nationality As String, ByVal StatusPass As String, ByVal TypePembayaran As String, ByVal Journey As String) As Decimal
        Dim hasil As Decimal = 0
        Dim Command As MySqlCommand
        Dim KondisiCari As String = ""
        Dim ReaderNominal As MySqlDataReader
        Dim TipeWnx As String = ""
        Dim Owxrt As String = ""
        Dim StatusOW As String = ""
        Dim exclude_incude As String = ""
        Dim JumlahdenganNominal As Decimal = 0
        Dim hotel_paket As String = ""
        Dim paket As String = ""
        Dim islocal As Boolean = False
        Dim PersenDiskon As Decimal = 0.0
        Dim TambahanLeb As String = ""
        ' Escapes the agent name because it is placed inside quotes in the concatenated SQL below,
        ' not passed as a parameter.
        Dim NamaAgentSql As String = MySqlHelper.EscapeString(NamaAgent)

        'SANUR - LEMBONGAN
        'SANUR - NUSA PENIDA
        'SANUR - GILI


        If Journey.ToUpper = "SANUR - LEMBONGAN" Then
            KondisiCari = "  flag_trip ='" & "Sanur - Lembongan" & "'"
        ElseIf Journey.ToUpper = "SANUR - NUSA PENIDA" Then
            KondisiCari = "  flag_trip ='" & "Sanur - Nusa Penida" & "'"
        ElseIf Journey.ToUpper = "SANUR - GILI" Then
            KondisiCari = "  flag_trip ='" & "Sanur - Gili" & "'"
        End If
        JumlahdenganNominal = 0
        TipeWnx = ""
        Owxrt = ""
        StatusOW = ""
        exclude_incude = ""
        TambahanLeb = ""
        hotel_paket = ""
        paket = ""

        islocal = False
        ' Local passengers read from sysoffice_local with a column such as domestik_rt_adult, for
        ' example Bali, return "YA" and an "Adult" status. These local names carry no
        ' include/exclude suffix.
        If Nationality = "Bali" Or Nationality = "Lembongan" Or Nationality = "Kitas" Then
            islocal = True
            'kalau local

            If Nationality = "Bali" Then
                TipeWnx = "domestik_"
            ElseIf Nationality = "Lembongan" Then
                TipeWnx = "lembongan_"
            ElseIf Nationality = "Kitas" Then
                TipeWnx = "kitas_"
            End If

            If AdaReturn = "YA" Then
                Owxrt = "rt_"
            Else
                Owxrt = "ow_"
            End If
            If StatusPass.Contains("Adult") Then
                StatusOW = "adult"
            ElseIf StatusPass.Contains("Child") Then
                StatusOW = "child"
            End If

            'tambah kondisi baru lagi
            sSql = "select " & TipeWnx & Owxrt & StatusOW & " from sysoffice_local WHERE  " & KondisiCari

        Else
            islocal = False
            ' Ticket-only trips read one agent column, for example wna_ow_adult_exclude for a
            ' non-Indonesian one-way adult without extras.
            If TypeTrip = "Ticket Only (Stay)" Or TypeTrip = "Ticket Only Return Today" Then
                If Nationality = "Indonesia" Then
                    TipeWnx = "wni_"
                Else
                    TipeWnx = "wna_"
                End If
                If AdaReturn = "YA" Then
                    Owxrt = "rt_"

                Else
                    Owxrt = "ow_"
                End If
                If StatusPass.Contains("Adult") Then
                    StatusOW = "adult_"
                ElseIf StatusPass.Contains("Child") Then
                    StatusOW = "child_"
                End If
                If adaExtra = "YA" Then
                    exclude_incude = "include"
                Else
                    exclude_incude = "exclude"
                End If
                sSql = "select " & TipeWnx & Owxrt & StatusOW & exclude_incude & " from sysoffice_agent where nama_agent='" & NamaAgentSql & "' AND " & KondisiCari

            Else
                ' Package trips always use the wna_ prefix and select three columns: the fare
                ' column, the hotels column and the package column.
                hotel_paket = ""
                paket = ""
                TipeWnx = "wna_"

                If AdaReturn = "YA" Then
                    Owxrt = "rt_"
                Else
                    Owxrt = "ow_"
                End If
                If StatusPass.Contains("Adult") Then
                    StatusOW = "adult_"
                ElseIf StatusPass.Contains("Child") Then
                    StatusOW = "child_"
                End If
                If adaExtra = "YA" Then
                    exclude_incude = "include"
                Else
                    exclude_incude = "exclude"
                End If

                ' Each package type maps to its own paket column. A TypeTrip not listed leaves
                ' both names empty.
                If TypeTrip = "Snorkeling Trip" Then
                    hotel_paket = "hotels"
                    paket = "paket1"
                ElseIf TypeTrip = "One Day Trip" Then
                    hotel_paket = "hotels"
                    paket = "paket2"
                ElseIf TypeTrip = "Stay Well Package" Then
                    hotel_paket = "hotels"
                    paket = "paket3"
                ElseIf TypeTrip = "Nusa Penida Twin Islands" Then
                    hotel_paket = "hotels"
                    paket = "paket4"
                ElseIf TypeTrip = "Nusa Penida West Trip" Then
                    hotel_paket = "hotels"
                    paket = "paket5"
                ElseIf TypeTrip = "Nusa Ceningan Trip" Then
                    hotel_paket = "hotels"
                    paket = "paket_extra"
                End If

                sSql = "select " & TipeWnx & Owxrt & StatusOW & exclude_incude & "," & hotel_paket & "," & paket & " from sysoffice_agent where nama_agent='" & NamaAgentSql & "' AND  " & KondisiCari

            End If
        End If

        'cek ada datanya enggak

        If CekAdaDataBiaya(sSql) = False Then
            ' When CekAdaDataBiaya reports no data for this agent, the same columns are re-read
            ' from the 'Direct Passenger' rates, which serve as the default price list.
            If TypeTrip = "Ticket Only (Stay)" Or TypeTrip = "Ticket Only Return Today" Then
                sSql = "select " & TipeWnx & Owxrt & StatusOW & exclude_incude & " from sysoffice_agent where nama_agent='Direct Passenger' AND " & KondisiCari
            Else
                sSql = "select " & TipeWnx & Owxrt & StatusOW & exclude_incude & "," & hotel_paket & "," & paket & " from sysoffice_agent where nama_agent='Direct Passenger' AND " & KondisiCari
            End If
        End If

        ' Closes the agent connection first so that Open below does not fail if the connection was
        ' left open.
        ObjKoneksiMySQLAgent.Close()

        Command = New MySqlCommand(sSql, ObjKoneksiMySQLAgent)
        ObjKoneksiMySQLAgent.Open()

        ' This read has no Try, so database errors reach the caller.
        ReaderNominal = Command.ExecuteReader
        If ReaderNominal.Read Then


            ' Local and ticket-only queries return the fare in column 0. For packages, column 2 is
            ' the paket column, and that price is what gets multiplied.
            If islocal Or TypeTrip = "Ticket Only (Stay)" Or TypeTrip = "Ticket Only Return Today" Then
                JumlahdenganNominal = NumJumlah * ReaderNominal.Item(0)
                hasil = JumlahdenganNominal
            Else

                ' For example, 3 passengers with a paket value of 400,000 give 1,200,000.
                JumlahdenganNominal = NumJumlah * ReaderNominal.Item(2)

                hasil = JumlahdenganNominal
                'Child di kurangi 50.000 krn inputan mereka adalah inputan Adult
                If StatusPass.Contains("Child") Then
                    ' The 50,000 comes off per passenger. For example, 2 children at 300,000
                    ' gives 600,000 - 100,000 = 500,000.
                    JumlahdenganNominal = JumlahdenganNominal - (50000 * NumJumlah)
                    hasil = JumlahdenganNominal
                End If
            End If
        End If

        ReaderNominal.Close()
        ObjKoneksiMySQLAgent.Close()

        ' A saldo payment takes the agent's percentage off the total and also stores it in the
        ' module-level NominalSetelahDiskonSaldo. For example, 500,000 at 10 percent gives
        ' 450,000. Local fares never get this discount.
        If TypePembayaran = "Saldo" Then
            If islocal = False Then

                PersenDiskon = GetDiskonSaldo(NamaAgent)
                NominalSetelahDiskonSaldo = JumlahdenganNominal - (JumlahdenganNominal * PersenDiskon / 100)
                JumlahdenganNominal = NominalSetelahDiskonSaldo
                hasil = JumlahdenganNominal

            End If
        End If

        Return hasil
    End Function

    ''' <summary>
    ''' Finds the ticket's departure time in sysoffice_prebooking, then the trip with that time. It
    ''' returns "ROUTE - DESTINATION" in upper case, the same form CariNominalNetAgentNewJourney
    ''' compares its Journey against.
    ''' </summary>
    Public Function GetMasterTrip(ByVal TiketNumber As String) As String
        Dim hasil As String = ""
        Dim str_time As String = ""

        sSql = "select TimeDeparture  from sysoffice_prebooking where TicketNumber =@TicketNumber"
        Dim Command As New MySqlCommand(sSql, ObjKoneksiMySQL)
        Command.Parameters.AddWithValue("@TicketNumber", TiketNumber)
        Dim Reader As MySqlDataReader
        Try
            ObjKoneksiMySQL.Open()

            Reader = Command.ExecuteReader
            If Reader.Read Then
                ' If the ticket is not found, str_time stays "" and the second query searches for
                ' an empty time.
                str_time = Reader.Item(0)
            End If

            Reader.Close()
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        hasil = ""

        sSql = "select str_rute, str_destination from sysoffice_trip where str_time =@str_time"
        Command = New MySqlCommand(sSql, ObjKoneksiMySQL)
        Command.Parameters.AddWithValue("@str_time", str_time)
        ' Each query opens and closes the shared connection on its own. Errors in either query
        ' propagate, because there is only a Finally.
        Try
            ObjKoneksiMySQL.Open()

            Reader = Command.ExecuteReader
            If Reader.Read Then
                hasil = Reader.Item(0) & " - " & Reader.Item(1)
            End If

            Reader.Close()
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Return hasil.ToUpper
    End Function
#End Region

End Module
