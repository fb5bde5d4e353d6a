Imports System.Net
Imports System.Net.Sockets
Imports ZenneRix

''' <summary>
''' Reservasi work: cancel, delete, no-show, split, print, passenger info and log, push,
''' Excel export; each run from frmUtama's board on rows made here (tickets *H10B*).
''' </summary>
Public Class ReservasiTests
    ''' <summary>
    ''' The main form is held for the class's lifetime so the board can be opened from it in each
    ''' test, and so the no-show test can check that it takes clicks again afterwards.
    ''' </summary>
    Private ReadOnly Utama As frmUtama
    ''' <summary>
    ''' Papan sets the board's filters to this departure date and time, and the Prebooking and
    ''' Checkin rows use the same values, so the board lists the test's rows.
    ''' </summary>
    Private Const Tanggal As String = "2031-03-15"
    Private Const Jam As String = "09:30"
    ''' <summary>
    ''' Used only as a password: the constructor stores it on the supervisor row, and tests type it
    ''' into frmSupervisor's txtPassword.
    ''' </summary>
    Private Const Spv As String = "h10b_spv"
    ''' <summary>
    ''' Prebooking, Checkin, the revenue row and Pilih all name this agent, and the delete-check-in
    ''' tests read its saldo back by this name.
    ''' </summary>
    Private Const Agent As String = "h10b Agent"

    ''' <summary>
    ''' xUnit builds a new instance for every Fact, so this setup runs before each test and resets
    ''' the users and the agent's balance each time.
    ''' </summary>
    Public Sub New()
        Utama = Helpers.Utama()
        ' Deleting first makes the following plain INSERT repeatable across runs. The user is not
        ' a supervisor, so its password must fail in frmSupervisor.
        Sql("DELETE FROM sysoffice_user WHERE server_kode='h10b_res'")
        Sql("INSERT INTO sysoffice_user (server_kode, password, nama_user, status_user, kantor, status_supervisor) VALUES ('h10b_res', 'h10b_pw', 'h10b Res', 'Reservasi', 'Office Sanur', 'TIDAK')")
        ' frmSupervisor asks CekSupervisor("", password): the supervisor row has an empty code.
        Sql("INSERT INTO sysoffice_user (server_kode, password, nama_user, status_user, kantor, status_supervisor) VALUES ('', @p0, 'h10b Spv', 'Owner', 'Office Sanur', 'YA') ON DUPLICATE KEY UPDATE password=@p0, nama_user='h10b Spv', status_supervisor='YA'", Spv)
        ' Recreating the agent resets its saldo to 100000 before every test, which is the base the
        ' refund asserts add to: 100000 + 25000 gives 125000.
        Sql("DELETE FROM sysoffice_agent WHERE nama_agent=@p0", Agent)
        Sql("INSERT INTO sysoffice_agent (kode_agent, nama_agent, saldo, isCash, isCredit, isAccount, isSaldo) VALUES ('h10b', @p0, 100000, 1, 1, 1, 1)", Agent)
        ' Logs in as the non-supervisor reservation user, whose server code the delete test later
        ' expects in sysoffice_log_hapus.
        Login("h10b_res", "h10b_pw")
    End Sub

    Private Sub Prebooking(tiket As String, Optional nama As String = "h10b Pax", Optional statusReturn As String = "TIDAK", Optional status As String = "WNA Adult", Optional hitung As Integer = 1)
        Sql("INSERT INTO sysoffice_prebooking (BookingDate, TicketNumber, TipeTrip, BookedBy, Agent, numWNA_Adult, Departure, DateDeparture, TimeDeparture, PinPointPickupDep, DropOffDep, status_return, status_cargo, PaymentType, TotalHargaTIket, HargaPickupDepart, TotalHargaExtra, GrandTotal, TicketNumber_Count, PassangerName, Nationality, remark, status, handphone, bank) " &
            "VALUES ('2031-03-01', @p0, 'One Way', 'h10b', @p1, 2, 'Sanur', @p2, @p3, 'Hotel A', 'Hotel B', @p4, 'TIDAK', 'Cash', 300000, 50000, 50000, 350000, @p7, @p5, 'DE', '', @p6, '0812', '')",
            tiket, Agent, Tanggal, Jam, statusReturn, nama, status, hitung)
    End Sub

    ''' <summary>
    ''' Inserts a checked-in ticket with the same fare figures as Prebooking, plus the revenue row
    ''' for it that the cancel and delete tests assert on.
    ''' </summary>
    Private Sub Checkin(tiket As String)
        Sql("INSERT INTO sysoffice_checkin (BookingDate, TicketNumber, TipeTrip, BookedBy, Agent, numWNA_Adult, Departure, DateDeparture, TimeDeparture, PinPointPickupDep, DropOffDep, status_return, status_cargo, PaymentType, TotalHargaTIket, HargaPickupDepart, TotalHargaExtra, GrandTotal, PassangerName, Nationality, remark, handphone, bank, srcServer) " &
            "VALUES ('2031-03-01', @p0, 'One Way', 'h10b', @p1, 2, 'Sanur', @p2, @p3, 'Hotel A', 'Hotel B', 'TIDAK', 'TIDAK', 'Cash', 300000, 50000, 50000, 350000, 'h10b Pax', 'DE', '', '0812', '', 'h10b')",
            tiket, Agent, Tanggal, Jam)
        ' The parameters are written out of order in the SQL but still bind by position: @p0 is
        ' the ticket, @p1 the date and @p2 the agent.
        Sql("INSERT INTO sysoffice_pendapatan (depart_date, ticket_number, agent, nominal_boat) VALUES (@p1, @p0, @p2, 300000)", tiket, Tanggal, Agent)
    End Sub

    ''' <summary>
    ''' Removes every row whose ticket contains the given text, in each table a test touches. A
    ''' substring match is used so that split tickets and return-leg tickets, whose numbers extend
    ''' the original, are removed too. Tests call it both before and after their work, so rows left
    ''' by an earlier failed run do not skew the counts.
    ''' </summary>
    Private Sub Bersihkan(tiket As String)
        For Each t In {"sysoffice_prebooking", "sysoffice_checkin", "sysoffice_checkin_view", "sysoffice_transaksi_cancel", "sysoffice_history_topup", "sysoffice_log_hapus"}
            ' A table name cannot be a bound parameter, so it is concatenated. The names come only
            ' from the fixed array above.
            Sql("DELETE FROM " & t & " WHERE TicketNumber LIKE @p0", "%" & tiket & "%")
        Next
        Sql("DELETE FROM sysoffice_pendapatan WHERE ticket_number LIKE @p0", "%" & tiket & "%")
        ' easy_log is matched exactly because only RePushEasyBookClearsTheLog adds a row there,
        ' under the plain ticket number.
        Sql("DELETE FROM easy_log WHERE ticket_number=@p0", tiket)
    End Sub

    ''' <summary>The board (Reservation nav item) open on the test's departure date and time, as when a user picks a row.</summary>
    Private Sub Papan()
        ' Ensures each trip time exists without creating duplicates, so the board's time filter
        ' can select the test's time; the insert is conditioned on NOT EXISTS.
        For Each waktu In {"08:30", "09:30", "12:30", "13:30", "16:00", "17:00"}
            Sql("INSERT INTO sysoffice_trip (str_time) SELECT @p0 FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM sysoffice_trip WHERE str_time=@p0)", waktu)
        Next
        ' Opens the board the way the main form's navigation link does. Dialogs is what the tests
        ' wrap every form-opening action in.
        Dialogs(Sub() Handler(Utama, "inboxItem_LinkClicked"))
        Dim board = Global.ZenneRix.My.MyProject.Forms.frmBookingList
        ' The filters are set after the board is open, because the default form instance only
        ' exists once the link has shown it.
        board.dtDateDepartFilter.Text = Tanggal
        board.cmbTimeDepartFilter.Text = Jam
    End Sub

    ''' <summary>
    ''' What the board's double-click on the ticket's row sets before it opens frmKonfirm or
    ''' frmKonfirmCheckin (GridData_DoubleClick and GridDataCheckin_DoubleClick of frmBookingList).
    ''' </summary>
    Private Sub Pilih(tiket As String, Optional nama As String = "h10b Pax")
        ' The ticket and the passenger name are copied into every global that the forms read, so
        ' any of frmKonfirm, frmKonfirmCheckin and their child dialogs finds the test's row.
        xTicketNumber = tiket
        TiketNomerQR = tiket
        TiketNomerMember = tiket
        xNamaBerangkat = nama
        NamaMember = nama
        xNamaAgentGlobal = Agent
        ' A zero down payment is set so that a value left by an earlier test cannot carry over
        ' into the cancel or delete amounts.
        GlobalNominalDP = 0
    End Sub

    ''' <summary>A one-message SMTP server on a free loopback port; the program is pointed at it through xPort.</summary>
    Private Class SmtpDengar
        ''' <summary>
        ''' Port 0 makes the operating system pick a free loopback port, so tests running on one
        ''' machine do not collide.
        ''' </summary>
        Private ReadOnly Listener As New TcpListener(IPAddress.Loopback, 0)
        ''' <summary>
        ''' Written by the background thread and polled by the test thread through Tunggu. It holds
        ''' only the DATA body lines, each ended with a line feed.
        ''' </summary>
        Public Pesan As String = ""
        Public Sub New()
            Listener.Start()
            ' The program's mail globals are pointed at this listener before the thread starts, so
            ' a mail sent during the test reaches it.
            Module1.xSMPT = "127.0.0.1"
            Module1.xPort = CType(Listener.LocalEndpoint, IPEndPoint).Port
            ' A background thread does not keep the test process alive if no client ever connects
            ' and AcceptTcpClient keeps waiting.
            Dim t As New Threading.Thread(AddressOf Layani) With {.IsBackground = True}
            t.Start()
        End Sub
        ''' <summary>
        ''' Serves exactly one connection. It sends the 220 greeting and answers 250 to every
        ''' command. DATA switches to collecting lines until a lone ".", and QUIT or a closed stream
        ''' ends the session.
        ''' </summary>
        Private Sub Layani()
            Try
                ' AutoFlush pushes each reply out at once, and CRLF line ends are what SMTP
                ' clients expect.
                Using c = Listener.AcceptTcpClient(), s = c.GetStream(), r As New IO.StreamReader(s), w As New IO.StreamWriter(s) With {.AutoFlush = True, .NewLine = vbCrLf}
                    w.WriteLine("220 h10b")
                    Dim data = False
                    Do
                        Dim baris = r.ReadLine()
                        If baris Is Nothing Then Exit Do
                        If data Then
                            ' A line holding only "." ends the message body, as in SMTP. Lines
                            ' before it are stored as they come, without undoing dot-stuffing.
                            If baris = "." Then
                                data = False
                                w.WriteLine("250 ok")
                            Else
                                Pesan &= baris & vbLf
                            End If
                        ElseIf baris.StartsWith("DATA") Then
                            data = True
                            w.WriteLine("354 go")
                        ElseIf baris.StartsWith("QUIT") Then
                            w.WriteLine("221 bye")
                            Exit Do
                        Else
                            ' Every other command (EHLO, MAIL FROM, RCPT TO and so on) is accepted
                            ' with 250, so any address is accepted.
                            w.WriteLine("250 ok")
                        End If
                    Loop
                End Using
            Catch
            End Try
            ' The listener is stopped after the one session, so the port is freed and no further
            ' connection is served.
            Listener.Stop()
        End Sub
    End Class

    ''' <summary>
    ''' Polls the condition up to 50 times, 100 ms apart, so it gives the background mail about five
    ''' seconds before returning False.
    ''' </summary>
    Private Function Tunggu(f As Func(Of Boolean)) As Boolean
        For i = 1 To 50
            If f() Then Return True
            Threading.Thread.Sleep(100)
        Next
        Return False
    End Function

    ' frmKonfirm "Cancelation" -> frmCancel: cancel row, CANCEL remark, check-in and revenue rows, mail.
    <Fact>
    Public Sub CancelPrebookingWritesTheCancelAndMailsIt()
        ' Each test uses its own ticket number, so cleanup by substring in one test does not
        ' delete another test's rows.
        Const tiket = "SH10B1501"
        Bersihkan(tiket)
        Prebooking(tiket)
        ' The SMTP listener must exist before the cancel is saved, because the program reads the
        ' host and port when it sends the mail.
        Dim smtp As New SmtpDengar()
        Papan()
        Pilih(tiket)
        Dim konfirm = Global.ZenneRix.My.MyProject.Forms.frmKonfirm
        ' The forms are shown through Dialogs, which returns what was shown; the assert checks
        ' that this button opened the cancel dialog.
        Assert.Contains("frmCancel", Dialogs(Sub() Handler(konfirm, "SimpleButton2_Click")))
        Dim cancel = Global.ZenneRix.My.MyProject.Forms.frmCancel
        ' The cancel dialog opens pre-filled with 50,000, formatted with a thousands separator.
        Assert.Equal("50,000", Member(cancel, "txtNominal").Text)
        ' The cancel dialog takes the logged-in user's own password, not the supervisor's.
        Member(cancel, "txtKodeServer").Text = "h10b_pw"
        Member(cancel, "txtNominal").Text = "80000"
        Member(cancel, "cmbPaymentType").Text = "Cash"
        Dim said = Dialogs(Sub() Handler(cancel, "btnSimpanCancel_Click"))
        ' The saved amount is the one typed in (80000), not the proposed 50,000.
        Assert.Contains(said, Function(m) m.Contains("cancel sukses"))
        Assert.Equal(80000.0, CDbl(Scalar("SELECT nominal_cancel FROM sysoffice_transaksi_cancel WHERE TicketNumber=@p0", tiket)))
        Assert.Equal("CANCEL", Scalar("SELECT remark FROM sysoffice_prebooking WHERE TicketNumber=@p0", tiket))
        ' Cancelling a prebooking also leaves one check-in row and one revenue row for the ticket,
        ' as the asserts expect.
        Assert.Equal(1L, CLng(Scalar("SELECT count(*) FROM sysoffice_checkin WHERE TicketNumber=@p0", tiket)))
        Assert.Equal(1L, CLng(Scalar("SELECT count(*) FROM sysoffice_pendapatan WHERE ticket_number=@p0", tiket)))
        ' The mail is sent asynchronously, so it is waited for rather than checked at once. The
        ' message shows what did arrive if the wait times out.
        Assert.True(Tunggu(Function() smtp.Pesan.Contains(tiket)), "no mail arrived: " & smtp.Pesan)
        Assert.Contains("Transaksi Cancel", smtp.Pesan)
        Bersihkan(tiket)
    End Sub

    ' frmKonfirmCheckin "Cancellation" -> frmSupervisor -> frmCancelPasCheckin.
    <Fact>
    Public Sub CancelCheckinThroughTheSupervisor()
        Const tiket = "SH10B1502"
        Bersihkan(tiket)
        ' A check-in row is used here, because this path starts from frmKonfirmCheckin rather than
        ' frmKonfirm.
        Checkin(tiket)
        Dim smtp As New SmtpDengar()
        Papan()
        Pilih(tiket)
        Dim konfirm = Global.ZenneRix.My.MyProject.Forms.frmKonfirmCheckin
        Assert.Contains("frmSupervisor", Dialogs(Sub() Handler(konfirm, "btnCancellation_Click")))
        Dim sup = Global.ZenneRix.My.MyProject.Forms.frmSupervisor
        ' The supervisor row stored by the constructor has this password, so verification passes
        ' and the cancel form opens.
        Member(sup, "txtPassword").Text = Spv
        Assert.Contains("frmCancelPasCheckin", Dialogs(Sub() Handler(sup, "btnVerifikasi_Click")))
        Dim cancel = Global.ZenneRix.My.MyProject.Forms.frmCancelPasCheckin
        Member(cancel, "txtNominal").Text = "70000"
        ' The payment type chosen here ends up in both PaymentType and PaymentTypeExtra of the
        ' check-in, hence the "Credit Credit" expected below.
        Member(cancel, "cmbPaymentType").Text = "Credit"
        Dim said = Dialogs(Sub() Handler(cancel, "btnSimpanCancel_Click"))
        Assert.Contains(said, Function(m) m.Contains("cancel sukses"))
        Assert.Equal(70000.0, CDbl(Scalar("SELECT nominal_cancel FROM sysoffice_transaksi_cancel WHERE TicketNumber=@p0", tiket)))
        Assert.Equal("CANCEL", Scalar("SELECT remark FROM sysoffice_checkin WHERE TicketNumber=@p0", tiket))
        ' The refund on the check-in row equals the typed cancel amount, 70000.
        Assert.Equal(70000.0, CDbl(Scalar("SELECT nominal_refund FROM sysoffice_checkin WHERE TicketNumber=@p0", tiket)))
        Assert.Equal("Credit Credit", Scalar("SELECT concat(PaymentType, ' ', PaymentTypeExtra) FROM sysoffice_checkin WHERE TicketNumber=@p0", tiket))
        ' The asserts expect a cancellation fee of 20000 on the ticket's revenue row.
        Assert.Equal(20000.0, CDbl(Scalar("SELECT nominal_cancellatin_fee FROM sysoffice_pendapatan WHERE ticket_number=@p0", tiket)))
        Assert.True(Tunggu(Function() smtp.Pesan.Contains(tiket)), "no mail arrived: " & smtp.Pesan)
        Bersihkan(tiket)
    End Sub

    ' frmKonfirm "Hapus" -> frmKonfirmHapusPrebooking; a wrong password is refused, the right one deletes and logs.
    <Fact>
    Public Sub DeletePrebookingNeedsAPassword()
        Const tiket = "SH10B1601"
        Bersihkan(tiket)
        Prebooking(tiket)
        ' A zero down-payment row is added so the test can show that deleting the prebooking also
        ' removes the ticket's down payment.
        Sql("INSERT INTO sysoffice_downpayment (ticket_number, nominal) VALUES (@p0, 0)", tiket)
        Papan()
        Pilih(tiket)
        Dim konfirm = Global.ZenneRix.My.MyProject.Forms.frmKonfirm
        Assert.Contains("frmKonfirmHapusPrebooking", Dialogs(Sub() Handler(konfirm, "SimpleButton3_Click")))
        Dim hapus = Global.ZenneRix.My.MyProject.Forms.frmKonfirmHapusPrebooking
        ' A wrong password must show a message containing "salah" and leave the prebooking in
        ' place, as checked next.
        Member(hapus, "txtPassword").Text = "h10b_wrong"
        Assert.Contains(Dialogs(Sub() Handler(hapus, "btnVerifikasi_Click")), Function(m) m.Contains("salah"))
        Assert.Equal(1L, CLng(Scalar("SELECT count(*) FROM sysoffice_prebooking WHERE TicketNumber=@p0", tiket)))
        ' The same dialog is reused with the logged-in user's password, which deletes the row.
        Member(hapus, "txtPassword").Text = "h10b_pw"
        Assert.Contains(Dialogs(Sub() Handler(hapus, "btnVerifikasi_Click")), Function(m) m.Contains("sukses"))
        Assert.Equal(0L, CLng(Scalar("SELECT count(*) FROM sysoffice_prebooking WHERE TicketNumber=@p0", tiket)))
        Assert.Equal(0L, CLng(Scalar("SELECT count(*) FROM sysoffice_downpayment WHERE ticket_number=@p0", tiket)))
        ' The delete log records the logged-in user's server code, set by Login in the
        ' constructor.
        Assert.Equal("h10b_res", Scalar("SELECT server_kode FROM sysoffice_log_hapus WHERE TicketNumber=@p0", tiket))
        ' The activity log is cleared by ticket here because Bersihkan does not touch
        ' sysoffice_log.
        Sql("DELETE FROM sysoffice_log WHERE aktivitas LIKE @p0", "%" & tiket & "%")
        Bersihkan(tiket)
    End Sub

    ' frmKonfirmCheckin "Hapus" -> frmSupervisor: check-in gone, saldo used by it refunded, reason and logs kept.
    <Fact>
    Public Sub DeleteCheckinRefundsTheSaldo()
        Const tiket = "SH10B1602"
        Bersihkan(tiket)
        Checkin(tiket)
        ' Removes a reason left by an earlier run, so the count of exactly one saved reason below
        ' holds.
        Sql("DELETE FROM sysoffice_alasan WHERE alasan='h10b salah input'")
        ' This top-up history row records 25000 taken from the agent's saldo for the ticket.
        ' Deleting the check-in must give it back, so 100000 becomes 125000.
        Sql("INSERT INTO sysoffice_history_topup (TicketNumber, nama_agent, tanggal, SaldoOut, note) VALUES (@p0, @p1, '2031-03-01', 25000, 'h10b')", tiket, Agent)
        Papan()
        Pilih(tiket)
        Dim konfirm = Global.ZenneRix.My.MyProject.Forms.frmKonfirmCheckin
        Assert.Contains("frmSupervisor", Dialogs(Sub() Handler(konfirm, "SimpleButton5_Click")))
        Dim sup = Global.ZenneRix.My.MyProject.Forms.frmSupervisor
        Member(sup, "txtPassword").Text = Spv
        ' The typed reason must be saved once in sysoffice_alasan, and the delete is logged as
        ' coming from a Check-In.
        Member(sup, "txtAlasan").Text = "h10b salah input"
        Dialogs(Sub() Handler(sup, "btnVerifikasi_Click"))
        Assert.Equal(0L, CLng(Scalar("SELECT count(*) FROM sysoffice_checkin WHERE TicketNumber=@p0", tiket)))
        ' Deleting a check-in also removes its revenue row, unlike a cancel, which keeps it.
        Assert.Equal(0L, CLng(Scalar("SELECT count(*) FROM sysoffice_pendapatan WHERE ticket_number=@p0", tiket)))
        Assert.Equal(125000.0, CDbl(Scalar("SELECT saldo FROM sysoffice_agent WHERE nama_agent=@p0", Agent)))
        Assert.Equal(1L, CLng(Scalar("SELECT count(*) FROM sysoffice_alasan WHERE alasan='h10b salah input'")))
        Assert.Equal(1L, CLng(Scalar("SELECT count(*) FROM sysoffice_log_hapus WHERE TicketNumber=@p0 AND dariTransaksi='Check-In'", tiket)))
        Sql("DELETE FROM sysoffice_alasan WHERE alasan='h10b salah input'")
        Bersihkan(tiket)
    End Sub

    ' On an Indonesian Windows (comma decimals) a saldo refund with cents is refunded whole, and the owner is told.
    <Fact>
    Public Sub DeleteCheckinRefundsCentsUnderCommaCultureAndTellsTheOwner()
        Const tiket = "SH10B1604"
        Bersihkan(tiket)
        Checkin(tiket)
        Sql("DELETE FROM sysoffice_log_owner WHERE rincian LIKE @p0", "%" & tiket & "%")
        ' A balance with cents (25000.5) is used, so a comma-decimal culture could misread the
        ' amount. The expected result is 100000 + 25000.5 = 125000.5, both in the agent's saldo
        ' and in the newest history row's SisaSaldo.
        Sql("INSERT INTO sysoffice_history_topup (TicketNumber, nama_agent, tanggal, SaldoOut, note) VALUES (@p0, @p1, '2031-03-01', 25000.5, 'h10b')", tiket, Agent)
        Papan()
        Pilih(tiket)
        Dim konfirm = Global.ZenneRix.My.MyProject.Forms.frmKonfirmCheckin
        Assert.Contains("frmSupervisor", Dialogs(Sub() Handler(konfirm, "SimpleButton5_Click")))
        Dim sup = Global.ZenneRix.My.MyProject.Forms.frmSupervisor
        Member(sup, "txtPassword").Text = Spv
        ' Left empty, so this path runs without a reason.
        Member(sup, "txtAlasan").Text = ""
        Dim budaya = Threading.Thread.CurrentThread.CurrentCulture
        ' The id-ID culture uses a comma as the decimal separator. It is set only around the click
        ' and restored in Finally, so the culture does not leak into other tests on this thread.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("id-ID")
        Try
            Dialogs(Sub() Handler(sup, "btnVerifikasi_Click"))
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = budaya
        End Try
        Assert.Equal(125000.5, CDbl(Scalar("SELECT saldo FROM sysoffice_agent WHERE nama_agent=@p0", Agent)))
        ' ORDER BY kode_history DESC LIMIT 1 picks the refund's history row, which is added after
        ' the one inserted above.
        Assert.Equal(125000.5, CDbl(Scalar("SELECT SisaSaldo FROM sysoffice_history_topup WHERE TicketNumber=@p0 ORDER BY kode_history DESC LIMIT 1", tiket)))
        ' Exactly one owner-log entry of type 'Hapus Check-In' must mention the ticket.
        Assert.Equal(1L, CLng(Scalar("SELECT count(*) FROM sysoffice_log_owner WHERE statusnya='Hapus Check-In' AND rincian LIKE @p0", "%" & tiket & "%")))
        Sql("DELETE FROM sysoffice_log_owner WHERE rincian LIKE @p0", "%" & tiket & "%")
        Bersihkan(tiket)
    End Sub

    ' A wrong supervisor password deletes nothing.
    <Fact>
    Public Sub SupervisorRefusesAWrongPassword()
        Const tiket = "SH10B1603"
        Bersihkan(tiket)
        Checkin(tiket)
        ' The board and frmKonfirmCheckin are skipped here. The two globals that frmSupervisor
        ' reads are set directly, and NextForm selects the delete-check-in action.
        xTicketNumber = tiket
        NextForm = "Hapus Checkin"
        Dim sup = Global.ZenneRix.My.MyProject.Forms.frmSupervisor
        ' This is the non-supervisor user's valid password, so the test shows that a password must
        ' belong to a supervisor row.
        Member(sup, "txtPassword").Text = "h10b_pw"
        Assert.Contains(Dialogs(Sub() Handler(sup, "btnVerifikasi_Click")), Function(m) m.Contains("Salah"))
        Assert.Equal(1L, CLng(Scalar("SELECT count(*) FROM sysoffice_checkin WHERE TicketNumber=@p0", tiket)))
        Bersihkan(tiket)
    End Sub

    ' frmKonfirm "Tidak Berangkat" -> frmKonfirmTidakBerangkat.
    <Fact>
    Public Sub NoShowZeroesThePax()
        Const tiket = "SH10B1701"
        Bersihkan(tiket)
        Prebooking(tiket, "h10b Noshow")
        Papan()
        Pilih(tiket, "h10b Noshow")
        Dim konfirm = Global.ZenneRix.My.MyProject.Forms.frmKonfirm
        ' Saved in the shown dialog, which ends itself (Me.Dispose()); frmUtama takes clicks again.
        Dim said = Dialogs(Sub() Handler(konfirm, "SimpleButton5_Click"), onForm:=Sub(tb)
                                                                            Member(tb, "txtAlasan").Text = "h10b tidak datang"
                                                                            Handler(tb, "btnVerifikasi_Click")
                                                                        End Sub)
        Assert.Contains("frmKonfirmTidakBerangkat", said)
        ' Shows that the main form is enabled again after the dialog closed itself.
        Assert.True(Utama.Enabled)
        Assert.Equal("h10b tidak datang", Scalar("SELECT remark FROM sysoffice_prebooking WHERE TicketNumber=@p0", tiket))
        ' The passenger count (2 WNA adults from Prebooking) is appended to the name as "(2)"
        ' before the count is set to zero.
        Assert.Equal("h10b Noshow (2)", Scalar("SELECT PassangerName FROM sysoffice_prebooking WHERE TicketNumber=@p0", tiket))
        Assert.Equal(0, CInt(Scalar("SELECT numWNA_Adult FROM sysoffice_prebooking WHERE TicketNumber=@p0", tiket)))
        Bersihkan(tiket)
    End Sub

    ' frmKonfirm "Split Ticket" -> frmSplitTicket: rows moved to another date become their own ticket.
    <Fact>
    Public Sub SplitTicketByDate()
        Const tiket = "SH10B1801"
        ' The cleanup runs without the leading S because split tickets are numbered H10B1801…. The
        ' substring match then catches both the original ticket and every split ticket.
        Bersihkan(tiket.Substring(1))
        Prebooking(tiket, "h10b One", hitung:=1)
        ' Two rows under one ticket, counted 1 and 2, give the split grid two rows.
        Prebooking(tiket, "h10b Two", hitung:=2)
        Papan()
        Pilih(tiket)
        Dim konfirm = Global.ZenneRix.My.MyProject.Forms.frmKonfirm
        Assert.Contains("frmSplitTicket", Dialogs(Sub() Handler(konfirm, "btnSplitTicket_Click")))
        Dim split = Global.ZenneRix.My.MyProject.Forms.frmSplitTicket
        Dim view = Member(split, "GridView1")
        Assert.Equal(2, view.RowCount)
        ' The row is located by name in column 1 rather than by index, because the grid's row
        ' order is not fixed.
        Dim baris = Enumerable.Range(0, 2).First(Function(i) CStr(view.GetRowCellValue(i, view.Columns(1))) = "h10b Two")
        ' Column 3 holds the row's date. Giving it a different date is what moves the row to its
        ' own ticket.
        view.SetRowCellValue(baris, view.Columns(3), "2031-03-20")
        Dialogs(Sub() Handler(split, "btnSimpanBooking_Click"))
        Dim tiketTwo = CStr(Scalar("SELECT TicketNumber FROM sysoffice_prebooking WHERE PassangerName='h10b Two'"))
        Dim tiketOne = CStr(Scalar("SELECT TicketNumber FROM sysoffice_prebooking WHERE PassangerName='h10b One'"))
        Assert.StartsWith("H10B1801", tiketTwo)
        Assert.NotEqual(tiketOne, tiketTwo)
        ' Only the moved row takes the new date, and its adult count is 1 rather than the 2 that
        ' Prebooking stored.
        Assert.Equal("2031-03-20", Scalar("SELECT DateDeparture FROM sysoffice_prebooking WHERE PassangerName='h10b Two'"))
        Assert.Equal(1, CInt(Scalar("SELECT numWNA_Adult FROM sysoffice_prebooking WHERE PassangerName='h10b Two'")))
        Bersihkan(tiket.Substring(1))
    End Sub

    ' A split into six dates gives six tickets, suffixed A to F.
    <Fact>
    Public Sub SplitTicketIntoSixDates()
        Const tiket = "SH10B1802"
        Bersihkan(tiket.Substring(1))
        For k = 1 To 6
            ' Six rows are counted 1 to 6, one per passenger name.
            Prebooking(tiket, "h10b Grup" & k, hitung:=k)
        Next
        Papan()
        Pilih(tiket)
        Dialogs(Sub() Handler(Global.ZenneRix.My.MyProject.Forms.frmKonfirm, "btnSplitTicket_Click"))
        Dim split = Global.ZenneRix.My.MyProject.Forms.frmSplitTicket
        Dim view = Member(split, "GridView1")
        For x = 0 To view.RowCount - 1
            ' The row index is appended as the last digit of the day, so rows 0 to 5 get six
            ' different days and each becomes its own ticket.
            view.SetRowCellValue(x, view.Columns(3), "2031-03-2" & x)
        Next
        Dialogs(Sub() Handler(split, "btnSimpanBooking_Click"))
        ' DISTINCT over the ticket numbers expects one ticket per date, lettered A to F in order.
        Assert.Equal("H10B1802A,H10B1802B,H10B1802C,H10B1802D,H10B1802E,H10B1802F",
                     Scalar("SELECT GROUP_CONCAT(DISTINCT TicketNumber ORDER BY TicketNumber) FROM sysoffice_prebooking WHERE PassangerName LIKE 'h10b Grup%'"))
        Bersihkan(tiket.Substring(1))
    End Sub

    ' The rows of a new ticket are counted 1, 2, ... whatever their old counts' order.
    <Fact>
    Public Sub SplitTicketRecountsTheRows()
        Const tiket = "SH10B1803"
        Bersihkan(tiket.Substring(1))
        ' The counts are given out of order (3, 2, 1), and the row counted 3 is the one moved
        ' away.
        Prebooking(tiket, "h10b Moves", hitung:=3)
        Prebooking(tiket, "h10b Stays", hitung:=2)
        Prebooking(tiket, "h10b Also", hitung:=1)
        Papan()
        Pilih(tiket)
        Dialogs(Sub() Handler(Global.ZenneRix.My.MyProject.Forms.frmKonfirm, "btnSplitTicket_Click"))
        Dim split = Global.ZenneRix.My.MyProject.Forms.frmSplitTicket
        Dim view = Member(split, "GridView1")
        Dim baris = Enumerable.Range(0, 3).First(Function(i) CStr(view.GetRowCellValue(i, view.Columns(1))) = "h10b Moves")
        view.SetRowCellValue(baris, view.Columns(3), "2031-03-20")
        Dialogs(Sub() Handler(split, "btnSimpanBooking_Click"))
        ' The subquery finds the ticket the remaining rows stay on. Their counts must run 1,2 with
        ' no gap left by the moved row.
        Assert.Equal("1,2", Scalar("SELECT GROUP_CONCAT(TicketNumber_Count ORDER BY TicketNumber_Count) FROM sysoffice_prebooking WHERE TicketNumber=(SELECT TicketNumber FROM sysoffice_prebooking WHERE PassangerName='h10b Stays')"))
        Bersihkan(tiket.Substring(1))
    End Sub

    ' frmKonfirmCheckin "Re-Print" -> frmSupervisor -> rptPrintCheckinReprint shows the ticket's check-in row.
    <Fact>
    Public Sub ReprintShowsTheCheckinOnTheReport()
        Const tiket = "SH10B1901"
        Bersihkan(tiket)
        Checkin(tiket)
        ' No board is opened here; Pilih alone sets the globals that frmKonfirmCheckin reads.
        Pilih(tiket)
        Dim konfirm = Global.ZenneRix.My.MyProject.Forms.frmKonfirmCheckin
        Assert.Contains("frmSupervisor", Dialogs(Sub() Handler(konfirm, "SimpleButton3_Click")))
        Dim sup = Global.ZenneRix.My.MyProject.Forms.frmSupervisor
        Member(sup, "txtPassword").Text = Spv
        Dim baris As New List(Of String)
        ' The file is deleted first, so the later read proves the PDF was written by this print.
        IO.File.Delete("E:\boarding.pdf")
        Dim said = Dialogs(Sub() Handler(sup, "btnVerifikasi_Click"), onForm:=Sub(f)
                                                                          Dim viewer = CType(Member(f, "ReportViewer1"), Microsoft.Reporting.WinForms.ReportViewer)
                                                                          ' Reads the ticket numbers bound to the report's
                                                                          ' first data source, to check that only this
                                                                          ' ticket's check-in row is shown.
                                                                          For Each r As DataRowView In CType(viewer.LocalReport.DataSources(0).Value, BindingSource)
                                                                              baris.Add(CStr(r("TicketNumber")))
                                                                          Next
                                                                          ' "Cetak" saves the report's PDF and prints it, and returns.
                                                                          Handler(f, "SimpleButton3_Click")
                                                                          ' A click into the report's grid.
                                                                          Assert.True(CType(viewer.Controls(0), TabControl).SelectedTab.Controls(0).Focus())
                                                                      End Sub)
        Assert.Contains("rptPrintCheckinReprint", said)
        ' Exactly one row, for this ticket.
        Assert.Equal({tiket}, baris.ToArray())
        Dim isi = IO.File.ReadAllText("E:\boarding.pdf")
        ' The file must start with the PDF header and contain the ticket number as text.
        Assert.StartsWith("%PDF", isi)
        Assert.Contains(tiket, isi)
        ' A second re-print, after the click into the grid, shows the report again.
        Dialogs(Sub() Handler(konfirm, "SimpleButton3_Click"))
        ' The default frmSupervisor instance is fetched again rather than reusing sup, which
        ' belongs to the earlier dialog.
        Member(Global.ZenneRix.My.MyProject.Forms.frmSupervisor, "txtPassword").Text = Spv
        Assert.Contains("rptPrintCheckinReprint", Dialogs(Sub() Handler(Global.ZenneRix.My.MyProject.Forms.frmSupervisor, "btnVerifikasi_Click")))
        Bersihkan(tiket)
    End Sub

    ' frmKonfirm "Print" (frmCetakPrebooking, MS Access staging), frmKonfirmCheckin "Print DROP"
    ' (frmCetakDropSatuan) and the board's passenger list (frmPrintPassengerList, both SQL Server
    ' staging) load up to their host and stop there.
    <Fact>
    Public Sub PrintsStagedElsewhereStopAtTheirHost()
        ' Only the globals are set; each load below is expected to stop with the given exception
        ' rather than show a report.
        Pilih("SH10B1902")
        ' Each form is created with New, so its Load handler runs on a fresh instance rather than
        ' the default one.
        Assert.Throws(Of NotImplementedException)(Sub() Handler(New frmCetakPrebooking(), "frmCetakPrebooking_Load"))
        Assert.Throws(Of Data.SqlClient.SqlException)(Sub() Handler(New frmCetakDropSatuan(), "frmCetakDropSatuan_Load"))
        Assert.Throws(Of Data.SqlClient.SqlException)(Sub() Handler(New frmPrintPassengerList(), "frmPrintPassengerList_Load"))
    End Sub

    ' frmKonfirm "View Info" -> frmInfoPassenger shows the trip, return leg included.
    <Fact>
    Public Sub PassengerInfoShowsBothLegs()
        Const tiket = "SH10B2001"
        Bersihkan(tiket)
        Prebooking(tiket, statusReturn:="YA")
        ' The return leg is stored as a second prebooking row whose ticket number is the original
        ' with "0" appended. Bersihkan's substring match removes it too.
        Sql("INSERT INTO sysoffice_prebooking (TicketNumber, Departure, DateDeparture, TimeDeparture, PinPointPickupDep, DropOffDep, remark) VALUES (@p0, 'Lembongan', '2031-03-18', '16:00', 'Hotel B', 'Hotel A', '')", tiket & "0")
        Pilih(tiket)
        Dim konfirm = Global.ZenneRix.My.MyProject.Forms.frmKonfirm
        Dim memo = ""
        ' The memo text is read while frmInfoPassenger is shown, because it is only filled then.
        Dim said = Dialogs(Sub() Handler(konfirm, "btnPrintAll_Click"), onForm:=Sub(f) memo = Member(f, "txtmemo").Text)
        Assert.Contains("frmInfoPassenger", said)
        Assert.Contains("Agent  :  " & Agent, memo)
        ' This departure date belongs to the return-leg row, which shows that the memo includes
        ' the return leg.
        Assert.Contains("Date Departure  :  2031-03-18", memo)
        Bersihkan(tiket)
    End Sub

    ' frmKonfirmCheckin "CheckIn Log" -> frmLogCheckin lists the ticket's log; the detail page opens only for an edited ticket.
    <Fact>
    Public Sub CheckinLogOpensDetailsOnlyAfterAnEdit()
        Const tiket = "SH10B2002"
        Bersihkan(tiket)
        Checkin(tiket)
        ' Removes log rows from earlier runs, so the grid holds exactly the rows inserted here.
        Sql("DELETE FROM sysoffice_log WHERE aktivitas LIKE @p0", "%" & tiket & "%")
        Sql("INSERT INTO sysoffice_log (tanggal, server_kode, nama_user, aktivitas) VALUES (now(), 'h10b_res', 'h10b Res', @p0)", "Check-In, No. Tiket : " & tiket)
        Pilih(tiket)
        Dim konfirm = Global.ZenneRix.My.MyProject.Forms.frmKonfirmCheckin
        ' Set from inside the onForm callback. The closure writes to this local, so the count
        ' survives after Dialogs returns.
        Dim baris = -1
        Dim logForm = Global.ZenneRix.My.MyProject.Forms.frmLogCheckin
        ' Each call opens the log form, records its row count, and then double-clicks the grid.
        ' The names of the forms shown by both steps are joined, so the caller can check whether
        ' frmCheckinLogDetails appeared.
        Dim buka = Function()
                       Dim dibuka = Dialogs(Sub() Handler(konfirm, "btnLogCheckin_Click"), onForm:=Sub(f) baris = Member(f, "GridView1").RowCount)
                       Return dibuka.Concat(Dialogs(Sub() Handler(logForm, "GridData_DoubleClick"))).ToList()
                   End Function
        Assert.Contains("frmLogCheckin", buka())
        Assert.Equal(1, baris)
        ' A plain check-in log opens no detail page and leaves the link empty.
        Assert.Equal("", LinkURLLog)
        ' Adding an "Edit Check-In" entry makes two log rows and enables the detail page, with a
        ' link ending in the ticket.
        Sql("INSERT INTO sysoffice_log (tanggal, server_kode, nama_user, aktivitas) VALUES (now(), 'h10b_res', 'h10b Res', @p0)", "Edit Check-In, No. Tiket : " & tiket)
        Assert.Contains("frmCheckinLogDetails", buka())
        Assert.Equal(2, baris)
        Assert.EndsWith("tiket=" & tiket, LinkURLLog)
        Sql("DELETE FROM sysoffice_log WHERE aktivitas LIKE @p0", "%" & tiket & "%")
        Bersihkan(tiket)
    End Sub

    ' frmKonfirmCheckin "Re-Push Easybook" clears the ticket's easy_log row so the push sends it again.
    <Fact>
    Public Sub RePushEasyBookClearsTheLog()
        Const tiket = "SH10B2101"
        Bersihkan(tiket)
        Checkin(tiket)
        ' The ticket is marked in easy_log; the button must delete that row so the next push picks
        ' the ticket up again.
        Sql("INSERT INTO easy_log (ticket_number, tanggal) VALUES (@p0, now())", tiket)
        Pilih(tiket)
        Dim konfirm = Global.ZenneRix.My.MyProject.Forms.frmKonfirmCheckin
        Assert.Contains(Dialogs(Sub() Handler(konfirm, "btnEasyBook_Click")), Function(m) m.Contains("EasyBook sukses"))
        Assert.Equal(0L, CLng(Scalar("SELECT count(*) FROM easy_log WHERE ticket_number=@p0", tiket)))
        Bersihkan(tiket)
    End Sub

    ' Board "GDrive" -> frmGoogleDrivePrebooking writes one workbook per departure time with that time's rows.
    <Fact>
    Public Sub ExportWritesTheRowsPerDepartureTime()
        ' Day 28 exists in every month, so the current month's date is always valid and falls in
        ' the file named after this month.
        Dim hari = Format(Now, "yyyy-MM") & "-28"
        Sql("DELETE FROM sysoffice_prebooking WHERE TicketNumber IN ('SH10B2201', 'SH10B2202')")
        Sql("DELETE FROM sysoffice_checkin WHERE TicketNumber='SH10B2203'")
        Sql("INSERT INTO sysoffice_prebooking (TicketNumber, PassangerName, DateDeparture, TimeDeparture, TicketNumber_Count, numWNA_Adult, numWNA_Child, numWNI_Adult, numWNI_Child, numFOC, numGuide, NumBaby, remark) VALUES ('SH10B2201', 'h10b Pagi', @p0, '08:30', 1, 2, 0, 0, 0, 0, 0, 0, ''), ('SH10B2202', 'h10b Sore', @p0, '16:00', 1, 1, 0, 0, 0, 0, 0, 0, '')", hari)
        ' A checked-in row is added at the same time as the morning prebooking, so the export must
        ' merge both tables into that time's workbook.
        Sql("INSERT INTO sysoffice_checkin (TicketNumber, PassangerName, DateDeparture, TimeDeparture, TicketNumber_Count, numWNA_Adult, remark, srcServer) VALUES ('SH10B2203', 'h10b Sudah', @p0, '08:30', 1, 3, '', 'h10b')", hari)
        Dim gd = Global.ZenneRix.My.MyProject.Forms.frmGoogleDrivePrebooking
        Assert.Contains("frmGoogleDrivePrebooking", Dialogs(Sub() gd.ShowDialog()))
        Dialogs(Sub() Handler(gd, "SimpleButton1_Click"))
        ' Builds the file name from the culture's month name and the year. The time is prefixed
        ' without its colon, giving "0830 …" and "1600 …".
        Dim bulan = Now.ToString("MMMM") & " - " & Now.ToString("yyyy") & ".xlsx"
        Dim pagi = IO.File.ReadAllText("E:\0830 " & bulan)
        Assert.Contains("h10b Sudah", pagi)
        Assert.Contains("h10b Pagi", pagi)
        ' Each workbook holds only its own time's rows, so the afternoon passenger must be absent
        ' from the morning file.
        Assert.DoesNotContain("h10b Sore", pagi)
        Assert.Contains("h10b Sore", IO.File.ReadAllText("E:\1600 " & bulan))
        ' Another month and year picked in the boxes give that month's rows and file name (the
        ' row reuses ticket SH10B2202, so the cleanup below removes it).
        Sql("INSERT INTO sysoffice_prebooking (TicketNumber, PassangerName, DateDeparture, TimeDeparture, TicketNumber_Count, numWNA_Adult, numWNA_Child, numWNI_Adult, numWNI_Child, numFOC, numGuide, NumBaby, remark) VALUES ('SH10B2202', 'h10b Feb', '2031-02-28', '08:30', 1, 1, 0, 0, 0, 0, 0, 0, '')")
        Dim feb = "E:\0830 " & New Date(2031, 2, 1).ToString("MMMM") & " - 2031.xlsx"
        ' The path is deleted with forward slashes, which Windows also accepts, so a stale file
        ' cannot satisfy the assert below.
        IO.File.Delete(feb.Replace("\", "/"))
        ' Index 1 selects the month whose file name is built in feb above, and the year box
        ' selects that year.
        gd.cmbBulan.SelectedIndex = 1
        gd.cmbTahun.Text = "2031"
        Dialogs(Sub() Handler(gd, "SimpleButton1_Click"))
        Assert.Contains("h10b Feb", IO.File.ReadAllText(feb))
        ' This also removes the reused SH10B2202 row added for the second export, since both rows
        ' share that ticket number.
        Sql("DELETE FROM sysoffice_prebooking WHERE TicketNumber IN ('SH10B2201', 'SH10B2202')")
        Sql("DELETE FROM sysoffice_checkin WHERE TicketNumber='SH10B2203'")
    End Sub
End Class
