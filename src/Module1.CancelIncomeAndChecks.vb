' Helpers for a booking and check-in database reached through the shared MySQL connections
' ObjKoneksiMySQL and ObjKoneksiMySQL2, plus a reachability probe of xServerPing. Most functions
' run one parameterised query, open the connection, read the first row (or all rows) and close the
' connection in Finally so the next call can open it again. Read helpers return their default
' (False, 0 or an empty string) when no row matches. GeneratePendapatanCancel replaces a ticket's
' income rows with one cancellation row; it may also charge an agent's balance and log a top-up
' history row. EksekusiPerintah runs each of those writes in turn.
Imports MessagingToolkit.QRCode.Codec
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports DevExpress.XtraEditors

Imports MySql.Data.MySqlClient
Imports System.IO
Imports System.Net
Imports System.Net.Mail
Imports System.Net.Mime
Imports EASendMail

Partial Module Module1

    ''' <summary>
    ''' Returns True as soon as any mapping row exists for the exact date and time strings given. On
    ''' a database error the message box is shown and the result stays False.
    ''' </summary>
    Public Function CekJikaAdaDefault(ByVal DateDeparture As String, ByVal TimeDeparture As String) As Boolean
        CekJikaAdaDefault = False
        Try
            sSql = "SELECT * from sysoffice_boat_mapping where date_depart=@date_depart and time_depart=@time_depart "
            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@date_depart", DateDeparture)
            cmd.Parameters.AddWithValue("@time_depart", TimeDeparture)
            ObjKoneksiMySQL.Open()
            Dim DR As MySqlDataReader
            DR = cmd.ExecuteReader()
            If DR.Read Then
                CekJikaAdaDefault = True
            End If
            DR.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function

    ''' <summary>
    ''' Only checks that a stream to xServerPing can be opened; the body is never read. Any
    ''' exception, such as a DNS failure, a timeout or an HTTP error status, is swallowed and gives
    ''' False.
    ''' </summary>
    Public Function CheckForInternetConnection() As Boolean
        Try
            Using Client = New WebClient
                Using Stream = Client.OpenRead(xServerPing)
                    Return True

                End Using
            End Using
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Sums TotalHargaExtra over the ticket's check-in rows paid with the given extra payment type;
    ''' ifnull turns an empty sum into 0. This function has no Catch, so a database error reaches
    ''' the caller after Finally closes the connection.
    ''' </summary>
    Public Function CariCashCreditExtra(ByVal PaymentExtra As String, TicketNumber As String) As Decimal
        CariCashCreditExtra = 0
        sSql = "SELECT ifnull(sum(TotalHargaExtra),0) as jum from sysoffice_checkin where PaymentTypeExtra=@payment_extra and TicketNumber=@ticket_number"
        Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
        cmd.Parameters.AddWithValue("@payment_extra", PaymentExtra)
        cmd.Parameters.AddWithValue("@ticket_number", TicketNumber)
        Try
            ObjKoneksiMySQL.Open()
            Dim DR As MySqlDataReader
            DR = cmd.ExecuteReader()
            If DR.Read Then
                CariCashCreditExtra = DR(0)
            End If
            DR.Close()
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function
    ''' <summary>
    ''' Works the same way as CariCashCreditExtra, but sums AdditionalCharges and filters on
    ''' AdditionalTypeExtra instead.
    ''' </summary>
    Public Function CariCashCreditAdditionalCharges(ByVal PaymentExtra As String, TicketNumber As String) As Decimal
        CariCashCreditAdditionalCharges = 0
        sSql = "SELECT ifnull(sum(AdditionalCharges),0) as jum from sysoffice_checkin where AdditionalTypeExtra=@payment_extra and TicketNumber=@ticket_number"
        Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
        cmd.Parameters.AddWithValue("@payment_extra", PaymentExtra)
        cmd.Parameters.AddWithValue("@ticket_number", TicketNumber)
        Try
            ObjKoneksiMySQL.Open()
            Dim DR As MySqlDataReader
            DR = cmd.ExecuteReader()
            If DR.Read Then
                CariCashCreditAdditionalCharges = DR(0)
            End If
            DR.Close()
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function

    ''' <summary>
    ''' True only when the first matching agent row has isAccount equal to 1; an unknown agent or
    ''' any other value gives False.
    ''' </summary>
    Public Function CekBoleAccount(NamaAgent As String) As Boolean
        CekBoleAccount = False
        Try
            sSql = "Select isAccount from sysoffice_agent where nama_agent=@nama_agent "

            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@nama_agent", NamaAgent)
            ObjKoneksiMySQL.Open()
            Dim DR As MySqlDataReader
            DR = cmd.ExecuteReader()
            If DR.Read Then
                If DR(0) = 1 Then
                    CekBoleAccount = True
                End If
            End If
            DR.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function

    ''' <summary>
    ''' Checks for a prebooking under the ticket number with "0" appended, so "A100" looks up
    ''' "A1000". An exact-match row for that derived number gives True.
    ''' </summary>
    Public Function CekAdaRetunan(TicketNumber As String) As Boolean
        CekAdaRetunan = False
        Try
            sSql = "Select TicketNumber from sysoffice_prebooking where TicketNumber=@ticket_number "

            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@ticket_number", TicketNumber & "0")
            ObjKoneksiMySQL.Open()
            Dim DR As MySqlDataReader
            DR = cmd.ExecuteReader()
            If DR.Read Then
                CekAdaRetunan = True
            End If
            DR.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function
    ''' <summary>
    ''' Uses the second connection, ObjKoneksiMySQL2, not the main one. Returns the number of cargo
    ''' detail rows for the ticket, which is 0 when there are none.
    ''' </summary>
    Public Function GetJumlahCargo(TicketNumber As String) As Integer
        GetJumlahCargo = 0
        Try
            sSql = "select ifnull(count(*),0) as jumlah from sysoffice_cargoonly_detail where TicketNumber=@ticket_number"
            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL2)
            cmd.Parameters.AddWithValue("@ticket_number", TicketNumber)
            ObjKoneksiMySQL2.Open()
            Dim DR As MySqlDataReader
            DR = cmd.ExecuteReader()
            If DR.Read Then
                GetJumlahCargo = DR(0)
            End If
            DR.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL2.Close()
        End Try
    End Function

    ''' <summary>
    ''' Joins every matching item name, each followed by ", ", so two items give "Box, Bag, " with
    ''' the trailing separator kept. No rows leave the empty string.
    ''' </summary>
    Public Function GetDetailCargo(TicketNumber As String) As String
        GetDetailCargo = ""
        Try
            sSql = "select NamaItem, qtyCargo from sysoffice_cargoonly_detail where TicketNumber=@ticket_number"
            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL2)
            cmd.Parameters.AddWithValue("@ticket_number", TicketNumber)
            ObjKoneksiMySQL2.Open()
            Dim DR As MySqlDataReader
            DR = cmd.ExecuteReader()
            While DR.Read
                GetDetailCargo = GetDetailCargo & DR(0) & ", "
            End While
            DR.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL2.Close()
        End Try
    End Function


    ''' <summary>
    ''' Returns the first matching agent's saldo, with NULL read as 0; an unknown agent also gives
    ''' 0.
    ''' </summary>
    Public Function CekJumlahDeposit(NamaAgent As String) As Decimal
        CekJumlahDeposit = 0
        Try
            sSql = "select ifnull(saldo,0) from sysoffice_agent where nama_agent=@nama_agent"
            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@nama_agent", NamaAgent)
            ObjKoneksiMySQL.Open()
            Dim DR As MySqlDataReader
            DR = cmd.ExecuteReader()
            If DR.Read Then
                CekJumlahDeposit = DR(0)
            End If
            DR.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

    End Function

    ''' <summary>
    ''' Chooses the fee query from statusall. "YA" sums over all dates for agents whose name
    ''' contains NamaAgent. "SELECTED" sums only the given ticket's fees. Any other value sums
    ''' within the depart_date range.
    ''' </summary>
    Public Function CekJumlahFee(NamaAgent As String, DateAwal As String, DateAkhir As String, statusall As String, TicketNumber As String) As Decimal
        CekJumlahFee = 0
        Try
            If statusall = "YA" Then
                sSql = "select ifnull(sum(nominal_fee),0) as 'fee' from sysoffice_pendapatan where agent like CONCAT('%', @agent, '%') "
            Else
                sSql = "select ifnull(sum(nominal_fee),0) as 'fee' from sysoffice_pendapatan where agent like CONCAT('%', @agent, '%') and depart_date between @date_awal and @date_akhir"
            End If
            ' For "SELECTED" the Else branch above has already run, and its query is replaced
            ' here.
            If statusall = "SELECTED" Then
                sSql = "select ifnull(sum(nominal_fee),0) as 'fee' from sysoffice_pendapatan where  ticket_number=@ticket_number"

            End If
            ' All four parameters are bound on every path, so callers pass every argument even
            ' when the chosen query names only some of them.
            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@agent", NamaAgent)
            cmd.Parameters.AddWithValue("@date_awal", DateAwal)
            cmd.Parameters.AddWithValue("@date_akhir", DateAkhir)
            cmd.Parameters.AddWithValue("@ticket_number", TicketNumber)
            ObjKoneksiMySQL.Open()
            Dim DR As MySqlDataReader
            DR = cmd.ExecuteReader()
            If DR.Read Then
                CekJumlahFee = DR(0)
            End If
            DR.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

    End Function


    ''' <summary>
    ''' "YA" sums positive nominal_account over all dates for agents whose name contains NamaAgent.
    ''' Any other value restricts the sum to depart_date in the range and to names that start with
    ''' NamaAgent.
    ''' </summary>
    Public Function CekJumlahPiutang(NamaAgent As String, DateAwal As String, DateAkhir As String, statusall As String) As Decimal
        CekJumlahPiutang = 0
        Try
            If statusall = "YA" Then
                sSql = "select ifnull(sum(nominal_account),0) from sysoffice_pendapatan where agent like CONCAT('%', @agent, '%') and nominal_account > 0"
            Else
                sSql = "select ifnull(sum(nominal_account),0) as 'fee' from sysoffice_pendapatan where agent like CONCAT(@agent, '%') and nominal_account > 0 and depart_date between @date_awal and @date_akhir"

            End If

            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@agent", NamaAgent)
            cmd.Parameters.AddWithValue("@date_awal", DateAwal)
            cmd.Parameters.AddWithValue("@date_akhir", DateAkhir)
            ObjKoneksiMySQL.Open()
            Dim DR As MySqlDataReader
            DR = cmd.ExecuteReader()
            If DR.Read Then
                CekJumlahPiutang = DR(0)
            End If
            DR.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

    End Function

    ''' <summary>
    ''' The order of steps matters. The ticket's existing income rows are deleted first, then any
    ''' saldo charge is made, then departure details are read, and last the single cancellation row
    ''' is inserted. EksekusiPerintah rethrows, so a failed write stops every later step.
    ''' </summary>
    Public Sub GeneratePendapatanCancel(ByVal TicketNumber As String, ByVal PaymeType As String, ByVal NominalCancel As Decimal, AgentCancel As String)
        sSql = "delete from sysoffice_pendapatan where ticket_number=@ticket_number"
        Dim cmdDelete As New MySqlCommand(sSql, ObjKoneksiMySQL)
        cmdDelete.Parameters.AddWithValue("@ticket_number", TicketNumber)
        EksekusiPerintah(cmdDelete)

        Dim DateDeparture As String
        Dim Departure As String
        Dim PassangerName, TimeDep As String
        Dim PaymentType As String = PaymeType
        Dim NominalFee As Decimal = 0
        Dim Commission As Decimal = 0
        Dim Insurance As Decimal = 0
        Dim Airporttax As Decimal = 0
        Dim AdditionalCharges As Decimal = 0
        Dim ComChildren As Decimal = 0
        ' NominalTopup and nominalAgent both start as the full cancellation amount.
        Dim NominalTopup As Decimal = NominalCancel
        Dim NominalAccount As Decimal
        Dim bankbca As Decimal
        Dim bankbri As Decimal
        Dim cash As Decimal
        Dim payagent As Decimal = 0
        Dim debet As Decimal
        Dim nominalAgent As Decimal = NominalCancel
        Dim sisasaldo As Decimal = GetSisaSaldoAgent(AgentCancel)
        Dim bad_debt As Decimal = 0
        ' Unset Decimals start at 0. A payment type that matches no branch therefore writes zeros
        ' for account, debet and every cash and bank column.
        If PaymentType = "Account" Then
            NominalAccount = nominalAgent
            debet = 0
        ElseIf PaymentType = "Saldo" Then
            ' payagent is the smaller of balance and amount. Saldo 300 against 500 charges 300 and
            ' leaves NominalAccount 200; saldo 800 against 500 charges 500 and leaves 0.
            If sisasaldo > nominalAgent Then
                payagent = nominalAgent
            Else
                payagent = sisasaldo
            End If
            NominalAccount = nominalAgent - payagent
            debet = 0

            'update saldo
            sSql = "update sysoffice_agent set saldo=saldo - @payagent where nama_agent=@nama_agent"
            Dim cmdSaldo As New MySqlCommand(sSql, ObjKoneksiMySQL)
            ' Both payagent parameters are passed as Double, not Decimal.
            cmdSaldo.Parameters.AddWithValue("@payagent", Convert.ToDouble(payagent))
            cmdSaldo.Parameters.AddWithValue("@nama_agent", AgentCancel)
            EksekusiPerintah(cmdSaldo)
            sSql = "insert into sysoffice_history_topup values ('',@ticket_number,@nama_agent,@tanggal,0,0,0,@payagent,0,@keterangan,@kode_login)"
            Dim cmdHistory As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmdHistory.Parameters.AddWithValue("@ticket_number", TicketNumber)
            cmdHistory.Parameters.AddWithValue("@nama_agent", AgentCancel)
            ' The history date is today's date as a yyyy-MM-dd string; xKodeLogin becomes an empty
            ' string when it is Nothing.
            cmdHistory.Parameters.AddWithValue("@tanggal", Format(Now, "yyyy-MM-dd"))
            cmdHistory.Parameters.AddWithValue("@payagent", Convert.ToDouble(payagent))
            cmdHistory.Parameters.AddWithValue("@keterangan", "Transaksi Cancelation #" & TicketNumber)
            cmdHistory.Parameters.AddWithValue("@kode_login", If(xKodeLogin, ""))
            EksekusiPerintah(cmdHistory)
        ElseIf PaymentType = "Cash" Then
            NominalAccount = 0
            debet = 0
            cash = NominalCancel
        ElseIf PaymentType = "BANK BCA" Then
            NominalAccount = 0
            debet = 0
            bankbca = NominalCancel
        ElseIf PaymentType = "BANK BRI" Then
            NominalAccount = 0
            debet = 0
            bankbri = NominalCancel
        End If

        Try

            ' Only the row with TicketNumber_Count=1 supplies departure date, place, time and
            ' passenger name.
            sSql = "SELECT DateDeparture, Departure, TimeDeparture, PassangerName FROM sysoffice_checkin WHERE TicketNumber = @ticket_number and TicketNumber_Count=1"

            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@ticket_number", TicketNumber)
            ObjKoneksiMySQL.Open()
            Dim DR As MySqlDataReader
            DR = cmd.ExecuteReader()

            If DR.Read Then
                DateDeparture = DR(0)
                Departure = DR(1)
                TimeDep = DR(2)
                PassangerName = DR(3)

            End If
            DR.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        ' No column list is given, so the values must follow the table's column order exactly.
        ' @nominal_account and @debet each appear twice and carry the same value in both places.
        sSql = "insert into sysoffice_pendapatan values ('',@journey,@departure,@time_dep,@ticket_number,@passanger_name,'0','0','0','0','0','0','0','0','Cancelation','-',@agent,@nominal_fee,@commission,@insurance,@airporttax,@additional_charges,@com_children,@nominal_cancel,@nominal_topup,'0','0','0',@cash,@bankbca,@bankbri,@bad_debt,@nominal_account,@debet,'1990-01-01','None','TEMP-INV','0','0','0','By ME','1990-01-01','0',@payagent,'0','0','0','1990-01-01',@nominal_account,@debet,'',now(),@kode_login,'')"
        Dim cmdInsert As New MySqlCommand(sSql, ObjKoneksiMySQL)
        ' A missing check-in row leaves these strings Nothing, and If(...) writes an empty string
        ' instead.
        cmdInsert.Parameters.AddWithValue("@journey", If(DateDeparture, ""))
        cmdInsert.Parameters.AddWithValue("@departure", If(Departure, ""))
        cmdInsert.Parameters.AddWithValue("@time_dep", If(TimeDep, ""))
        cmdInsert.Parameters.AddWithValue("@ticket_number", If(TicketNumber, ""))
        cmdInsert.Parameters.AddWithValue("@passanger_name", If(PassangerName, ""))
        cmdInsert.Parameters.AddWithValue("@agent", If(AgentCancel, ""))
        cmdInsert.Parameters.AddWithValue("@nominal_fee", NominalFee)
        cmdInsert.Parameters.AddWithValue("@commission", Commission)
        cmdInsert.Parameters.AddWithValue("@insurance", Insurance)
        cmdInsert.Parameters.AddWithValue("@airporttax", Airporttax)
        cmdInsert.Parameters.AddWithValue("@additional_charges", AdditionalCharges)
        cmdInsert.Parameters.AddWithValue("@com_children", ComChildren)
        cmdInsert.Parameters.AddWithValue("@nominal_cancel", NominalCancel)
        cmdInsert.Parameters.AddWithValue("@nominal_topup", NominalTopup)
        cmdInsert.Parameters.AddWithValue("@cash", cash)
        cmdInsert.Parameters.AddWithValue("@bankbca", bankbca)
        cmdInsert.Parameters.AddWithValue("@bankbri", bankbri)
        cmdInsert.Parameters.AddWithValue("@bad_debt", bad_debt)
        cmdInsert.Parameters.AddWithValue("@nominal_account", NominalAccount)
        cmdInsert.Parameters.AddWithValue("@debet", debet)
        cmdInsert.Parameters.AddWithValue("@payagent", payagent)
        cmdInsert.Parameters.AddWithValue("@kode_login", If(xKodeLogin, ""))
        EksekusiPerintah(cmdInsert)

    End Sub

    ''' <summary>
    ''' cmd must be bound to ObjKoneksiMySQL, which this opens and closes. Errors are shown and
    ''' thrown again, so the caller stops before the next step.
    ''' </summary>
    Private Sub EksekusiPerintah(ByVal cmd As MySqlCommand)
        Try
            ObjKoneksiMySQL.Open()
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
            ' A bare Throw rethrows the same exception with its original stack trace.
            Throw
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Sub


End Module
