Imports MySql.Data.MySqlClient

''' <summary>
''' The booking and check-in entry form. frmDirectBooking enters a new prebooking; the other entry
''' forms (edit booking, check-in, direct check-in, return open, activity only, member check-in and
''' their New Journey variants) inherit it and only change the mode and route bits below.
''' Passengers are entered into sysoffice_pass_temp under RandomID until the form is saved.
''' </summary>
Public Class frmDirectBooking

    ''' <summary>
    ''' Key of this entry's rows in sysoffice_pass_temp and sysoffice_temp_member. Load builds it
    ''' from "R", the time to the second and a number from 100 to 998, and FormClosed deletes its
    ''' rows. It stays "" until Load runs.
    ''' </summary>
    Protected RandomID As String = ""
    ''' <summary>The ticket the form was opened on: the prebooking to check in, or the row being edited.</summary>
    Protected TiketAsal As String = ""
    ''' <summary>
    ''' True once an existing ticket has been loaded. A save then keeps TiketAsal as the number,
    ''' deletes the old rows through HapusTiket before writing, and skips the same-day and
    ''' departure-time check-in rules.
    ''' </summary>
    Protected ModeEdit As Boolean = False
    ''' <summary>
    ''' Chooses the table a save writes to. Load copies ModeCheckin into it, and MuatEdit sets it to
    ''' the table where the ticket was found.
    ''' </summary>
    Protected SimpanKeCheckin As Boolean = False
    ''' <summary>
    ''' Booking date of the loaded ticket. KolomUmum prefers it to dtBookingDate, so an edited row
    ''' keeps the date it was first booked.
    ''' </summary>
    Protected TanggalBookingAsal As String = ""
    ''' <summary>
    ''' srcServer of a loaded check-in. An edit writes it back, so the row still names the
    ''' prebooking it came from.
    ''' </summary>
    Protected SrcServerAsal As String = ""

#Region "Mode dan rute (ditimpa oleh form turunan)"
    ''' <summary>Caption prefix the agent and location popups compare, e.g. "Pre-Booking | Data Agent".</summary>
    Protected Overridable ReadOnly Property KodePopup As String
        Get
            Return "Pre-Booking"
        End Get
    End Property
    ''' <summary>Text frmCariHargaCargo compares to choose this form; "" when it has no branch for it.</summary>
    Protected Overridable ReadOnly Property KodeCargo As String
        Get
            Return "Prebooking"
        End Get
    End Property
    Protected Overridable ReadOnly Property KodeNationality As String
        Get
            ' Handed to frmCariNationality through FormNationality when a passenger row is
            ' double-clicked.
            Return "Prebooking"
        End Get
    End Property
    Protected Overridable ReadOnly Property ModeCheckin As Boolean
        Get
            ' Load copies this into SimpanKeCheckin, which decides whether a save writes
            ' sysoffice_checkin or sysoffice_prebooking.
            Return False
        End Get
    End Property
    Protected Overridable ReadOnly Property IsNewJourney As Boolean
        Get
            ' Shows cmbJourney and filters the departure times by journey. It also switches
            ' pricing to CariNominalNetAgentNewJourney and adds the N or G prefix to new check-in
            ' numbers.
            Return False
        End Get
    End Property
    Protected Overridable ReadOnly Property IsMember As Boolean
        Get
            ' Members are added only through txtKodeMember and btnAdd, and the agent comes from
            ' the member, so the manual passenger entry and the agent popup are disabled.
            Return False
        End Get
    End Property
    Protected Overridable ReadOnly Property IsActivityOnly As Boolean
        Get
            ' Lists activities as trip types and disables the return choice. The price comes from
            ' GetHargaAktivity and the number from the NomerAccOnly counter.
            Return False
        End Get
    End Property

    ''' <summary>Fills the form from the ticket it was opened on. A new prebooking starts empty.</summary>
    Protected Overridable Sub MuatData()
    End Sub

    ''' <summary>
    ''' Opens an existing prebooking or check-in for editing; CheckinDulu says which table is
    ''' looked in first. Returns False when the ticket is in neither.
    ''' </summary>
    Protected Function MuatEdit(ByVal Tiket As String, ByVal CheckinDulu As Boolean) As Boolean
        TiketAsal = Tiket
        ' The two tables are tried in the order CheckinDulu gives. For example, with CheckinDulu
        ' True and a ticket only in sysoffice_prebooking, the check-in attempt returns False and
        ' the second attempt loads it with SimpanKeCheckin False, so the save writes back to the
        ' prebooking table.
        For Each Checkin As Boolean In If(CheckinDulu, New Boolean() {True, False}, New Boolean() {False, True})
            If MuatTiket(Tiket, Checkin) Then
                ModeEdit = True
                SimpanKeCheckin = Checkin
                txtTicketNumber.Text = Tiket
                Return True
            End If
        Next
        Peringatan("Data tiket " & Tiket & " tidak ditemukan")
        Return False
    End Function

    ''' <summary>Selects the New Journey route the ticket's departure time belongs to.</summary>
    Protected Sub PilihJourney(ByVal Tiket As String)
        ' An item is selected only when its upper-case text equals the returned journey exactly.
        ' With no match cmbJourney keeps its current text.
        Dim Journey As String = GetMasterTrip(Tiket)
        For Each Item As Object In cmbJourney.Properties.Items
            If CStr(Item).ToUpper = Journey Then cmbJourney.Text = CStr(Item)
        Next
        ' Called directly so the time list is refilled even when setting the text did not change
        ' the selection.
        IsiJam()
    End Sub

    Protected Sub KosongkanCargo()
        For i As Integer = 1 To 6
            For Each t As DevExpress.XtraEditors.TextEdit In SlotCargo(i)
                ' Clearing a quantity or price box fires its EditValueChanged handler, so
                ' HitungCargo recomputes the totals as the slots empty.
                t.Text = ""
            Next
        Next
    End Sub

    ''' <summary>Called when Enter is pressed in the ticket number box (frmReturnOpen).</summary>
    Protected Overridable Sub CariTiket(ByVal TicketNumber As String)
    End Sub

    ''' <summary>The other end of the route: the destination of a New Journey, else the other harbour.</summary>
    Protected Function Tujuan() As String
        If IsNewJourney AndAlso cmbJourney.Text.Contains(" - ") Then
            ' The journey text is read as "origin - destination". With the departure equal to the
            ' second part the first is returned; with any other departure the second part is
            ' returned. Only the first two parts are used.
            Dim bagian() As String = cmbJourney.Text.Split(New String() {" - "}, StringSplitOptions.None)
            If cmbDepart.Text = bagian(1) Then Return bagian(0) Else Return bagian(1)
        End If
        ' Outside New Journey the route is Sanur to Lembongan and back, so any departure other
        ' than Sanur gives Sanur.
        If cmbDepart.Text = "Sanur" Then Return "Lembongan" Else Return "Sanur"
    End Function

    ''' <summary>New check-in ticket: the office counter is raised, then read by GenerateKodeCheckin.</summary>
    Protected Overridable Function BuatNomerCheckin() As String
        ' An activity-only check-in uses its own counter and number. The counter is raised before
        ' the generator reads it, so each call gives the next number.
        If IsActivityOnly Then
            EksekusiQuery("update sysoffice_tiket set NomerAccOnly = NomerAccOnly + 1")
            Return GenerateKodeActivity()
        End If
        If cmbDepart.Text = "Sanur" Then
            EksekusiQuery("update sysoffice_tiket set nomerSanur = nomerSanur + 1")
        Else
            EksekusiQuery("update sysoffice_tiket set nomerLembongan = nomerLembongan + 1")
        End If
        ' An empty result means no number could be made, and btnSimpan_Click then stops before
        ' writing any row.
        Dim Nomer As String = GenerateKodeCheckin(cmbDepart.Text)
        ' A New Journey to Nusa Penida or Gili gets the N or G prefix the check-in board accepts.
        If IsNewJourney AndAlso Nomer <> "" Then
            ' Only the first character is replaced, so the length stays the same. Penida is tested
            ' first, so a journey naming both gets N.
            If cmbJourney.Text.ToUpper.Contains("PENIDA") Then
                Nomer = "N" & Mid(Nomer, 2)
            ElseIf cmbJourney.Text.ToUpper.Contains("GILI") Then
                Nomer = "G" & Mid(Nomer, 2)
            End If
        End If
        Return Nomer
    End Function
#End Region

#Region "Bantuan database"
    Protected Sub EksekusiParam(ByVal Sql As String, ByVal ParamArray Nilai() As Object)
        Try
            ' The connection is shared by the whole program, so it is closed first in case it was
            ' left open; Open would fail on an open connection.
            ObjKoneksiMySQL.Close()
            Dim cmd As New MySqlCommand(Sql, ObjKoneksiMySQL)
            For i As Integer = 0 To Nilai.Length - 1
                ' Values bind by position as @p0, @p1 and so on. Nothing becomes "", but DBNull is
                ' passed as it is.
                cmd.Parameters.AddWithValue("@p" & i, If(Nilai(i), ""))
            Next
            ObjKoneksiMySQL.Open()
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            ' The error is shown and not rethrown, so the caller carries on with its next
            ' statement.
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Sub

    Protected Function AmbilTabel(ByVal Sql As String, ByVal ParamArray Nilai() As Object) As DataTable
        Dim Tabel As New DataTable
        Try
            ObjKoneksiMySQL.Close()
            ' Fill opens the closed connection itself and closes it again. After an error the
            ' table is empty or partly filled, and callers such as MuatTiket read an empty table
            ' as "not found".
            Dim da As New MySqlDataAdapter(Sql, ObjKoneksiMySQL)
            For i As Integer = 0 To Nilai.Length - 1
                da.SelectCommand.Parameters.AddWithValue("@p" & i, If(Nilai(i), ""))
            Next
            da.Fill(Tabel)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        Return Tabel
    End Function

    ''' <summary>Inserts one row naming its columns, every value as a parameter.</summary>
    Protected Sub SimpanBaris(ByVal Tabel As String, ByVal Kolom As Dictionary(Of String, Object))
        Dim Nama As New List(Of String)
        Dim Param As New List(Of String)
        Dim Nilai As New List(Of Object)
        ' Names and placeholders are built in the same pass, so each column stays paired with its
        ' value. For example, {Agent, status} gives "insert into T (Agent,status) values
        ' (@p0,@p1)". Column and table names go into the SQL text as they are.
        For Each k In Kolom
            Nama.Add(k.Key)
            Param.Add("@p" & Nilai.Count)
            Nilai.Add(k.Value)
        Next
        EksekusiParam("insert into " & Tabel & " (" & String.Join(",", Nama.ToArray) & ") values (" & String.Join(",", Param.ToArray) & ")", Nilai.ToArray)
    End Sub

    ''' <summary>The date of a DateEdit as the yyyy-MM-dd text the tables keep; "" when empty.</summary>
    Protected Function Tgl(ByVal Tanggal As DevExpress.XtraEditors.DateEdit) As String
        ' Nothing, DBNull and empty text all give "", which ValidasiSimpan and SimpanPulang read
        ' as "no date".
        If Tanggal.EditValue Is Nothing OrElse IsDBNull(Tanggal.EditValue) OrElse CStr(Tanggal.EditValue) = "" Then Return ""
        Return Format(CDate(Tanggal.EditValue), "yyyy-MM-dd")
    End Function

    Protected Function TanggalDari(ByVal Nilai As Object) As Date
        ' A missing or unreadable date becomes the current time, so loading an old row never fails
        ' on a bad date.
        If Nilai Is Nothing OrElse IsDBNull(Nilai) OrElse Not IsDate(Nilai) Then Return Now
        Return CDate(Nilai)
    End Function

    Protected Function Angka(ByVal Teks As Object) As Decimal
        Dim hasil As Decimal = 0
        If Teks Is Nothing OrElse IsDBNull(Teks) Then Return 0
        ' Commas are removed as group separators, e.g. "1,500,000" gives 1500000 and "1,5" gives
        ' 15. Text that cannot be parsed leaves hasil at 0.
        Decimal.TryParse(CStr(Teks).Replace(",", ""), hasil)
        Return hasil
    End Function
#End Region

#Region "Load"
    Private Sub frmDirectBooking_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RandomID = "R" & Format(Now, "yyMMddHHmmss") & New Random().Next(100, 999)
        ' Set before MuatData, so a derived form's MuatEdit can override it with the table the
        ' ticket was actually found in.
        SimpanKeCheckin = ModeCheckin
        txtTicketNumber.Text = "OTOMATIS OLEH SISTEM"
        dtBookingDate.EditValue = Now
        dtDateDepart.EditValue = Now
        cmbAdaReturn.Text = "TIDAK"
        cmbAdaExtra.Text = "TIDAK"
        cmbBank.Text = "-"
        ' The departure defaults to the harbour of the office this program runs at.
        cmbDepart.Text = If(LokasiKantor = "Office Lembongan", "Lembongan", "Sanur")
        txtDownPayment.Text = "0"
        txtAdditional.Text = "0"
        txtHargaExtra.Text = "0"

        IsiCombobox(cmbPaymentType, "select PaymentType from sysoffice_PaymenType order by id")
        IsiCombobox(cmbNationality, "select country from sysoffice_country order by kode_country")
        IsiCombobox(cmbTimeReturn, "select str_time from sysoffice_trip")
        If IsActivityOnly Then
            ' The list is cleared first so it holds only activity names.
            cmbTrip.Properties.Items.Clear()
            IsiCombobox(cmbTrip, "select nama_act from sysoffice_activity_only")
        End If
        cmbJourney.Visible = IsNewJourney
        ' Selecting index 0 fires cmbJourney_SelectedIndexChanged, which calls IsiJam. Other forms
        ' fill the full time list directly.
        If IsNewJourney Then cmbJourney.SelectedIndex = 0 Else IsiJam()
        txtKodeMember.Visible = IsMember
        btnAdd.Visible = IsMember
        txtNamaPass.Enabled = Not IsMember
        btnTambahPax.Enabled = Not IsMember
        If IsActivityOnly Then cmbAdaReturn.Enabled = False

        ' Runs after RandomID and the combo lists exist, because MuatTiket writes temp rows under
        ' RandomID and sets combo texts. The grid and totals are then refreshed from what it
        ' loaded.
        MuatData()
        IsiGridPassDetail()
        HitungCargo()
    End Sub

    Private Sub IsiJam()
        cmbTimeDepart.Properties.Items.Clear()
        If IsNewJourney Then
            ' Matches trips whose route and destination, joined by " - ", equal the journey text.
            ' This is the same form that Tujuan and cmbAgent_Click split.
            For Each r As DataRow In AmbilTabel("select str_time from sysoffice_trip where concat(str_rute,' - ',str_destination)=@p0", cmbJourney.Text).Rows
                cmbTimeDepart.Properties.Items.Add(r(0))
            Next
        Else
            IsiCombobox(cmbTimeDepart, "select str_time from sysoffice_trip")
        End If
    End Sub

    Private Sub cmbJourney_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbJourney.SelectedIndexChanged
        If IsNewJourney Then IsiJam()
    End Sub

    Private Sub frmDirectBooking_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The temporary passenger and member rows of this entry are not needed once it is closed.
        EksekusiParam("delete from sysoffice_pass_temp where random_id=@p0", RandomID)
        EksekusiParam("delete from sysoffice_temp_member where random_id=@p0", RandomID)
        Me.Dispose()
    End Sub

    Private Sub frmDirectBooking_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub txtTicketNumber_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtTicketNumber.KeyDown
        ' The base CariTiket does nothing; only a form that overrides it reacts to Enter.
        If e.KeyCode = Keys.Enter Then CariTiket(txtTicketNumber.Text)
    End Sub
#End Region

#Region "Memuat prebooking / check-in"
    ''' <summary>
    ''' Loads the rows of a ticket from sysoffice_prebooking or sysoffice_checkin: the header from
    ''' the first passenger row, the passengers into sysoffice_pass_temp, the cargo into the slots.
    ''' Returns False when the ticket has no rows there.
    ''' </summary>
    Protected Function MuatTiket(ByVal TicketNumber As String, ByVal DariCheckin As Boolean) As Boolean
        ' Only these two fixed table names can be joined into the SQL text.
        Dim Tabel As String = If(DariCheckin, "sysoffice_checkin", "sysoffice_prebooking")
        ' Ordered by passenger number, so the first row, which supplies the header fields, is
        ' passenger 1.
        Dim Baris As DataTable = AmbilTabel("select * from " & Tabel & " where TicketNumber=@p0 order by TicketNumber_Count", TicketNumber)
        ' Returns before any temp row is touched, so a failed lookup leaves the current passengers
        ' in place.
        If Baris.Rows.Count = 0 Then Return False
        Dim r As DataRow = Baris.Rows(0)
        TanggalBookingAsal = Format(TanggalDari(r("BookingDate")), "yyyy-MM-dd")
        cmbAgent.Text = "" & r("Agent")
        txtBookedBy.Text = "" & r("BookedBy")
        txtHandphone.Text = "" & r("handphone")
        cmbTrip.Text = "" & r("TipeTrip")
        cmbDepart.Text = "" & r("Departure")
        dtDateDepart.EditValue = TanggalDari(r("DateDeparture"))
        cmbTimeDepart.Text = "" & r("TimeDeparture")
        cmbPinPoinPickupDepart.Text = "" & r("PinPointPickupDep")
        cmbDropOffDepart.Text = "" & r("DropOffDep")
        cmbAdaReturn.Text = "" & r("status_return")
        cmbPaymentType.Text = "" & r("PaymentType")
        ' An empty bank is shown as "-", the form's "no bank" choice; KolomUmum and
        ' SimpanPrebooking turn "-" back into "" or "Cash".
        cmbBank.Text = If(("" & r("bank")) = "", "-", "" & r("bank"))
        txtDownPayment.Text = Angka(r("downpayment"))
        txtAdditional.Text = Angka(r("AdditionalCharges"))
        txtHargaExtra.Text = Angka(r("TotalHargaExtra"))
        txtRemark.Text = "" & r("remark")
        ' The stored GrandTotal leaves out cargo, so taking off the extra and additional charges
        ' gives the ticket price back. For example, 500000 − 50000 − 25000 shows 425000.
        txtHargaTiket.Text = Angka(r("GrandTotal")) - Angka(r("TotalHargaExtra")) - Angka(r("AdditionalCharges"))
        If DariCheckin Then SrcServerAsal = "" & r("srcServer")

        ' The old temp rows are cleared first, so loading twice does not double the passengers.
        EksekusiParam("delete from sysoffice_pass_temp where random_id=@p0", RandomID)
        ' A member is saved only as "nama_member (MEMBER)" of its agent; its code is found from that.
        For Each p As DataRow In Baris.Rows
            ' ifnull(max()) gives "" for a non-member and one code when several members share a
            ' name. jenis_kelamin exists only in the check-in table, so a prebooking leaves it
            ' empty.
            EksekusiParam("insert into sysoffice_pass_temp (random_id, no, nama_pass, status, nationaliti, jenis_kelamin, kode_member) values (@p0,@p1,@p2,@p3,@p4,@p5,(select ifnull(max(nomer_member),'') from sysoffice_member where concat(nama_member,' (MEMBER)')=@p2 and agent=@p6))",
                          RandomID, p("TicketNumber_Count"), "" & p("PassangerName"), "" & p("status"), "" & p("Nationality"),
                          If(DariCheckin, "" & p("jenis_kelamin"), ""), "" & p("Agent"))
        Next
        ' The ticket's members also go into sysoffice_temp_member as Add puts them, so Add's duplicate and same-agent checks see them.
        EksekusiParam("delete from sysoffice_temp_member where random_id=@p0", RandomID)
        ' Only passengers whose code was found above get a member row. A single @p0 is used for
        ' both places.
        EksekusiParam("insert into sysoffice_temp_member (random_id, kode_member, agent, status_) select @p0, nomer_member, agent, status_ from sysoffice_member where nomer_member in (select kode_member from sysoffice_pass_temp where random_id=@p0)", RandomID)

        ' The cargo of a prebooking sits in the _prebooking cargo tables.
        Dim Detail As DataTable = AmbilTabel("select * from " & If(DariCheckin, "sysoffice_cargoonly_detail", "sysoffice_cargoonly_detail_prebooking") & " where TicketNumber=@p0", TicketNumber)
        ' At most six detail rows fit the slots; any further rows are not shown.
        For i As Integer = 0 To Math.Min(Detail.Rows.Count, 6) - 1
            ' Detail columns by position, as the inserts write them: id, ticket, item, qty, price.
            SlotCargo(i + 1)(0).Text = "" & Detail.Rows(i)(2)
            SlotCargo(i + 1)(1).Text = "" & Detail.Rows(i)(3)
            SlotCargo(i + 1)(2).Text = "" & Detail.Rows(i)(4)
        Next

        ' The return leg of a ticket is its prebooking under the ticket number with "0" appended.
        Dim Pulang As DataTable = AmbilTabel("select DateDeparture, TimeDeparture, PinPointPickupDep, DropOffDep from sysoffice_prebooking where TicketNumber=@p0", TicketNumber & "0")
        ' With no return row the return fields keep their defaults.
        If Pulang.Rows.Count > 0 Then
            dtDateReturn.EditValue = TanggalDari(Pulang.Rows(0)(0))
            cmbTimeReturn.Text = "" & Pulang.Rows(0)(1)
            cmbPinPoinPickupReturn.Text = "" & Pulang.Rows(0)(2)
            cmbDropOffReturn.Text = "" & Pulang.Rows(0)(3)
        End If
        Return True
    End Function
#End Region

#Region "Penumpang"
    ''' <summary>
    ''' Refreshes the passenger grid from sysoffice_pass_temp. frmCariNationality calls it with no
    ''' argument, with a ticket number or with "New"; the rows shown are always this entry's own.
    ''' </summary>
    Public Sub IsiGridPassDetail(Optional ByVal TicketNumber As String = "")
        ' The passed ticket number does not change the query; only RandomID selects the rows.
        GridData.DataSource = AmbilTabel("select no, nama_pass, status, nationaliti, jenis_kelamin from sysoffice_pass_temp where random_id=@p0 order by no", If(RandomID, ""))
        ' After a failed query AmbilTabel returns a table with no columns, and this guard skips
        ' the captions instead of indexing missing columns.
        If GridView1.Columns.Count >= 5 Then
            GridView1.Columns(0).Caption = "No"
            GridView1.Columns(1).Caption = "Passenger Name"
            GridView1.Columns(2).Caption = "Status"
            GridView1.Columns(3).Caption = "Nationality"
            GridView1.Columns(4).Caption = "Sex"
        End If
    End Sub

    Protected Sub TambahPenumpang(ByVal Nama As String, ByVal Status As String, ByVal Nationality As String, ByVal JenisKelamin As String, ByVal KodeMember As String)
        Dim Nomer As Integer = 1
        Dim t As DataTable = AmbilTabel("select ifnull(max(no),0) from sysoffice_pass_temp where random_id=@p0", RandomID)
        ' The next number is the highest so far plus one, and 1 for the first. Numbers are not
        ' closed up after a delete: with 1, 2, 3, deleting 2 and adding gives 4.
        If t.Rows.Count > 0 Then Nomer = CInt(t.Rows(0)(0)) + 1
        EksekusiParam("insert into sysoffice_pass_temp (random_id, no, nama_pass, status, nationaliti, jenis_kelamin, kode_member) values (@p0,@p1,@p2,@p3,@p4,@p5,@p6)",
                      RandomID, Nomer, Nama, Status, Nationality, JenisKelamin, KodeMember)
        IsiGridPassDetail()
    End Sub

    Private Sub btnTambahPax_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTambahPax.Click
        If txtNamaPass.Text = "" Then
            Peringatan("Nama penumpang masih kosong")
            txtNamaPass.Focus()
            Exit Sub
        ElseIf cmbStatusPass.Text = "" Then
            Peringatan("Silahkan pilih status penumpang")
            cmbStatusPass.Focus()
            Exit Sub
        ElseIf cmbNationality.Text = "" Then
            Peringatan("Silahkan pilih nationality penumpang")
            cmbNationality.Focus()
            Exit Sub
        End If
        ' Sex is optional, and a passenger entered by hand has no member code.
        TambahPenumpang(txtNamaPass.Text, cmbStatusPass.Text, cmbNationality.Text, cmbJenisKelamin.Text, "")
        txtNamaPass.Text = ""
        txtNamaPass.Focus()
    End Sub

    Private Sub btnHapusPax_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHapusPax.Click
        If GridView1.RowCount = 0 Then Exit Sub
        If KonfirmasiHapusPax() Then
            Dim Nomer As Object = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0))
            ' The member row is removed first, because its subquery reads the code from the
            ' passenger row that the next statement deletes.
            EksekusiParam("delete from sysoffice_temp_member where random_id=@p0 and kode_member=(select kode_member from sysoffice_pass_temp where random_id=@p0 and no=@p1)", RandomID, Nomer)
            EksekusiParam("delete from sysoffice_pass_temp where random_id=@p0 and no=@p1", RandomID, Nomer)
            IsiGridPassDetail()
        End If
    End Sub

    ''' <summary>A double-click on a passenger picks its nationality in frmCariNationality.</summary>
    Private Sub GridData_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridData.DoubleClick
        If GridView1.RowCount = 0 Then Exit Sub
        ' The picker gets this entry's key and the passenger number through shared variables, and
        ' the grid is reloaded once the dialog closes.
        TiketNumberNationality = RandomID
        TicketCountNationality = "" & GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0))
        FormNationality = KodeNationality
        Dim Status As String = "" & GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
        Dim Cari As New frmCariNationality
        Cari.Text = "Cari nationality " & If(Status.Contains("WNI"), "WNI", If(Status.Contains("WNA"), "WNA", ""))
        Cari.ShowDialog()
        IsiGridPassDetail()
    End Sub

    ''' <summary>
    ''' Adds the member whose code is in txtKodeMember. With an empty code the member list opens,
    ''' and frmCariMember calls this again with the chosen code.
    ''' </summary>
    Public Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If txtKodeMember.Text = "" Then
            Dim Cari As New frmCariMember
            If IsNewJourney Then Cari.Text = "Member New Journey"
            ' A derived form whose popup code is "Edit Member Checkin" gives that caption to the
            ' member list.
            If KodePopup = "Edit Member Checkin" Then Cari.Text = KodePopup
            Cari.ShowDialog()
            Exit Sub
        End If
        ' A member counts only when validated and not expired. Expiry dates compare as yyyy-MM-dd
        ' text, so a member expiring today is still accepted.
        Dim Member As DataTable = AmbilTabel("select nama_member, agent, nationality, status_, jenis_kelamin from sysoffice_member where nomer_member=@p0 and status_validasi='Sudah' and tgl_expire >= @p1", txtKodeMember.Text, Format(Now, "yyyy-MM-dd"))
        If Member.Rows.Count = 0 Then
            Peringatan("Kode member tidak ditemukan atau sudah tidak aktif")
            Exit Sub
        End If
        If isAdaMemberCheckin(txtKodeMember.Text, RandomID) Then
            Peringatan("Member ini sudah ada di daftar")
            Exit Sub
        End If
        Dim r As DataRow = Member.Rows(0)
        ' The first member fixes the agent. Every later member must belong to the agent already in
        ' sysoffice_temp_member for this entry.
        If JumlahMemberBerangkat(RandomID) > 0 AndAlso AgentCheckinMember(RandomID) <> ("" & r("agent")) Then
            Peringatan("Member harus dari agent yang sama")
            Exit Sub
        End If
        ' Written before the passenger row, so the duplicate and same-agent checks see it on the
        ' next add.
        EksekusiParam("insert into sysoffice_temp_member (random_id, kode_member, agent, status_) values (@p0,@p1,@p2,@p3)", RandomID, txtKodeMember.Text, "" & r("agent"), "" & r("status_"))
        ' Member forms disable the agent popup, so the agent is set from the member here.
        cmbAgent.Text = "" & r("agent")
        ' Member check-ins are told apart on the board by "MEMBER" in the passenger name.
        TambahPenumpang(r("nama_member") & " (MEMBER)", "" & r("status_"), "" & r("nationality"), "" & r("jenis_kelamin"), txtKodeMember.Text)
        txtKodeMember.Text = ""
    End Sub
#End Region

#Region "Popup agent, lokasi, cargo"
    Private Sub cmbAgent_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAgent.Click
        If IsMember Then Exit Sub
        If IsNewJourney AndAlso cmbJourney.Text.Contains(" - ") Then
            Dim bagian() As String = cmbJourney.Text.Split(New String() {" - "}, StringSplitOptions.None)
            ' The journey filters go to the agent popup through shared variables and are cleared
            ' after it closes, so later popups are not filtered.
            FilterJourneyDepart = bagian(0)
            FilterJourneyReturn = bagian(1)
        End If
        Dim Popup As New frmPopupAgent
        Popup.Text = KodePopup & " | Data Agent"
        Popup.ShowDialog()
        FilterJourneyDepart = ""
        FilterJourneyReturn = ""
    End Sub

    Private Sub BukaLokasi(ByVal Judul As String, ByVal Area As String)
        ' The area goes to the location popup through keteranganLokasi, e.g. the departure harbour
        ' for a pickup and Tujuan for a drop-off.
        keteranganLokasi = Area
        Dim Popup As New frmPopupLokasiSanurLembongan
        Popup.Text = KodePopup & " | " & Judul
        Popup.ShowDialog()
    End Sub

    Private Sub cmbPinPoinPickupDepart_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPinPoinPickupDepart.Click
        BukaLokasi("Cari Lokasi Pickup", cmbDepart.Text)
    End Sub

    Private Sub cmbDropOffDepart_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbDropOffDepart.Click
        BukaLokasi("Cari Lokasi Drop", Tujuan())
    End Sub

    Private Sub cmbPinPoinPickupReturn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPinPoinPickupReturn.Click
        ' The member and New Journey captions of the popup know this field only as "Pickup Drop".
        If IsMember Or IsNewJourney Then
            BukaLokasi("Cari Lokasi Pickup Drop", Tujuan())
        Else
            BukaLokasi("Cari Lokasi Pickup Return", Tujuan())
        End If
    End Sub

    Private Sub cmbDropOffReturn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbDropOffReturn.Click
        ' Member and New Journey forms have no separate return drop-off; for the others it is
        ' looked up at the departure harbour, where the return leg arrives.
        If IsMember Or IsNewJourney Then Exit Sub
        BukaLokasi("Cari Lokasi Pickup Drop", cmbDepart.Text)
    End Sub

    Private Function SlotCargo(ByVal Nomer As Integer) As DevExpress.XtraEditors.TextEdit()
        Select Case Nomer
            Case 1 : Return {txtItemCargo1, txtQtyCargo1, txtHargaCargo1}
            Case 2 : Return {txtItemCargo2, txtQtyCargo2, txtHargaCargo2}
            Case 3 : Return {txtItemCargo3, txtQtyCargo3, txtHargaCargo3}
            Case 4 : Return {txtItemCargo4, txtQtyCargo4, txtHargaCargo4}
            Case 5 : Return {txtItemCargo5, txtQtyCargo5, txtHargaCargo5}
            ' Any number other than 1 to 5, including 0 or 7, maps to slot 6. Each slot is item,
            ' quantity, price in that order, and callers index it that way.
            Case Else : Return {txtItemCargo6, txtQtyCargo6, txtHargaCargo6}
        End Select
    End Function

    Private Sub txtItemCargo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemCargo1.DoubleClick, txtItemCargo2.DoubleClick, txtItemCargo3.DoubleClick, txtItemCargo4.DoubleClick, txtItemCargo5.DoubleClick, txtItemCargo6.DoubleClick
        If KodeCargo = "" Then
            Peringatan("Cargo tidak bisa dipilih dari halaman ini")
            Exit Sub
        End If
        For i As Integer = 1 To 6
            ' The slot is found by comparing the sender with each item box, and the chosen slot
            ' and agent go to frmCariHargaCargo through shared variables.
            If SlotCargo(i)(0) Is sender Then SelectedCargo = i
        Next
        SelectedAgentCargo = cmbAgent.Text
        Dim Cari As New frmCariHargaCargo
        Cari.Text = KodeCargo
        Cari.ShowDialog()
        HitungCargo()
    End Sub

    ''' <summary>
    ''' Only quantity and price boxes are handled; text typed into an item box alone does not
    ''' recompute until another amount changes.
    ''' </summary>
    Private Sub txtCargo_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQtyCargo1.EditValueChanged, txtQtyCargo2.EditValueChanged, txtQtyCargo3.EditValueChanged, txtQtyCargo4.EditValueChanged, txtQtyCargo5.EditValueChanged, txtQtyCargo6.EditValueChanged, txtHargaCargo1.EditValueChanged, txtHargaCargo2.EditValueChanged, txtHargaCargo3.EditValueChanged, txtHargaCargo4.EditValueChanged, txtHargaCargo5.EditValueChanged, txtHargaCargo6.EditValueChanged
        HitungCargo()
    End Sub

    Protected Sub HitungCargo()
        Dim Total As Decimal = 0
        For i As Integer = 1 To 6
            ' A slot counts only when it names an item. For example, an item with quantity 2 at
            ' 15,000 adds 30000, while a slot with amounts but no item adds nothing.
            If SlotCargo(i)(0).Text <> "" Then Total += Angka(SlotCargo(i)(1).Text) * Angka(SlotCargo(i)(2).Text)
        Next
        txtTotalCargo.Text = Total
        ' Ticket, extra, additional and cargo are summed, e.g. 425000 + 50000 + 25000 + 30000 =
        ' 530000. A change in txtHargaTiket alone does not trigger this, so HitungHarga calls it.
        txtGrandTotal.Text = Angka(txtHargaTiket.Text) + Angka(txtHargaExtra.Text) + Angka(txtAdditional.Text) + Total
    End Sub

    Private Sub txtTotal_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHargaExtra.EditValueChanged, txtAdditional.EditValueChanged
        HitungCargo()
    End Sub
#End Region

#Region "Harga"
    ''' <summary>
    ''' Prices every passenger with the agent's net price (CariNominalNetAgent, or its New Journey
    ''' form), FOC with GetHargaFOC, members less their discount, and the pickup/drop extra from
    ''' the location prices when the agent price excludes it. A return leg already paid costs 0.
    ''' </summary>
    Protected Overridable Sub HitungHarga()
        Dim Tiket As Decimal = 0
        Dim Extra As Decimal = 0
        Dim HargaLokasi As Decimal = 0
        ' A check-in of a ticket longer than nine characters is a return leg, shown with ticket
        ' and extra prices of 0.
        If SimpanKeCheckin AndAlso Len(TiketAsal) > 9 Then
            txtHargaTiket.Text = 0
            txtHargaExtra.Text = 0
            HitungCargo()
            Exit Sub
        End If
        ' The pickup and drop-off prices are added only when cmbAdaExtra is not "YA". The depart
        ' pair always counts, and the return pair counts when there is a return.
        If cmbAdaExtra.Text <> "YA" Then
            HargaLokasi = GetHargaPickup(cmbPinPoinPickupDepart.Text) + GetHargaPickup(cmbDropOffDepart.Text)
            If cmbAdaReturn.Text = "YA" Then HargaLokasi += GetHargaPickup(cmbPinPoinPickupReturn.Text) + GetHargaPickup(cmbDropOffReturn.Text)
        End If
        Dim Dewasa, Anak As Integer
        For Each r As DataRow In AmbilTabel("select status, nationaliti, kode_member from sysoffice_pass_temp where random_id=@p0", RandomID).Rows
            Dim Status As String = "" & r(0)
            Dim Nation As String = "" & r(1)
            Dim Harga As Decimal = 0
            If Status = "FOC" Then
                ' A FOC passenger is priced by departure harbour; guides and infants are free.
                Harga = GetHargaFOC(cmbDepart.Text)
            ElseIf Status = "GUIDE" Or Status = "INFANT" Then
                Harga = 0
            ElseIf IsActivityOnly Then
                ' For activities only adults and children are counted here; the price for the
                ' whole group is set after the loop.
                If Status.Contains("Child") Then Anak += 1 Else Dewasa += 1
            ElseIf IsNewJourney Then
                ' Each passenger is priced one at a time with a quantity of 1, from its own
                ' nationality and status.
                Harga = CariNominalNetAgentNewJourney(cmbAgent.Text, cmbTrip.Text, cmbAdaReturn.Text, cmbAdaExtra.Text, 1, Nation, Status, cmbPaymentType.Text, cmbJourney.Text)
            Else
                Harga = CariNominalNetAgent(cmbAgent.Text, cmbTrip.Text, cmbAdaReturn.Text, cmbAdaExtra.Text, 1, Nation, Status, cmbPaymentType.Text)
            End If
            ' The member discount is a percentage, e.g. 200000 with 10 gives 180000.
            If ("" & r(2)) <> "" Then Harga -= Harga * DiskonMember("" & r(2)) / 100
            Tiket += Harga
            ' The location price is added once for each passenger except infants and those
            ' isDisablePickupDrop excludes. For example, 50000 for three passengers with one
            ' infant gives 100000.
            If Status <> "INFANT" AndAlso Not isDisablePickupDrop(Nation, Status) Then Extra += HargaLokasi
        Next
        ' For activities the per-passenger total is replaced by the group price.
        If IsActivityOnly Then Tiket = GetHargaAktivity(cmbAgent.Text, cmbTrip.Text, Dewasa, Anak)
        txtHargaTiket.Text = Tiket
        txtHargaExtra.Text = Extra
        HitungCargo()
    End Sub

    Private Sub btnHitung_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHitung.Click
        HitungHarga()
    End Sub
#End Region

#Region "Simpan"
    ''' <summary>Required fields, server code and the check-in rules of sysoffice_settings.</summary>
    Protected Overridable Function ValidasiSimpan() As Boolean
        ' The checks run in order and the first failure returns False with its message, so at most
        ' one warning is shown.
        If cmbAgent.Text = "" Then
            Peringatan("Silahkan pilih salah satu agent")
            Return False
        ElseIf txtBookedBy.Text = "" Then
            Peringatan("Booked By masih kosong")
            txtBookedBy.Focus()
            Return False
        ElseIf cmbTrip.Text = "" Then
            Peringatan("Silahkan pilih type trip")
            cmbTrip.Focus()
            Return False
        ElseIf IsNewJourney And cmbJourney.Text = "" Then
            Peringatan("Silahkan pilih journey")
            Return False
        ElseIf cmbDepart.Text = "" Then
            Peringatan("Silahkan pilih salah satu lokasi depart")
            Return False
        ElseIf Tgl(dtDateDepart) = "" Then
            Peringatan("Tanggal depart masih kosong")
            Return False
        ElseIf cmbTimeDepart.Text = "" Then
            Peringatan("Silahkan pilih salah satu time depart")
            Return False
        ElseIf cmbPaymentType.Text = "" Then
            Peringatan("Silahkan pilih salah satu Payment Type")
            Return False
        ElseIf GridView1.RowCount = 0 Then
            Peringatan("Data penumpang masih kosong")
            Return False
        ElseIf txtKodeServer.Text = "" Then
            Peringatan("Kode server masih kosong")
            txtKodeServer.Focus()
            Return False
        End If
        ' The server code is resolved to a name. An unknown code is cleared so it must be typed
        ' again.
        If GetNamadariPassword(txtKodeServer.Text) = "" Then
            Peringatan("Kode SERVER salah.")
            txtKodeServer.Text = ""
            Return False
        End If
        ' Account payment needs the agent's permission, checked through CekBoleAccount.
        If cmbPaymentType.Text = "Account" AndAlso Not CekBoleAccount(cmbAgent.Text) Then
            Peringatan("Agent ini tidak bisa menggunakan pembayaran Account")
            Return False
        End If
        ' The check-in rules apply to a new check-in; an edit is gated by the supervisor instead.
        If SimpanKeCheckin And Not ModeEdit Then
            ' With the setting at 1, a new check-in is accepted only for today's departures.
            If ValidasiTanggalCheckin = 1 AndAlso Tgl(dtDateDepart) <> Format(Now, "yyyy-MM-dd") Then
                Peringatan("Check-In hanya bisa dilakukan untuk keberangkatan hari ini")
                Return False
            End If
            If ValidasiJamCheckin = 1 Then
                Dim JamCheckin As String = ""
                For Each f As Form In Application.OpenForms
                    ' The allowed time is read from the main form's label. With no main form open
                    ' or an empty label, this check is skipped.
                    If TypeOf f Is frmUtama Then JamCheckin = DirectCast(f, frmUtama).lblJamCheckin.Caption
                Next
                If JamCheckin <> "" AndAlso cmbTimeDepart.Text <> JamCheckin Then
                    Peringatan("Check-In sekarang hanya untuk jam keberangkatan " & JamCheckin)
                    Return False
                End If
            End If
        End If
        Return True
    End Function

    Private Sub btnSimpan_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSimpan.Click
        If Not ValidasiSimpan() Then Exit Sub
        ' Prices are worked out only when the total is still 0, so a nonzero total on screen is
        ' saved as it is.
        If Angka(txtGrandTotal.Text) = 0 Then HitungHarga()
        Dim NamaServer As String = GetNamadariPassword(txtKodeServer.Text)
        Dim Tiket As String
        If ModeEdit Then
            ' An edit keeps the loaded number; HapusTiket removes the old rows before they are
            ' written again.
            Tiket = TiketAsal
        ElseIf SimpanKeCheckin Then
            ' A return leg (ticket of 10 characters) is checked in under its own number.
            If Len(TiketAsal) > 9 Then Tiket = TiketAsal Else Tiket = BuatNomerCheckin()
        Else
            ' The counter is raised before the generator reads it, as for check-in numbers.
            EksekusiQuery("update sysoffice_tiket set NomerPrebooking = NomerPrebooking + 1")
            Tiket = GenerateKodePreboking(cmbDepart.Text)
        End If
        ' Checked before any passenger row is written.
        If Tiket = "" Then
            Peringatan("Nomer tiket tidak bisa dibuat")
            Exit Sub
        End If

        If SimpanKeCheckin Then
            SimpanCheckin(Tiket, NamaServer)
        Else
            SimpanPrebooking(Tiket, NamaServer)
        End If

        ' The log names the user from the server code, e.g. "Simpan Check-In <ticket>, Agent : …",
        ' with the date, time and total.
        SaveLog(GetKodeUserdariPassword(txtKodeServer.Text), If(ModeEdit, "Edit ", "Simpan ") & If(SimpanKeCheckin, "Check-In", "Prebooking") & " " & Tiket & ", Agent : " & cmbAgent.Text & ", Tanggal : " & Tgl(dtDateDepart) & " " & cmbTimeDepart.Text & ", Total Rp. " & txtGrandTotal.Text)
        PesanProses("Simpan " & If(SimpanKeCheckin, "Check-In", "Prebooking") & " sukses." & vbCrLf & "Ticket Number : " & Tiket)
        ' Open booking lists are refreshed so the saved ticket shows at once.
        For Each f As Form In Application.OpenForms
            If TypeOf f Is frmBookingList Then
                DirectCast(f, frmBookingList).IsiGrid2021()
                DirectCast(f, frmBookingList).IsiGridCheckin2021()
            End If
        Next
        ' Closing fires FormClosed, which deletes this entry's temp rows, so every read of them
        ' must come before this.
        Me.Close()
    End Sub

    Private Function BarisPenumpang() As DataTable
        ' Ordered by number, so row positions give TicketNumber_Count 1, 2, 3 even after gaps from
        ' deletes.
        Return AmbilTabel("select no, nama_pass, status, nationaliti, jenis_kelamin from sysoffice_pass_temp where random_id=@p0 order by no", RandomID)
    End Function

    ''' <summary>Passenger counts by status, in the order of the num* columns.</summary>
    Private Function HitungPax(ByVal Pax As DataTable) As Integer()
        Dim Jumlah(6) As Integer
        ' Statuses must match exactly; any other status is not counted. For example, WNA Adult,
        ' WNA Adult, INFANT gives 2, 0, 0, 0, 0, 0, 1.
        Dim Urutan() As String = {"WNA Adult", "WNA Child", "WNI Adult", "WNI Child", "FOC", "GUIDE", "INFANT"}
        For Each r As DataRow In Pax.Rows
            Dim i As Integer = Array.IndexOf(Urutan, ("" & r("status")))
            If i >= 0 Then Jumlah(i) += 1
        Next
        Return Jumlah
    End Function

    ''' <summary>The columns a prebooking row and a check-in row share.</summary>
    Private Function KolomUmum(ByVal Tiket As String, ByVal Depart As String, ByVal Tanggal As String, ByVal Jam As String, ByVal Pickup As String, ByVal Drop As String, ByVal Pax As DataTable, ByVal r As DataRow, ByVal NamaServer As String, ByVal Harga As Boolean) As Dictionary(Of String, Object)
        ' Rows are numbered 1, 2, 3 in passenger order; the board and revenue read row 1.
        Dim Jumlah() As Integer = HitungPax(Pax)
        ' With Harga False, as for a return leg, every amount is 0, so the leg carries no price of
        ' its own.
        Dim Cargo As Decimal = If(Harga, Angka(txtTotalCargo.Text), 0)
        ' Cargo is kept apart in GrandTotalCargo and the cargo tables. For example, 530000 on
        ' screen with 30000 of cargo stores 500000.
        Dim GrandTotal As Decimal = If(Harga, Angka(txtGrandTotal.Text) - Cargo, 0)
        Dim DP As Decimal = If(Harga, Angka(txtDownPayment.Text), 0)
        Dim k As New Dictionary(Of String, Object)
        k("BookingDate") = If(TanggalBookingAsal <> "", TanggalBookingAsal, Tgl(dtBookingDate))
        k("TicketNumber") = Tiket
        k("TipeTrip") = cmbTrip.Text
        k("BookedBy") = txtBookedBy.Text
        k("Agent") = cmbAgent.Text
        k("numWNA_Adult") = Jumlah(0) : k("numWNA_Child") = Jumlah(1) : k("numWNI_Adult") = Jumlah(2) : k("numWNI_Child") = Jumlah(3)
        k("numFOC") = Jumlah(4) : k("numGuide") = Jumlah(5) : k("NumBaby") = Jumlah(6)
        k("Departure") = Depart
        k("DateDeparture") = Tanggal
        k("TimeDeparture") = Jam
        k("PinPointPickupDep") = Pickup
        k("DriverPinPointDep") = "-"
        k("DropOffDep") = Drop
        k("DriverDropOffDep") = "-"
        k("status_return") = cmbAdaReturn.Text
        k("status_cargo") = If(Cargo > 0, "YA", "TIDAK")
        k("PaymentType") = cmbPaymentType.Text
        k("ServerID") = NamaServer
        ' Both this and sisabayar are what is left after the down payment, e.g. 500000 − 100000 =
        ' 400000.
        k("TotalHargaTIket") = GrandTotal - DP
        ' Recomputed from the locations, whether or not cmbAdaExtra is "YA".
        k("HargaPickupDepart") = If(Harga, GetHargaPickup(cmbPinPoinPickupDepart.Text) + GetHargaPickup(cmbDropOffDepart.Text), 0)
        k("HargaPickupReturn") = If(Harga And cmbAdaReturn.Text = "YA", GetHargaPickup(cmbPinPoinPickupReturn.Text) + GetHargaPickup(cmbDropOffReturn.Text), 0)
        k("TotalHargaExtra") = If(Harga, Angka(txtHargaExtra.Text), 0)
        k("PaymentTypeExtra") = cmbPaymentType.Text
        k("GrandTotal") = GrandTotal
        k("GrandTotalCargo") = Cargo
        ' The position of the row in the passenger table, not its stored number.
        k("TicketNumber_Count") = Pax.Rows.IndexOf(r) + 1
        k("PassangerName") = "" & r("nama_pass")
        k("Nationality") = "" & r("nationaliti")
        k("AdditionalTypeExtra") = cmbPaymentType.Text
        k("AdditionalCharges") = If(Harga, Angka(txtAdditional.Text), 0)
        k("downpayment") = DP
        k("sisabayar") = GrandTotal - DP
        ' "-" is the form's "no bank" choice and is stored as "".
        k("bank") = If(cmbBank.Text = "-", "", cmbBank.Text)
        k("handphone") = txtHandphone.Text
        k("remark") = txtRemark.Text
        k("status") = "" & r("status")
        Return k
    End Function

    ''' <summary>
    ''' Writes the prebooking: one sysoffice_prebooking row per passenger, its cargo, its down
    ''' payment and, for a return with a date, the return leg under the ticket number plus "0".
    ''' </summary>
    Protected Sub SimpanPrebooking(ByVal Tiket As String, ByVal NamaServer As String)
        ' The old prebooking rows, cargo and down payment go first, so the rows below replace them
        ' rather than add to them.
        If ModeEdit Then HapusTiket(Tiket, False)
        Dim Pax As DataTable = BarisPenumpang()
        For Each r As DataRow In Pax.Rows
            SimpanBaris("sysoffice_prebooking", KolomUmum(Tiket, cmbDepart.Text, Tgl(dtDateDepart), cmbTimeDepart.Text, cmbPinPoinPickupDepart.Text, cmbDropOffDepart.Text, Pax, r, NamaServer, True))
        Next
        ' The suffix selects the prebooking cargo tables.
        SimpanCargo(Tiket, NamaServer, "_prebooking")
        If Angka(txtDownPayment.Text) > 0 Then
            Dim dp As New Dictionary(Of String, Object)
            dp("ticket_number") = Tiket
            dp("BookingDate") = Tgl(dtBookingDate)
            dp("nominal") = Angka(txtDownPayment.Text)
            ' A down payment with no bank chosen is recorded as Cash, and a row is written only
            ' for an amount above 0.
            dp("bank") = If(cmbBank.Text = "-", "Cash", cmbBank.Text)
            dp("server") = NamaServer
            SimpanBaris("sysoffice_downpayment", dp)
        End If
        SimpanPulang(Tiket, NamaServer, Pax)
    End Sub

    Private Sub SimpanPulang(ByVal Tiket As String, ByVal NamaServer As String, ByVal Pax As DataTable)
        ' The return leg is written only with "YA", a date and a time; otherwise any stored return
        ' rows are left untouched.
        If cmbAdaReturn.Text <> "YA" Or Tgl(dtDateReturn) = "" Or cmbTimeReturn.Text = "" Then Exit Sub
        ' The old return rows are deleted first, so saving again does not duplicate them.
        EksekusiParam("delete from sysoffice_prebooking where TicketNumber=@p0", Tiket & "0")
        For Each r As DataRow In Pax.Rows
            ' The return leg departs from the other end of the route and carries no price.
            SimpanBaris("sysoffice_prebooking", KolomUmum(Tiket & "0", Tujuan(), Tgl(dtDateReturn), cmbTimeReturn.Text, cmbPinPoinPickupReturn.Text, cmbDropOffReturn.Text, Pax, r, NamaServer, False))
        Next
    End Sub

    ''' <summary>
    ''' Writes the check-in: one sysoffice_checkin row per passenger with srcServer naming the
    ''' prebooking it came from, its cargo, the board's check-in view row and the revenue row.
    ''' </summary>
    Protected Sub SimpanCheckin(ByVal Tiket As String, ByVal NamaServer As String)
        If ModeEdit Then HapusTiket(Tiket, True)
        Dim Src As String
        If ModeEdit Then
            ' An edit keeps the stored source, or uses the ticket itself when none was stored.
            Src = If(SrcServerAsal <> "", SrcServerAsal, Tiket)
        ElseIf IsActivityOnly Or TiketAsal = "" Then
            ' An activity-only entry or one opened with no source ticket names itself; a
            ' checked-in prebooking names the prebooking.
            Src = Tiket
        Else
            Src = TiketAsal
        End If
        Dim Pax As DataTable = BarisPenumpang()
        ' The first queue number for this departure, raised for each passenger so the group gets
        ' consecutive numbers.
        Dim Urut As Integer = NumberUrutPassanger(Tgl(dtDateDepart), cmbTimeDepart.Text)
        For Each r As DataRow In Pax.Rows
            Dim k As Dictionary(Of String, Object) = KolomUmum(Tiket, cmbDepart.Text, Tgl(dtDateDepart), cmbTimeDepart.Text, cmbPinPoinPickupDepart.Text, cmbDropOffDepart.Text, Pax, r, NamaServer, True)
            k("status_print") = "Belum"
            ' Placeholder date for a ticket that has not been printed yet.
            k("print_date") = "1990-01-01"
            k("print_by") = ""
            k("status_bayar") = "Belum"
            k("nominal_bayar_piutang") = 0
            k("nominal_bayar_fee") = 0
            k("StatusCheckIn") = 1
            k("jumlah_bayar") = 0
            k("NumUrut") = Urut
            k("jenis_kelamin") = "" & r("jenis_kelamin")
            k("srcServer") = Src
            k("paymenttype_DP") = If(Angka(txtDownPayment.Text) > 0, If(cmbBank.Text = "-", "Cash", cmbBank.Text), "")
            ' The down payment is also split by bank; any other bank gives 0 in both columns.
            k("nominal_DP_BCA") = If(cmbBank.Text = "BANK BCA", Angka(txtDownPayment.Text), 0)
            k("nominal_DP_BRI") = If(cmbBank.Text = "BANK BRI", Angka(txtDownPayment.Text), 0)
            k("nominal_refund") = 0
            SimpanBaris("sysoffice_checkin", k)
            Urut += 1
        Next
        SimpanCargo(Tiket, NamaServer, "")
        ' A checked-in depart leg takes its prebooked return leg along under the new ticket.
        If Not ModeEdit AndAlso Len(TiketAsal) = 9 AndAlso TiketAsal <> Tiket Then
            EksekusiParam("update sysoffice_prebooking set TicketNumber=@p0 where TicketNumber=@p1", Tiket & "0", TiketAsal & "0")
        End If
        ' Only a depart ticket of nine characters or fewer writes a return leg. When the return
        ' fields are filled, this replaces the rows renamed just above.
        If Len(Tiket) <= 9 Then SimpanPulang(Tiket, NamaServer, Pax)
        ' The board row is deleted before SimpanViewCheckin writes it, so an edit leaves one row.
        EksekusiParam("delete from sysoffice_checkin_view where TicketNumber=@p0", Tiket)
        SimpanViewCheckin(Tgl(dtDateDepart), cmbTimeDepart.Text, Tiket)
        ' The revenue row is built last, once the check-in rows it reads are written.
        GeneratePendapatanNew(Tiket)
    End Sub

    ''' <summary>Cargo of the ticket: a sysoffice_cargoonly header and one detail row per item.</summary>
    Private Sub SimpanCargo(ByVal Tiket As String, ByVal NamaServer As String, ByVal Akhiran As String)
        Dim Jumlah As Integer = 0
        For i As Integer = 1 To 6
            ' Counts total quantity, with each amount rounded to a whole number. With a total of 0
            ' no header or detail is written, even if items are named.
            If SlotCargo(i)(0).Text <> "" Then Jumlah += CInt(Angka(SlotCargo(i)(1).Text))
        Next
        If Jumlah = 0 Then Exit Sub
        ' Values go in by column position, with '' first and the time of the insert from now().
        EksekusiParam("insert into sysoffice_cargoonly" & Akhiran & " values ('',@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11,@p12,@p13,@p14,now(),@p15)",
                      Tgl(dtBookingDate), Tiket, cmbDepart.Text, Tgl(dtDateDepart), cmbTimeDepart.Text, cmbAgent.Text, txtBookedBy.Text, txtHandphone.Text,
                      txtBookedBy.Text, txtBookedBy.Text, Jumlah, cmbPaymentType.Text, Angka(txtTotalCargo.Text), txtRemark.Text, NamaServer, GlobalServerUse)
        For i As Integer = 1 To 6
            If SlotCargo(i)(0).Text <> "" Then
                ' Quantity is stored as typed; the price goes through Angka, so group separators
                ' are removed.
                EksekusiParam("insert into sysoffice_cargoonly_detail" & Akhiran & " values ('',@p0,@p1,@p2,@p3)", Tiket, SlotCargo(i)(0).Text, SlotCargo(i)(1).Text, Angka(SlotCargo(i)(2).Text))
            End If
        Next
    End Sub

    ''' <summary>Removes the rows of a ticket before an edit writes them again.</summary>
    Private Sub HapusTiket(ByVal Tiket As String, ByVal Checkin As Boolean)
        If Checkin Then
            ' Detail rows are deleted before their headers.
            EksekusiParam("delete from sysoffice_checkin where TicketNumber=@p0", Tiket)
            EksekusiParam("delete from sysoffice_cargoonly_detail where TicketNumber=@p0", Tiket)
            EksekusiParam("delete from sysoffice_cargoonly where TicketNumber=@p0", Tiket)
        Else
            EksekusiParam("delete from sysoffice_prebooking where TicketNumber=@p0", Tiket)
            EksekusiParam("delete from sysoffice_cargoonly_detail_prebooking where TicketNumber=@p0", Tiket)
            EksekusiParam("delete from sysoffice_cargoonly_prebooking where TicketNumber=@p0", Tiket)
            ' Down payments are kept only for prebookings, so only this branch removes them.
            EksekusiParam("delete from sysoffice_downpayment where ticket_number=@p0", Tiket)
        End If
    End Sub
#End Region

End Class
