Imports MySql.Data.MySqlClient

''' <summary>
''' Most helpers here share one pattern: they set a default result, open a shared connection, read
''' at most the first row, and close the connection in Finally. On any exception they show the
''' message in a box and return the default, so a caller cannot tell "not found" from "query
''' failed". Opening a MySqlConnection that is already open throws, so a helper that uses
''' ObjKoneksiMySQL must not be called while another reader holds that connection open.
''' </summary>
Module Module1
    ''' <summary>
    ''' sSql is shared by every helper here, and each overwrites it before use, so after a call it
    ''' holds that call's query text. The xPassword field is shadowed by CekAccounting's parameter
    ''' of the same name, so CekAccounting neither reads nor changes it.
    ''' </summary>
    Public sSql, xPassword As String
    Public StatusPayment As String

    ''' <summary>
    ''' Points every connection string, and the connection objects built from them, at one
    ''' server: the choice frmKonfigurasiKoneksi stores in the registry under "Server".
    ''' </summary>
    Public Sub SetServer(IPServer As String)
        SwitchIPLocal = IPServer
        MySQL_ConnectionString = "server=" & IPServer & "; database=calvator_database; UID=calvator_user; password=YOUR_DB_PASSWORD;"
        ' The Sync, Agent and LOCAL strings are plain copies, so after this call all MySQL traffic
        ' goes to one server and one database.
        MySQL_ConnectionStringSync = MySQL_ConnectionString
        MySQL_ConnectionStringAgent = MySQL_ConnectionString
        MySQL_ConnectionStringLOCAL = MySQL_ConnectionString
        ' A separate string with a different database and different credentials, used only for
        ' OBJKoneksiSQL below.
        SQLKOneksi = "Server=" & IPServer & "; Database=booking_database; User Id=booking_user; Password=YOUR_PASSWORD"
        ' Each connection is closed before its ConnectionString is replaced, because ADO.NET
        ' refuses to change the string of an open connection. Any reader still open on one of
        ' these connections is cut off by the Close.
        For Each Koneksi As MySqlConnection In {ObjKoneksiMySQL, ObjKoneksiMySQL2, ObjKoneksiMySQL9, ObjKoneksiMySQLSub, ObjKoneksiMySQLPiutang, ObjKoneksiMySQLFOC, ObjKoneksiMySQLx, ObjKoneksiMySQLSync, ObjKoneksiMySQLAgent, ObjKoneksiMySQLLOCAL}
            Koneksi.Close()
            Koneksi.ConnectionString = MySQL_ConnectionString
        Next
        ' The same close-first rule applies to the one connection that takes SQLKOneksi instead of
        ' the MySQL string.
        OBJKoneksiSQL.Close()
        OBJKoneksiSQL.ConnectionString = SQLKOneksi
    End Sub

    ''' <summary>
    ''' Returns the Departure of a ticket, or "" when the ticket is not found. Ticket numbers whose
    ''' first character is "P" are looked up in sysoffice_prebooking, and all others in
    ''' sysoffice_checkin.
    ''' </summary>
    Public Function GetDepart(xTicket As String) As String
        GetDepart = ""
        Try
            If Mid(xTicket, 1, 1) = "P" Then
                sSql = "select Departure from sysoffice_prebooking where TicketNumber=@TicketNumber"
            Else
                sSql = "select Departure from sysoffice_checkin where TicketNumber=@TicketNumber"
            End If

            Dim CmdViewGetDepart As New MySqlCommand(sSql, ObjKoneksiMySQL)
            CmdViewGetDepart.Parameters.AddWithValue("@TicketNumber", xTicket)
            ObjKoneksiMySQL.Open()
            Dim drViewGetDepart As MySqlDataReader
            drViewGetDepart = CmdViewGetDepart.ExecuteReader
            ' Only the first matching row is used. A NULL Departure fails the conversion to
            ' String, shows an error box, and the function returns "".
            If drViewGetDepart.Read Then
                GetDepart = drViewGetDepart("Departure")
            End If
            drViewGetDepart.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Close on a connection that never opened does not throw, so this is harmless when
            ' Open itself failed.
            ObjKoneksiMySQL.Close()
        End Try
    End Function

    ''' <summary>
    ''' True when any revenue row exists for this exact depart_date and depart_time pair. The
    ''' strings are compared as passed, so their format must match the stored values.
    ''' </summary>
    Public Function GetBoatBerangkat(xDate As String, xJam As String) As Boolean
        GetBoatBerangkat = False
        Try
            sSql = "select * from sysoffice_pendapatan where depart_date=@xDate and depart_time=@xJam"
            Dim Cmd = New MySqlCommand(sSql, ObjKoneksiMySQL)
            Cmd.Parameters.AddWithValue("@xDate", xDate)
            Cmd.Parameters.AddWithValue("@xJam", xJam)
            ObjKoneksiMySQL.Open()
            Dim dr As MySqlDataReader
            dr = Cmd.ExecuteReader
            If dr.Read Then
                GetBoatBerangkat = True
            End If
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        ObjKoneksiMySQL.Close()
    End Function

    ''' <summary>
    ''' Posts the departures of one date (yyyy-MM-dd) to sysoffice_pendapatan: every checked-in
    ''' ticket and every cargo-only ticket of that date that has no revenue row yet, as
    ''' frmMonitoringAcc lists them and frmKonfirmMonitoringAcc pushes them one by one.
    ''' </summary>
    Public Sub PushBoatkePendapatan(xDate As String)
        ' Both ticket lists are filled completely, and the connection is closed, before any ticket
        ' is posted. Per-ticket work therefore runs with no reader open on ObjKoneksiMySQLSub.
        Dim TiketCheckin As New List(Of String)
        Dim TiketCargo As New List(Of String)
        Try
            ' Close before Open, so a connection left open by earlier code does not make Open
            ' throw.
            ObjKoneksiMySQLSub.Close()
            ObjKoneksiMySQLSub.Open()
            ' Only rows with TicketNumber_Count=1 are taken, and tickets already in
            ' sysoffice_pendapatan are skipped, so a second run for the same date posts nothing
            ' twice. Ticket numbers containing 'C' anywhere are left out. Under SQL NOT IN rules,
            ' a NULL ticket_number in the subquery makes this list empty.
            Dim Cmd As New MySqlCommand("select distinct TicketNumber from sysoffice_checkin where DateDeparture=@xDate and TicketNumber_Count=1 " &
                                        "and TicketNumber not in (select ticket_number from sysoffice_pendapatan) and TicketNumber not like '%C%'", ObjKoneksiMySQLSub)
            Cmd.Parameters.AddWithValue("@xDate", xDate)
            Dim dr As MySqlDataReader = Cmd.ExecuteReader
            While dr.Read
                TiketCheckin.Add(dr.Item(0).ToString)
            End While
            dr.Close()

            ' A cargo-only ticket that also appears in sysoffice_checkin is excluded here. That
            ' ticket can only be posted through the check-in list.
            Dim CmdCargo As New MySqlCommand("select distinct TicketNumber from sysoffice_cargoonly where DateDeparture=@xDate " &
                                             "and TicketNumber not in (select ticket_number from sysoffice_pendapatan) and TicketNumber not in (select TicketNumber from sysoffice_checkin)", ObjKoneksiMySQLSub)
            CmdCargo.Parameters.AddWithValue("@xDate", xDate)
            dr = CmdCargo.ExecuteReader
            While dr.Read
                TiketCargo.Add(dr.Item(0).ToString)
            End While
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            ' On a read error nothing is posted, even for tickets already collected. Finally still
            ' closes the connection before the method leaves.
            Exit Sub
        Finally
            ObjKoneksiMySQLSub.Close()
        End Try

        ' Check-in tickets are posted before cargo tickets.
        For Each Tiket As String In TiketCheckin
            GeneratePendapatanNew(Tiket)
        Next
        For Each Tiket As String In TiketCargo
            GeneratePendapatanCargo(Tiket)
        Next
        ' The count is the number of tickets listed, not a count of successful posts. For example,
        ' 3 check-in tickets and 2 cargo tickets report "5 tiket diproses".
        PesanProses("Push ke pendapatan tanggal " & xDate & " sukses, " & (TiketCheckin.Count + TiketCargo.Count) & " tiket diproses")
    End Sub

    ''' <summary>
    ''' Matches agent names by substring after trimming, so "Sinar" also finds "Sinar Jaya". An
    ''' empty name becomes "%%" and returns True as soon as any row has a non-NULL agent. A % or _
    ''' inside the name acts as a wildcard.
    ''' </summary>
    Public Function CekAktifAgent(NamaAgent As String) As Boolean
        CekAktifAgent = False
        Try
            Dim CmdCekAktifAgent As New MySqlCommand("Select distinct agent from sysoffice_pendapatan_piutang where agent LIKE @NamaAgent", ObjKoneksiMySQLPiutang)
            CmdCekAktifAgent.Parameters.AddWithValue("@NamaAgent", "%" & Trim(NamaAgent) & "%")
            ObjKoneksiMySQLPiutang.Open()
            Dim drCekAktifAgent As MySqlDataReader
            drCekAktifAgent = CmdCekAktifAgent.ExecuteReader
            If drCekAktifAgent.Read Then
                CekAktifAgent = True
            End If
            drCekAktifAgent.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQLPiutang.Close()
        End Try
    End Function

    ''' <summary>
    ''' TicketNumber is untyped, so AddWithValue takes the parameter type from whatever runtime
    ''' value is passed.
    ''' </summary>
    Public Function IsSudahPiutangEDC(ByVal TicketNumber) As Boolean
        IsSudahPiutangEDC = False
        Try
            sSql = "select ticketnumber from sysoffice_piutang_edc where ticketnumber=@TicketNumber"
            Dim CmdIsSudahPiutangEDC As New MySqlCommand(sSql, ObjKoneksiMySQL)
            CmdIsSudahPiutangEDC.Parameters.AddWithValue("@TicketNumber", TicketNumber)
            ObjKoneksiMySQL.Open()
            Dim drIsSudahPiutangEDC As MySqlDataReader
            drIsSudahPiutangEDC = CmdIsSudahPiutangEDC.ExecuteReader
            If drIsSudahPiutangEDC.Read Then
                IsSudahPiutangEDC = True
            End If
            drIsSudahPiutangEDC.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function

    ''' <summary>
    ''' Builds a cargo ticket code from the counter column of the first row in
    ''' sysoffice_tiket_cargo. Only the exact string "Sanur" selects the Sanur column and the "SC"
    ''' prefix; any other value uses the Lembongan column and "LC". The counter is only read here
    ''' and never advanced.
    ''' </summary>
    Public Function GenerateKodeCargo(ByVal BerangkatDari As String) As String
        Dim Awalan, CountComplete As String
        CountComplete = ""
        Awalan = ""
        Dim NoUrutAkhir = ""
        Try
            If BerangkatDari = "Sanur" Then
                sSql = "Select cargo_sanur from sysoffice_tiket_cargo"
            Else
                sSql = "Select cargo_lembongan from sysoffice_tiket_cargo"
            End If
            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            Dim dr As MySqlDataReader
            dr = cmd.ExecuteReader
            If dr.Read Then
                ' A numeric counter becomes its digit text. A NULL counter throws, the error is
                ' shown, and NoUrutAkhir stays "".
                NoUrutAkhir = dr(0)
            End If
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        If BerangkatDari = "Sanur" Then
            Awalan = "SC"
        Else
            Awalan = "LC"
        End If

        ' Pads the counter to five digits. Example: "27" gives "SC00027", and "123456" gives
        ' "SC123456" unpadded. An empty counter matches no branch, so the function returns "" with
        ' no prefix.
        If Len(NoUrutAkhir) = 1 Then
            CountComplete = Awalan + "0000" + NoUrutAkhir
        ElseIf Len(NoUrutAkhir) = 2 Then
            CountComplete = Awalan + "000" + NoUrutAkhir
        ElseIf Len(NoUrutAkhir) = 3 Then
            CountComplete = Awalan + "00" + NoUrutAkhir
        ElseIf Len(NoUrutAkhir) = 4 Then
            CountComplete = Awalan + "0" + NoUrutAkhir
        ElseIf Len(NoUrutAkhir) >= 5 Then
            CountComplete = Awalan + NoUrutAkhir
        End If
        Return CountComplete
    End Function


    ''' <summary>
    ''' Counts cargo-only rows, not tickets or quantities, for one departure date and departure
    ''' point. COUNT(*) comes back as a 64-bit value and is narrowed to Integer here.
    ''' </summary>
    Public Function GetJumlahDataCargo(ByVal BerangkatDari, ByVal TanggalBerangkat) As Integer
        GetJumlahDataCargo = 0
        Try
            sSql = "SELECT count(*) FROM sysoffice_cargoonly WHERE DateDeparture=@TanggalBerangkat and Departure=@BerangkatDari "
            Dim CmdJumlahDataCargo As New MySqlCommand(sSql, ObjKoneksiMySQL)
            CmdJumlahDataCargo.Parameters.AddWithValue("@TanggalBerangkat", TanggalBerangkat)
            CmdJumlahDataCargo.Parameters.AddWithValue("@BerangkatDari", BerangkatDari)
            ObjKoneksiMySQL.Open()
            Dim drJumlahDataCargo As MySqlDataReader
            drJumlahDataCargo = CmdJumlahDataCargo.ExecuteReader
            If drJumlahDataCargo.Read Then
                GetJumlahDataCargo = drJumlahDataCargo(0)
            End If
            drJumlahDataCargo.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function

    Public Function GetTiketTerkecil(ByVal BerangkatDari, ByVal TanggalBerangkat) As String
        GetTiketTerkecil = "0"
        Try
            ' MIN compares TicketNumber as text, and RIGHT then keeps its last five characters.
            ' Example: a smallest ticket "SC00012" returns "00012". With no rows, MIN yields NULL
            ' and the "0" default stays.
            sSql = "SELECT RIGHT(MIN(TicketNumber),5) as 'TiketNumber' FROM sysoffice_cargoonly WHERE DateDeparture=@TanggalBerangkat and Departure=@BerangkatDari  "
            Dim CmdTiketTerkecil As New MySqlCommand(sSql, ObjKoneksiMySQL)
            CmdTiketTerkecil.Parameters.AddWithValue("@TanggalBerangkat", TanggalBerangkat)
            CmdTiketTerkecil.Parameters.AddWithValue("@BerangkatDari", BerangkatDari)
            ObjKoneksiMySQL.Open()
            Dim drTiketTerkecil As MySqlDataReader
            drTiketTerkecil = CmdTiketTerkecil.ExecuteReader
            If drTiketTerkecil.Read AndAlso Not drTiketTerkecil.IsDBNull(0) Then
                GetTiketTerkecil = drTiketTerkecil(0)
            End If
            drTiketTerkecil.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function

    ''' <summary>
    ''' True when the ticket number already exists in sysoffice_cargoonly.
    ''' </summary>
    Public Function CekTiketKembarCargo(ByVal TicketNumber) As Boolean
        CekTiketKembarCargo = False
        Try
            sSql = "select TicketNumber from sysoffice_cargoonly  where TicketNumber=@TicketNumber"
            Dim CmdCekTiketKembarCargo As New MySqlCommand(sSql, ObjKoneksiMySQL)
            CmdCekTiketKembarCargo.Parameters.AddWithValue("@TicketNumber", TicketNumber)
            ObjKoneksiMySQL.Open()
            Dim drCekTiketKembarCargo As MySqlDataReader
            drCekTiketKembarCargo = CmdCekTiketKembarCargo.ExecuteReader
            If drCekTiketKembarCargo.Read Then
                CekTiketKembarCargo = True
            End If
            drCekTiketKembarCargo.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function

    ''' <summary>
    ''' True when the ticket is listed in sysoffice_tiket_cargo_hilang.
    ''' </summary>
    Public Function isTiketHilang(ByVal TicketNumber) As Boolean
        isTiketHilang = False
        Try
            sSql = "select TicketNumber from sysoffice_tiket_cargo_hilang  where TicketNumber=@TicketNumber"
            Dim CmdisTiketHilang As New MySqlCommand(sSql, ObjKoneksiMySQL)
            CmdisTiketHilang.Parameters.AddWithValue("@TicketNumber", TicketNumber)
            ObjKoneksiMySQL.Open()
            Dim drisTiketHilang As MySqlDataReader
            drisTiketHilang = CmdisTiketHilang.ExecuteReader
            If drisTiketHilang.Read Then
                isTiketHilang = True
            End If
            drisTiketHilang.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function

    ''' <summary>
    ''' True when any check-in row carries this ticket number.
    ''' </summary>
    Public Function isTiketDouble(ByVal TicketNumber) As Boolean
        isTiketDouble = False
        Try
            sSql = "select TicketNumber from sysoffice_checkin  where TicketNumber=@TicketNumber"
            Dim cmdtDouble As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmdtDouble.Parameters.AddWithValue("@TicketNumber", TicketNumber)
            ObjKoneksiMySQL.Open()
            Dim drtDouble As MySqlDataReader
            drtDouble = cmdtDouble.ExecuteReader
            If drtDouble.Read Then
                isTiketDouble = True
            End If
            drtDouble.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function

    ''' <summary>
    ''' True when sysoffice_log holds an edit or update of this ticket by a named user, so there
    ''' is a check-in change history to open from frmLogCheckin.
    ''' </summary>
    Public Function isEditDetail(ByVal TicketNumber As String) As Boolean
        isEditDetail = False
        Try
            ' The ticket is matched as a substring of aktivitas, so a log line naming "S12" also
            ' counts for ticket "S1". The test nama_user <> '' also rules out NULL users. LIMIT 1
            ' is enough because only existence matters.
            sSql = "select aktivitas from sysoffice_log where aktivitas like @tiket and nama_user <> '' and (aktivitas like '%edit%' or aktivitas like '%update%') limit 1"
            Dim cmdEdit As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmdEdit.Parameters.AddWithValue("@tiket", "%" & TicketNumber & "%")
            ObjKoneksiMySQL.Open()
            Dim drEdit As MySqlDataReader
            drEdit = cmdEdit.ExecuteReader
            If drEdit.Read Then
                isEditDetail = True
            End If
            drEdit.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function

    ''' <summary>
    ''' True when the agent has at least one row in sysoffice_diskon_saldo; the name match is exact.
    ''' </summary>
    Public Function isAdaDiskonSaldo(ByVal NamaAgent As String) As Boolean
        isAdaDiskonSaldo = False
        Try
            sSql = "select * from sysoffice_diskon_saldo where nama_agent=@NamaAgent"
            Dim Cmd = New MySqlCommand(sSql, ObjKoneksiMySQL)
            Cmd.Parameters.AddWithValue("@NamaAgent", NamaAgent)
            ObjKoneksiMySQL.Open()
            Dim dr As MySqlDataReader
            dr = Cmd.ExecuteReader
            If dr.Read Then
                isAdaDiskonSaldo = True
            End If
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function

    Public Function GetDiskonSaldo(ByVal NamaAgent As String) As Decimal
        GetDiskonSaldo = 0
        Try
            ' Takes persentase_diskon from the first matching row. No row gives 0, and a NULL
            ' value fails the Decimal conversion and also returns 0 after the error box.
            sSql = "select persentase_diskon from sysoffice_diskon_saldo where nama_agent=@NamaAgent"
            Dim Cmd = New MySqlCommand(sSql, ObjKoneksiMySQL)
            Cmd.Parameters.AddWithValue("@NamaAgent", NamaAgent)
            ObjKoneksiMySQL.Open()
            Dim dr As MySqlDataReader
            dr = Cmd.ExecuteReader
            If dr.Read Then
                GetDiskonSaldo = dr(0)
            End If
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function


    Public Function GetSisaSaldoAgent(ByVal NamaAgent As String) As Decimal
        GetSisaSaldoAgent = 0
        Try
            ' Reads the saldo of the first agent row whose name matches exactly. An unknown agent
            ' gives 0, the same as an empty balance.
            sSql = "select saldo from sysoffice_agent where nama_agent=@NamaAgent"
            Dim Cmd = New MySqlCommand(sSql, ObjKoneksiMySQL)
            Cmd.Parameters.AddWithValue("@NamaAgent", NamaAgent)
            ObjKoneksiMySQL.Open()
            Dim dr As MySqlDataReader
            dr = Cmd.ExecuteReader
            If dr.Read Then
                GetSisaSaldoAgent = dr(0)
            End If
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function

    Public Function GetJumlahKitasAdult(ByVal DepartDate As String, ByVal DepartTime As String) As Decimal
        GetJumlahKitasAdult = 0
        Try
            ' COUNT(*) is never NULL, so IFNULL changes nothing. The result counts check-in rows,
            ' not passengers, with Nationality 'Kitas' and status 'WNA Adult' for that date and
            ' time.
            sSql = "Select ifnull(count(*),0) as Kitas  from sysoffice_checkin where DateDeparture=@DepartDate and TimeDeparture=@DepartTime  and Nationality='Kitas' and status='WNA Adult'"
            Dim Cmd = New MySqlCommand(sSql, ObjKoneksiMySQL)
            Cmd.Parameters.AddWithValue("@DepartDate", DepartDate)
            Cmd.Parameters.AddWithValue("@DepartTime", DepartTime)
            ObjKoneksiMySQL.Open()
            Dim dr As MySqlDataReader
            dr = Cmd.ExecuteReader
            If dr.Read Then
                GetJumlahKitasAdult = dr(0)
            End If
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function

    Public Function GetJumlahKitasChild(ByVal DepartDate As String, ByVal DepartTime As String) As Decimal
        GetJumlahKitasChild = 0
        Try
            ' Same count as the adult version, but for status 'WNA Child'.
            sSql = "Select ifnull(count(*),0) as Kitas  from sysoffice_checkin where DateDeparture=@DepartDate and TimeDeparture=@DepartTime  and Nationality='Kitas' and status='WNA Child'"
            Dim Cmd = New MySqlCommand(sSql, ObjKoneksiMySQL)
            Cmd.Parameters.AddWithValue("@DepartDate", DepartDate)
            Cmd.Parameters.AddWithValue("@DepartTime", DepartTime)
            ObjKoneksiMySQL.Open()
            Dim dr As MySqlDataReader
            dr = Cmd.ExecuteReader
            If dr.Read Then
                GetJumlahKitasChild = dr(0)
            End If
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function

    Public Sub SimpanViewCheckin(ByVal myDate As String, ByVal myTime As String, ByVal myTicketNumber As String)
        ' INSERT ... SELECT with no column list, so the select order must match the column order
        ' of sysoffice_checkin_view exactly. Values are escaped, and & "" turns Nothing into "".
        ' Cargo is always 0 here. Each scalar subquery gives NULL when no row matches, and the
        ' query fails if a ticket has more than one cancel row of the same payment type. A
        ' PaymentType outside Credit, Cash and Account gives NULL in both Collect columns.
        sSql = " insert into sysoffice_checkin_view " & _
            " select" & _
            " id_prebooking," & _
            " BookingDate," & _
            " Departure," & _
            " DateDeparture," & _
            " TimeDeparture," & _
            "TicketNumber," & _
            " PassangerName,  " & _
            "  numWNA_Adult," & _
            " numWNA_Child," & _
            " numWNI_Adult," & _
            " numWNI_Child," & _
            " numFOC," & _
            " numGuide," & _
            " NumBaby, " & _
            "  0 as 'cargo'," & _
            "  Nationality," & _
            " TipeTrip," & _
            "Agent," & _
            "BookedBy," & _
            "  handphone," & _
            " PinPointPickupDep," & _
            "DriverPinPointDep," & _
            " DropOffDep," & _
            "DriverDropOffDep," & _
            " TotalHargaExtra," & _
            " downpayment," & _
            " (select ifnull(nominal_cancel,0) as 'nominal' " & _
            " from sysoffice_transaksi_cancel xx where xx.TicketNumber=aa.TicketNumber " & _
            " and xx.payment_type_cancel='Cash') as 'cancel', " & _
            " case " & _
            "     when PaymentType='Credit' then TotalHargaTIket " & _
            "     when PaymentType='Cash' then '0' " & _
            "     when PaymentType='Account' then '0'" & _
            " end as 'CollectCC',     " & _
            " case " & _
            "     when PaymentType='Cash' then TotalHargaTIket " & _
            "     when PaymentType='Credit' then '0' " & _
            "     when PaymentType='Account' then '0'" & _
            " end as 'CollectCash', " & _
            " (select TotalHargaTIket + downpayment from sysoffice_checkin abc " & _
            "     where PaymentType='Cash' and TicketNumber_Count=1 and abc.TicketNumber = aa.TicketNumber) as 'GTotalCash'," & _
            " (nominal_DP_BCA+nominal_DP_BRI) as 'DP CC', " & _
            " (SELECT  IFNULL(nominal_cancel, 0) AS 'nominal' " & _
            " FROM   sysoffice_transaksi_cancel xx" & _
            "         WHERE   xx.TicketNumber = aa.TicketNumber and xx.payment_type_cancel='Card (CC)') AS 'cancelCC', " & _
            " (select TotalHargaTIket from sysoffice_checkin abc " & _
            "     where PaymentType in ('BANK BCA','BANK BRI') and TicketNumber_Count=1 and abc.TicketNumber = aa.TicketNumber) as 'Collect CC', " & _
            " (select TotalHargaTIket + nominal_DP_BCA+nominal_DP_BRI from sysoffice_checkin abc " & _
            "     where PaymentType  in ('BANK BCA','BANK BRI') and TicketNumber_Count=1 and abc.TicketNumber = aa.TicketNumber) as 'GTotalCC', " & _
            " " & _
            " remark," & _
            " ServerID," & _
            " PaymentType," & _
            " AdditionalCharges " & _
            " from sysoffice_checkin aa" & _
            " where " & _
            " DateDeparture='" & MySqlHelper.EscapeString(myDate & "") & "' and TimeDeparture='" & MySqlHelper.EscapeString(myTime & "") & "' and TicketNumber_Count=1  " & _
            " and aa.TicketNumber='" & MySqlHelper.EscapeString(myTicketNumber & "") & "' "
        EksekusiQuery(sSql)
    End Sub

    Public Sub SimpanViewPrebooking(ByVal myDate As String, ByVal myTime As String)
        ' Copies every non-cancelled prebooking for the date and time whose ticket is not already
        ' a srcServer in sysoffice_checkin. Cargo is the summed qtyCargo of the ticket, or 0 when
        ' there is none. HP takes the first hotel row whose name equals PinPointPickupDep.
        sSql = " insert into sysoffice_prebooking_view " & _
            " select" & _
            " id_prebooking," & _
            " BookingDate," & _
            " Departure," & _
            " DateDeparture," & _
            " TimeDeparture," & _
            "TicketNumber, " & _
            " PassangerName," & _
            " numWNA_Adult," & _
            " numWNA_Child," & _
            " numWNI_Adult," & _
            " numWNI_Child," & _
            " numFOC," & _
            " numGuide," & _
            " NumBaby, " & _
            " " & _
            " (select ifnull(sum(qtyCargo),0) as 'cargo' from sysoffice_cargoonly_detail aa where aa.TicketNumber=xzy.TicketNumber) as 'cargo', " & _
            " Nationality," & _
            " TipeTrip," & _
            "Agent," & _
            "BookedBy," & _
            "  handphone," & _
            " PinPointPickupDep," & _
            " (select xxxx.str_hp from sysoffice_hotels xxxx where xxxx.str_nama_hotel=PinPointPickupDep limit 1) as 'HP', " & _
            " DropOffDep," & _
            " TotalHargaExtra," & _
            "downpayment," & _
            "  " & _
            " case " & _
            "     when downpayment =0 then TotalHargaTIket " & _
            "     when TotalHargaTIket =0 then (GrandTotal - downpayment) " & _
            "     end as 'SisaBayar', " & _
            " remark," & _
            " ServerID, " & _
            "     " & _
            " case" & _
            "      when downpayment = GrandTotal and  TotalHargaTIket=0 then 'Lunas' " & _
            "     when TotalHargaTIket = GrandTotal and downpayment=0 then 'Lunas' " & _
            "     when downpayment > GrandTotal and TotalHargaTIket=0 then 'Fee'  " & _
            "     when TotalHargaTIket > GrandTotal  and downpayment=0 then 'Fee' " & _
            "     when PaymentType='Account' Then 'Piutang' " & _
            "     when (PaymentType='Cash' and downpayment < GrandTotal) then 'Piutang' " & _
            "     when (PaymentType='Cash' and TotalHargaTIket < GrandTotal) then 'Piutang' " & _
            "     end as 'StatusPayment'  " & _
            " from view_prebooking xzy " & _
            " where " & _
            " DateDeparture='" & MySqlHelper.EscapeString(myDate & "") & "' and TimeDeparture='" & MySqlHelper.EscapeString(myTime & "") & "'" & _
            " and remark<>'CANCEL'  " & _
            " and TicketNumber not in (select srcServer from sysoffice_checkin) "
        ' In SisaBayar, a zero downpayment gives TotalHargaTIket. A zero TotalHargaTIket gives
        ' GrandTotal minus downpayment: 500,000 - 200,000 = 300,000. If both are non-zero, the
        ' result is NULL. In StatusPayment the first true WHEN wins. Downpayment 600,000 against
        ' GrandTotal 500,000 with TotalHargaTIket 0 gives 'Fee', and all three at zero give
        ' 'Lunas'.
        EksekusiQuery(sSql)
    End Sub

    ''' <summary>
    ''' The saldo value is never looked at. Any revenue row for the exact agent name returns True.
    ''' </summary>
    Public Function MasihAdaAccount(ByVal NamaAgent As String) As Boolean
        MasihAdaAccount = False
        Try
            sSql = "select saldo from sysoffice_pendapatan where agent = @NamaAgent"
            Dim Cmd = New MySqlCommand(sSql, ObjKoneksiMySQL)
            Cmd.Parameters.AddWithValue("@NamaAgent", NamaAgent)
            ObjKoneksiMySQL.Open()
            Dim dr As MySqlDataReader
            dr = Cmd.ExecuteReader
            If dr.Read Then
                MasihAdaAccount = True
            End If
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function

    ''' <summary>
    ''' Reads the counter from the first row of sysoffice_tiket and pads it to eight digits after
    ''' "B". Example: "345" gives "B00000345". A counter longer than eight characters, or an empty
    ''' one, matches no branch and returns "". The counter is not advanced here.
    ''' </summary>
    Public Function GenerateKodeBalance() As String
        Dim Awalan, CountComplete As String
        CountComplete = ""
        Awalan = ""
        Dim NoUrutAkhir = ""
        Try
            sSql = "Select TiketBalance from sysoffice_tiket"

            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            Dim dr As MySqlDataReader
            dr = cmd.ExecuteReader
            If dr.Read Then
                NoUrutAkhir = dr(0)
            End If
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        Awalan = "B"

        If Len(NoUrutAkhir) = 1 Then
            CountComplete = Awalan + "0000000" + NoUrutAkhir
        ElseIf Len(NoUrutAkhir) = 2 Then
            CountComplete = Awalan + "000000" + NoUrutAkhir
        ElseIf Len(NoUrutAkhir) = 3 Then
            CountComplete = Awalan + "00000" + NoUrutAkhir
        ElseIf Len(NoUrutAkhir) = 4 Then
            CountComplete = Awalan + "0000" + NoUrutAkhir
        ElseIf Len(NoUrutAkhir) = 5 Then
            CountComplete = Awalan + "000" + NoUrutAkhir
        ElseIf Len(NoUrutAkhir) = 6 Then
            CountComplete = Awalan + "00" + NoUrutAkhir
        ElseIf Len(NoUrutAkhir) = 7 Then
            CountComplete = Awalan + "0" + NoUrutAkhir
        ElseIf Len(NoUrutAkhir) = 8 Then
            CountComplete = Awalan + NoUrutAkhir
        End If
        Return CountComplete
    End Function

    ''' <summary>
    ''' True when any user whose stored password equals the given text has status Owner, Akunting or
    ''' Collector. The loop reads every row, but one row is enough to set True.
    ''' </summary>
    Public Function CekAccounting(ByVal xPassword As String) As Boolean
        CekAccounting = False
        Try
            Dim CmdCekAccounting As New MySqlCommand("Select password from sysoffice_user where password=@xPassword and status_user in ('Owner','Akunting','Collector')", ObjKoneksiMySQL)
            CmdCekAccounting.Parameters.AddWithValue("@xPassword", xPassword)
            ObjKoneksiMySQL.Open()
            Dim drCekAccounting As MySqlDataReader
            drCekAccounting = CmdCekAccounting.ExecuteReader
            While drCekAccounting.Read
                CekAccounting = True
            End While
            drCekAccounting.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function

    ''' <summary>
    ''' True when the invoice number already exists in sysoffice_pendapatan_invoice. The loop sets
    ''' the same value for each row, so the row count does not matter.
    ''' </summary>
    Public Function isRePrint(ByVal NomerInvoice As String) As Boolean
        isRePrint = False
        Try
            Dim Cmdisre As New MySqlCommand("Select * from sysoffice_pendapatan_invoice where InvoiceNo=@NomerInvoice ", ObjKoneksiMySQL)
            Cmdisre.Parameters.AddWithValue("@NomerInvoice", NomerInvoice)
            ObjKoneksiMySQL.Open()
            Dim dr As MySqlDataReader
            dr = Cmdisre.ExecuteReader
            While dr.Read
                isRePrint = True
            End While
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function

End Module
