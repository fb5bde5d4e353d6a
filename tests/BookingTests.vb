Imports ZenneRix

''' <summary>
''' Reservasi work (booking board, new booking / check-in entry forms, check-in of a
''' prebooking, edits), run from frmUtama's "Reservation" item as a user runs them.
''' </summary>
Public Class BookingTests
    Implements IDisposable
    ''' <summary>
    ''' The main form, fetched once per test instance; the board, the check-in time and every dialog
    ''' run here are reached through it.
    ''' </summary>
    Private ReadOnly Utama As frmUtama
    ''' <summary>
    ''' The password of the 'h10a' user the constructor creates. Isi also passes it as the default
    ''' server code on save, and a different code is refused with "Kode SERVER salah.".
    ''' </summary>
    Private Const Pw As String = "h10a_pw"
    ''' <summary>
    ''' Every row this class creates carries this agent, so the constructor can clear them all with
    ''' one WHERE on it.
    ''' </summary>
    Private Const Agent As String = "H10A Agent"
    ''' <summary>
    ''' Today's date in the same "yyyy-MM-dd" form as DateDeparture and date_depart, taken when the
    ''' instance is built. It sets the board's date filter and the expected date of rows.
    ''' </summary>
    Private ReadOnly Hari As String = Format(Now, "yyyy-MM-dd")

    ''' <summary>
    ''' xUnit builds a new instance for each Fact, so this setup runs before every test and Dispose
    ''' runs after it.
    ''' </summary>
    Public Sub New()
        Utama = Helpers.Utama()
        ' Delete, then insert, so the login user starts each test with exactly these values,
        ' whatever an earlier run left.
        Sql("DELETE FROM sysoffice_user WHERE server_kode='h10a'")
        Sql("INSERT INTO sysoffice_user (server_kode, password, nama_user, status_user, kantor, status_supervisor) VALUES ('h10a', @p0, 'h10a user', 'Reservasi', 'Office Sanur', 'TIDAK')", Pw)
        ' These departure times are only added when missing (MySQL's FROM DUAL with NOT EXISTS),
        ' so shared rows other tests rely on are kept and never duplicated.
        For Each waktu In {"08:30", "09:30", "12:30", "13:30", "16:00", "17:00"}
            Sql("INSERT INTO sysoffice_trip (str_time) SELECT @p0 FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM sysoffice_trip WHERE str_time=@p0)", waktu)
        Next
        For Each tipe In {"Cash", "Account"}
            Sql("INSERT INTO sysoffice_PaymenType (PaymentType) SELECT @p0 FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM sysoffice_PaymenType WHERE PaymentType=@p0)", tipe)
        Next
        ' The same insert-if-missing pattern for the nationality Isi picks by default; the entry
        ' form's list must offer it.
        Sql("INSERT INTO sysoffice_country (country) SELECT 'Germany' FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM sysoffice_country WHERE country='Germany')")
        ' The agent is recreated rather than kept, so its wna_ow_adult_exclude of 150000 is known.
        ' That value is the fare the first test expects for one WNA Adult.
        Sql("DELETE FROM sysoffice_agent WHERE nama_agent=@p0", Agent)
        Sql("INSERT INTO sysoffice_agent (nama_agent, alamat, telp, wna_ow_adult_exclude, status_aktif) VALUES (@p0, 'Jl. H10A', '0361', 150000, 'AKTIF')", Agent)
        ' Clearing this agent's bookings, check-ins and view rows means lookups by BookedBy find
        ' one row, and agent-wide counts start at zero.
        For Each t In {"sysoffice_prebooking", "sysoffice_checkin", "sysoffice_checkin_view"}
            Sql("DELETE FROM " & t & " WHERE Agent=@p0", Agent)
        Next
        ' Revenue rows are cleared too, so the count of one revenue row per check-in holds from a
        ' clean start.
        Sql("DELETE FROM sysoffice_pendapatan WHERE agent=@p0", Agent)
    End Sub

    ''' <summary>
    ''' Logs in, opens the board through the main form's link, and filters it to today and the
    ''' allowed departure time. It returns the open board; every test starts with it.
    ''' </summary>
    Private Function Board() As frmBookingList
        Login("h10a", Pw)
        ' Each test opens the board afresh, as from a closed window.
        Global.ZenneRix.My.MyProject.Forms.frmBookingList = Nothing
        ' The link handler runs inside Dialogs; after it, My.Forms hands back the new instance the
        ' handler opened.
        Dialogs(Sub() Handler(Utama, "inboxItem_LinkClicked"))
        Dim b = Global.ZenneRix.My.MyProject.Forms.frmBookingList
        ' The filter must match the date and time Isi enters; otherwise new bookings would be
        ' saved but not listed.
        b.dtDateDepartFilter.Text = Hari
        b.cmbTimeDepartFilter.Text = Jam
        ' SimpleButton3_Click reloads the grids with the filters just set; the tests call it again
        ' after each change before reading a grid.
        Dialogs(Sub() Handler(b, "SimpleButton3_Click"))
        Return b
    End Function

    ''' <summary>
    ''' A member of this class's agent, with 10% member discount. Its code is one the program's own
    ''' numbering (GenerateKodeMember, "DC" + 5 digits) reads on, and it is removed again after the test.
    ''' </summary>
    Private Sub AddMember(kode As String, nama As String)
        ' Removing the code first lets a rerun insert it again without a duplicate key. Dispose
        ' deletes the same codes after the test.
        Sql("DELETE FROM sysoffice_member WHERE nomer_member=@p0", kode)
        Sql("INSERT INTO sysoffice_member (nomer_member, agent, nama_member, nationality, status_, jenis_kelamin, tgl_expire, status_validasi, diskon) VALUES (@p0, @p1, @p2, 'Germany', 'WNA Adult', 'Male', '2099-12-31', 'Sudah', 10)", kode, Agent, nama)
    End Sub

    ''' <summary>
    ''' Deletes the three member codes AddMember may have created; the other rows are cleared by the
    ''' constructor of the next test.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Sql("DELETE FROM sysoffice_member WHERE nomer_member IN ('DC91001', 'DC91002', 'DC91003')")
    End Sub

    ''' <summary>The departure time the check-in rule allows now (frmUtama's lblJamCheckin).</summary>
    Private ReadOnly Property Jam As String
        Get
            ' If keeps the property a non-Nothing string when the label's Caption is Nothing; an
            ' empty Caption then becomes the time filter and the departure time alike.
            Return If(Utama.lblJamCheckin.Caption, "")
        End Get
    End Property

    ''' <summary>Fills the entry form's header and one passenger, then saves with the server code.</summary>
    Private Sub Isi(f As frmDirectBooking, bookedBy As String, Optional kode As String = Pw, Optional pax As Boolean = True, Optional trip As String = "Ticket Only (Stay)", Optional nation As String = "Germany", Optional status As String = "WNA Adult")
        ' With pax False, as for the member forms, the agent is not typed in here.
        If pax Then f.cmbAgent.Text = Agent
        f.txtBookedBy.Text = bookedBy
        f.cmbTrip.Text = trip
        f.cmbDepart.Text = "Sanur"
        f.dtDateDepart.EditValue = Now
        f.cmbTimeDepart.Text = Jam
        f.cmbPaymentType.Text = "Cash"
        ' The passenger fields only reach the booking through btnTambahPax_Click. Without that
        ' click the save would run with no passenger.
        If pax Then
            f.txtNamaPass.Text = bookedBy & " pax"
            f.cmbStatusPass.Text = status
            f.cmbNationality.Text = nation
            Handler(f, "btnTambahPax_Click")
        End If
        ' The server code is set last, just before the save that checks it; pass another kode to
        ' test a refusal.
        f.txtKodeServer.Text = kode
        ' The save runs inside the caller's Dialogs, so its message boxes end up in the list the
        ' test asserts on.
        Handler(f, "btnSimpan_Click")
    End Sub

    ' A new prebooking from "Add Booking" shows on the booking board.
    <Fact>
    Public Sub NewPrebookingShowsOnTheBoard()
        Dim b = Board()
        ' The onForm callback gets the entry form SimpleButton1_Click opens and fills and saves it
        ' before it closes. Dialogs returns the texts shown during the whole run.
        Dim said = Dialogs(Sub() Handler(b, "SimpleButton1_Click"), onForm:=Sub(f) Isi(CType(f, frmDirectBooking), "h10a new"))
        Assert.Contains(said, Function(m) m.Contains("Simpan Prebooking sukses"))
        Dim tiket = CStr(Scalar("SELECT TicketNumber FROM sysoffice_prebooking WHERE BookedBy='h10a new'"))
        ' Prebookings get tickets starting with "P", check-ins "S", activity-only "A" and
        ' new-journey check-ins "N", as the assertions across this class check.
        Assert.StartsWith("P", tiket)
        Dialogs(Sub() Handler(b, "SimpleButton3_Click"))
        Assert.Single(Rows(b.GridData).Select("TicketNumber='" & tiket & "'"))
        ' One WNA Adult of this agent costs the agent's 150000 set in the constructor. With one
        ' passenger, GrandTotal is 150000.
        Assert.Equal(150000.0, CDbl(Scalar("SELECT GrandTotal FROM sysoffice_prebooking WHERE TicketNumber=@p0", tiket)))
    End Sub

    ' A local (Bali) passenger on a package trip gets the local fare; its price query has
    ' one column, and the package price of column 2 threw on save.
    <Fact>
    Public Sub LocalPassengerOnAPackageTripGetsTheLocalFare()
        ' A fare row for the local passenger; the Finally below removes it even when an assertion
        ' fails.
        Sql("INSERT INTO sysoffice_local (flag_trip, domestik_ow_adult) VALUES ('h28', 120000)")
        Try
            Dim b = Board()
            Dim said = Dialogs(Sub() Handler(b, "SimpleButton1_Click"), onForm:=Sub(f) Isi(CType(f, frmDirectBooking), "h28 local", trip:="Snorkeling Trip", nation:="Bali", status:="WNI Adult"))
            Assert.Contains(said, Function(m) m.Contains("Simpan Prebooking sukses"))
            ' The expected value is read back from sysoffice_local instead of being written out,
            ' so the check compares the saved total with that table's domestik_ow_adult.
            Assert.Equal(CDbl(Scalar("SELECT domestik_ow_adult FROM sysoffice_local")), CDbl(Scalar("SELECT GrandTotal FROM sysoffice_prebooking WHERE BookedBy='h28 local'")))
        Finally
            ' Runs on success and failure alike, so the extra fare row cannot change the totals of
            ' later tests.
            Sql("DELETE FROM sysoffice_local WHERE flag_trip='h28'")
        End Try
    End Sub

    ''' <summary>A prebooking made through frmDirectBooking on the board; returns its ticket.</summary>
    Private Function Prebooking(b As frmBookingList, bookedBy As String) As String
        ' The board's "Add Booking" button opens frmDirectBooking, and Isi fills and saves it.
        Dialogs(Sub() Handler(b, "SimpleButton1_Click"), onForm:=Sub(f) Isi(CType(f, frmDirectBooking), bookedBy))
        Dialogs(Sub() Handler(b, "SimpleButton3_Click"))
        ' The lookup by BookedBy finds one row only because the constructor cleared the agent's
        ' prebookings and each caller passes its own name.
        Return CStr(Scalar("SELECT TicketNumber FROM sysoffice_prebooking WHERE BookedBy=@p0", bookedBy))
    End Function

    ''' <summary>A walk-in check-in made through frmDirectCheckin on the board; returns its ticket.</summary>
    Private Function Checkin(b As frmBookingList, bookedBy As String) As String
        ' The same entry form opens from SimpleButton2_Click, but it saves to sysoffice_checkin,
        ' where the ticket is read from below.
        Dialogs(Sub() Handler(b, "SimpleButton2_Click"), onForm:=Sub(f) Isi(CType(f, frmDirectBooking), bookedBy))
        Dialogs(Sub() Handler(b, "SimpleButton3_Click"))
        Return CStr(Scalar("SELECT TicketNumber FROM sysoffice_checkin WHERE BookedBy=@p0", bookedBy))
    End Function

    ' Double-click on the booking, frmKonfirm "CheckIn", frmCheckIn saves it;
    ' it leaves the booking grid, shows in the check-in grid and is in the revenue.
    <Fact>
    Public Sub CheckinOfAPrebookingMovesItToCheckinAndRevenue()
        Dim b = Board()
        Dim pre = Prebooking(b, "h10a ci")
        Fokus(b.GridView1, "TicketNumber", pre)
        Dim said = Dialogs(Sub() Handler(b, "GridData_DoubleClick"),
                           onForm:=Sub(f)
                                       ' Each form that opens during the double-click is passed
                                       ' here in turn. frmKonfirm chooses check-in, and the
                                       ' frmCheckIn that opens next is saved with the server code.
                                       If TypeOf f Is frmKonfirm Then Handler(f, "SimpleButton1_Click")
                                       If TypeOf f Is frmCheckIn Then
                                           CType(f, frmCheckIn).txtKodeServer.Text = Pw
                                           Handler(f, "btnSimpan_Click")
                                       End If
                                   End Sub)
        ' The list Dialogs returns holds the names of forms opened as well as message texts; this
        ' checks that the confirmation form came first.
        Assert.Contains("frmKonfirm", said)
        Assert.True(said.Any(Function(m) m.Contains("Simpan Check-In sukses")), String.Join(" / ", said))
        ' The new check-in keeps the prebooking's ticket in srcServer; that is how its own "S"
        ' ticket is found.
        Dim tiket = CStr(Scalar("SELECT TicketNumber FROM sysoffice_checkin WHERE srcServer=@p0", pre))
        Assert.StartsWith("S", tiket)
        Dialogs(Sub() Handler(b, "SimpleButton3_Click"))
        Assert.Empty(Rows(b.GridData).Select("TicketNumber='" & pre & "'"))
        Assert.Single(Rows(b.GridDataCheckin).Select("TicketNumber='" & tiket & "'"))
        ' Exactly one revenue row is written for the new ticket; the constructor's clean-up keeps
        ' leftovers from earlier runs out of this count.
        Assert.Equal(1L, CLng(Scalar("SELECT COUNT(*) FROM sysoffice_pendapatan WHERE ticket_number=@p0", tiket)))
    End Sub
    ' A walk-in from "Direct Checkin" and a member from "Member" each show in
    ' the check-in grid of the board.
    <Fact>
    Public Sub DirectAndMemberCheckinShowOnTheBoard()
        ' The member must exist before frmCheckinMember looks it up by code.
        AddMember("DC91001", "h10a Member")
        Dim b = Board()
        Dim said = Dialogs(Sub() Handler(b, "SimpleButton2_Click"), onForm:=Sub(f) Isi(CType(f, frmDirectBooking), "h10a direct"))
        ' The two runs' messages are joined into one list, so both saves are counted together
        ' below.
        said.AddRange(Dialogs(Sub() Handler(b, "btnMember_Click"),
                              onForm:=Sub(f)
                                          Dim m = CType(f, frmCheckinMember)
                                          m.txtKodeMember.Text = "DC91001"
                                          m.btnAdd_Click(m, EventArgs.Empty)
                                          Isi(m, "h10a member", pax:=False)
                                      End Sub))
        ' Two saves, one per form, give exactly two success messages; the joined list is printed
        ' if the count differs.
        Assert.True(2 = said.Where(Function(m) m.Contains("Simpan Check-In sukses")).Count(), String.Join(" / ", said))
        Dialogs(Sub() Handler(b, "SimpleButton3_Click"))
        Dim grid = Rows(b.GridDataCheckin)
        Dim direct = grid.Select("BookedBy='h10a direct'")
        Assert.Single(direct)
        ' The "Direct Checkin" button gives an ordinary "S" check-in ticket.
        Assert.StartsWith("S", CStr(direct(0)("TicketNumber")))
        Dim member = grid.Select("BookedBy='h10a member'")
        Assert.Single(member)
        ' A member's passenger name carries the "(MEMBER)" marker that is also matched in the
        ' member edit test.
        Assert.Contains("MEMBER", CStr(member(0)("PassangerName")))
        Assert.Equal(Agent, CStr(member(0)("Agent")))
    End Sub

    ' frmKonfirm "Edit Booking" opens frmEditBooking on the chosen booking; the
    ' change shows on the board under the same ticket.
    <Fact>
    Public Sub EditBookingShowsOnTheBoard()
        Dim b = Board()
        Dim pre = Prebooking(b, "h10a ed")
        Fokus(b.GridView1, "TicketNumber", pre)
        Dim said = Dialogs(Sub() Handler(b, "GridData_DoubleClick"),
                           onForm:=Sub(f)
                                       If TypeOf f Is frmKonfirm Then
                                           ' SimpleButton4_Click is the "Edit Booking" choice and
                                           ' opens frmEditBooking; PictureBox1_Click follows on
                                           ' the confirmation form.
                                           Handler(f, "SimpleButton4_Click")
                                           Handler(f, "PictureBox1_Click")
                                       End If
                                       If TypeOf f Is frmEditBooking Then
                                           Dim e = CType(f, frmEditBooking)
                                           ' The edit form must load the focused booking, not
                                           ' another one.
                                           Assert.Equal(pre, e.txtTicketNumber.Text)
                                           e.txtBookedBy.Text = "h10a edited"
                                           e.txtKodeServer.Text = Pw
                                           Handler(e, "btnSimpan_Click")
                                       End If
                                   End Sub)
        Assert.True(said.Any(Function(m) m.Contains("Simpan Prebooking sukses")), String.Join(" / ", said))
        Dialogs(Sub() Handler(b, "SimpleButton3_Click"))
        Dim shown = Rows(b.GridData).Select("TicketNumber='" & pre & "'")
        Assert.Single(shown)
        Assert.Equal("h10a edited", CStr(shown(0)("BookedBy")))
    End Sub

    ' A save with a required field left empty is refused with the program's warning,
    ' and so is a wrong server code.
    <Fact>
    Public Sub SaveWithoutBookedByOrWithWrongServerCodeIsRefused()
        Dim b = Board()
        Dim said = Dialogs(Sub() Handler(b, "SimpleButton1_Click"), onForm:=Sub(f) Isi(CType(f, frmDirectBooking), ""))
        ' An empty BookedBy is refused before the server code is checked, with the exact warning
        ' text.
        Assert.Contains("Booked By masih kosong", said)
        ' Second attempt: all fields valid but the server code wrong.
        said.AddRange(Dialogs(Sub() Handler(b, "SimpleButton1_Click"), onForm:=Sub(f) Isi(CType(f, frmDirectBooking), "h10a wrong", "no-such-code")))
        Assert.Contains("Kode SERVER salah.", said)
        ' Neither refused save may leave a row; the constructor's clean-up makes zero the expected
        ' count.
        Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM sysoffice_prebooking WHERE Agent=@p0", Agent)))
    End Sub
    ' The board counts the slot's passengers, finds a booking by keyword, saves the boat
    ' of the slot to sysoffice_boat_mapping and downloads the booking grid to Excel.
    <Fact>
    Public Sub BoardCountsSearchesSavesTheBoatAndDownloads()
        Sql("INSERT INTO sysoffice_boat (nama_boat, kapasitas) SELECT 'H10A Boat', 120 FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM sysoffice_boat WHERE nama_boat='H10A Boat')")
        Dim b = Board()
        ' The passenger count of the slot is read before, so other bookings already in it don't
        ' matter.
        Dim sebelum = CInt(b.txtJumlahPenumpangBooking.Text)
        Dim pre = Prebooking(b, "h10a board")
        ' Isi adds one passenger, so the count rises by exactly one, e.g. from 4 to 5.
        Assert.Equal(sebelum + 1, CInt(b.txtJumlahPenumpangBooking.Text))

        ' Isi names the passenger bookedBy & " pax", so this keyword matches only the prebooking
        ' just made.
        b.txtKataKunci.Text = "h10a board pax"
        Dialogs(Sub() Handler(b, "txtKataKunci_KeyDown", New KeyEventArgs(Keys.Enter)))
        Dim found = Rows(b.GridData)
        Assert.Single(found.Rows)
        Assert.Equal(pre, CStr(found.Rows(0)("TicketNumber")))

        b.cmbBoat.Text = "H10A Boat"
        Dialogs(Sub() Handler(b, "btnSaveBooking_Click"))
        ' The boat's capacity of 120 is stored as kapasitas_max for today's date and the allowed
        ' time.
        Assert.Equal(120, CInt(Scalar("SELECT kapasitas_max FROM sysoffice_boat_mapping WHERE date_depart=@p0 AND time_depart=@p1 AND nama_boat='H10A Boat'", Hari, Jam)))

        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "h10a_board.xlsx")
        ' Deleting any old file first means the check below can only pass on this export.
        If IO.File.Exists(file) Then IO.File.Delete(file)
        Dialogs(Sub() Handler(b, "SimpleButton6_Click"), onForm:=Sub(f) SimpanSebagai(f, file))
        ' The passenger name of the prebooking must appear in the exported file.
        Assert.Contains("h10a board pax", IO.File.ReadAllText(file))
    End Sub

    ' A booking paid in full by its down payment has nothing left to pay, and
    ' "All" with no keyword refreshes the board.
    <Fact>
    Public Sub BoardShowsWhatIsLeftToPayAndRefreshesAll()
        Dim b = Board()
        ' The row is inserted directly with the down payment equal to GrandTotal. The amount left
        ' to pay should be 150000 − 150000 = 0.
        Sql("INSERT INTO sysoffice_prebooking (TicketNumber, Agent, DateDeparture, TimeDeparture, PaymentType, GrandTotal, TotalHargaTIket, downpayment, remark) VALUES ('PH28B01', @p0, @p1, @p2, 'Cash', 150000, 0, 150000, '')", Agent, Hari, Jam)
        Dialogs(Sub() Handler(b, "SimpleButton3_Click"))
        ' SisaBayar is the board's computed column for what is left to pay.
        Assert.Equal(0.0, CDbl(Rows(b.GridData).Select("TicketNumber='PH28B01'")(0)("SisaBayar")))
        ' With "All" checked and no keyword, the refresh fills GridPrebooking.
        b.CKAll.Checked = True
        Dialogs(Sub() Handler(b, "SimpleButton3_Click"))
        Assert.Single(Rows(b.GridPrebooking).Select("TicketNumber='PH28B01'"))
        ' No other list's query is left to fill the booking or check-in grid.
        Dim booking = TryCast(b.GridData.DataSource, DataTable), checkin = TryCast(b.GridDataCheckin.DataSource, DataTable)
        ' A booking grid that is bound to a DataTable must have the booking query's StatusPayment
        ' column.
        Assert.True(booking Is Nothing OrElse booking.Columns.Contains("StatusPayment"), "booking grid filled by another query")
        Assert.True(checkin Is Nothing OrElse checkin.Select("TicketNumber='PH28B01'").Length = 0, "check-in grid lists the prebooking")
    End Sub

    ' A check-in opened from the check-in grid (frmKonfirmCheckin) gets its pickup driver
    ' in frmEditDriver and its passenger name in frmEditDataPassengerName; the board shows both.
    <Fact>
    Public Sub EditDriverAndPassengerNameOfACheckinShowOnTheBoard()
        Dim b = Board()
        ' The check-in is made on this board so it is already in the check-in grid to be focused.
        Dim tiket = Checkin(b, "h10a drv")
        Fokus(b.GridView2, "TicketNumber", tiket)
        Dim said = Dialogs(Sub() Handler(b, "GridDataCheckin_DoubleClick"),
                           onForm:=Sub(f)
                                       Select Case f.Name
                                           Case "frmKonfirmCheckin"
                                               ' SimpleButton6_Click and SimpleButton2_Click open
                                               ' the two edits in turn, and each form's branch
                                               ' below runs as it opens. PictureBox1_Click comes
                                               ' after both.
                                               Handler(f, "SimpleButton6_Click")
                                               Handler(f, "SimpleButton2_Click")
                                               Handler(f, "PictureBox1_Click")
                                           Case "frmEditDataPassengerName"
                                               Dim g = CType(Member(f, "GridView1"), DevExpress.XtraGrid.Views.Grid.GridView)
                                               ' The new name goes into the third column of the
                                               ' first passenger row before saving.
                                               g.SetRowCellValue(0, g.Columns(2), "h10a renamed")
                                               Handler(f, "btnSimpan_Click")
                                           Case "frmEditDriver"
                                               CType(f, frmEditDriver).txtDriverPinPoinDepart.Text = "H10A Driver"
                                               Handler(f, "SimpleButton1_Click")
                                       End Select
                                   End Sub)
        ' The check-in grid's double-click opens frmKonfirmCheckin, not frmKonfirm.
        Assert.Contains("frmKonfirmCheckin", said)
        Assert.Contains("Update Nama Passenger Sukses!!", said)
        ' The slot's list comes from sysoffice_checkin_view (rebuilt by "Update Checkin View");
        ' the check-in search reads sysoffice_checkin itself.
        b.txtKodePencarianChekcin.Text = tiket
        ' The search reloads the check-in grid with the ticket matched in sysoffice_checkin, so
        ' both edits can be seen there.
        Dialogs(Sub() Handler(b, "txtKodePencarianChekcin_KeyDown", New KeyEventArgs(Keys.Enter)))
        Dim shown = Rows(b.GridDataCheckin).Select("TicketNumber='" & tiket & "'")
        Assert.Single(shown)
        ' The driver typed in frmEditDriver is saved as the departure pickup driver.
        Assert.Equal("H10A Driver", CStr(shown(0)("DriverPinPointDep")))
        Assert.Equal("h10a renamed", CStr(shown(0)("PassangerName")))
        ' The board's PictureBox1_Click runs last, after all checks.
        Dialogs(Sub() Handler(b, "PictureBox1_Click"))
    End Sub

    ' Both double-clicks of the board copy the ticket to the MS Access print staging first; the
    ' copy fails here (no OleDb provider) and its error shows before the confirmation opens.
    <Fact>
    Public Sub StagingCopyErrorShowsBeforeTheConfirmation()
        Dim b = Board()
        Fokus(b.GridView1, "TicketNumber", Prebooking(b, "h10a copy pre"))
        Dim said = Dialogs(Sub() Handler(b, "GridData_DoubleClick"), onForm:=Sub(f) Handler(f, "PictureBox1_Click"))
        ' The exact order is checked: the staging copy's error comes before the confirmation form
        ' opens, and nothing else is shown.
        Assert.Equal({"OleDb is not implemented.", "frmKonfirm"}, said.ToArray())
        Fokus(b.GridView2, "TicketNumber", Checkin(b, "h10a copy ci"))
        said = Dialogs(Sub() Handler(b, "GridDataCheckin_DoubleClick"), onForm:=Sub(f) Handler(f, "PictureBox1_Click"))
        ' The check-in double-click gives two such errors before frmKonfirmCheckin; the list is
        ' reset, so only this run's entries count.
        Assert.Equal({"OleDb is not implemented.", "OleDb is not implemented.", "frmKonfirmCheckin"}, said.ToArray())
    End Sub

    ''' <summary>The password of the supervisor row frmSupervisor checks (CekSupervisor("", password)).</summary>
    Private Function Supervisor() As String
        ' ON DUPLICATE KEY UPDATE (MySQL) leaves an existing row's password as it is and only sets
        ' status_supervisor to 'YA'.
        Sql("INSERT INTO sysoffice_user (server_kode, password, nama_user, status_user, kantor, status_supervisor) VALUES ('', 'h10c_spv', 'h10c Spv', 'Owner', 'Office Sanur', 'YA') ON DUPLICATE KEY UPDATE status_supervisor='YA'")
        ' The password is read back, not assumed, since an existing row may keep a password other
        ' than the one inserted.
        Return CStr(Scalar("SELECT password FROM sysoffice_user WHERE server_kode=''"))
    End Function

    ' frmKonfirmCheckin "Edit Data" is refused to a non-owner for another day's check-in;
    ' on the day itself the supervisor opens frmCheckIn on it and the edit shows on the board.
    <Fact>
    Public Sub EditDataOfACheckinNeedsTheSameDayAndTheSupervisor()
        Dim spv = Supervisor()
        Dim b = Board()
        Dim tiket = Checkin(b, "h10c edit")
        Fokus(b.GridView2, "TicketNumber", tiket)
        ' The departure is moved to yesterday so the same-day rule refuses "Edit Data".
        Sql("UPDATE sysoffice_checkin SET DateDeparture=@p0 WHERE TicketNumber=@p1", Format(Now.AddDays(-1), "yyyy-MM-dd"), tiket)
        ' In a single-line If, both calls after Then are conditional, so they run only for
        ' frmKonfirmCheckin.
        Dim said = Dialogs(Sub() Handler(b, "GridDataCheckin_DoubleClick"), onForm:=Sub(f) If f.Name = "frmKonfirmCheckin" Then Handler(f, "SimpleButton1_Click") : Handler(f, "PictureBox1_Click"))
        Assert.Contains(said, Function(m) m.StartsWith("Edit data checkin hanya bisa dilakukan pada hari yang sama!"))
        ' The refusal comes before any supervisor check, so frmSupervisor never opens.
        Assert.DoesNotContain("frmSupervisor", said)

        ' Back on today the same steps pass the day rule and go on to the supervisor form.
        Sql("UPDATE sysoffice_checkin SET DateDeparture=@p0 WHERE TicketNumber=@p1", Hari, tiket)
        said = Dialogs(Sub() Handler(b, "GridDataCheckin_DoubleClick"),
                       onForm:=Sub(f)
                                   Select Case f.Name
                                       Case "frmKonfirmCheckin"
                                           Handler(f, "SimpleButton1_Click")
                                           Handler(f, "PictureBox1_Click")
                                       Case "frmSupervisor"
                                           ' txtPassword is reached through Member by name, and
                                           ' gets the password read back from the supervisor row.
                                           CType(Member(f, "txtPassword"), Control).Text = spv
                                           Handler(f, "btnVerifikasi_Click")
                                       Case "frmCheckIn"
                                           Dim c = CType(f, frmCheckIn)
                                           Assert.Equal(tiket, c.txtTicketNumber.Text)
                                           c.txtBookedBy.Text = "h10c edited"
                                           c.txtKodeServer.Text = Pw
                                           Handler(c, "btnSimpan_Click")
                                   End Select
                               End Sub)
        Assert.True(said.Any(Function(m) m.Contains("Simpan Check-In sukses")), String.Join(" / ", said))
        Dialogs(Sub() Handler(b, "SimpleButton3_Click"))
        Dim shown = Rows(b.GridDataCheckin).Select("TicketNumber='" & tiket & "'")
        Assert.Single(shown)
        Assert.Equal("h10c edited", CStr(shown(0)("BookedBy")))
    End Sub

    ' frmKonfirmCheckin "Edit Drop" -> frmEditInfoDrop; the hotel picked in
    ' frmInfoLokasi_Edit becomes the check-in's drop-off.
    <Fact>
    Public Sub EditDropOfACheckinTakesTheHotelPicked()
        ' Two areas, one at a price of 0 and one at 50000, each with one hotel; deleting first
        ' keeps reruns from adding duplicates.
        For Each harga In {0, 50000}
            Sql("DELETE FROM sysoffice_extra WHERE lokasi=@p0", "H10C Area " & harga)
            Sql("INSERT INTO sysoffice_extra (lokasi, harga, keterangan) VALUES (@p0, @p1, 'Lembongan')", "H10C Area " & harga, harga)
            Sql("DELETE FROM sysoffice_hotels WHERE str_nama_hotel=@p0", "H10C Hotel " & harga)
            Sql("INSERT INTO sysoffice_hotels (str_lokasi, str_nama_hotel) VALUES (@p0, @p1)", "H10C Area " & harga, "H10C Hotel " & harga)
        Next
        Dim b = Board()
        Dim tiket = Checkin(b, "h10c drop")
        Fokus(b.GridView2, "TicketNumber", tiket)
        ' Holds the first column of the hotel row picked in the popup; it is compared with the
        ' saved drop-off below.
        Dim dipilih As String = Nothing
        Dim said = Dialogs(Sub() Handler(b, "GridDataCheckin_DoubleClick"),
                           onForm:=Sub(f)
                                       Select Case f.Name
                                           Case "frmKonfirmCheckin"
                                               Handler(f, "SimpleButton8_Click")
                                               Handler(f, "PictureBox1_Click")
                                           Case "frmEditInfoDrop"
                                               Handler(f, "cmbDropOffDepart_Click")
                                               Handler(f, "SimpleButton1_Click")
                                           Case "frmInfoLokasi_Edit"
                                               Dim t = Rows(Member(f, "GridData"))
                                               ' The first matching hotel row is used; either of
                                               ' the two inserted hotels will do.
                                               Dim r = t.Select("str_nama_hotel LIKE 'H10C Hotel%'")(0)
                                               dipilih = CStr(r(0))
                                               ' The row's index in the bound table is used as the
                                               ' grid's row handle, so the double-click picks that
                                               ' row.
                                               CType(Member(f, "GridView1"), DevExpress.XtraGrid.Views.Grid.GridView).FocusedRowHandle = t.Rows.IndexOf(r)
                                               Handler(f, "GridData_DoubleClick")
                                       End Select
                                   End Sub)
        Assert.Contains("Informasi Lokasi Drop sukses", said)
        ' The first column of the picked row is what ends up in DropOffDep.
        Assert.Equal(dipilih, CStr(Scalar("SELECT DropOffDep FROM sysoffice_checkin WHERE TicketNumber=@p0", tiket)))
    End Sub

    ' A member's check-in opens frmKonfirmCheckinMember; "Edit CheckIn" -> frmEditMember
    ' saves the change under the same ticket at the member price and the board shows it.
    <Fact>
    Public Sub EditMemberCheckinShowsOnTheBoard()
        ' Two members: one loaded with the check-in, one added during the edit.
        AddMember("DC91002", "h10c Member")
        AddMember("DC91003", "h25 Member")
        Dim b = Board()
        Dialogs(Sub() Handler(b, "btnMember_Click"),
                onForm:=Sub(f)
                            Dim m = CType(f, frmCheckinMember)
                            m.txtKodeMember.Text = "DC91002"
                            m.btnAdd_Click(m, EventArgs.Empty)
                            Isi(m, "h10c member", pax:=False)
                        End Sub)
        Dialogs(Sub() Handler(b, "SimpleButton3_Click"))
        Dim tiket = CStr(Scalar("SELECT TicketNumber FROM sysoffice_checkin WHERE BookedBy='h10c member'"))
        Fokus(b.GridView2, "TicketNumber", tiket)
        Dim said = Dialogs(Sub() Handler(b, "GridDataCheckin_DoubleClick"),
                           onForm:=Sub(f)
                                       Select Case f.Name
                                           Case "frmKonfirmCheckinMember"
                                               Handler(f, "SimpleButton1_Click")
                                               Handler(f, "PictureBox1_Click")
                                           Case "frmEditMember"
                                               Dim e = CType(f, frmEditMember)
                                               Assert.Equal(tiket, e.txtTicketNumber.Text)
                                               e.txtBookedBy.Text = "h10c member edited"
                                               ' The loaded member cannot be added a second time.
                                               e.txtKodeMember.Text = "DC91002"
                                               ' Adding the already loaded member again must show
                                               ' the duplicate message once, and must not add a
                                               ' second row.
                                               e.btnAdd_Click(e, EventArgs.Empty)
                                               ' A member picked in the list comes to this form; one removed can come back.
                                               e.txtKodeMember.Text = ""
                                               ' With an empty code the add opens frmCariMember.
                                               ' Its branch below focuses DC91003 and double-clicks
                                               ' it, so that member joins the list.
                                               e.btnAdd_Click(e, EventArgs.Empty)
                                               Fokus(e.GridView1, "nama_pass", "h25 Member (MEMBER)")
                                               ' The member just picked is removed from the
                                               ' passenger list again.
                                               Handler(e, "btnHapusPax_Click")
                                               ' The removed member can be added again by code, and
                                               ' the duplicate message does not appear a second
                                               ' time.
                                               e.txtKodeMember.Text = "DC91003"
                                               e.btnAdd_Click(e, EventArgs.Empty)
                                               ' btnHitung_Click recounts the price for the final
                                               ' two members before the save.
                                               Handler(e, "btnHitung_Click")
                                               e.txtKodeServer.Text = Pw
                                               Handler(e, "btnSimpan_Click")
                                           Case "frmCariMember"
                                               Fokus(CType(f, frmCariMember).GridView1, "nomer_member", "DC91003")
                                               Handler(f, "GridData_DoubleClick")
                                       End Select
                                   End Sub)
        Assert.True(said.Any(Function(m) m.Contains("Simpan Check-In sukses")), String.Join(" / ", said))
        ' Exactly one duplicate message means only the first re-add was refused.
        Assert.Single(said.Where(Function(m) m = "Member ini sudah ada di daftar"))
        ' One row a member, under the same ticket.
        Assert.Equal(2L, CLng(Scalar("SELECT count(*) FROM sysoffice_checkin WHERE TicketNumber=@p0", tiket)))
        Dialogs(Sub() Handler(b, "SimpleButton3_Click"))
        Dim shown = Rows(b.GridDataCheckin).Select("TicketNumber='" & tiket & "'")
        Assert.Single(shown)
        Assert.Equal("h10c member edited", CStr(shown(0)("BookedBy")))
        Assert.Contains("MEMBER", CStr(shown(0)("PassangerName")))
        ' Both members keep the member discount when the price is counted again.
        Assert.Equal(270000.0, CDbl(Scalar("SELECT GrandTotal FROM sysoffice_checkin WHERE TicketNumber=@p0", tiket)))
    End Sub

    ' Board "AccOnly" (F4 of its hidden menu) -> frmActivityOnly books an activity of
    ' sysoffice_activity_only without a boat trip: an "A" ticket at the activity's price, shown in
    ' the check-in grid.
    <Fact>
    Public Sub ActivityOnlyShowsOnTheBoardWithAnATicket()
        ' Deleting the activity first keeps one row of that name, so its price of 175000 is the
        ' one used.
        Sql("DELETE FROM sysoffice_activity_only WHERE nama_act='H18 Snorkel'")
        Sql("INSERT INTO sysoffice_activity_only (nama_act, harga) VALUES ('H18 Snorkel', 175000)")
        ' The Finally below removes the activity even when an assertion fails.
        Try
            Dim b = Board()
            ' F4 pressed in the grid (a WM_KEYDOWN through the controls' own key processing).
            Dim said = Dialogs(Sub() b.GridData.PreProcessMessage(Message.Create(b.GridData.Handle, &H100, New IntPtr(Keys.F4), IntPtr.Zero)), onForm:=Sub(f) Isi(CType(f, frmActivityOnly), "h18 act", trip:="H18 Snorkel"))
            Assert.True(said.Any(Function(m) m.Contains("Simpan Check-In sukses")), String.Join(" / ", said))
            Dialogs(Sub() Handler(b, "SimpleButton3_Click"))
            Dim shown = Rows(b.GridDataCheckin).Select("BookedBy='h18 act'")
            Assert.Single(shown)
            Assert.StartsWith("A", CStr(shown(0)("TicketNumber")))
            Assert.Equal("H18 Snorkel", CStr(shown(0)("TipeTrip")))
            ' The activity's harga becomes the GrandTotal: 175000 for one passenger.
            Assert.Equal(175000.0, CDbl(Scalar("SELECT GrandTotal FROM sysoffice_checkin WHERE BookedBy='h18 act'")))
        Finally
            Sql("DELETE FROM sysoffice_activity_only WHERE nama_act='H18 Snorkel'")
        End Try
    End Sub

    ' frmKonfirm "CheckIn*" -> frmCheckInNewJourneyBaru checks a prebooking in on the
    ' Sanur - Nusa Penida route of sysoffice_trip; the check-in gets an "N" ticket on the board.
    <Fact>
    Public Sub CheckinNewJourneyGetsAnNTicketOnTheBoard()
        ' A Sanur to Nusa Penida trip at the allowed time is made unique here and removed in the
        ' Finally.
        Sql("DELETE FROM sysoffice_trip WHERE str_rute='Sanur' AND str_destination='Nusa Penida' AND str_time=@p0", Jam)
        Sql("INSERT INTO sysoffice_trip (str_rute, str_destination, str_time) VALUES ('Sanur', 'Nusa Penida', @p0)", Jam)
        Try
            Dim b = Board()
            Dim pre = Prebooking(b, "h18 nj")
            Fokus(b.GridView1, "TicketNumber", pre)
            Dim said = Dialogs(Sub() Handler(b, "GridData_DoubleClick"),
                               onForm:=Sub(f)
                                           If TypeOf f Is frmKonfirm Then Handler(f, "btnCheckinNew_Click")
                                           If TypeOf f Is frmCheckInNewJourneyBaru Then
                                               Dim c = CType(f, frmCheckInNewJourneyBaru)
                                               c.cmbJourney.Text = "Sanur - Nusa Penida"
                                               ' The time list only offers the allowed time because
                                               ' of the trip row inserted above.
                                               Assert.Contains(Jam, c.cmbTimeDepart.Properties.Items.Cast(Of Object).Select(Function(x) CStr(x)))
                                               c.cmbTimeDepart.Text = Jam
                                               ' The pickup picked in the location popup is copied into the form.
                                               Handler(c, "cmbPinPoinPickupDepart_Click")
                                               ' While the click above ran, the popup's branch
                                               ' below picked the hotel, so the form already holds
                                               ' it here.
                                               Assert.Equal("OT", c.cmbPinPoinPickupDepart.Text)
                                               c.txtKodeServer.Text = Pw
                                               Handler(c, "btnSimpan_Click")
                                           End If
                                           If TypeOf f Is frmPopupLokasiSanurLembongan Then
                                               ' The grid value " OT" has a leading space; the form
                                               ' and the saved PinPointPickupDep hold "OT", as the
                                               ' checks here show.
                                               Fokus(CType(Member(f, "GridView1"), DevExpress.XtraGrid.Views.Grid.GridView), "str_nama_hotel", " OT")
                                               Handler(f, "GridData_DoubleClick")
                                           End If
                                       End Sub)
            Assert.True(said.Any(Function(m) m.Contains("Simpan Check-In sukses")), String.Join(" / ", said))
            ' As with the plain check-in, srcServer links the new check-in to the prebooking's
            ' ticket.
            Dim tiket = CStr(Scalar("SELECT TicketNumber FROM sysoffice_checkin WHERE srcServer=@p0", pre))
            Assert.StartsWith("N", tiket)
            Assert.Equal("OT", CStr(Scalar("SELECT PinPointPickupDep FROM sysoffice_checkin WHERE TicketNumber=@p0", tiket)))
            Dialogs(Sub() Handler(b, "SimpleButton3_Click"))
            Assert.Empty(Rows(b.GridData).Select("TicketNumber='" & pre & "'"))
            Assert.Single(Rows(b.GridDataCheckin).Select("TicketNumber='" & tiket & "'"))
        Finally
            ' Removes the trip row so it cannot add a time to other tests' lists.
            Sql("DELETE FROM sysoffice_trip WHERE str_rute='Sanur' AND str_destination='Nusa Penida' AND str_time=@p0", Jam)
        End Try
    End Sub
End Class
