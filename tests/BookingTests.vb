Imports ZenneRix

''' <summary>
''' Reservasi jobs 11-14 (booking board, new booking / check-in entry forms, check-in of a
''' prebooking, edits), run from frmUtama's "Reservation" item as a user runs them.
''' </summary>
Public Class BookingTests
    Private ReadOnly Utama As frmUtama
    Private Const Pw As String = "h10a_pw"
    Private Const Agent As String = "H10A Agent"
    Private ReadOnly Hari As String = Format(Now, "yyyy-MM-dd")

    Public Sub New()
        UseLocalServer()
        Utama = Global.ZenneRix.My.MyProject.Forms.frmUtama
        Sql("DELETE FROM sysoffice_user WHERE server_kode='h10a'")
        Sql("INSERT INTO sysoffice_user (server_kode, password, nama_user, status_user, kantor, status_supervisor) VALUES ('h10a', @p0, 'h10a user', 'Reservasi', 'Office Sanur', 'TIDAK')", Pw)
        For Each waktu In {"08:30", "09:30", "12:30", "13:30", "16:00", "17:00"}
            Sql("INSERT INTO sysoffice_trip (str_time) SELECT @p0 FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM sysoffice_trip WHERE str_time=@p0)", waktu)
        Next
        For Each tipe In {"Cash", "Account"}
            Sql("INSERT INTO sysoffice_PaymenType (PaymentType) SELECT @p0 FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM sysoffice_PaymenType WHERE PaymentType=@p0)", tipe)
        Next
        Sql("INSERT INTO sysoffice_country (country) SELECT 'Germany' FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM sysoffice_country WHERE country='Germany')")
        Sql("DELETE FROM sysoffice_agent WHERE nama_agent=@p0", Agent)
        Sql("INSERT INTO sysoffice_agent (nama_agent, alamat, telp, wna_ow_adult_exclude, status_aktif) VALUES (@p0, 'Jl. H10A', '0361', 150000, 'AKTIF')", Agent)
        For Each t In {"sysoffice_prebooking", "sysoffice_checkin"}
            Sql("DELETE FROM " & t & " WHERE Agent=@p0", Agent)
        Next
        Sql("DELETE FROM sysoffice_pendapatan WHERE agent=@p0", Agent)
    End Sub

    Private Function Board() As frmBookingList
        Dialogs(Sub() Utama.Show())
        Utama.txtUsername.EditValue = "h10a"
        Utama.txtPassword.EditValue = Pw
        Dialogs(Sub() Handler(Utama, "btnLogin_ItemClick"))
        Dialogs(Sub() Handler(Utama, "inboxItem_LinkClicked"))
        Dim b = Global.ZenneRix.My.MyProject.Forms.frmBookingList
        b.dtDateDepartFilter.Text = Hari
        b.cmbTimeDepartFilter.Text = Jam
        Dialogs(Sub() Handler(b, "SimpleButton3_Click"))
        Return b
    End Function

    ''' <summary>The departure time the check-in rule allows now (frmUtama's lblJamCheckin).</summary>
    Private ReadOnly Property Jam As String
        Get
            Return If(Utama.lblJamCheckin.Caption, "")
        End Get
    End Property

    Private Function Rows(grid As Object) As DataTable
        Return CType(grid.DataSource, DataTable)
    End Function

    ''' <summary>Fills the entry form's header and one passenger, then saves with the server code.</summary>
    Private Function Isi(f As frmDirectBooking, bookedBy As String, Optional kode As String = Pw) As List(Of String)
        f.cmbAgent.Text = Agent
        f.txtBookedBy.Text = bookedBy
        f.cmbTrip.Text = "Ticket Only (Stay)"
        f.cmbDepart.Text = "Sanur"
        f.dtDateDepart.EditValue = Now
        f.cmbTimeDepart.Text = Jam
        f.cmbPaymentType.Text = "Cash"
        f.txtNamaPass.Text = bookedBy & " pax"
        f.cmbStatusPass.Text = "WNA Adult"
        f.cmbNationality.Text = "Germany"
        Dialogs(Sub() Handler(f, "btnTambahPax_Click"))
        f.txtKodeServer.Text = kode
        Return Dialogs(Sub() Handler(f, "btnSimpan_Click"))
    End Function

    ' Issue 8 / job 12: a new prebooking from "Add Booking" shows on the booking board.
    <Fact>
    Public Sub NewPrebookingShowsOnTheBoard()
        Dim b = Board()
        Dim said As List(Of String) = Nothing
        Dialogs(Sub() Handler(b, "SimpleButton1_Click"), onForm:=Sub(f) said = Isi(CType(f, frmDirectBooking), "h10a new"))
        Assert.Contains(said, Function(m) m.Contains("Simpan Prebooking sukses"))
        Dim tiket = CStr(Scalar("SELECT TicketNumber FROM sysoffice_prebooking WHERE BookedBy='h10a new'"))
        Assert.StartsWith("P", tiket)
        Dialogs(Sub() Handler(b, "SimpleButton3_Click"))
        Assert.Single(Rows(b.GridData).Select("TicketNumber='" & tiket & "'"))
        Assert.Equal(150000.0, CDbl(Scalar("SELECT GrandTotal FROM sysoffice_prebooking WHERE TicketNumber=@p0", tiket)))
    End Sub
End Class
