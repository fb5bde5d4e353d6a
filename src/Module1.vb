Imports DevExpress.XtraEditors
Partial Module Module1
    Public GlobalServerUse As String
    Public GlobalServerOnline As String = "203.0.113.10"
    Public GlobalServerLocal As String = "localhost"
    Public StatusAccountingView As String = "TIDAK"
    Public TanggalEsok As String
    Public FilterJourneyDepart As String
    Public FilterJourneyReturn As String
    Public DateNominalDriver As String
    Public TiketNomerMember As String
    Public NamaMember As String
    Public KodePrebookingMember As String
    Public TiketNumberNationality As String
    Public TicketCountNationality As String
    Public FormNationality As String
    Public objCommand As New MySql.Data.MySqlClient.MySqlCommand
    Public objDataReader As MySql.Data.MySqlClient.MySqlDataReader
    Public objDataRow As DataRow
    Public objDataAdapter As New MySql.Data.MySqlClient.MySqlDataAdapter
    Public objDataSet As New DataSet
    Public objDataTable As New DataTable
    Public objDataView As New DataView
    Public QuerySQL As String
    Public qUpdate As String
    Public qInsert As String
    Public XKirim As String
    Public ParameterSQL As MySql.Data.MySqlClient.MySqlParameter
    Public KonfirmSupervisor As Boolean = False
    Public Petugas As String
    Dim Conn As MySql.Data.MySqlClient.MySqlConnection
    Dim da As MySql.Data.MySqlClient.MySqlDataAdapter
    Dim ds As DataSet
    Public xTicketNumber As String
    Public xNamaBerangkat As String
    Public xNamaAgentGlobal As String
    Public NextForm As String
    ''' <summary>
    ''' The SMTP values are copied from My.Settings once, when the module's fields are initialized.
    ''' kirimEmail reads these fields rather than the settings, so a settings change made while the
    ''' program runs is not seen until these fields are assigned again.
    ''' </summary>
    Public xPassNameEmail As String = My.Settings.SMTPPassword
    Public xSMPT As String = My.Settings.SMTPServer
    Public xEmail As String = My.Settings.SMTPEmail
    Public xServerPing As String
    Public xSSL As Boolean = My.Settings.SMTPSSL
    Public NextCheckInForm As String
    Public ValidasiJamCheckin As Integer
    Public ValidasiTanggalCheckin As Integer
    Public xPort As Integer = My.Settings.SMTPPort
    Public xPingTime As Integer
    Public KodeAgent As String
    Public xKodeCargo As String
    Public NamaygLogin As String
    Public TiketNumberEDC As String
    Public TiketNumberBayarFee As String
    Public PasswordAccounting As String
    Public EditChartered As Boolean = False
    Public StatusAccounting As Boolean = False
    Public JumlahPenumpangBooking As Integer
    Public JumlahInfantBooking As Integer
    Public JumlahPenumpangCheckin As Integer
    Public JumlahInfantCheckin As Integer
    Public StatusUserLogin As String
    Public LinkURLLog As String
    Public xKodeLogin As String = "kodelogin"
    Public sSqlLaporan As String
    Public DefaultJam As String
    Dim contact_person As String
    Dim telp As String
    Dim office_address As String
    Public KodePencarian As String
    Public KodePencarianChechin As String
    Public TiketNomerQR As String
    Public KodeSrcEdit As String
    Public keteranganLokasi As String
    Public LokasiKantor As String
    Public SwitchIPLocal As String = "192.168.9.2  -  203.0.113.20"

    ''' <summary>
    ''' Module fields initialize in the order written, so these strings already hold their values
    ''' when the connection objects further down are built from them. Each connection copies its
    ''' string when it is constructed, so a later change to one of these fields leaves existing
    ''' connection objects pointing where they were.
    ''' </summary>
    Public MySQL_ConnectionString As String = "server=192.168.9.2; database=booking_database; UID=booking_user; password=YOUR_PASSWORD;"
    Public MySQL_ConnectionStringSync As String = "server=192.168.9.2; database=booking_database; UID=booking_user; password=YOUR_PASSWORD;"
    Public MySQL_ConnectionStringAgent As String = "server=192.168.9.2; database=booking_database; UID=booking_user; password=YOUR_PASSWORD;"
    Public MySQL_ConnectionStringLOCAL As String = "server=192.168.9.2; database=booking_database; UID=booking_user; password=YOUR_PASSWORD;"
    Public AgentBayarFeeGabung As String = ""

    ''' <summary>
    ''' These strings are read only when the matching OleDb connection is first created in
    ''' EksekusiQuerySQL or EksekusiQuerySQLSync. A change made before that first call takes effect;
    ''' a change made after it does not.
    ''' </summary>
    Public OLEDB_ConnectionString As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=E:\Test.accdb;Persist Security Info=False;"
    Public OLEDB_ConnectionStringSync As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=E:\booking_database.accdb;Persist Security Info=False;"
    Public StatusPerjalanan As String
    Public SPVEdit As String
    Public StatusIncludeExtra As String
    Public TanggalCetakMulai As String
    Public TanggalCetakSelesai As String
    Public NamaAgentCetak As String
    Public StatusFeePiutang As String

    ''' <summary>
    ''' ObjKoneksiMySQLSync serves EksekusiQuerySync and ObjKoneksiMySQLAgent serves
    ''' CariNominalNetAgent. Both are opened and closed within each call.
    ''' </summary>
    Public ObjKoneksiMySQLSync As New MySql.Data.MySqlClient.MySqlConnection(MySQL_ConnectionStringSync)
    Public ObjKoneksiMySQLAgent As New MySql.Data.MySqlClient.MySqlConnection(MySQL_ConnectionStringAgent)
    Public ObjKoneksiMySQLLOCAL As New MySql.Data.MySqlClient.MySqlConnection(MySQL_ConnectionStringLOCAL)

    Public SQLKOneksi As String = "Server=203.0.113.20; Database=booking_database; User Id=booking_user; Password=YOUR_PASSWORD"
    Public OBJKoneksiSQL As New System.Data.SqlClient.SqlConnection(SQLKOneksi)
    ''' <summary>
    ''' ObjKoneksiMySQL is shared by IsiCombobox, IsiCheckedCombobox, CekLogin, CekSupervisor,
    ''' SaveLog and SaveLogHapus, and ObjKoneksiMySQL9 by EksekusiQuery and GetNama. A
    ''' MySqlConnection carries one open reader at a time and cannot be opened twice. A method that
    ''' calls another while its own connection is open therefore needs the callee to use a different
    ''' object.
    ''' </summary>
    Public ObjKoneksiMySQL As New MySql.Data.MySqlClient.MySqlConnection(MySQL_ConnectionString)
    Public ObjKoneksiMySQL2 As New MySql.Data.MySqlClient.MySqlConnection(MySQL_ConnectionString)
    Public ObjKoneksiMySQL9 As New MySql.Data.MySqlClient.MySqlConnection(MySQL_ConnectionString)
    Public ObjKoneksiMySQLSub As New MySql.Data.MySqlClient.MySqlConnection(MySQL_ConnectionString)
    Public ObjKoneksiMySQLPiutang As New MySql.Data.MySqlClient.MySqlConnection(MySQL_ConnectionString)
    Public ObjKoneksiMySQLFOC As New MySql.Data.MySqlClient.MySqlConnection(MySQL_ConnectionString)
    Public ObjKoneksiMySQLx As New MySql.Data.MySqlClient.MySqlConnection(MySQL_ConnectionString)

    ' The OleDb connections are made on first use: a machine without an OleDb provider (Mono has
    ' none) must still be able to start the program and reach MySQL.
    Public ObjKoneksiOLEDB As System.Data.OleDb.OleDbConnection
    Public ObjKoneksiOLEDBSync As System.Data.OleDb.OleDbConnection


    Public CheckinReturn As Boolean = False


    Public isLoginSettings As Integer = 0
    Public HanyaFOC As Boolean = False
    Public HanyaGuide As Boolean = False
    Public HanyaInfant As Boolean = False
    Public HanyaFOCGuideInfant As Boolean = False
    Public KantorLogin As String = ""

    ''' <summary>
    ''' Runs one statement on the SQL Server connection, with no parameters and no result. Close on
    ''' a closed connection does nothing, while Open on an open one throws, so closing first makes
    ''' Open succeed even if an earlier call left the connection open. An exception from
    ''' ExecuteNonQuery reaches the caller with the connection still open, and the next call's Close
    ''' resets it.
    ''' </summary>
    Public Sub EksekusiSQLLocal(sSql As String)
        OBJKoneksiSQL.Close()
        OBJKoneksiSQL.Open()

        ' The local objCommand hides the module-level objCommand field, so the shared command is
        ' not changed by this call.
        Dim objCommand As New SqlClient.SqlCommand(sSql, OBJKoneksiSQL)
        objCommand.ExecuteNonQuery()
        OBJKoneksiSQL.Close()
    End Sub

    ''' <summary>
    ''' Runs sSql on MySQL. Values given after it are bound in order to @p0, @p1, ...
    ''' </summary>
    Public Sub EksekusiQuery(sSql As String, ParamArray Nilai() As Object)
        ' Close comes before Open for the same reason as in EksekusiSQLLocal. The closing Close
        ' after the statement is skipped when the statement throws, and the exception propagates
        ' to the caller.
        ObjKoneksiMySQL9.Close()
        ObjKoneksiMySQL9.Open()

        Dim objCommand As New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL9)
        ' Values are bound by position. For example, EksekusiQuery("update t set a=@p0 where
        ' id=@p1", 5, "X") binds @p0 to 5 and @p1 to "X". With no values the loop runs zero times
        ' and sSql is sent as written, which is how KirimLogOwner calls it.
        For i As Integer = 0 To Nilai.Length - 1
            objCommand.Parameters.AddWithValue("@p" & i, Nilai(i))
        Next
        objCommand.ExecuteNonQuery()

        ObjKoneksiMySQL9.Close()
    End Sub

    ''' <summary>
    ''' Runs sSql on the MS Access staging. Values given after it are bound in order to @p0, @p1, ...
    ''' </summary>
    Public Sub EksekusiQuerySQL(sSql As String, ParamArray Nilai() As Object)
        If ObjKoneksiOLEDB Is Nothing Then ObjKoneksiOLEDB = New System.Data.OleDb.OleDbConnection(OLEDB_ConnectionString)
        ObjKoneksiOLEDB.Close()
        ObjKoneksiOLEDB.Open()

        Dim objCommand As New OleDb.OleDbCommand(sSql, ObjKoneksiOLEDB)
        ' OleDb matches parameters by their order, not by their names. The @p placeholders must
        ' therefore appear in sSql in the same order as the values passed.
        For i As Integer = 0 To Nilai.Length - 1
            objCommand.Parameters.AddWithValue("@p" & i, Nilai(i))
        Next
        objCommand.ExecuteNonQuery()

        ObjKoneksiOLEDB.Close()
    End Sub

    ''' <summary>
    ''' Same close, open, execute, close cycle as EksekusiQuery, but on the sync connection and
    ''' without parameter binding. sSql must carry its values in its own text.
    ''' </summary>
    Public Sub EksekusiQuerySync(sSql As String)
        ObjKoneksiMySQLSync.Close()
        ObjKoneksiMySQLSync.Open()

        Dim objCommand As New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQLSync)
        objCommand.ExecuteNonQuery()

        ObjKoneksiMySQLSync.Close()
    End Sub

    ''' <summary>
    ''' OleDb counterpart of EksekusiQuerySync. It creates its connection on first use from
    ''' OLEDB_ConnectionStringSync, in the same way EksekusiQuerySQL does with its own string.
    ''' </summary>
    Public Sub EksekusiQuerySQLSync(sSql As String)
        If ObjKoneksiOLEDBSync Is Nothing Then ObjKoneksiOLEDBSync = New System.Data.OleDb.OleDbConnection(OLEDB_ConnectionStringSync)
        ObjKoneksiOLEDBSync.Close()
        ObjKoneksiOLEDBSync.Open()

        Dim objCommand As New OleDb.OleDbCommand(sSql, ObjKoneksiOLEDBSync)
        objCommand.ExecuteNonQuery()

        ObjKoneksiOLEDBSync.Close()
    End Sub

    ''' <summary>
    ''' Shows a modal warning box and returns once the box is closed. PesanProses below does the
    ''' same with an information title and icon.
    ''' </summary>
    Public Sub Peringatan(pesan As String)
        XtraMessageBox.Show(pesan, "Informasi / Peringatan",
           MessageBoxButtons.OK,
           MessageBoxIcon.Exclamation)
        Exit Sub
    End Sub

    Public Sub PesanProses(pesan As String)
        XtraMessageBox.Show(pesan, "Informasi",
          MessageBoxButtons.OK,
          MessageBoxIcon.Information)
        Exit Sub
    End Sub

    ''' <summary>
    ''' Returns True only when the user answers Yes; No gives False. KonfirmasiBayar,
    ''' KonfirmasiHapusPax, KonfirmasiHapusApp, KonfirmPush and KonfirmasiHapusEditAcc below follow
    ''' this pattern and differ only in their text. KonfirmasiBayar takes its message from the
    ''' caller.
    ''' </summary>
    Public Function KonfirmasiHapus() As Boolean
        Dim hapus As Boolean = False
        If XtraMessageBox.Show("Apakah yakin ingin menghapus data ini?", "Konfirmasi Hapus",
            MessageBoxButtons.YesNo,
            MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            hapus = True
        End If
        Return hapus
    End Function

    Public Function KonfirmasiBayar(Pesan As String) As Boolean
        Dim Setuju As Boolean = False
        If XtraMessageBox.Show(Pesan, "Konfirmasi Pembayaran",
            MessageBoxButtons.YesNo,
            MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Setuju = True
        End If
        Return Setuju
    End Function

    Public Function KonfirmasiHapusPax() As Boolean
        Dim hapus As Boolean = False
        If XtraMessageBox.Show("Apakah yakin ingin menghapus data Pax ini?", "Konfirmasi Hapus",
           MessageBoxButtons.YesNo,
           MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            hapus = True
        End If
        Return hapus
    End Function

    Public Function KonfirmasiHapusApp() As Boolean
        Dim hapus As Boolean = False
        If XtraMessageBox.Show("Apakah anda yakin ingin stop semua aplikasi yang memberatkan komputer?", "Konfirmasi Hapus",
           MessageBoxButtons.YesNo,
           MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            hapus = True
        End If
        Return hapus
    End Function

    Public Function KonfirmPush() As Boolean
        Dim Setuju As Boolean = False
        If XtraMessageBox.Show("Re-Push Data ini?", "Konfirmasi",
           MessageBoxButtons.YesNo,
           MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Setuju = True
        End If
        Return Setuju
    End Function

    Public Function KonfirmasiHapusEditAcc() As Boolean
        Dim hapus As Boolean = False
        If XtraMessageBox.Show("Edit data ini?", "Konfirmasi Edit",
           MessageBoxButtons.YesNo,
           MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            hapus = True
        End If
        Return hapus
    End Function


    ''' <summary>
    ''' Appends the first column of every row returned by xSelect to the combo's items. Existing
    ''' items are kept, so calling it twice with the same query lists each value twice; clear
    ''' Properties.Items first when refilling. A failure shows the error text and leaves any items
    ''' already added.
    ''' </summary>
    Public Sub IsiCombobox(cmb As DevExpress.XtraEditors.ComboBoxEdit, xSelect As String)
        Try
            Dim cm As New MySql.Data.MySqlClient.MySqlCommand(xSelect, ObjKoneksiMySQL)
            Dim dr As MySql.Data.MySqlClient.MySqlDataReader
            ' Closing first lets Open succeed even if another method left ObjKoneksiMySQL open.
            ObjKoneksiMySQL.Close()
            ObjKoneksiMySQL.Open()
            dr = cm.ExecuteReader
            While dr.Read
                cmb.Properties.Items.Add(dr.Item(0))
            End While
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message())
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Fills a checked combo the same way IsiCombobox fills a plain one, but it opens without
    ''' closing first. If ObjKoneksiMySQL is already open, Open throws, the message is shown,
    ''' nothing is added, and the Finally closes the connection.
    ''' </summary>
    Public Sub IsiCheckedCombobox(cmb As DevExpress.XtraEditors.CheckedComboBoxEdit, xSelect As String)
        Try
            Dim cm As New MySql.Data.MySqlClient.MySqlCommand(xSelect, ObjKoneksiMySQL)
            Dim dr As MySql.Data.MySqlClient.MySqlDataReader
            ObjKoneksiMySQL.Open()
            dr = cm.ExecuteReader
            While dr.Read
                cmb.Properties.Items.Add(dr.Item(0))
            End While
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message())
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when a user row matches both the code and the password and has one of the five
    ''' listed roles. Values are bound as parameters, and Nothing is sent as an empty string. As a
    ''' side effect it writes the matched row's role and office into StatusUserLogin and
    ''' LokasiKantor. Errors are shown and give False.
    ''' </summary>
    Public Function CekLogin(server_kode As String, xPassword As String) As Boolean
        Dim login As Boolean = False
        Dim Cmd As MySql.Data.MySqlClient.MySqlCommand
        Dim dr As MySql.Data.MySqlClient.MySqlDataReader
        Try
            Cmd = New MySql.Data.MySqlClient.MySqlCommand("Select * from sysoffice_user where server_kode=@server_kode and password=@password and status_user in " &
                                                          "('Reservasi','Owner','Akunting','Sales','Collector')", ObjKoneksiMySQL)
            Cmd.Parameters.AddWithValue("@server_kode", If(server_kode, ""))
            Cmd.Parameters.AddWithValue("@password", If(xPassword, ""))
            ObjKoneksiMySQL.Open()
            dr = Cmd.ExecuteReader
            ' With several matching rows, the last row read sets the globals. The globals are
            ' written before login is set, so a NULL kantor makes the String assignment throw. The
            ' call then returns False after StatusUserLogin has already changed.
            While dr.Read
                StatusUserLogin = dr.Item("status_user")
                LokasiKantor = dr.Item("kantor")
                login = True
            End While
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message())
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        Return login
    End Function

    ''' <summary>
    ''' Returns nama_user for the code, or the last one read if several rows match. It returns an
    ''' empty string when no row matches or the query fails, and ToString turns a NULL name into an
    ''' empty string.
    ''' </summary>
    Public Function GetNama(server_kode As String) As String
        Dim nama As String = ""
        Try
            ' This must stay on a connection other than ObjKoneksiMySQL, because SaveLog calls it
            ' while holding ObjKoneksiMySQL open. Sharing that connection would make this Open
            ' throw, and the Finally would then close SaveLog's connection before its insert runs.
            Dim Cmd As New MySql.Data.MySqlClient.MySqlCommand("Select nama_user from sysoffice_user where server_kode=@server_kode", ObjKoneksiMySQL9)
            Cmd.Parameters.AddWithValue("@server_kode", If(server_kode, ""))
            Dim dr As MySql.Data.MySqlClient.MySqlDataReader
            ObjKoneksiMySQL9.Open()
            dr = Cmd.ExecuteReader
            While dr.Read
                nama = dr.Item(0).ToString
            End While
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message())
        Finally
            ObjKoneksiMySQL9.Close()
        End Try
        Return nama
    End Function

    ''' <summary>
    ''' Inserts an activity row stamped with the server's now(), holding the user code, the name
    ''' looked up by GetNama, and the note. Nothing arguments become empty strings. GetNama runs
    ''' while ObjKoneksiMySQL is already open, before the insert executes. There is no Try, so a
    ''' database error reaches the caller and leaves the connection open until the next Close.
    ''' </summary>
    Public Sub SaveLog(xUser As String, keterangan As String)
        ObjKoneksiMySQL.Close()
        ObjKoneksiMySQL.Open()
        Dim objCommand As New MySql.Data.MySqlClient.MySqlCommand("INSERT INTO sysoffice_log VALUES ('',now(),@user,@nama,@keterangan)", ObjKoneksiMySQL)
        objCommand.Parameters.AddWithValue("@user", If(xUser, ""))
        objCommand.Parameters.AddWithValue("@nama", GetNama(xUser))
        objCommand.Parameters.AddWithValue("@keterangan", If(keterangan, ""))
        objCommand.ExecuteNonQuery()
        ObjKoneksiMySQL.Close()
    End Sub

    ''' <summary>
    ''' Builds the insert as text, passing each value through MySqlHelper.EscapeString and wrapping
    ''' it in single quotes, so a quote inside a ticket number such as AB'1 is stored as typed. sSql
    ''' is not a local here, so this call replaces whatever text it held before.
    ''' </summary>
    Public Sub SaveLogHapus(TicketNumber As String, dariTransaksi As String, KodeUser As String)
        ObjKoneksiMySQL.Close()
        ObjKoneksiMySQL.Open()
        sSql = "INSERT INTO sysoffice_log_hapus VALUES ('','" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(If(TicketNumber, "")) & "','" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(If(dariTransaksi, "")) & "',now(),'" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(If(KodeUser, "")) & "')"
        Dim objCommand As New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL)
        objCommand.ExecuteNonQuery()
        ObjKoneksiMySQL.Close()
    End Sub

    Public TanggalCetakMulaiTriger As String
    Public TanggalCetakSelesaiTriger As String
    Public NamaAgentCetakTriger As String
    Public StatusFeePiutangTriger As String
    Public PaidByTriger As String
    Public NomerRePrint As String
    Public AgentReprint As String
    Public TrigerFIlterTanggal As Boolean
    Public GlobalNominalDP As Decimal
    Public NominalSetelahDiskonSaldo As Decimal


    Public PesanSaldo As String
    Public SelectedCargo As Integer
    Public SelectedAgentCargo As String
    Public AgentBalanceFeePiutang As String
    Public NamaDriverbayar As String
    Public Hendel_IsAirport As Integer

    Public BankEDC As String
    Public NominalEDC As Decimal

    Public TanggalBookingDownPayment As String
    Public TicketNumberDownPayment As String
    Public BCADownPayment As Decimal
    Public BRIDownPayment As Decimal
    Public SalesAgentPiutang As String
    Public TelpAgentPiutang As String
    Public NamaAgentHapus As String

    Public TicketNomerEditPembayaran As String
    Public TanggalEditPembayaran As String
    Public TipeBayarEditPembayaran As String
    Public NominalEditPembayaran As Decimal

    Public JamDitlala As String

    Public TiketNomerPushAcc As String
    Public EksekusiPilih As String

    ''' <summary>
    ''' Returns the net price for NumJumlah passengers by building a price column name from the
    ''' arguments and reading it from one table row. Bali, Lembongan and Kitas read sysoffice_local;
    ''' for example, Bali with return YA and an Adult pass selects domestik_rt_adult. Other
    ''' nationalities read the agent's row in sysoffice_agent. The two ticket-only trip types select
    ''' one column such as wni_ow_child_exclude, while package trips select the wna_ fare plus
    ''' hotels and a package column. When no row is read, the result is 0.
    ''' </summary>
    Public Function CariNominalNetAgent(NamaAgent As String, TypeTrip As String, AdaReturn As String, adaExtra As String, NumJumlah As Integer, Nationality As String, StatusPass As String, TypePembayaran As String) As Decimal
        Dim CommandCNA As MySql.Data.MySqlClient.MySqlCommand
        Dim NominalNet As Decimal = 0
        Dim drCNA As MySql.Data.MySqlClient.MySqlDataReader
        Dim StatusInternational As String = ""
        Dim StatusDelRet As String = ""
        Dim StatusStaySnorel As String = ""
        Dim StatusExtra As String = ""
        Dim NationalPrefik As String = ""
        Dim TableExtra As String = ""
        Dim PrefikExtra As String = ""
        Dim NominalDiskon As Decimal
        Dim GlobalDiskon As Boolean = False
        ' GlobalDiskon marks non-local pricing. Later it allows the Saldo discount and, for a
        ' package trip, switches the price to the package column.
        If Nationality = "Bali" Or Nationality = "Lembongan" Or Nationality = "Kitas" Then
            GlobalDiskon = False
            If Nationality = "Bali" Then StatusInternational = "domestik_" Else If Nationality = "Lembongan" Then StatusInternational = "lembongan_" Else If Nationality = "Kitas" Then StatusInternational = "kitas_"
            If AdaReturn = "YA" Then StatusDelRet = "rt_" Else StatusDelRet = "ow_"
            ' StatusPass is matched by substring, with Adult tested first. Local column names end
            ' with the passenger type, while agent column names add an underscore and then include
            ' or exclude.
            If StatusPass.Contains("Adult") Then StatusStaySnorel = "adult" Else If StatusPass.Contains("Child") Then StatusStaySnorel = "child"
            sSql = "select " + StatusInternational + StatusDelRet + StatusStaySnorel + " from sysoffice_local"
        Else
            GlobalDiskon = True
            If TypeTrip = "Ticket Only (Stay)" Or TypeTrip = "Ticket Only Return Today" Then
                ' Only ticket-only trips tell wni_ from wna_; the package branch below uses wna_
                ' for every non-local nationality.
                If Nationality = "Indonesia" Then StatusInternational = "wni_" Else StatusInternational = "wna_"
                If AdaReturn = "YA" Then StatusDelRet = "rt_" Else StatusDelRet = "ow_"

                If StatusPass.Contains("Adult") Then StatusStaySnorel = "adult_" Else If StatusPass.Contains("Child") Then StatusStaySnorel = "child_"
                If adaExtra = "YA" Then StatusExtra = "include" Else StatusExtra = "exclude"
                sSql = "select " + StatusInternational + StatusDelRet + StatusStaySnorel + StatusExtra + " from sysoffice_agent where nama_agent='" + MySql.Data.MySqlClient.MySqlHelper.EscapeString(If(NamaAgent, "")) + "'"
            Else
                TableExtra = "" : PrefikExtra = ""


                StatusInternational = "wna_"
                If AdaReturn = "YA" Then StatusDelRet = "rt_" Else StatusDelRet = "ow_"

                If StatusPass.Contains("Adult") Then StatusStaySnorel = "adult_" Else If StatusPass.Contains("Child") Then StatusStaySnorel = "child_"
                If adaExtra = "YA" Then StatusExtra = "include" Else StatusExtra = "exclude"

                ' Each package trip type maps to its own package column next to hotels. For a
                ' Snorkeling Trip with return and extras, this gives a three-column select such as
                ' wna_rt_adult_include,hotels,paket1.
                If TypeTrip = "Snorkeling Trip" Then
                    TableExtra = "hotels" : PrefikExtra = "paket1"
                ElseIf TypeTrip = "One Day Trip" Then
                    TableExtra = "hotels" : PrefikExtra = "paket2"
                ElseIf TypeTrip = "Stay Well Package" Then
                    TableExtra = "hotels" : PrefikExtra = "paket3"
                ElseIf TypeTrip = "Nusa Penida Twin Islands" Then
                    TableExtra = "hotels" : PrefikExtra = "paket4"
                ElseIf TypeTrip = "Nusa Penida West Trip" Then
                    TableExtra = "hotels" : PrefikExtra = "paket5"
                ElseIf TypeTrip = "Nusa Ceningan Trip" Then
                    TableExtra = "hotels" : PrefikExtra = "paket_extra"
                End If
                sSql = "select " + StatusInternational + StatusDelRet + StatusStaySnorel + StatusExtra + "," + TableExtra + "," + PrefikExtra + " from sysoffice_agent where nama_agent='" + MySql.Data.MySqlClient.MySqlHelper.EscapeString(If(NamaAgent, "")) + "'"
            End If
        End If
        ' When CekAdaDataBiaya returns False, the query is rebuilt from the same column pieces
        ' against the Default Agent row of sysoffice_agent. TypeTrip decides whether the
        ' ticket-only or the package form is used.
        If CekAdaDataBiaya(sSql) = False Then
            If TypeTrip = "Ticket Only (Stay)" Or TypeTrip = "Ticket Only Return Today" Then
                sSql = "select " + StatusInternational + StatusDelRet + StatusStaySnorel + StatusExtra + " from sysoffice_agent where nama_agent='Default Agent'"
            Else
                sSql = "select " + StatusInternational + StatusDelRet + StatusStaySnorel + StatusExtra + "," + TableExtra + "," + PrefikExtra + " from sysoffice_agent where nama_agent='Default Agent'"
            End If
        End If

        ' Closing before Open recovers a connection left open when an earlier call threw, since
        ' this function has no Try.
        ObjKoneksiMySQLAgent.Close()
        CommandCNA = New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQLAgent)
        ObjKoneksiMySQLAgent.Open()
        drCNA = CommandCNA.ExecuteReader
        If drCNA.Read Then
            ' Local and ticket-only prices come from column 0. Package prices come from column 2,
            ' the package column, with 50000 taken off for each child. For example, 3 children on
            ' a One Day Trip whose paket2 is 400000 give 3 × 400000 − 150000 = 1050000.
            If GlobalDiskon = False Or TypeTrip = "Ticket Only (Stay)" Or TypeTrip = "Ticket Only Return Today" Then
                NominalNet = NumJumlah * drCNA.Item(0)
                NominalDiskon = NominalNet
            Else
                NominalNet = NumJumlah * drCNA.Item(2)
                NominalDiskon = NominalNet
                If StatusPass.Contains("Child") Then
                    NominalNet = NominalNet - (50000 * NumJumlah)
                End If
            End If
        End If
        drCNA.Close()
        ObjKoneksiMySQLAgent.Close()
        ' Only non-local prices paid by Saldo get the agent's percentage from GetDiskonSaldo; for
        ' example, 1050000 at 10 percent becomes 1050000 − 105000 = 945000. The result is also
        ' stored in NominalSetelahDiskonSaldo, which keeps its old value on every other path.
        If TypePembayaran = "Saldo" Then
            If GlobalDiskon = True Then
                Dim PersenDiskon As Decimal
                PersenDiskon = GetDiskonSaldo(NamaAgent)
                NominalSetelahDiskonSaldo = NominalNet - ((NominalNet * PersenDiskon) / 100)
                NominalNet = NominalSetelahDiskonSaldo
            End If
        End If
        Return NominalNet
    End Function

    ''' <summary>
    ''' Returns True when the code and password match a row whose status_supervisor is YA, whatever
    ''' its status_user, so it does not require the roles CekLogin accepts. Unlike CekLogin it sets
    ''' no globals. Errors are shown and give False.
    ''' </summary>
    Public Function CekSupervisor(server_kode As String, xPassword As String) As Boolean
        Dim Supervisor As Boolean = False
        Dim Cmd As MySql.Data.MySqlClient.MySqlCommand
        Dim dr As MySql.Data.MySqlClient.MySqlDataReader
        Try
            Cmd = New MySql.Data.MySqlClient.MySqlCommand("Select * from sysoffice_user where server_kode=@server_kode and password=@password and status_supervisor='YA'", ObjKoneksiMySQL)
            Cmd.Parameters.AddWithValue("@server_kode", If(server_kode, ""))
            Cmd.Parameters.AddWithValue("@password", If(xPassword, ""))
            ObjKoneksiMySQL.Open()
            dr = Cmd.ExecuteReader
            While dr.Read
                Supervisor = True
            End While
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message())
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        Return Supervisor
    End Function

    Public Sub kirimEmail(penerima As String, subjek As String, isi As String)
        ' Sent through the SMTP server of the settings (xSMPT, xPort); a failure is only written
        ' to the console, as in ModuleEmail, so the saved transaction is not undone by it.
        Try
            Dim oMail As New EASendMail.SmtpMail("TryIt")
            oMail.From = xEmail
            oMail.To = penerima
            oMail.Subject = subjek
            oMail.TextBody = isi

            Dim oServer As New EASendMail.SmtpServer(xSMPT)
            ' When the password setting is empty, no credentials are set and the server is used
            ' without login. Otherwise the sender address also serves as the login user name.
            If xPassNameEmail <> "" Then
                oServer.User = xEmail
                oServer.Password = xPassNameEmail
            End If
            oServer.Port = xPort
            ' When xSSL is True, the mail library picks the encrypted connection type; when it is
            ' False, mail goes over a plain connection on xPort.
            If xSSL Then
                oServer.ConnectType = EASendMail.SmtpConnectType.ConnectSSLAuto
            Else
                oServer.ConnectType = EASendMail.SmtpConnectType.ConnectNormal
            End If

            Dim oSmtp As New EASendMail.SmtpClient()
            oSmtp.SendMail(oServer, oMail)
        Catch ep As Exception
            Console.WriteLine("failed to send email with the following error:")
            Console.WriteLine(ep.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Escapes each value into the statement text and runs it through EksekusiQuery with no bound
    ''' values. It therefore uses ObjKoneksiMySQL9 and replaces sSql. A database error is not caught
    ''' here and reaches the caller.
    ''' </summary>
    Public Sub KirimLogOwner(supervisor As String, rincian As String, statusnya As String)
        sSql = "insert into sysoffice_log_owner values ('',now(),'" + MySql.Data.MySqlClient.MySqlHelper.EscapeString(If(supervisor, "")) + "','" + MySql.Data.MySqlClient.MySqlHelper.EscapeString(If(rincian, "")) + "','" + MySql.Data.MySqlClient.MySqlHelper.EscapeString(If(statusnya, "")) + "')"
        EksekusiQuery(sSql)
    End Sub
    Public Sub kirimEmailDefault(penerima As String, subjek As String, isi As String)
    End Sub

    Public Sub KirimEmailReservasi(xEmailTujuan As String, xSubject As String, xIsiEmail As String)
    End Sub

End Module
