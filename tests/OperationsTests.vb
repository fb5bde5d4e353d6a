Imports ZenneRix

''' <summary>Reservasi work (charter, cargo, drivers, master data, members, revenue), run from frmUtama.</summary>
Public Class OperationsTests
    ''' <summary>
    ''' Main form shared by every step of a test. xUnit builds a new instance for each Fact, so this
    ''' constructor and its seeding run again before each test.
    ''' </summary>
    Private ReadOnly Utama As frmUtama
    ''' <summary>
    ''' Serves as both the login password of the seeded h11 user and the server code typed into the
    ''' save forms, so a single value passes both checks.
    ''' </summary>
    Private Const Pw As String = "h11pw"

    ''' <summary>
    ''' INSERT IGNORE and the NOT EXISTS guard let repeated runs reuse rows left by earlier runs
    ''' instead of failing or piling up duplicates.
    ''' </summary>
    Public Sub New()
        Utama = Helpers.Utama()
        ' The h11 owner account that Nav logs in with. The password is bound as @p0.
        Sql("INSERT IGNORE INTO sysoffice_user (server_kode, password, nama_user, status_user, kantor, status_supervisor) VALUES ('h11', @p0, 'h11 user', 'Owner', 'Office Sanur', 'YA')", Pw)
        ' The supervisor row, keyed by an empty server_kode. SpvPw reads its password back, and
        ' the supervisor prompts check it.
        Sql("INSERT IGNORE INTO sysoffice_user (server_kode, password, nama_user, status_user, kantor, status_supervisor) VALUES ('', 'h11spv', 'h11 spv', 'Owner', 'Office Sanur', 'YA')")
        ' The pickup report's time lists come from the trips (a new database has none).
        Sql("INSERT INTO sysoffice_trip (str_rute, str_destination, str_time) SELECT 'Sanur', 'Lembongan', '09:30' FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM sysoffice_trip WHERE str_time='09:30')")
    End Sub

    ''' <summary>The supervisor password (the row with an empty server_kode that frmSupervisor checks).</summary>
    Private ReadOnly Property SpvPw As String
        Get
            ' Reads the stored value instead of repeating the literal. INSERT IGNORE keeps an
            ' existing row as it is, so its password may differ from the one seeded above.
            Return CStr(Scalar("SELECT password FROM sysoffice_user WHERE server_kode=''"))
        End Get
    End Property

    ''' <summary>
    ''' Logs in as h11 before each navigation, then runs the main form's named handler inside
    ''' Dialogs so that any form or message it raises is handled there.
    ''' </summary>
    Private Sub Nav(name As String)
        ' Re-login also resets the role after tests that set StatusUserLogin to another value.
        Login("h11", Pw)
        ' The handler is named as a string, so a renamed event handler on frmUtama shows up as a
        ' failure here rather than at compile time.
        Dialogs(Sub() Handler(Utama, name))
    End Sub

    ''' <summary>
    ''' Drives one charter through failed saves, a good save, an unchanged edit and a
    ''' supervisor-approved delete, checking the list, check-in, revenue and the NomerCharter
    ''' counter at each step.
    ''' </summary>
    <Fact>
    Public Sub CharterIsSavedToCheckinAndRevenueThenDeleted()
        ' Removes a charter left by an earlier run, so the lookup by booking_by below finds only
        ' the row this run creates.
        Sql("DELETE FROM sysoffice_chartered WHERE booking_by='h11 charter'")
        ' NavBarItem18 opens the charter list. Later steps work on its default instance through
        ' My.Forms.
        Nav("NavBarItem18_LinkClicked")
        ' The default instance that the navigation showed. Its GridView1 is read after the save to
        ' find the new ticket.
        Dim list = Global.ZenneRix.My.MyProject.Forms.frmInfoListCharter
        ' The charter number counter before any save. It is compared after the typo save to show
        ' that a refused amount does not use a number.
        Dim counter = CLng(Scalar("SELECT NomerCharter FROM sysoffice_tiket"))
        ' Both values are captured inside the form callback and asserted only after Dialogs
        ' returns.
        Dim afterWrongCode As ConnectionState
        Dim afterTypo As Long
        ' SimpleButton1 opens frmTransaksiCharter. The callback fills it and saves it three times:
        ' wrong code with a bad amount, right code with the bad amount, then right code with a
        ' good amount.
        Dim said = Dialogs(Sub() Handler(list, "SimpleButton1_Click"),
                         onForm:=Sub(f)
                             Dim t = DirectCast(f, frmTransaksiCharter)
                             t.cmbBoatBrangkat.Text = "h11 Boat"
                             t.cmbAgent.Text = "h11 Agent"
                             t.txtBookedBy.Text = "h11 charter"
                             ' This date is what the edit step later expects to find in both
                             ' check-in and revenue.
                             t.dtDateDepart.Text = "2031-12-18"
                             t.cmbDepart.Text = "Sanur"
                             t.cmbTimeDepart.Text = "09:30"
                             t.txtDestination.Text = "Lembongan"
                             t.txtJumlahPax.Text = "12"
                             t.cmbPaymentType.Text = "Cash"
                             ' A wrong server code stops the save with the shared connection closed; an
                             ' amount with a typo is refused before the charter counter moves.
                             t.txtTotalBayar.Text = "15000o0"
                             ' A server code that matches no user, so the first save fails on the
                             ' code check.
                             t.txtKodeServer.Text = "h11_wrong"
                             ' First save. The connection state is read immediately after it,
                             ' before anything else can reopen the shared connection.
                             Handler(t, "btnSimpanCargo_Click")
                             ' Reads the state of the module-level MySQL connection that the form
                             ' shares.
                             afterWrongCode = Module1.ObjKoneksiMySQL.State
                             ' Right code, but the amount still has the letter in it. This save is
                             ' expected to stop with the nominal-payment message asserted below.
                             t.txtKodeServer.Text = Pw
                             ' Second save. The counter is read right after it and must equal the
                             ' value taken before the first save.
                             Handler(t, "btnSimpanCargo_Click")
                             ' Same single-row read as before the saves, so the values can be
                             ' compared directly.
                             afterTypo = CLng(Scalar("SELECT NomerCharter FROM sysoffice_tiket"))
                             ' A clean amount. The third save is the only one expected to write
                             ' rows.
                             t.txtTotalBayar.Text = "1500000"
                             ' Third save, which creates the ticket whose number is read from
                             ' sysoffice_chartered below.
                             Handler(t, "btnSimpanCargo_Click")
                         End Sub)
        Assert.Equal(ConnectionState.Closed, afterWrongCode)
        ' An unchanged counter shows that the malformed amount was refused before a charter number
        ' was taken.
        Assert.Equal(counter, afterTypo)
        ' The refusal message must be among everything Dialogs collected during the three saves.
        Assert.Contains("Silahkan isi Nominal Pembayaran", said)
        Dim ticket = CStr(Scalar("SELECT ticketnumber FROM sysoffice_chartered WHERE booking_by='h11 charter'"))
        ' On failure, the collected dialog texts joined with " | " become the assert message,
        ' which shows why no row was written.
        Assert.True(ticket IsNot Nothing, String.Join(" | ", said))
        ' Exactly one check-in row per charter ticket, so a save that ran twice would be caught
        ' here.
        Assert.Equal(1L, CLng(Scalar("SELECT count(*) FROM sysoffice_checkin WHERE TicketNumber=@p0", ticket)))
        ' The sum over all revenue rows of the ticket must equal the 1500000 typed, so a duplicate
        ' revenue row would double it.
        Assert.Equal(1500000D, CDec(Scalar("SELECT sum(nominal_total_price) FROM sysoffice_pendapatan WHERE ticket_number=@p0", ticket)))
        Dim view = list.GridView1
        ' The list refreshes after the save, and column 0 holds the ticket number.
        Assert.Contains(Enumerable.Range(0, view.RowCount), Function(r) CStr(view.GetRowCellValue(r, view.Columns(0))) = ticket)

        ' An edit saved as loaded keeps the departure date in the check-in and revenue rows.
        view.FocusedRowHandle = RowOf(view, 0, ticket)
        ' Double-clicking the row opens the charter in edit mode through SimpleButton4 of the
        ' dialog that appears. The transaction form stays open after Dialogs returns.
        Dialogs(Sub() Handler(list, "GridData_DoubleClick"), onForm:=Sub(f) Handler(f, "SimpleButton4_Click"))
        ' The edit form is reached as the My.Forms default instance because it is still showing.
        ' Only the server code is re-entered before saving.
        Global.ZenneRix.My.MyProject.Forms.frmTransaksiCharter.txtKodeServer.Text = Pw
        ' Saves the charter as loaded. The assert after it shows that the stored departure date
        ' survives an unchanged save.
        Dialogs(Sub() Handler(Global.ZenneRix.My.MyProject.Forms.frmTransaksiCharter, "btnSimpanCargo_Click"))
        ' Joins check-in and revenue on the ticket and concatenates both dates. A save that
        ' dropped or reset either date would break the pair of 2031-12-18.
        Assert.Equal("2031-12-18 2031-12-18", CStr(Scalar("SELECT concat(c.DateDeparture, ' ', p.depart_date) FROM sysoffice_checkin c JOIN sysoffice_pendapatan p ON p.ticket_number=c.TicketNumber WHERE c.TicketNumber=@p0", ticket)))

        ' Finds the ticket's row again, because the edit save may have refilled the list. This
        ' matches RowOf with column 0.
        view.FocusedRowHandle = Enumerable.Range(0, view.RowCount).First(Function(r) CStr(view.GetRowCellValue(r, view.Columns(0))) = ticket)
        ' The delete comes from this list with the Reservation board not open.
        Dialogs(Sub() Handler(list, "GridData_DoubleClick"),
              onForm:=Sub(f)
                  ' The charter confirm dialog's SimpleButton3 leads to a supervisor prompt, which
                  ' the next branch answers when that form appears.
                  If TypeOf f Is frmConfirmChartered Then Handler(f, "SimpleButton3_Click")
                  If TypeOf f Is frmSupervisor Then
                      ' The stored supervisor password, read through SpvPw.
                      DirectCast(f, frmSupervisor).txtPassword.Text = SpvPw
                      Handler(f, "btnVerifikasi_Click")
                  End If
              End Sub)
        ' The delete removes the charter row itself.
        Assert.Equal(0L, CLng(Scalar("SELECT count(*) FROM sysoffice_chartered WHERE ticketnumber=@p0", ticket)))
        ' The delete also removes the revenue rows of that ticket.
        Assert.Equal(0L, CLng(Scalar("SELECT count(*) FROM sysoffice_pendapatan WHERE ticket_number=@p0", ticket)))
    End Sub

    ''' <summary>
    ''' Checks that a transfer payment puts the whole amount in the column of the bank chosen, here
    ''' BRI.
    ''' </summary>
    <Fact>
    Public Sub CharterPaidByTransferIsBookedToTheBankChosen()
        ' Clears a transfer charter left by an earlier run, so the ticket lookup below finds one
        ' row.
        Sql("DELETE FROM sysoffice_chartered WHERE booking_by='h11 transfer'")
        Nav("NavBarItem18_LinkClicked")
        ' No departure date is typed here, so the form's own default date is used.
        Dialogs(Sub() Handler(Global.ZenneRix.My.MyProject.Forms.frmInfoListCharter, "SimpleButton1_Click"),
                onForm:=Sub(f)
                    Dim t = DirectCast(f, frmTransaksiCharter)
                    t.cmbBoatBrangkat.Text = "h11 Boat"
                    t.cmbAgent.Text = "h11 Agent"
                    t.txtBookedBy.Text = "h11 transfer"
                    t.cmbDepart.Text = "Sanur"
                    t.cmbTimeDepart.Text = "09:30"
                    t.txtDestination.Text = "Lembongan"
                    t.txtJumlahPax.Text = "12"
                    ' The Transfer payment type makes the bank combo count. The bank picks which
                    ' revenue column is filled.
                    t.cmbPaymentType.Text = "Transfer"
                    t.cmbBank.Text = "BRI"
                    ' The amount expected in full in nominal_collect_BRI.
                    t.txtTotalBayar.Text = "900000"
                    t.txtKodeServer.Text = Pw
                    Handler(t, "btnSimpanCargo_Click")
                End Sub)
        Dim ticket = CStr(Scalar("SELECT ticketnumber FROM sysoffice_chartered WHERE booking_by='h11 transfer'"))
        ' Reads cash, BCA and BRI in that order. 900000 is expected only in BRI, with the other
        ' two at 0.
        Assert.Equal("0 0 900000", CStr(Scalar("SELECT concat(nominal_collect_cash, ' ', nominal_collect_BCA, ' ', nominal_collect_BRI) FROM sysoffice_pendapatan WHERE ticket_number=@p0", ticket)))
    End Sub

    ''' <summary>
    ''' Returns the index of the first row whose cell in view.Columns(col) equals value as a string,
    ''' or -1 when none does. Tests use -1 both as "absent" and as a FocusedRowHandle.
    ''' </summary>
    Private Shared Function RowOf(view As DevExpress.XtraGrid.Views.Grid.GridView, col As Integer, value As String) As Integer
        For r = 0 To view.RowCount - 1
            ' The exact, case-sensitive string match means the tests pass the full stored text of
            ' the cell.
            If CStr(view.GetRowCellValue(r, view.Columns(col))) = value Then Return r
        Next
        Return -1
    End Function

    ''' <summary>
    ''' Checks that the cargo form prices an item at the agent price, and that the save advances the
    ''' Sanur cargo counter before it fails at the OleDb step.
    ''' </summary>
    <Fact>
    Public Sub CargoSaveTakesAgentAndPriceThenStopsAtTheAccessStaging()
        ' Recreates the agent each run with verification and both cash and account flags set, so
        ' the popup lists it.
        Sql("DELETE FROM sysoffice_agent WHERE nama_agent='h11 Cargo Agent'")
        Sql("INSERT INTO sysoffice_agent (nama_agent, status_verifikasi, isCash, isAccount) VALUES ('h11 Cargo Agent', 'Sudah', 1, 1)")
        Sql("DELETE FROM sysoffice_harga_cargo WHERE nama_barang='h11 Rice'")
        ' Two prices are stored so the test can tell which one the form uses: 60000 as harga and
        ' 50000 as harga_agent.
        Sql("INSERT INTO sysoffice_harga_cargo (nama_barang, harga, harga_agent) VALUES ('h11 Rice', 60000, 50000)")
        Login("h11", Pw)
        ' The Sanur cargo counter before the save, expected one higher afterwards.
        Dim before = CLng(Scalar("SELECT cargo_sanur FROM sysoffice_tiket_cargo"))
        Dim total As String = ""
        ' Record.Exception catches the exception that leaves the whole Dialogs run, expected from
        ' the OleDb part of the save.
        Dim failure = Record.Exception(Sub() Dialogs(Sub() Handler(Utama, "NavBarItem38_LinkClicked"),
            onForm:=Sub(f)
                If TypeOf f Is frmCargoOnly Then
                    Dim c = DirectCast(f, frmCargoOnly)
                    ' Opens frmPopupAgent. The ElseIf branch below picks the agent there, and this
                    ' line returns once the popup is done.
                    Handler(c, "cmbAgent_Click")
                    ' Opens frmCariHargaCargo for item 1, answered by the last branch below.
                    Handler(c, "txtItemCargo1_DoubleClick")
                    ' Quantity 2 at the agent price: 2 × 50000 = 100000, where harga would have
                    ' given 120000.
                    c.txtQtyCargo1.Text = "2"
                    ' Captured before the save, because the save fails and the form's later state
                    ' is not checked.
                    total = c.cmbAgent.Text & " " & c.txtTotalHarga.Text
                    c.txtBookedBy.Text = "h11 cargo"
                    c.cmbDepart.Text = "Sanur"
                    c.cmbTimeDepart.Text = "09:30"
                    c.cmbPaymentType.Text = "Cash"
                    c.txtKodeServer.Text = Pw
                    ' The save that advances the counter and then throws.
                    Handler(c, "btnSimpanCargo_Click_1")
                ElseIf TypeOf f Is frmPopupAgent Then
                    Dim p = DirectCast(f, frmPopupAgent)
                    ' A search text that narrows the agent list before the row is focused.
                    p.txtCari.Text = "h11 Cargo"
                    ' The popup's column 0 holds nama_agent.
                    p.GridView1.FocusedRowHandle = RowOf(p.GridView1, 0, "h11 Cargo Agent")
                    Handler(p, "GridData_DoubleClick")
                ElseIf TypeOf f Is frmCariHargaCargo Then
                    Dim h = DirectCast(f, frmCariHargaCargo)
                    ' In the price popup, the item name is in column 1.
                    h.GridView1.FocusedRowHandle = RowOf(h.GridView1, 1, "h11 Rice")
                    ' Double-clicking fills item 1 with the chosen price.
                    Handler(h, "GridData_DoubleClick")
                End If
            End Sub))
        ' The agent's price (harga_agent) times the quantity.
        Assert.Equal("h11 Cargo Agent 100000", total.Replace(",", ""))
        ' The office counter moves first; the save then stops at the MS Access staging copy.
        Assert.Equal(before + 1, CLng(Scalar("SELECT cargo_sanur FROM sysoffice_tiket_cargo")))
        ' The ?. turns a missing exception into Nothing, which fails Contains, instead of raising
        ' a NullReferenceException.
        Assert.Contains("OleDb", failure?.Message)
    End Sub

    ''' <summary>
    ''' Checks that both save and update refuse an item that has a name but no quantity.
    ''' </summary>
    <Fact>
    Public Sub CargoSaveAsksForTheQuantityOfAFilledItem()
        Login("h11", Pw)
        Dim said = Dialogs(Sub() Handler(Utama, "NavBarItem38_LinkClicked"),
            onForm:=Sub(f)
                If TypeOf f Is frmCargoOnly Then
                    Dim c = DirectCast(f, frmCargoOnly)
                    ' Item 1 has a name, and its quantity is left empty, which triggers the
                    ' quantity message.
                    c.txtItemCargo1.Text = "h11 Box"
                    c.txtQtyCargo1.Text = ""
                    ' First refusal: the save.
                    Handler(c, "btnSimpanCargo_Click_1")
                    ' Second refusal: the update handler applies the same check.
                    Handler(c, "btnUpdate_Click_1")
                End If
            End Sub)
        ' Exactly two copies means each handler shows the message once and neither shows it twice.
        Assert.Equal(2, said.Where(Function(m) m = "Qty item cargo harus diisi angka").Count())
    End Sub

    ''' <summary>
    ''' Seeds cargo tickets SC90001 and SC90003 with SC90002 missing, then checks the sequence
    ''' check, the missing-ticket log and a supervisor-approved delete.
    ''' </summary>
    <Fact>
    Public Sub CargoReportFindsTheMissingTicketAndDeletesACargo()
        ' Empties the date first, so the two seeded rows are the only cargo of 2031-03-11 and the
        ' row count is exactly 2.
        Sql("DELETE FROM sysoffice_cargoonly WHERE DateDeparture='2031-03-11'")
        Sql("DELETE FROM sysoffice_cargoonly_detail WHERE TicketNumber IN ('SC90001', 'SC90003')")
        ' Removes an earlier log entry, so the count of 1 below comes from this run.
        Sql("DELETE FROM sysoffice_tiket_cargo_hilang WHERE TicketNumber='SC90002'")
        ' Only the first and third numbers are seeded, which leaves the gap at SC90002.
        For Each t In {"SC90001", "SC90003"}
            Sql("INSERT INTO sysoffice_cargoonly (BookingDate, TicketNumber, Departure, DateDeparture, Time, Agent, JumlahItem, PaymentType, GrandTotal, server) VALUES ('2031-03-11', @p0, 'Sanur', '2031-03-11', '09:30', 'h11 Agent', 1, 'Cash', 50000, 'h11')", t)
            Sql("INSERT INTO sysoffice_cargoonly_detail (TicketNumber, NamaItem, qtyCargo, hargaCargo) VALUES (@p0, 'h11 Box', 1, 50000)", t)
        Next
        ' NavBarItem23 opens the cargo report.
        Nav("NavBarItem23_LinkClicked")
        Dim rep = Global.ZenneRix.My.MyProject.Forms.frmPopUpCargoDetails
        rep.dtDateDepartFilter.Text = "2031-03-11"
        rep.dtDateDepartFilterSelesai.Text = "2031-03-11"
        ' Loads the report for the date range set above.
        Dialogs(Sub() Handler(rep, "SimpleButton3_Click"))
        Assert.Equal(2, rep.GridView1.RowCount)
        ' SimpleButton1 runs the sequence check over the listed tickets.
        Dim said = Dialogs(Sub() Handler(rep, "SimpleButton1_Click"))
        ' The gap between SC90001 and SC90003 is reported by number.
        Assert.Contains(said, Function(m) m.Contains("SC90002"))
        ' The missing number is also stored in sysoffice_tiket_cargo_hilang.
        Assert.Equal(1L, CLng(Scalar("SELECT count(*) FROM sysoffice_tiket_cargo_hilang WHERE TicketNumber='SC90002'")))
        ' Removes the logged number again, so later runs start without it.
        Sql("DELETE FROM sysoffice_tiket_cargo_hilang WHERE TicketNumber='SC90002'")

        ' In this report the ticket number is in column 11.
        rep.GridView1.FocusedRowHandle = RowOf(rep.GridView1, 11, "SC90003")
        Dialogs(Sub() Handler(rep, "GridData_DoubleClick"),
              onForm:=Sub(f)
                  ' The confirm dialog's SimpleButton3 asks for the supervisor, who is answered in
                  ' the next branch.
                  If TypeOf f Is frmKonfirmCargo Then Handler(f, "SimpleButton3_Click")
                  If TypeOf f Is frmSupervisor Then
                      DirectCast(f, frmSupervisor).txtPassword.Text = SpvPw
                      Handler(f, "btnVerifikasi_Click")
                  End If
              End Sub)
        ' The cargo row itself is deleted.
        Assert.Equal(0L, CLng(Scalar("SELECT count(*) FROM sysoffice_cargoonly WHERE TicketNumber='SC90003'")))
        ' The report refills after the delete, leaving SC90001 alone.
        Assert.Equal(1, rep.GridView1.RowCount)

        ' A day with no cargo at all has no ticket missing.
        Sql("DELETE FROM sysoffice_cargoonly WHERE DateDeparture='2031-03-10'")
        ' Only the start filter moves to 2031-03-10. The end filter keeps 2031-03-11, where only
        ' SC90001 is left, so no ticket is missing between neighbours.
        rep.dtDateDepartFilter.Text = "2031-03-10"
        ' The message must be the only dialog text produced.
        Assert.Equal({"Semua tiket sudah terurut dengan benar."}, Dialogs(Sub() Handler(rep, "SimpleButton1_Click")))
    End Sub

    ''' <summary>
    ''' Checks that the activity-only status filter lists a checked-in activity ticket.
    ''' </summary>
    <Fact>
    Public Sub ActivityOnlyReportListsCheckedInActivities()
        Sql("DELETE FROM sysoffice_checkin WHERE TicketNumber='H11A0001'")
        ' A check-in row whose TipeTrip is an activity rather than a ticket.
        Sql("INSERT INTO sysoffice_checkin (TicketNumber, TicketNumber_Count, Departure, DateDeparture, TimeDeparture, PassangerName, TipeTrip, Agent) VALUES ('H11A0001', 1, 'Lembongan', '2031-03-12', '08:30', 'h11 guest', 'Snorkeling Trip', 'h11 Agent')")
        Nav("NavBarItem45_LinkClicked")
        Dim rep = Global.ZenneRix.My.MyProject.Forms.frmLaporanAccOnly
        rep.dtDateDepartFilter.Text = "2031-03-12"
        rep.dtDateDepartFilterSelesai.Text = "2031-03-12"
        ' Selects the activity-only check-in view before loading.
        rep.cmbStatus.Text = "Checkin ACTIVITY ONLY"
        Dialogs(Sub() Handler(rep, "SimpleButton3_Click"))
        ' The report's column 3 holds the ticket number.
        Assert.True(RowOf(rep.GridView1, 3, "H11A0001") >= 0)
    End Sub
    ''' <summary>
    ''' Checks that an owner changes a down payment's booking date from the report, and that a
    ''' Reservasi user only gets a refusal.
    ''' </summary>
    <Fact>
    Public Sub DownPaymentDateIsEditedByOwnerOnly()
        Sql("DELETE FROM sysoffice_downpayment_2021 WHERE TicketNumber='H11DP001'")
        ' Booked on 2031-03-01 and expected on 2031-03-05 after the edit.
        Sql("INSERT INTO sysoffice_downpayment_2021 (BookingDate, TicketNumber, Departure, DateDeparture, TimeDeparture, PassangerName, Agent, DP_BCA) VALUES ('2031-03-01', 'H11DP001', 'Sanur', '2031-03-13', '09:30', 'h11 guest', 'h11 Agent', 200000)")
        Nav("NavBarItem3_LinkClicked")
        Dim rep = Global.ZenneRix.My.MyProject.Forms.frmLaporanDownPayment
        ' IsiGrid is called directly to fill the grid before the row is searched.
        rep.IsiGrid()
        ' The ticket number is in column 2 of this grid.
        rep.GridView1.FocusedRowHandle = RowOf(rep.GridView1, 2, "H11DP001")
        Dialogs(Sub() Handler(rep, "GridData_DoubleClick"),
              onForm:=Sub(f)
                  Dim d = DirectCast(f, frmEditTanggalDownPayment)
                  d.dtTanggalBooking.Text = "2031-03-05"
                  ' btnCetakForm_Click stores the new booking date, as the assert after it shows.
                  Handler(d, "btnCetakForm_Click")
              End Sub)
        Assert.Equal("2031-03-05", CStr(Scalar("SELECT BookingDate FROM sysoffice_downpayment_2021 WHERE TicketNumber='H11DP001'")))
        ' Column 1 of the refilled grid shows the new date, so the report reloads after the edit.
        Assert.Equal("2031-03-05", CStr(rep.GridView1.GetRowCellValue(RowOf(rep.GridView1, 2, "H11DP001"), rep.GridView1.Columns(1))))

        ' Switching role without logging in again changes only the flag the form checks.
        StatusUserLogin = "Reservasi"
        ' With no onForm callback, any form that opened would be handled without being filled. The
        ' assert expects only the refusal text.
        Dim said = Dialogs(Sub() Handler(rep, "GridData_DoubleClick"))
        Assert.Equal({"Hanya untuk Owner dan Akunting"}, said)
    End Sub

    ''' <summary>
    ''' Adds a driver, loads it back from the grid and saves a new phone number. The count of 1
    ''' shows the second save updated the row instead of inserting another.
    ''' </summary>
    <Fact>
    Public Sub DriverIsAddedThenEdited()
        Sql("DELETE FROM sysoffice_driver WHERE username='h11drv'")
        Login("h11", Pw)
        ' NavBarItem6 opens frmTambahDataDriver. Every step runs inside the callback, while that
        ' form is showing.
        Dialogs(Sub() Handler(Utama, "NavBarItem6_LinkClicked"),
              onForm:=Sub(f)
                  Dim d = DirectCast(f, frmTambahDataDriver)
                  d.txtNamaDriver.Text = "h11 Driver"
                  d.txtAlamat.Text = "Sanur"
                  d.txtPhone.Text = "0811"
                  d.cmbBaseLokasi.Text = "Sanur"
                  d.txtUsername.Text = "h11drv"
                  d.txtPassword.Text = "x"
                  d.cmbStatusDriver.Text = "Aktif"
                  Handler(d, "SimpleButton3_Click")
                  ' The driver grid holds username in column 5.
                  d.GridView1.FocusedRowHandle = RowOf(d.GridView1, 5, "h11drv")
                  ' Loads the driver into the fields, so the next save works on that row.
                  Handler(d, "GridData_DoubleClick")
                  d.txtPhone.Text = "0822"
                  Handler(d, "SimpleButton3_Click")
              End Sub)
        ' Only the phone changes, from 0811 to 0822.
        Assert.Equal("0822", CStr(Scalar("SELECT phone FROM sysoffice_driver WHERE username='h11drv'")))
        Assert.Equal(1L, CLng(Scalar("SELECT count(*) FROM sysoffice_driver WHERE username='h11drv'")))
    End Sub

    ''' <summary>
    ''' Checks that a refused save with no password keeps the fields already typed.
    ''' </summary>
    <Fact>
    Public Sub DriverWithoutPasswordKeepsWhatWasTyped()
        Login("h11", Pw)
        Dim nama = ""
        Dim said = Dialogs(Sub() Handler(Utama, "NavBarItem6_LinkClicked"),
              onForm:=Sub(f)
                  Dim d = DirectCast(f, frmTambahDataDriver)
                  d.txtNamaDriver.Text = "h11 Driver Dua"
                  d.txtAlamat.Text = "Sanur"
                  d.txtUsername.Text = "h11drv2"
                  ' Saves without a password, which is expected to be refused.
                  Handler(d, "SimpleButton3_Click")
                  ' Read inside the callback, because the form is closed once Dialogs returns.
                  nama = d.txtNamaDriver.Text
              End Sub)
        Assert.Contains("Password masih kosong", said)
        Assert.Equal("h11 Driver Dua", nama)
    End Sub

    ''' <summary>
    ''' Checks that the default max boat form lists a boat mapping row.
    ''' </summary>
    <Fact>
    Public Sub DefaultMaxBoatListsTheBoatMapping()
        Sql("DELETE FROM sysoffice_boat_mapping WHERE nama_boat='h11 Boat'")
        ' A mapping with a capacity, looked up by boat name in column 3.
        Sql("INSERT INTO sysoffice_boat_mapping (date_depart, time_depart, nama_boat, kapasitas_max) VALUES ('2031-03-14', '09:30', 'h11 Boat', 55)")
        Login("h11", Pw)
        Dim rows As Integer = -1
        Dialogs(Sub() Handler(Utama, "NavBarItem2_LinkClicked"),
              onForm:=Sub(f) rows = RowOf(DirectCast(f, frmDefaultMaxBoat).GridView1, 3, "h11 Boat"))
        Assert.True(rows >= 0)
    End Sub
    ''' <summary>
    ''' Adds a trip time, changes its destination and deletes it, checking that a Lembongan trip at
    ''' the same time is left as it is.
    ''' </summary>
    <Fact>
    Public Sub NewJourneyTripIsAddedAndDeleted()
        Sql("DELETE FROM sysoffice_trip WHERE str_time='h11 07:15'")
        ' A Sanur - Lembongan trip at the same time: not shown here, and left as it is.
        Sql("INSERT INTO sysoffice_trip (str_time, str_rute, str_destination) VALUES ('h11 07:15', 'Sanur', 'Lembongan')")
        ' Lists every destination for the time in sorted order, so both the edited row and the
        ' untouched one show in a single string.
        Const Tujuan = "SELECT group_concat(str_destination ORDER BY str_destination) FROM sysoffice_trip WHERE str_time='h11 07:15'"
        Login("h11", Pw)
        Dim listed, after As Integer
        Dim edited = ""
        Dialogs(Sub() Handler(Utama, "NavBarItem54_LinkClicked"),
              onForm:=Sub(f)
                  Dim k = DirectCast(f, frmKontrolNewTrip)
                  ' A time string marked with h11, so no real trip is touched.
                  k.txtJam.Text = "h11 07:15"
                  k.cmbRute.Text = "Sanur"
                  k.cmbTujuan.Text = "Penida"
                  ' Inserts a Penida trip beside the seeded Lembongan one.
                  Handler(k, "btnSimpan_Click")
                  k.GridView1.FocusedRowHandle = RowOf(k.GridView1, 0, "h11 07:15")
                  ' The row index is kept so the assert can check the new trip was listed.
                  listed = k.GridView1.FocusedRowHandle
                  ' Loads the trip into the fields, so the next save changes it.
                  Handler(k, "GridData_DoubleClick")
                  k.cmbTujuan.Text = "Gili"
                  ' Penida becomes Gili. The result "Gili,Lembongan" shows that only the loaded
                  ' row changed.
                  Handler(k, "btnSimpan_Click")
                  edited = CStr(Scalar(Tujuan))
                  k.GridView1.FocusedRowHandle = RowOf(k.GridView1, 0, "h11 07:15")
                  ' Loads the trip again before deleting it.
                  Handler(k, "GridData_DoubleClick")
                  Handler(k, "btnHapus_Click")
                  ' The time is gone from the grid, and the Lembongan row was never shown there.
                  after = RowOf(k.GridView1, 0, "h11 07:15")
              End Sub)
        Assert.True(listed >= 0)
        ' Sorted order puts Gili before Lembongan.
        Assert.Equal("Gili,Lembongan", edited)
        Assert.Equal(-1, after)
        ' After the delete only the seeded Lembongan row is left.
        Assert.Equal("Lembongan", Scalar(Tujuan))
        ' Removes the seeded row as well.
        Sql("DELETE FROM sysoffice_trip WHERE str_time='h11 07:15'")
    End Sub

    ''' <summary>A hotel (str_nama_hotel) in an area of sysoffice_extra with its morning pickup time.</summary>
    Private Sub Hotel(nama As String, area As String)
        ' Both deletes make each call start from one area row and one hotel row, whatever earlier
        ' runs left.
        Sql("DELETE FROM sysoffice_hotels WHERE str_nama_hotel=@p0", nama)
        Sql("DELETE FROM sysoffice_extra WHERE lokasi=@p0", area)
        ' The pagi value 07:45 is what the pickup grid shows for a 09:30 boat. keterangan carries
        ' the base Sanur.
        Sql("INSERT INTO sysoffice_extra (lokasi, harga, keterangan, pagi) VALUES (@p0, 0, 'Sanur', '07:45')", area)
        ' Hotel and area are bound as @p1 and @p0 in that order.
        Sql("INSERT INTO sysoffice_hotels (str_lokasi, str_nama_hotel, str_link_lokasi) VALUES (@p0, @p1, 'maps/h11b')", area, nama)
    End Sub

    ''' <summary>A Sanur 09:30 prebooking with a hotel pickup (TicketNumber_Count 1), without check-in or fee rows.</summary>
    Private Sub Pickup(ticket As String, tanggal As String, hotelNama As String, Optional driver As String = "")
        ' Clears the prebooking, check-in and driver fee of the ticket, so each test sets its own
        ' rows.
        Sql("DELETE FROM sysoffice_prebooking WHERE TicketNumber=@p0", ticket)
        Sql("DELETE FROM sysoffice_checkin WHERE TicketNumber=@p0", ticket)
        Sql("DELETE FROM sysoffice_driver_nominal WHERE tiket_nomer=@p0", ticket)
        ' The driver goes in as an empty string when none is given, not NULL. Tests that need NULL
        ' set it afterwards.
        Sql("INSERT INTO sysoffice_prebooking (TicketNumber, TicketNumber_Count, Departure, DateDeparture, TimeDeparture, PassangerName, PinPointPickupDep, DriverPinPointDep, numWNA_Adult, Agent, TipeTrip) VALUES (@p0, 1, 'Sanur', @p1, '09:30', 'h11b guest', @p2, @p3, 2, 'h11 Agent', 'Ticket Only (Stay)')", ticket, tanggal, hotelNama, driver)
    End Sub

    ''' <summary>
    ''' Checks that driver, remark and fee typed into the pickup grid are saved to prebooking,
    ''' check-in, remarks and fees, and that a second save replaces the fee.
    ''' </summary>
    <Fact>
    Public Sub PickupDriverRemarkAndFeeAreSavedFromThePickupGrid()
        Hotel("h11b Hotel", "h11b Area")
        Pickup("H11B2801", "2031-04-01", "h11b Hotel")
        ' A check-in row for the same ticket, so the driver save is seen to update check-in as
        ' well as prebooking.
        Sql("INSERT INTO sysoffice_checkin (TicketNumber, TicketNumber_Count, Departure, DateDeparture, TimeDeparture, PassangerName, PinPointPickupDep) VALUES ('H11B2801', 1, 'Sanur', '2031-04-01', '09:30', 'h11b guest', 'h11b Hotel')")
        ' A second pickup whose driver is still NULL is saved along with it.
        Pickup("H11B2803", "2031-04-01", "h11b Hotel")
        ' A NULL driver on the second ticket must not stop the save of the first.
        Sql("UPDATE sysoffice_prebooking SET DriverPinPointDep=NULL WHERE TicketNumber='H11B2803'")
        Sql("DELETE FROM sysoffice_remark_driver WHERE TicketNumber='H11B2801'")
        Nav("NavBarItem5_LinkClicked")
        Dim rep = Global.ZenneRix.My.MyProject.Forms.frmLaporanPickupDrop
        rep.dtDateDepartFilter.Text = "2031-04-01"
        ' Both times are set, so the pickup and drop grids are filled for 09:30.
        rep.cmbTimePickup.Text = "09:30"
        rep.cmbTimeDrop.Text = "09:30"
        Dialogs(Sub() Handler(rep, "SimpleButton3_Click"))
        ' GridView5 is the pickup grid. The ticket is in column 1 and the pickup time in column 5.
        Dim v = rep.GridView5
        Dim r = RowOf(v, 1, "H11B2801")
        ' The pickup time comes from the area's morning column for a 09:30 boat.
        Assert.Equal("07:45", CStr(v.GetRowCellValue(r, v.Columns(5))))
        ' Column 11 holds the driver, column 17 the remark and column 18 the fee.
        v.SetRowCellValue(r, v.Columns(11), "h11b Driver")
        v.SetRowCellValue(r, v.Columns(17), "h11b lobby")
        v.SetRowCellValue(r, v.Columns(18), 50000D)
        ' The driver-pickup save writes driver, remark and fee.
        Dialogs(Sub() Handler(rep, "btnSimpanDriverPickup_Click"))
        Assert.Equal("h11b Driver", CStr(Scalar("SELECT DriverPinPointDep FROM sysoffice_prebooking WHERE TicketNumber='H11B2801'")))
        Assert.Equal("h11b Driver", CStr(Scalar("SELECT DriverPinPointDep FROM sysoffice_checkin WHERE TicketNumber='H11B2801'")))
        ' The ticket with the NULL driver is read back as an empty string after the save.
        Assert.Equal("", CStr(Scalar("SELECT DriverPinPointDep FROM sysoffice_prebooking WHERE TicketNumber='H11B2803'")))
        Assert.Equal("h11b lobby", CStr(Scalar("SELECT remark FROM sysoffice_remark_driver WHERE TicketNumber='H11B2801'")))
        ' The fee row is stored with base Sanur and status PICKUP.
        Assert.Equal("Sanur 50000", CStr(Scalar("SELECT concat(baselokasi, ' ', nominal) FROM sysoffice_driver_nominal WHERE tiket_nomer='H11B2801' AND statusnya='PICKUP'")))

        ' "Simpan Nominal" replaces the ticket's fee (frmLaporanPickupDrop.DriverNominal.vb), and the fee list shows it.
        r = RowOf(v, 1, "H11B2801")
        ' The grid still shows the driver after the save refilled it.
        Assert.Equal("h11b Driver", CStr(v.GetRowCellValue(r, v.Columns(11))))
        ' A new fee of 65000 replaces the 50000.
        v.SetRowCellValue(r, v.Columns(18), 65000D)
        Dialogs(Sub() Handler(rep, "btnSimpanNominalDriver_Click"))
        ' One row holding 65000 shows the old fee was replaced, not added to.
        Assert.Equal("1 65000 h11b Driver", CStr(Scalar("SELECT concat(count(*), ' ', max(nominal), ' ', max(nama_driver)) FROM sysoffice_driver_nominal WHERE tiket_nomer='H11B2801'")))
        Dim listed = -1
        ' SimpleButton10 opens the fee list, filtered to PICKUP, with the ticket in column 5.
        Dialogs(Sub() Handler(rep, "SimpleButton10_Click"),
                onForm:=Sub(f)
                            Dim info = DirectCast(f, frmInfoNominalDriver)
                            info.cmbStatusnya.Text = "PICKUP"
                            Handler(info, "btnLoad_Click")
                            listed = RowOf(info.GridView1, 5, "H11B2801")
                        End Sub)
        Assert.True(listed >= 0)
    End Sub

    ''' <summary>
    ''' Checks that saving pickup fees, through either button, and drop fees each change only the
    ''' fee row of their own status.
    ''' </summary>
    <Fact>
    Public Sub PickupAndDropFeesOfOneTicketAreSavedWithoutTakingTheOther()
        Hotel("h11b Hotel37", "h11b Area37")
        Pickup("H11B3701", "2031-04-07", "h11b Hotel37")
        Sql("INSERT INTO sysoffice_checkin (TicketNumber, TicketNumber_Count, Departure, DateDeparture, TimeDeparture, PassangerName, DropOffDep) VALUES ('H11B3701', 1, 'Sanur', '2031-04-07', '09:30', 'h11b guest', 'h11b Hotel37')")
        ' The ticket also has a drop fee: each save replaces only the fee of its own grid.
        Sql("INSERT INTO sysoffice_driver_nominal (tiket_nomer, nominal, statusnya) VALUES ('H11B3701', 30000, 'DROP')")
        ' Lists each fee as status=amount, sorted by status, so DROP comes before PICKUP.
        Dim fees = Function() CStr(Scalar("SELECT group_concat(concat(statusnya, '=', nominal) ORDER BY statusnya) FROM sysoffice_driver_nominal WHERE tiket_nomer='H11B3701'"))
        Nav("NavBarItem5_LinkClicked")
        Dim rep = Global.ZenneRix.My.MyProject.Forms.frmLaporanPickupDrop
        rep.dtDateDepartFilter.Text = "2031-04-07"
        rep.cmbTimePickup.Text = "09:30"
        rep.cmbTimeDrop.Text = "09:30"
        Dialogs(Sub() Handler(rep, "SimpleButton3_Click"))
        Dim v = rep.GridView5
        ' Pickup grid: the fee is in column 18.
        v.SetRowCellValue(RowOf(v, 1, "H11B3701"), v.Columns(18), 50000D)
        Dialogs(Sub() Handler(rep, "btnSimpanDriverPickup_Click"))
        ' The pickup fee is added and the DROP row is untouched.
        Assert.Equal("DROP=30000,PICKUP=50000", fees())
        v.SetRowCellValue(RowOf(v, 1, "H11B3701"), v.Columns(18), 55000D)
        ' Simpan Nominal replaces only the PICKUP fee.
        Dialogs(Sub() Handler(rep, "btnSimpanNominalDriver_Click"))
        Assert.Equal("DROP=30000,PICKUP=55000", fees())
        ' GridView6 is the drop grid. The fee there is in column 17, not 18.
        Dim d = rep.GridView6
        d.SetRowCellValue(RowOf(d, 1, "H11B3701"), d.Columns(17), 40000D)
        Dialogs(Sub() Handler(rep, "btnSimpanDriverDrop_Click"))
        ' The drop save replaces only DROP, and PICKUP keeps 55000.
        Assert.Equal("DROP=40000,PICKUP=55000", fees())
    End Sub

    ''' <summary>
    ''' Checks that double-clicking a pickup row builds the schedule message in frmPopUpMsg, and
    ''' that the popup's button then fails on the SQL Server refill.
    ''' </summary>
    <Fact>
    Public Sub PickupScheduleShowsThenStopsAtTheSqlServerStaging()
        Hotel("h11b Hotel28", "h11b Area28")
        ' The driver name is set at insert, so the schedule has a driver to show.
        Pickup("H11B2802", "2031-04-03", "h11b Hotel28", "h11b Driver28")
        Nav("NavBarItem5_LinkClicked")
        Dim rep = Global.ZenneRix.My.MyProject.Forms.frmLaporanPickupDrop
        rep.dtDateDepartFilter.Text = "2031-04-03"
        rep.cmbTimePickup.Text = "09:30"
        rep.cmbTimeDrop.Text = "09:30"
        Dialogs(Sub() Handler(rep, "SimpleButton3_Click"))
        ' The pickup row to build the schedule from.
        rep.GridView5.FocusedRowHandle = RowOf(rep.GridView5, 1, "H11B2802")
        Dim memo As String = Nothing
        Dim failure As Exception = Nothing
        Dim said = Dialogs(Sub() Handler(rep, "GridDataPickupAll_DoubleClick"),
                           onForm:=Sub(f)
                                       If TypeOf f Is frmPopUpMsg Then
                                           memo = DirectCast(f, frmPopUpMsg).txtmemo.Text
                                           ' The exception from the button is caught inside the
                                           ' callback, so Dialogs still returns its list.
                                           failure = Record.Exception(Sub() Handler(f, "SimpleButton13_Click"))
                                       End If
                                   End Sub)
        ' laporan_driver lives on SQL Server: its refill fails with the program's own message, the
        ' schedule popup still opens, and the report form can't load its rows.
        Assert.Equal(2, said.Count)
        ' The second entry in the list is the popup's form name.
        Assert.Equal("frmPopUpMsg", said(1))
        ' The memo starts with the schedule heading.
        Assert.StartsWith("D'Camel Pickup Schedule", memo)
        Assert.NotNull(failure)
    End Sub

    ''' <summary>
    ''' Checks that paying a driver from the Sanur tab lists only fees of that base, records the
    ''' expense, and then fails at the invoice copy. Also checks that other roles cannot open the
    ''' payment.
    ''' </summary>
    <Fact>
    Public Sub DriverIsPaidFromThePickupReportUpToTheInvoiceStaging()
        Hotel("h11b Hotel29", "h11b Area29")
        Pickup("H11B2901", "2031-04-02", "h11b Hotel29", "h11b Payee")
        ' The distinct amount 40011 lets the expense row be found by sub_total.
        Sql("INSERT INTO sysoffice_driver_nominal (depart_date, depart_time, nama_driver, tiket_nomer, hotel, nominal, statusnya) VALUES ('2031-04-02', '09:30', 'h11b Payee', 'H11B2901', 'h11b Hotel29', 40011, 'PICKUP')")
        ' Clears expenses from earlier runs, so the count below is exactly 1.
        Sql("DELETE FROM accounting_transaksi_pengeluaran WHERE item_pengeluaran='Pengeluaran Transport untuk FL' AND sub_total=40011")
        ' A fee of another base is not in the payment grid, so it is not in the amount paid either.
        Sql("DELETE FROM sysoffice_driver_nominal WHERE tiket_nomer='H11B2903'")
        ' A Lembongan fee of the same driver. The payment grid must leave it out, so it shows one
        ' row.
        Sql("INSERT INTO sysoffice_driver_nominal (nama_driver, tiket_nomer, baselokasi, nominal) VALUES ('h11b Payee', 'H11B2903', 'Lembongan', 5000)")
        ' A 09:30 drop-off lands on the Lembongan tab, with the fee the drop grid stores as 'DROP'.
        Sql("DELETE FROM sysoffice_checkin WHERE TicketNumber='H11B2902'")
        Sql("DELETE FROM sysoffice_driver_nominal WHERE tiket_nomer='H11B2902'")
        ' A drop-off check-in with no Departure. It is expected on the Lembongan grid, GridView3.
        Sql("INSERT INTO sysoffice_checkin (TicketNumber, TicketNumber_Count, DateDeparture, TimeDeparture, PassangerName, DropOffDep) VALUES ('H11B2902', 1, '2031-04-02', '09:30', 'h11b guest', 'h11b Hotel29')")
        ' Status DROP with a distinct amount, read back from the grid.
        Sql("INSERT INTO sysoffice_driver_nominal (tiket_nomer, nominal, statusnya) VALUES ('H11B2902', 40012, 'DROP')")
        ' NavBarItem17 opens the driver report with All checked.
        Nav("NavBarItem17_LinkClicked")
        Dim rep = Global.ZenneRix.My.MyProject.Forms.frmLaporanUmumDriver
        ' GridView3 is the Lembongan tab.
        Dim lv = rep.GridView3
        ' Reloads the report, then returns the row's column 0 (status) and column 14 (fee). The
        ' ticket is in column 12.
        Dim dropFee = Function()
                          Dialogs(Sub() Handler(rep, "SimpleButton3_Click"))
                          Dim r = RowOf(lv, 12, "H11B2902")
                          Return String.Concat(lv.GetRowCellValue(r, lv.Columns(0)), " ", lv.GetRowCellValue(r, lv.Columns(14)))
                      End Function
        ' The form opens with All checked (one query), and the dates narrow it (the other).
        Assert.Equal("DROP 40012", dropFee())
        ' Unchecking All switches to the date-bounded query.
        rep.CKAll.Checked = False
        rep.dtAwal.Text = "2031-04-02"
        rep.dtAkhir.Text = "2031-04-02"
        ' The same row and fee come back once the dates are narrowed to the ticket's day.
        Assert.Equal("DROP 40012", dropFee())
        ' GridView1 is the Sanur tab, with the ticket in column 1.
        rep.GridView1.FocusedRowHandle = RowOf(rep.GridView1, 1, "H11B2901")
        ' The ticket must be found before the double-click, or the payment would be for another
        ' row.
        Assert.True(rep.GridView1.FocusedRowHandle >= 0)
        Dim shown = -1
        ' GridSanur's double-click opens frmPembayaranDriverAcc. The save inside it writes the
        ' expense and then throws, which Record.Exception catches.
        Dim failure = Record.Exception(Sub() Dialogs(Sub() Handler(rep, "GridSanur_DoubleClick"),
            onForm:=Sub(f)
                        Dim p = DirectCast(f, frmPembayaranDriverAcc)
                        ' Only the Sanur fee of the driver is listed.
                        shown = p.GridView1.RowCount
                        p.cmbKategoriPengeluaran.Text = "Transport FL Sanur"
                        p.cmbPayment.Text = "Cash"
                        ' Saves the payment. The expense row is written before the failing step.
                        Handler(p, "btnSimpanTransaksi_Click")
                    End Sub))
        Assert.Equal(1, shown)
        ' The expense is recorded under the logged-in user's nama_user.
        Assert.Equal(1L, CLng(Scalar("SELECT count(*) FROM accounting_transaksi_pengeluaran WHERE item_pengeluaran='Pengeluaran Transport untuk FL' AND sub_total=40011 AND accounting_simpan='h11 user'")))
        ' The invoice copy goes to tb_invoice_driver on SQL Server, which can't be had here.
        Assert.IsAssignableFrom(Of Data.Common.DbException)(failure)

        ' Paying drivers is for Akunting and Owner only: other roles get no dialog.
        StatusUserLogin = "Reservasi"
        ' An empty list means no form or message at all for a Reservasi user.
        Assert.Empty(Dialogs(Sub() Handler(rep, "GridSanur_DoubleClick")))
    End Sub

    ''' <summary>
    ''' Checks that a chosen time filters both tabs: the Sanur tab by 09:30 and 13:30, the Lembongan
    ''' tab by 08:30.
    ''' </summary>
    <Fact>
    Public Sub AChosenTimeNarrowsThePickupRowsOfBothReportTabs()
        Hotel("h11b Hotel38", "h11b Area38")
        Pickup("H11B3801", "2031-04-08", "h11b Hotel38")
        Pickup("H11B3802", "2031-04-08", "h11b Hotel38")
        Pickup("H11B3803", "2031-04-08", "h11b Hotel38")
        ' A 13:30 Sanur pickup, which the 09:30 filter must leave out.
        Sql("UPDATE sysoffice_prebooking SET TimeDeparture='13:30' WHERE TicketNumber='H11B3802'")
        ' An 08:30 pickup, expected on the Lembongan tab, GridView3.
        Sql("UPDATE sysoffice_prebooking SET TimeDeparture='08:30' WHERE TicketNumber='H11B3803'")
        ' Sanur lists the 09:30 and 13:30 pickups, Lembongan the 08:30 one; a chosen time keeps the others out.
        Nav("NavBarItem17_LinkClicked")
        Dim rep = Global.ZenneRix.My.MyProject.Forms.frmLaporanUmumDriver
        ' Unchecking All makes the dates and the time count.
        rep.CKAll.Checked = False
        rep.dtAwal.Text = "2031-04-08"
        rep.dtAkhir.Text = "2031-04-08"
        rep.cmbTime.Text = "09:30"
        Dialogs(Sub() Handler(rep, "SimpleButton3_Click"))
        Assert.True(RowOf(rep.GridView1, 1, "H11B3801") >= 0)
        Assert.Equal(-1, RowOf(rep.GridView1, 1, "H11B3802"))
        ' The 08:30 pickup does not show on the Lembongan tab while 09:30 is chosen.
        Assert.Equal(-1, RowOf(rep.GridView3, 12, "H11B3803"))
        rep.cmbTime.Text = "08:30"
        Dialogs(Sub() Handler(rep, "SimpleButton3_Click"))
        ' Choosing 08:30 brings it onto the Lembongan tab.
        Assert.True(RowOf(rep.GridView3, 12, "H11B3803") >= 0)
    End Sub

    ''' <summary>
    ''' Saves and edits an area with its price and morning pickup, then adds a dynamic area and
    ''' gives it a departure time and pickup time through its detail popup.
    ''' </summary>
    <Fact>
    Public Sub AreaIsSavedWithPriceAndPickupTimesAndADynamicAreaGetsItsTimes()
        Sql("DELETE FROM sysoffice_extra WHERE lokasi='h11b Zone'")
        Sql("DELETE FROM sysoffice_area WHERE lokasi='h11b Zone'")
        ' Clears all three area tables, so counts and joins see only this run's rows.
        Sql("DELETE FROM sysoffice_area_detail WHERE nama_lokasi='h11b Zone'")
        Nav("NavBarItem16_LinkClicked")
        Dim a = Global.ZenneRix.My.MyProject.Forms.frmArea
        a.txtLokasi.Text = "h11b Zone"
        a.txtharga.Text = "75000"
        a.cmbKeteranganBase.Text = "Sanur"
        a.txtPickupPagi.Text = "07:30"
        ' The first save inserts the area into sysoffice_extra.
        Dialogs(Sub() Handler(a, "SimpleButton3_Click"))
        Assert.Equal("75000 Sanur 07:30", CStr(Scalar("SELECT concat(harga, ' ', keterangan, ' ', pagi) FROM sysoffice_extra WHERE lokasi='h11b Zone'")))
        ' The area grid holds lokasi in column 1.
        a.GridView1.FocusedRowHandle = RowOf(a.GridView1, 1, "h11b Zone")
        ' Loads the area into the fields, so the next save updates it.
        Handler(a, "GridData_DoubleClick")
        a.txtharga.Text = "80000"
        Dialogs(Sub() Handler(a, "SimpleButton3_Click"))
        ' One row priced 80000 shows the second save was an update.
        Assert.Equal("1 80000", CStr(Scalar("SELECT concat(count(*), ' ', max(harga)) FROM sysoffice_extra WHERE lokasi='h11b Zone'")))

        ' btnNewArea on the main form opens frmAreaDinamis, reached afterwards through My.Forms.
        Dialogs(Sub() Handler(Utama, "btnNewArea_LinkClicked"))
        Dim d = Global.ZenneRix.My.MyProject.Forms.frmAreaDinamis
        d.txtLokasi.Text = "h11b Zone"
        d.txtharga.Text = "90000"
        d.cmbKeteranganBase.Text = "Sanur"
        ' Saves the dynamic area to sysoffice_area.
        Dialogs(Sub() Handler(d, "SimpleButton3_Click"))
        d.GridView1.FocusedRowHandle = RowOf(d.GridView1, 1, "h11b Zone")
        ' The detail popup ties a departure time to a pickup time for this area.
        Dialogs(Sub() Handler(d, "GridData_DoubleClick"),
                onForm:=Sub(f)
                            Dim p = DirectCast(f, frmPopupAreaDetail)
                            p.txtKeteranganWaktu.Text = "09:30"
                            p.txtJamPenjemputan.Text = "08:00"
                            Handler(p, "SimpleButton3_Click")
                        End Sub)
        ' The join shows that the price and the new time pair belong to the same area.
        Assert.Equal("90000 09:30 08:00", CStr(Scalar("SELECT concat(aa.harga, ' ', bb.keterangan_waktu, ' ', bb.jam_penjemputan) FROM sysoffice_area aa JOIN sysoffice_area_detail bb ON aa.lokasi=bb.nama_lokasi WHERE aa.lokasi='h11b Zone'")))
        Handler(d, "btnRefrsh_Click")
        ' After a refresh, column 5 shows the pickup time from the detail row.
        Assert.Equal("08:00", CStr(d.GridView1.GetRowCellValue(RowOf(d.GridView1, 1, "h11b Zone"), d.GridView1.Columns(5))))
    End Sub

    ''' <summary>
    ''' Adds a hotel to an area picked from the popup, loads it back, and renames it. The rename is
    ''' checked in the booking rows that refer to the hotel by name.
    ''' </summary>
    <Fact>
    Public Sub HotelIsAddedInAnAreaAndARenameFollowsIntoBookings()
        ' Clears the old, new and seeded names, so the rename does not clash with an earlier run.
        Sql("DELETE FROM sysoffice_hotels WHERE str_nama_hotel IN ('h11b Inn', 'h11b Inn Baru', 'h11b Aaa')")
        Sql("DELETE FROM sysoffice_extra WHERE lokasi='h11b Villas'")
        Sql("INSERT INTO sysoffice_extra (lokasi, harga, keterangan) VALUES ('h11b Villas', 0, 'Sanur')")
        ' Listed first in its area, so the area's refill of the grid at a double-click focuses it.
        Sql("INSERT INTO sysoffice_hotels (str_lokasi, str_nama_hotel, str_link_lokasi, str_hp) VALUES ('h11b Villas', 'h11b Aaa', 'maps/aaa', '0362')")
        ' A prebooking that names h11b Inn as its pickup before the hotel exists.
        Pickup("H11B3101", "2031-04-04", "h11b Inn")
        ' A check-in naming the same hotel as its drop-off.
        Sql("INSERT INTO sysoffice_checkin (TicketNumber, TicketNumber_Count, Departure, DateDeparture, TimeDeparture, DropOffDep) VALUES ('H11B3101', 1, 'Lembongan', '2031-04-04', '08:30', 'h11b Inn')")
        Nav("NavBarItem4_LinkClicked")
        Dim h = Global.ZenneRix.My.MyProject.Forms.frmTambahDataHotel
        ' cmbLokasi_Click opens frmPopUpArea. Choosing the area fills cmbLokasi.
        Dialogs(Sub() Handler(h, "cmbLokasi_Click"),
                onForm:=Sub(f)
                            Dim p = DirectCast(f, frmPopUpArea)
                            p.txtCari.Text = "h11b Villas"
                            p.GridView1.FocusedRowHandle = RowOf(p.GridView1, 0, "h11b Villas")
                            Handler(p, "GridData_DoubleClick")
                        End Sub)
        Assert.Equal("h11b Villas", h.cmbLokasi.Text)
        h.txtNamaHotel.Text = "h11b Inn"
        h.txtHP.Text = "0361"
        ' The save inserts the hotel under the area chosen.
        Dialogs(Sub() Handler(h, "SimpleButton3_Click"))
        Assert.Equal("h11b Villas", CStr(Scalar("SELECT str_lokasi FROM sysoffice_hotels WHERE str_nama_hotel='h11b Inn'")))

        ' The hotel grid holds the hotel name in column 2.
        h.GridView1.FocusedRowHandle = RowOf(h.GridView1, 2, "h11b Inn")
        Handler(h, "GridData_DoubleClick")
        ' The loaded fields have the name and phone, with an empty link.
        Assert.Equal("h11b Inn||0361", h.txtNamaHotel.Text & "|" & h.txtLink.Text & "|" & h.txtHP.Text)
        h.txtNamaHotel.Text = "h11b Inn Baru"
        ' Saving the new name updates the hotel and the bookings that use the old name.
        Dialogs(Sub() Handler(h, "SimpleButton3_Click"))
        Assert.Equal("h11b Inn Baru", CStr(Scalar("SELECT PinPointPickupDep FROM sysoffice_prebooking WHERE TicketNumber='H11B3101'")))
        Assert.Equal("h11b Inn Baru", CStr(Scalar("SELECT DropOffDep FROM sysoffice_checkin WHERE TicketNumber='H11B3101'")))
        ' The grid shows the renamed hotel after the save.
        Assert.True(RowOf(h.GridView1, 2, "h11b Inn Baru") >= 0)
    End Sub

    ''' <summary>
    ''' Checks that choosing an area in the hotel form lists only hotels not marked hidden.
    ''' </summary>
    <Fact>
    Public Sub AChosenAreaListsNoHiddenHotel()
        ' A visible hotel in the area, created through the helper.
        Hotel("h11b Shown", "h11b Area39")
        Sql("DELETE FROM sysoffice_hotels WHERE str_nama_hotel='h11b Hidden'")
        ' As the delete button leaves it (status_hide=1).
        Sql("INSERT INTO sysoffice_hotels (str_lokasi, str_nama_hotel, status_hide) VALUES ('h11b Area39', 'h11b Hidden', 1)")
        Nav("NavBarItem4_LinkClicked")
        Dim h = Global.ZenneRix.My.MyProject.Forms.frmTambahDataHotel
        Dialogs(Sub() Handler(h, "cmbLokasi_Click"),
                onForm:=Sub(f)
                            Dim p = DirectCast(f, frmPopUpArea)
                            p.txtCari.Text = "h11b Area39"
                            p.GridView1.FocusedRowHandle = RowOf(p.GridView1, 0, "h11b Area39")
                            ' Choosing the area fills the hotel grid for that area.
                            Handler(p, "GridData_DoubleClick")
                        End Sub)
        Assert.True(RowOf(h.GridView1, 2, "h11b Shown") >= 0)
        ' The hotel with status_hide=1 is left out.
        Assert.Equal(-1, RowOf(h.GridView1, 2, "h11b Hidden"))
    End Sub

    ''' <summary>
    ''' Registers a member with an agent, edits the discount, deactivates the member, saves a
    ''' barcode image, and fails at the card print step.
    ''' </summary>
    <Fact>
    Public Sub MemberIsRegisteredDeactivatedGetsABarcodeAndTheCardStopsAtTheAccessStaging()
        Sql("DELETE FROM sysoffice_member WHERE nama_member='h11b Member'")
        Sql("DELETE FROM sysoffice_agent WHERE nama_agent='h11b Agent'")
        ' A verified agent for the popup to offer.
        Sql("INSERT INTO sysoffice_agent (nama_agent, status_verifikasi) VALUES ('h11b Agent', 'Sudah')")
        Nav("NavBarItem47_LinkClicked")
        Dim m = Global.ZenneRix.My.MyProject.Forms.frmMember
        ' The form fills a new member number when it opens.
        Dim kode = m.txtKodeMember.Text
        ' DC followed by five digits.
        Assert.Matches("^DC\d{5}$", kode)
        ' The agent is picked by a double-click in the popup, which ends itself (Me.Dispose()).
        Dialogs(Sub() Handler(m, "cmbAgent_Click"), onForm:=Sub(p)
                                                                ' The popup reaches this callback as a plain form.
                                                                ' Member fetches its GridView1 and Fokus focuses the
                                                                ' agent's row by the nama_agent field.
                                                                Fokus(Member(p, "GridView1"), "nama_agent", "h11b Agent")
                                                                Handler(p, "GridData_DoubleClick")
                                                            End Sub)
        ' The double-click wrote the agent into the member form.
        Assert.Equal("h11b Agent", m.cmbAgent.Text)
        ' The main form is enabled again after the popup closes.
        Assert.True(Utama.Enabled)
        m.txtNamaMember.Text = "h11b Member"
        m.cmbStatus.Text = "WNA Adult"
        m.txtKTPKitas.Text = "K-h11b"
        m.dtTanggalLahir.Text = "1990-05-05"
        m.dtExpire.Text = "2031-12-31"
        m.txtDiskonMember.Text = "10"
        m.txtJumlahFreeCheckin.Text = "3"
        ' The first save stores the member with validation status Belum and the expiry date typed.
        Dialogs(Sub() Handler(m, "btnSimpan_Click"))
        Assert.Equal(kode & " Belum 2031-12-31", CStr(Scalar("SELECT concat(nomer_member, ' ', status_validasi, ' ', tgl_expire) FROM sysoffice_member WHERE nama_member='h11b Member'")))

        ' The member grid holds the member number in column 0.
        m.GridView1.FocusedRowHandle = RowOf(m.GridView1, 0, kode)
        ' Loads the member into the fields, so the next save updates that row.
        Handler(m, "GridData_DoubleClick")
        Assert.Equal("h11b Member", m.txtNamaMember.Text)
        ' An emptied discount is saved as 0.
        m.txtDiskonMember.Text = ""
        Dialogs(Sub() Handler(m, "btnSimpan_Click"))
        ' The empty field is stored as 0.
        Assert.Equal(0.0, CDbl(Scalar("SELECT diskon FROM sysoffice_member WHERE nomer_member=@p0", kode)))
        m.GridView1.FocusedRowHandle = RowOf(m.GridView1, 0, kode)
        Handler(m, "GridData_DoubleClick")
        ' btnHapus changes the status and keeps the row, which the next query still finds.
        Dialogs(Sub() Handler(m, "btnHapus_Click"))
        Assert.Equal("Tidak Aktif", CStr(Scalar("SELECT status_validasi FROM sysoffice_member WHERE nomer_member=@p0", kode)))

        ' The code is typed in again, because the download uses the code in txtKodeMember.
        m.txtKodeMember.Text = kode
        Dialogs(Sub() Handler(m, "btnDownload_Click"))
        ' The barcode image is written to a file named after the member code.
        Assert.True(IO.File.Exists("E:\BC" & kode & ".jpeg"))
        ' The card print is expected to throw an exception whose message mentions OleDb.
        Dim failure = Record.Exception(Sub() Dialogs(Sub() Handler(m, "btnCetakKartu_Click")))
        Assert.Contains("OleDb", failure?.Message)
    End Sub

    ''' <summary>
    ''' Checks that the monitoring form pushes a ticket that has no revenue row into revenue, and
    ''' that deleting cargo from the same form is for Owner only.
    ''' </summary>
    <Fact>
    Public Sub MissingTicketIsPushedToRevenueAndCargoIsDeletedByOwnerOnly()
        Sql("DELETE FROM sysoffice_checkin WHERE TicketNumber='H11B3501'")
        ' Both tickets start without revenue, so the monitoring grids list them.
        Sql("DELETE FROM sysoffice_pendapatan WHERE ticket_number IN ('H11B3501', 'H11B3502')")
        Sql("DELETE FROM sysoffice_cargoonly WHERE TicketNumber='H11B3502'")
        ' A Cash check-in totalling 350000, which is the revenue expected after the push.
        Sql("INSERT INTO sysoffice_checkin (TicketNumber, TicketNumber_Count, Departure, DateDeparture, TimeDeparture, PassangerName, Agent, TipeTrip, numWNA_Adult, PaymentType, GrandTotal, TotalHargaTIket) VALUES ('H11B3501', 1, 'Sanur', '2031-04-05', '09:30', 'h11b guest', 'h11 Agent', 'Ticket Only (Stay)', 2, 'Cash', 350000, 350000)")
        Sql("INSERT INTO sysoffice_cargoonly (BookingDate, TicketNumber, Departure, DateDeparture, Time, Agent, JumlahItem, PaymentType, GrandTotal, server) VALUES ('2031-04-05', 'H11B3502', 'Sanur', '2031-04-05', '09:30', 'h11 Agent', 1, 'Cash', 50000, 'h11')")
        ' Opens the monitoring form through the main form's link.
        Nav("btnMonitoringAccRev_LinkClicked")
        Dim mon = Global.ZenneRix.My.MyProject.Forms.frmMonitoringAcc
        ' Refreshes the grids after the rows were seeded.
        Handler(mon, "btnRefresh_Click")
        ' The ticket grid holds the ticket number in column 2.
        mon.GridView1.FocusedRowHandle = RowOf(mon.GridView1, 2, "H11B3501")
        ' SimpleButton4 of the dialog that opens pushes the ticket to revenue.
        Dim said = Dialogs(Sub() Handler(mon, "GridDataTiket_DoubleClick"), onForm:=Sub(f) Handler(f, "SimpleButton4_Click"))
        Assert.Equal(350000.0, CDbl(Scalar("SELECT nominal_total_price FROM sysoffice_pendapatan WHERE ticket_number='H11B3501'")))
        ' The ticket leaves the list once it has revenue.
        Assert.Equal(-1, RowOf(mon.GridView1, 2, "H11B3501"))

        ' GridView2 lists cargo, with the ticket in column 2.
        mon.GridView2.FocusedRowHandle = RowOf(mon.GridView2, 2, "H11B3502")
        StatusUserLogin = "Reservasi"
        ' The same double-click under a Reservasi role shows the owner-only message.
        said = Dialogs(Sub() Handler(mon, "GridDataCargo_DoubleClick"), onForm:=Sub(f) Handler(f, "SimpleButton3_Click"))
        Assert.Contains("Fitur ini hanya bisa digunakan oleh Owner", said)
        ' The row is still there after the refusal.
        Assert.Equal(1L, CLng(Scalar("SELECT count(*) FROM sysoffice_cargoonly WHERE TicketNumber='H11B3502'")))
        StatusUserLogin = "Owner"
        ' As Owner, the same steps delete the cargo.
        Dialogs(Sub() Handler(mon, "GridDataCargo_DoubleClick"), onForm:=Sub(f) Handler(f, "SimpleButton3_Click"))
        Assert.Equal(0L, CLng(Scalar("SELECT count(*) FROM sysoffice_cargoonly WHERE TicketNumber='H11B3502'")))
        ' The grid drops the deleted cargo.
        Assert.Equal(-1, RowOf(mon.GridView2, 2, "H11B3502"))
    End Sub

    ''' <summary>
    ''' Regenerates revenue for one ticket and one cargo through three forms, and through a run by
    ''' time with All checked.
    ''' </summary>
    <Fact>
    Public Sub RevenueRowsAreRegeneratedForTicketsAndCargo()
        Sql("DELETE FROM sysoffice_checkin WHERE TicketNumber='H11B3601'")
        Sql("DELETE FROM sysoffice_cargoonly WHERE TicketNumber='H11B3602'")
        Sql("DELETE FROM sysoffice_cargo_double WHERE TicketNumber='H11B3602'")
        Sql("INSERT INTO sysoffice_checkin (TicketNumber, TicketNumber_Count, Departure, DateDeparture, TimeDeparture, PassangerName, Agent, TipeTrip, numWNA_Adult, PaymentType, GrandTotal, TotalHargaTIket) VALUES ('H11B3601', 1, 'Sanur', '2031-04-06', '09:30', 'h11b guest', 'h11 Agent', 'Ticket Only (Stay)', 2, 'Cash', 360000, 360000)")
        Sql("INSERT INTO sysoffice_cargoonly (BookingDate, TicketNumber, Departure, DateDeparture, Time, Agent, JumlahItem, PaymentType, GrandTotal, server) VALUES ('2031-04-06', 'H11B3602', 'Sanur', '2031-04-06', '09:30', 'h11 Agent', 1, 'Cash', 36000, 'h11')")
        ' Sorted ticket=amount pairs for both numbers, so one string shows which rows were made
        ' and with what total.
        Dim revenue = Function() CStr(Scalar("SELECT group_concat(concat(ticket_number, '=', nominal_total_price) ORDER BY ticket_number) FROM sysoffice_pendapatan WHERE ticket_number IN ('H11B3601', 'H11B3602')"))
        ' Empties revenue for the two tickets before each pass, so each result comes from that
        ' pass alone.
        Dim clear = Sub() Sql("DELETE FROM sysoffice_pendapatan WHERE ticket_number IN ('H11B3601', 'H11B3602')")

        clear()
        ' NavBarItem15 opens frmProsesUlangAcc.
        Nav("NavBarItem15_LinkClicked")
        Dim ulang = Global.ZenneRix.My.MyProject.Forms.frmProsesUlangAcc
        ulang.dtDateDepartFilter.Text = "2031-04-06"
        ulang.dtDateDepartFilterAkhir.Text = "2031-04-06"
        ' SimpleButton4 regenerates revenue for the date range, for both tickets and cargo.
        Dialogs(Sub() Handler(ulang, "SimpleButton4_Click"))
        Assert.Equal("H11B3601=360000,H11B3602=36000", revenue())
        ' The form lists the ticket in column 4.
        Assert.True(RowOf(ulang.GridView1, 4, "H11B3601") >= 0)

        clear()
        Dialogs(Sub() Handler(Utama, "NavBarItem22_LinkClicked"))
        Dim ulang2 = Global.ZenneRix.My.MyProject.Forms.frmProsesUlangPendapatanAcc
        ' Unchecking All makes the dates count in this form.
        ulang2.CKAll.Checked = False
        ulang2.dtDateDepartFilter.Text = "2031-04-06"
        ulang2.dtDateDepartFilterAkhir.Text = "2031-04-06"
        Dialogs(Sub() Handler(ulang2, "SimpleButton4_Click"))
        Assert.Equal("H11B3601=360000,H11B3602=36000", revenue())

        clear()
        ' A sysoffice_cargo_double row for the cargo ticket, which the frmPendapatan pass works
        ' from.
        Sql("INSERT INTO sysoffice_cargo_double (TicketNumber) VALUES ('H11B3602')")
        Dialogs(Sub() Handler(Utama, "NavBarItem7_LinkClicked"))
        ' SimpleButton7 of frmPendapatan opens a dialog, and that dialog's SimpleButton4 runs the
        ' regeneration.
        Dialogs(Sub() Handler(Global.ZenneRix.My.MyProject.Forms.frmPendapatan, "SimpleButton7_Click"),
                onForm:=Sub(f) Handler(f, "SimpleButton4_Click"))
        ' Removes the marker, so later runs start without it.
        Sql("DELETE FROM sysoffice_cargo_double WHERE TicketNumber='H11B3602'")
        ' Only the cargo ticket gets revenue from this pass.
        Assert.Equal("H11B3602=36000", revenue())

        ' With All checked, both passes take every date; a time of its own keeps the run to these two.
        clear()
        ' A time no other row is likely to share, so the All-dates run stays limited to these two
        ' tickets.
        Sql("UPDATE sysoffice_checkin SET TimeDeparture='05:05' WHERE TicketNumber='H11B3601'")
        Sql("UPDATE sysoffice_cargoonly SET Time='05:05' WHERE TicketNumber='H11B3602'")
        ulang2.CKAll.Checked = True
        ulang2.cmbTimeDepartFilter.Text = "05:05"
        ' The end date is a day before both rows. Finding them anyway shows that All ignores the
        ' dates.
        ulang2.dtDateDepartFilterAkhir.Text = "2031-04-05"
        Dialogs(Sub() Handler(ulang2, "SimpleButton4_Click"))
        ' Both rows are regenerated by time alone.
        Assert.Equal("H11B3601=360000,H11B3602=36000", revenue())
    End Sub
End Class
