Imports ZenneRix

''' <summary>Session and system jobs, run from frmUtama as a user runs them.</summary>
Public Class SessionTests
    ''' <summary>
    ''' The main form that every test drives, by calling its event handlers and reading its controls
    ''' directly. It is taken once per test class instance from Helpers.Utama().
    ''' </summary>
    Private ReadOnly Utama As frmUtama
    ''' <summary>
    ''' A fixed departure date used for seeded rows. OwnerPaxSummaryShowsTheDeparture uses it as a
    ''' date other than today, so those rows must not fall on the current day.
    ''' </summary>
    Private Const Tanggal As String = "2031-03-09"

    Public Sub New()
        Utama = Helpers.Utama()
    End Sub

    ''' <summary>A check-in row (the ticket's first line) with the pax counts given.</summary>
    Private Sub AddCheckin(tiket As String, tanggal As String, jam As String, nama As String, wnaAdult As Integer, drop As String)
        ' Removes any earlier row with this ticket first. A rerun after a failed cleanup then
        ' still leaves exactly one check-in row per ticket, which the count assertions depend on.
        Sql("DELETE FROM sysoffice_checkin WHERE TicketNumber=@p0", tiket)
        ' Parameters map as follows: @p0 is the ticket, @p1 the date (used for both BookingDate
        ' and DateDeparture), @p2 the time, @p3 the name, @p4 the adult foreign pax count and @p5
        ' the drop-off. GrandTotal is fixed at 300000, which CheckinViewIsRebuiltForTheDeparture
        ' later expects as CollectCash.
        Sql("INSERT INTO sysoffice_checkin (BookingDate, TicketNumber, TipeTrip, BookedBy, Agent, numWNA_Adult, Departure, DateDeparture, TimeDeparture, " &
            "PinPointPickupDep, DropOffDep, PaymentType, ServerID, TotalHargaTIket, GrandTotal, TicketNumber_Count, PassangerName, Nationality, status, srcServer) " &
            "VALUES (@p1, @p0, 'One Way', 'h9', 'Direct Passenger', @p4, 'Sanur', @p1, @p2, 'h9 Hotel', @p5, 'Cash', 'h9', 300000, 300000, 1, @p3, 'Australia', 'WNA Adult', '')",
            tiket, tanggal, jam, nama, wnaAdult, drop)
    End Sub

    <Fact>
    Public Sub LoginShowsTheGroupsOfTheRole()
        ' The Akunting role must get the accounting and collector groups but not reservations.
        ' This shows the visible nav groups depend on the role, not just on a successful login.
        Dim said = LoginAs("Akunting")
        Assert.Contains(said, Function(m) m.Contains("Login sukses"))
        Assert.True(Member(Utama, "navBarControl").Enabled)
        Assert.True(Utama.navAccounting.Visible)
        Assert.True(Utama.NavKolektor.Visible)
        Assert.False(Member(Utama, "navReservasi").Visible)
        ' Logout runs inside Dialogs so its message boxes do not block. Afterwards the whole nav
        ' bar must be disabled again.
        Dialogs(Sub() Handler(Utama, "btnLogout_ItemClick"))
        Assert.False(Member(Utama, "navBarControl").Enabled)
    End Sub

    <Fact>
    Public Sub AutoLoginUsesTheSavedLoginUntilLogout()
        LoginAs("Owner")
        ' The registry key where a successful login leaves the user and password for the next
        ' start.
        Dim kunci = "HKEY_CURRENT_USER\SOFTWARE\TALVIVIA"
        Assert.Equal("t_owner", CStr(Microsoft.Win32.Registry.GetValue(kunci, "User", "")))
        Dim simpan = CStr(Microsoft.Win32.Registry.GetValue(kunci, "Password", ""))
        Assert.NotEqual("", simpan)
        ' The saved password must be present but must differ from the typed pw_t_owner. The
        ' assertion only checks that it is not stored as typed.
        Assert.NotEqual("pw_t_owner", simpan)
        ' The next start: nav bar off until the saved login is restored.
        Member(Utama, "navBarControl").Enabled = False
        Utama.navOwner.Visible = False
        ' This handler restores the session from the saved registry values. It must re-enable the
        ' nav bar and the role's group without a password being typed.
        Dim said = Dialogs(Sub() Handler(Utama, "BarButtonItem3_ItemClick"))
        Assert.Contains(said, Function(m) m.Contains("Login sukses"))
        Assert.True(Member(Utama, "navBarControl").Enabled)
        Assert.True(Utama.navOwner.Visible)
        Dialogs(Sub() Handler(Utama, "btnLogout_ItemClick"))
        Assert.Equal("", CStr(Microsoft.Win32.Registry.GetValue(kunci, "User", "")))
        said = Dialogs(Sub() Handler(Utama, "BarButtonItem3_ItemClick"))
        Assert.Contains(said, Function(m) m.Contains("Login GAGAL"))
        Assert.False(Member(Utama, "navBarControl").Enabled)
    End Sub

    <Fact>
    Public Sub WrongOrMissingLoginIsRefused()
        AddUser("Owner")
        ' The user exists, so only the wrong password explains the refusal. The login button stays
        ' enabled for another try.
        Dim said = Login("t_owner", "salah")
        Assert.Contains(said, Function(m) m.Contains("Login GAGAL"))
        Assert.False(Member(Utama, "navBarControl").Enabled)
        Assert.True(Utama.btnLogin.Enabled)
        ' An empty first field is reported under the server-code message and an empty password
        ' under its own message. Each call leaves just one field empty.
        Assert.Contains(Login("", "pw_t_owner"), Function(m) m.Contains("Kode Server masih kosong"))
        Assert.Contains(Login("t_owner", ""), Function(m) m.Contains("Password masih kosong"))
        Assert.False(Member(Utama, "navBarControl").Enabled)
    End Sub

    <Fact>
    Public Sub ChosenServerIsStoredAndApplied()
        Dim kunci = "HKEY_CURRENT_USER\SOFTWARE\TALVIVIA"
        Try
            Dialogs(Sub() Handler(Utama, "btnSettingKoneksi_ItemClick"))
            Dim f = Global.ZenneRix.My.MyProject.Forms.frmKonfigurasiKoneksi
            Dim cmb = CType(Member(f, "cmbServer"), DevExpress.XtraEditors.ComboBoxEdit)
            cmb.SelectedIndex = 0
            Handler(f, "btnSimpanBooking_Click")
            ' Only the strings are looked at: nothing opens a connection to that address.
            Assert.Equal("192.168.9.2", CStr(Microsoft.Win32.Registry.GetValue(kunci, "Server", "")))
            ' Saving must rebuild all three connection strings, not only the registry value. The
            ' MySQL connection's string is lower-cased first, so keyword casing does not affect
            ' the match.
            Assert.Contains("server=192.168.9.2;", Module1.MySQL_ConnectionString)
            Assert.Contains("server=192.168.9.2;", Module1.ObjKoneksiMySQL.ConnectionString.ToLower())
            Assert.Contains("192.168.9.2", Module1.OBJKoneksiSQL.ConnectionString)

            ' The third entry is refused and changes nothing.
            Registry_Server("127.0.0.1")
            ' Sets a known starting point in both places before reopening the form.
            Module1.SetServer("127.0.0.1")
            Dialogs(Sub() Handler(Utama, "btnSettingKoneksi_ItemClick"))
            f = Global.ZenneRix.My.MyProject.Forms.frmKonfigurasiKoneksi
            Assert.Equal(2, CType(Member(f, "cmbServer"), DevExpress.XtraEditors.ComboBoxEdit).SelectedIndex)
            Dim said = Dialogs(Sub() Handler(f, "btnSimpanBooking_Click"))
            Assert.Contains("Tidak bisa memilih IP Ini", said)
            ' After the refusal, both the registry and the connection string still hold 127.0.0.1.
            Assert.Equal("127.0.0.1", CStr(Microsoft.Win32.Registry.GetValue(kunci, "Server", "")))
            Assert.Contains("server=127.0.0.1;", Module1.MySQL_ConnectionString)
        Finally
            Module1.SetServer("127.0.0.1")
            Registry_Server("127.0.0.1")
        End Try
    End Sub

    ''' <summary>
    ''' Writes the saved server straight to the registry without going through the connection form.
    ''' </summary>
    Private Sub Registry_Server(ip As String)
        Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\TALVIVIA", "Server", ip)
    End Sub

    <Fact>
    Public Sub SettingsAreSavedAndPushToPendapatan()
        LoginAs("Owner")
        AddCheckin("H9PUSH01", Tanggal, "09:30", "h9 Push", 2, "h9 Drop")
        Sql("DELETE FROM sysoffice_pendapatan WHERE ticket_number='H9PUSH01'")
        Try
            Dim said = Dialogs(Sub() Handler(Utama, "BarButtonItem2_ItemClick"), onForm:=
                Sub(f)
                    ' The callback is invoked for other forms too, so it acts only on the settings
                    ' form.
                    If f.Name <> "frmPengaturan" Then Return
                    ' Choosing to ignore the check-in time is stored as ruleJamCheckin = 0, while
                    ' ruleTanggalCheckin stays 1.
                    CType(Member(f, "cmbJamCheckin"), DevExpress.XtraEditors.ComboBoxEdit).Text = "Abaikan Jam Check-In"
                    Handler(f, "btnCetakForm_Click")
                    CType(Member(f, "dtTanggalPendapatan"), DevExpress.XtraEditors.DateEdit).Text = Tanggal
                    ' Pushes the check-ins of the chosen date into sysoffice_pendapatan. It runs
                    ' after the date is set, so the seeded H9PUSH01 on Tanggal is included.
                    Handler(f, "SimpleButton1_Click")
                End Sub)
            Assert.Contains("frmPengaturan", said)
            Assert.Contains("Update pengaturan sukses", said)
            Assert.Equal(0, CInt(Scalar("SELECT ruleJamCheckin FROM sysoffice_settings LIMIT 1")))
            Assert.Equal(1, CInt(Scalar("SELECT ruleTanggalCheckin FROM sysoffice_settings LIMIT 1")))
            Assert.Equal(1, CInt(Scalar("SELECT count(*) FROM sysoffice_pendapatan WHERE ticket_number='H9PUSH01'")))
        Finally
            ' Both rules are reset to 1 so other tests see the default settings.
            Sql("UPDATE sysoffice_settings SET ruleJamCheckin=1, ruleTanggalCheckin=1")
            Sql("DELETE FROM sysoffice_pendapatan WHERE ticket_number='H9PUSH01'")
            Sql("DELETE FROM sysoffice_checkin WHERE TicketNumber='H9PUSH01'")
        End Try
    End Sub

    <Fact>
    Public Sub SettingsAreForOwnerOnly()
        LoginAs("Sales")
        ' A Sales login must only get the owner-only message. The settings form must not appear in
        ' what Dialogs reports.
        Dim said = Dialogs(Sub() Handler(Utama, "BarButtonItem2_ItemClick"))
        Assert.Contains("Menu ini hanya boleh untuk owner", said)
        Assert.DoesNotContain("frmPengaturan", said)
        Dialogs(Sub() Handler(Utama, "btnLogout_ItemClick"))
    End Sub

    <Fact>
    Public Sub UpdateDialogOpensWhenServerVersionDiffers()
        ' The current server version is kept so the Finally block can restore it.
        Dim versi = CStr(Scalar("SELECT versi FROM calvator_version LIMIT 1"))
        Dim dilihat As String = Nothing
        Try
            ' Any version different from the running one makes the load step offer an update.
            Sql("UPDATE calvator_version SET versi='V.99.h9'")
            Dim said = Dialogs(Sub() Handler(Utama, "frmUtama_Load", EventArgs.Empty), onForm:=
                Sub(f)
                    If f.Name <> "frmNewUpdate" Then Return
                    ' The update dialog's label must show the server's version string.
                    dilihat = CType(Member(f, "lblVersi"), Control).Text
                    ' "Download Update" opens the updater; its download is not started here.
                    Handler(f, "btnUpdate_Click")
                    Handler(f, "SimpleButton3_Click")
                End Sub)
            ' Exactly these two forms, in this order: the prompt, then the updater opened by
            ' Download Update.
            Assert.Equal({"frmNewUpdate", "frmUpdateSistem"}, said.ToArray())
            Assert.Equal("V.99.h9", dilihat)
            ' "Abaikan" gives the main window back.
            Assert.True(Utama.Enabled)
            Sql("UPDATE calvator_version SET versi=@p0", versi)
            ' With the versions equal again, the load step opens no form at all.
            Assert.Empty(Dialogs(Sub() Handler(Utama, "frmUtama_Load", EventArgs.Empty)))
        Finally
            Sql("UPDATE calvator_version SET versi=@p0", versi)
        End Try
    End Sub

    <Fact>
    Public Sub UpdaterKeepsTheDatabaseWhenTheServerIsUnreachable()
        ' The update server can't be reached here, so both downloads fail.
        IO.File.WriteAllText("E:/Test.accdb", "h9 lokal")
        Try
            Dim said = Dialogs(Sub() Handler(Utama, "iAbout_ItemClick"), onForm:=
                Sub(f)
                    If f.Name <> "frmUpdateSistem" Then Return
                    ' As it opens, "Database Engine" is ticked: the database comes first.
                    Handler(f, "btnDownload_Click")
                    CType(Member(f, "ckDatabaseEngine"), DevExpress.XtraEditors.CheckEdit).Checked = False
                    ' With the database box cleared, the second click downloads the update file
                    ' instead. The two failures give the two messages checked below.
                    Handler(f, "btnDownload_Click")
                    Dim tombol = CType(Member(f, "btnDownload"), Control)
                    ' Waits until the download button is enabled again, at most 100 rounds of 100
                    ' ms (about 10 seconds). It pumps the message loop so the download's
                    ' completion can run on the UI thread.
                    For i = 1 To 100
                        If tombol.Enabled Then Exit For
                        Application.DoEvents()
                        Threading.Thread.Sleep(100)
                    Next
                End Sub)
            Assert.Equal("h9 lokal", IO.File.ReadAllText("E:/Test.accdb"))
            Assert.Contains(said, Function(m) m.Contains("Download Database gagal"))
            Assert.Contains(said, Function(m) m.Contains("Download File Update gagal"))
            ' Neither path may report success, since neither download could finish.
            Assert.DoesNotContain(said, Function(m) m.Contains("sukses"))
        Finally
            IO.File.Delete("E:/Test.accdb")
        End Try
    End Sub

    <Fact>
    Public Sub MonitorCountsDuplicateTickets()
        ' Returns the monitoring form after its menu command has run, so each call reads freshly
        ' computed labels.
        Dim Buka = Function() As frmMonitoringSystem
                       Dim f = Global.ZenneRix.My.MyProject.Forms.frmMonitoringSystem
                       Dialogs(Sub() Handler(Utama, "btnMonitoring_ItemClick"))
                       Return f
                   End Function
        Sql("DELETE FROM sysoffice_checkin WHERE TicketNumber='H9DUP01'")
        ' The baseline lblA value is taken with H9DUP01 absent.
        Dim sebelum = CInt(CType(Member(Buka(), "lblA"), Control).Text)
        Try
            AddCheckin("H9DUP01", Tanggal, "09:30", "h9 Dup", 1, "h9 Drop")
            ' A second, minimal row with the same ticket number makes H9DUP01 a duplicate. Two
            ' rows sharing one ticket raise lblA by exactly one, from sebelum to sebelum + 1.
            Sql("INSERT INTO sysoffice_checkin (TicketNumber, TicketNumber_Count, DateDeparture) VALUES ('H9DUP01', 1, @p0)", Tanggal)
            Assert.Equal(sebelum + 1, CInt(CType(Member(Buka(), "lblA"), Control).Text))
        Finally
            Sql("DELETE FROM sysoffice_checkin WHERE TicketNumber='H9DUP01'")
        End Try
    End Sub

    <Fact>
    Public Sub CheckinViewIsRebuiltForTheDeparture()
        Sql("DELETE FROM sysoffice_trip WHERE str_rute='h9'")
        ' A trip row with time 09:30 so that departure time exists for the filter.
        Sql("INSERT INTO sysoffice_trip (str_rute, str_destination, str_time) VALUES ('h9', 'h9', '09:30')")
        AddCheckin("H9VIEW01", Tanggal, "09:30", "h9 View", 3, "h9 Drop")
        Sql("DELETE FROM sysoffice_checkin_view WHERE TicketNumber='H9VIEW01'")
        Try
            Dim said = Dialogs(Sub() Handler(Utama, "BarButtonItem1_ItemClick"), onForm:=
                Sub(f)
                    CType(Member(f, "dtDateDepartFilter"), DevExpress.XtraEditors.DateEdit).Text = Tanggal
                    CType(Member(f, "cmbTimeDepartFilter"), DevExpress.XtraEditors.ComboBoxEdit).Text = "09:30"
                    ' Builds the check-in view for the chosen date and time.
                    Handler(f, "btnTambahAgent_Click")
                    ' A second run adds no second row for a ticket already in the view.
                    Handler(f, "btnTambahAgent_Click")
                End Sub)
            Assert.Contains("frmCheckinProblem", said)
            Assert.Equal(1, CInt(Scalar("SELECT count(*) FROM sysoffice_checkin_view WHERE TicketNumber='H9VIEW01'")))
            ' The view copies the pax count (3) from the check-in. Its CollectCash equals the
            ' 300000 GrandTotal that AddCheckin writes.
            Assert.Equal(3, CInt(Scalar("SELECT numWNA_Adult FROM sysoffice_checkin_view WHERE TicketNumber='H9VIEW01'")))
            Assert.Equal(300000, CInt(Scalar("SELECT CollectCash FROM sysoffice_checkin_view WHERE TicketNumber='H9VIEW01'")))
        Finally
            Sql("DELETE FROM sysoffice_checkin_view WHERE TicketNumber='H9VIEW01'")
            Sql("DELETE FROM sysoffice_checkin WHERE TicketNumber='H9VIEW01'")
            Sql("DELETE FROM sysoffice_trip WHERE str_rute='h9'")
        End Try
    End Sub

    <Fact>
    Public Sub OwnerPaxSummaryShowsTheDeparture()
        ' Today's date in the same yyyy-MM-dd form as the seeded rows; the memo is read before the
        ' date filter changes.
        Dim hariIni = Format(Now, "yyyy-MM-dd")
        Sql("DELETE FROM sysoffice_trip WHERE str_rute='h9'")
        Sql("INSERT INTO sysoffice_trip (str_rute, str_destination, str_time) VALUES ('h9', 'h9', '09:30')")
        ' Two tickets today to one drop-off, with 2 and 1 adults. The memo reports "2 Pax" for
        ' them, and the single 4-adult ticket on Tanggal is reported as "1 Pax". So the figure
        ' follows the number of check-in rows, not numWNA_Adult.
        AddCheckin("H9PAX01", hariIni, "09:30", "h9 Pax A", 2, "h9 Drop Pax")
        AddCheckin("H9PAX02", hariIni, "09:30", "h9 Pax B", 1, "h9 Drop Pax")
        AddCheckin("H9PAX03", Tanggal, "09:30", "h9 Pax C", 4, "h9 Drop Lain")
        Try
            Dim memo As String = Nothing, lain As String = Nothing
            Dialogs(Sub() Handler(Utama, "BarButtonItem5_ItemClick"), onForm:=
                Sub(f)
                    CType(Member(f, "cmbTimeDepartFilter"), DevExpress.XtraEditors.ComboBoxEdit).Text = "09:30"
                    memo = CType(Member(f, "txtmemo"), Control).Text
                    ' Another departure date shows that date's drops.
                    CType(Member(f, "dtDateDepartFilter"), DevExpress.XtraEditors.DateEdit).Text = Tanggal
                    ' The handler is called explicitly after the date change, so the memo is
                    ' rebuilt for Tanggal before it is read again.
                    Handler(f, "cmbTimeDepartFilter_SelectedIndexChanged")
                    lain = CType(Member(f, "txtmemo"), Control).Text
                End Sub)
            Assert.Contains("Info Total " & hariIni & " (09:30)", memo)
            Assert.Contains("2 Pax h9 Drop Pax", memo)
            Assert.Contains("Info Total " & Tanggal & " (09:30)", lain)
            Assert.Contains("1 Pax h9 Drop Lain", lain)
        Finally
            Sql("DELETE FROM sysoffice_checkin WHERE TicketNumber IN ('H9PAX01','H9PAX02','H9PAX03')")
            Sql("DELETE FROM sysoffice_trip WHERE str_rute='h9'")
        End Try
    End Sub

    <Fact>
    Public Sub PriceListShowsLocalAndDirectPrices()
        Sql("INSERT INTO sysoffice_local (flag_trip, lembongan_ow_adult, lembongan_ow_child, domestik_ow_adult, domestik_ow_child, kitas_ow_adult, kitas_ow_child) VALUES ('h9', 151000, 76000, 200000, 100000, 250000, 125000)")
        ' A Direct Passenger agent is added only when none exists. The Finally block deletes it
        ' only in that case, so an existing agent row is left alone.
        Dim agenBaru = CInt(Scalar("SELECT count(*) FROM sysoffice_agent WHERE nama_agent='Direct Passenger'")) = 0
        If agenBaru Then Sql("INSERT INTO sysoffice_agent (nama_agent, wna_ow_adult_include, wni_ow_adult_exclude) VALUES ('Direct Passenger', 450000, 175000)")
        Try
            ' The expected foreign-adult price comes from the newest Direct Passenger row (highest
            ' kode_agent), matching whichever row the form shows.
            Dim wna = CDec(Scalar("SELECT wna_ow_adult_include FROM sysoffice_agent WHERE nama_agent='Direct Passenger' ORDER BY kode_agent DESC LIMIT 1"))
            Dim teks As New Dictionary(Of String, String)
            Dim said = Dialogs(Sub() Handler(Utama, "btnPrice_ItemClick"), onForm:=
                Sub(f)
                    For Each nama In {"txtLembonganAdultOW", "txtLembonganAdultReturn", "txtBaliChildOW", "txtKitasAdultReturn", "txtWNAAdultIncludeOW"}
                        teks(nama) = CType(Member(f, nama), Control).Text
                    Next
                End Sub)
            Assert.Contains("frmDirectPrice", said)
            ' Return fields are twice the one-way price. Lembongan adult shows 151000 one way and
            ' 302000 return; Kitas adult 250000 gives 500000 return; Bali child one way is the
            ' domestik child price of 100000.
            Assert.Equal(151000D.ToString("#,###"), teks("txtLembonganAdultOW"))
            Assert.Equal(302000D.ToString("#,###"), teks("txtLembonganAdultReturn"))
            Assert.Equal(100000D.ToString("#,###"), teks("txtBaliChildOW"))
            Assert.Equal(500000D.ToString("#,###"), teks("txtKitasAdultReturn"))
            Assert.Equal(wna.ToString("#,###"), teks("txtWNAAdultIncludeOW"))
        Finally
            Sql("DELETE FROM sysoffice_local WHERE flag_trip='h9'")
            If agenBaru Then Sql("DELETE FROM sysoffice_agent WHERE nama_agent='Direct Passenger'")
        End Try
    End Sub

    <Fact>
    Public Sub EasyBookListsUnpushedTicketsAndStagesOnSqlServer()
        AddCheckin("H9EASY01", Tanggal, "09:30", "h9 Easy A", 1, "h9 Drop")
        AddCheckin("H9EASY02", Tanggal, "09:30", "h9 Easy B", 1, "h9 Drop")
        Sql("DELETE FROM easy_log WHERE ticket_number='H9EASY02'")
        ' An easy_log entry marks H9EASY02 as already pushed, so the list must leave it out while
        ' still showing H9EASY01.
        Sql("INSERT INTO easy_log (ticket_number, tanggal) VALUES ('H9EASY02', now())")
        Try
            Dim tiket As New List(Of String)
            Dim gagal As Exception = Nothing
            Dim said = Dialogs(Sub() Handler(Utama, "btnNett_ItemClick"), onForm:=
                Sub(f)
                    CType(Member(f, "dtDateDepart"), DevExpress.XtraEditors.DateEdit).Text = Tanggal
                    CType(Member(f, "cmbTimeDepart"), DevExpress.XtraEditors.ComboBoxEdit).Text = "09:30"
                    Handler(f, "SimpleButton3_Click")
                    Dim tabel = CType(CType(Member(f, "GridData"), DevExpress.XtraGrid.GridControl).DataSource, DataTable)
                    tiket.AddRange(tabel.Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
                    ' The passenger list is staged on SQL Server, which this machine lacks.
                    gagal = Record.Exception(Sub() Handler(f, "btnPrintPassengerList_Click"))
                End Sub)
            Assert.Contains("frmMonitoringEasybook", said)
            Assert.Contains("H9EASY01", tiket)
            Assert.DoesNotContain("H9EASY02", tiket)
            ' The failure must be a database exception from the missing SQL Server, not some other
            ' error.
            Assert.IsAssignableFrom(Of Data.Common.DbException)(gagal)
        Finally
            Sql("DELETE FROM easy_log WHERE ticket_number='H9EASY02'")
            Sql("DELETE FROM sysoffice_checkin WHERE TicketNumber IN ('H9EASY01','H9EASY02')")
        End Try
    End Sub

    <Fact>
    Public Sub ExitAsksEveryWindowToClose()
        Dim alasan As CloseReason = CloseReason.None
        ' Records why the form was asked to close and cancels the close, so the main form survives
        ' for other tests.
        Dim Tahan As FormClosingEventHandler = Sub(s, e)
                                                   alasan = e.CloseReason
                                                   e.Cancel = True
                                               End Sub
        AddHandler Utama.FormClosing, Tahan
        Try
            ' The exit command must ask the form to close with CloseReason.ApplicationExitCall, as
            ' Application.Exit does for each open form.
            Handler(Utama, "iExit_ItemClick")
        Finally
            ' Removed in Finally so later tests can close the form normally even if the exit
            ' handler throws.
            RemoveHandler Utama.FormClosing, Tahan
        End Try
        Assert.Equal(CloseReason.ApplicationExitCall, alasan)
        Assert.True(Utama.Visible)
    End Sub
End Class
