Imports ZenneRix
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

''' <summary>Accounting and Kolektor jobs, run from frmUtama as a user runs them.</summary>
Public Class AccountingTests
    ''' <summary>
    ''' The main form from Helpers.Utama. Navigation handlers are run on it, so each screen opens
    ''' the way a menu click opens it.
    ''' </summary>
    Private ReadOnly Utama As frmUtama
    ''' <summary>
    ''' The name of the test agent. AddPendapatan books every row to it, and the constructor creates
    ''' it when it is missing. Tests that need other agents rename single rows afterwards.
    ''' </summary>
    Private Const Agent As String = "H12A Agent"
    ''' <summary>
    ''' A fixed departure date. AddPendapatan gives it to every row, and it is typed into both ends
    ''' of the date filters, so a filtered grid and the rows the test wrote always match.
    ''' </summary>
    Private Const Tgl As String = "2031-03-14"
    ''' <summary>
    ''' Taken once per instance, in the same yyyy-MM-dd text the queries use. It is used for payment
    ''' rows dated today and for the print-date check.
    ''' </summary>
    Private ReadOnly Today As String = Format(Now, "yyyy-MM-dd")

    ''' <summary>Messages and forms the program showed during the test.</summary>
    Private ReadOnly Said As New List(Of String)

    ''' <summary>
    ''' Runs before every test, because xUnit makes a new instance for each Fact. Both seeds are
    ''' guarded, so running them again adds nothing. The 09:30 trip is inserted only when no trip at
    ''' that time exists; SELECT FROM DUAL with WHERE NOT EXISTS makes the insert conditional in a
    ''' single statement.
    ''' </summary>
    Public Sub New()
        Utama = Helpers.Utama()
        Sql("INSERT INTO sysoffice_trip (str_rute, str_destination, str_time) SELECT 'Sanur', 'Lembongan', '09:30' FROM DUAL WHERE NOT EXISTS (SELECT 1 FROM sysoffice_trip WHERE str_time='09:30')")
        ' The agent is inserted only on a count of zero, so repeated runs keep exactly one row
        ' with this name. It is inserted with status_verifikasi 'Sudah'.
        If CInt(Scalar("SELECT COUNT(*) FROM sysoffice_agent WHERE nama_agent=@p0", Agent)) = 0 Then
            Sql("INSERT INTO sysoffice_agent (nama_agent, alamat, telp, status_verifikasi) VALUES (@p0, 'Jl. H12A', '0361', 'Sudah')", Agent)
        End If
    End Sub

    ''' <summary>One income row of this class: ticket, account (receivable) and fee amounts.</summary>
    Private Shared Sub AddPendapatan(ticket As String, account As Double, fee As Double, Optional collectBca As Double = 0)
        ' Deleting first makes the helper idempotent: re-running a test with the same ticket
        ' replaces its row instead of adding a second one, which would double every sum the tests
        ' assert.
        Sql("DELETE FROM sysoffice_pendapatan WHERE ticket_number=@p0", ticket)
        ' Parameters bind in order. @p3 is account plus collectBca and fills both nominal_boat and
        ' nominal_total_price. @p5 (account) fills nominal_account and TotalInvoice, and @p6 (fee)
        ' fills nominal_fee and TotalFee. For example, account 50000 with collectBca 30000 gives a
        ' total of 80000, collect BCA 30000 and a receivable of 50000.
        Sql("INSERT INTO sysoffice_pendapatan (depart_date, depart_from, depart_time, ticket_number, guest_name, wna_adult, type_trip, agent, nominal_boat, nominal_total_price, nominal_collect_BCA, nominal_account, nominal_fee, TotalInvoice, TotalFee, srcServer) " &
            "VALUES (@p0, 'Sanur', '09:30', @p1, 'Guest H12A', 1, 'One Way', @p2, @p3, @p3, @p4, @p5, @p6, @p5, @p6, 'h12a')", Tgl, ticket, Agent, account + collectBca, collectBca, account, fee)
    End Sub

    ''' <summary>
    ''' Turns the first value of a query into Double, so asserts can compare against literals
    ''' whatever numeric type the database column returns.
    ''' </summary>
    Private Shared Function Num(query As String, ParamArray values() As Object) As Double
        Return CDbl(Scalar(query, values))
    End Function

    ''' <summary>
    ''' Reads the grid's DataSource as a DataTable and returns the given column of each row as text,
    ''' in grid row order. A grid bound to anything other than a DataTable makes the cast throw.
    ''' </summary>
    Private Shared Function Tickets(grid As GridControl, Optional field As String = "ticket_number") As List(Of String)
        Return CType(grid.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(field))).ToList()
    End Function

    ''' <summary>
    ''' Dialogs for a dialog opened from a dialog: runs act and answers only the modal forms that
    ''' were not open when it started (message boxes with Yes, other forms to onForm, then closed).
    ''' Helpers.Dialogs serves every modal form, so run from inside an onForm it would also answer
    ''' and end the dialog further out, which this file's nested Modal/Click steps still use.
    ''' </summary>
    Private Function Answer(act As Action, Optional onForm As Action(Of Form) = Nothing) As List(Of String)
        ' Holds, in the order they were answered, the text of each message box and the Name of
        ' each other form.
        Dim seen As New List(Of String)
        ' The modal forms already visible before act starts. They are never touched, so a nested
        ' Answer leaves alone the dialog whose onForm called it. That outer dialog is ended later
        ' by its own Answer.
        Dim before = Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal AndAlso x.Visible).ToList()
        ' Guards against re-entry. While onForm runs a nested dialog, message pumping keeps firing
        ' this timer. Without the flag, a later tick would answer the same form again, or the
        ' nested one, from the wrong level.
        Dim busy As Boolean
        ' Keeps the first exception thrown by onForm. An exception inside a timer tick would not
        ' reach this caller, so it is stored here and rethrown once act has returned.
        Dim fault As Exception = Nothing
        ' A WinForms timer ticks on the UI thread, including inside the message loop that
        ' ShowDialog runs. This is how the test reaches a dialog while act is still blocked in it.
        ' It polls every 50 ms.
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               If busy Then Return
                               busy = True
                               Try
                                   ' The most recently opened visible modal form, which is the
                                   ' innermost dialog. Once it is gone, a later tick can reach the
                                   ' form beneath it.
                                   Dim f = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(x) x.Modal AndAlso x.Visible)
                                   If f Is Nothing OrElse before.Contains(f) Then Return
                                   ' Message boxes are recognised by type name. Their text is read
                                   ' from the non-public field msgbox_text when the type has that
                                   ' field; otherwise the window title is recorded.
                                   If f.GetType().FullName.Contains("MessageBox") Then
                                       Dim fld = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                                       seen.Add(If(fld IsNot Nothing, CStr(fld.GetValue(f)), f.Text))
                                       ' Setting DialogResult on a modal form ends its ShowDialog
                                       ' loop. Yes accepts any confirmation the handler asks, so
                                       ' flows that ask "continue?" go on.
                                       f.DialogResult = DialogResult.Yes
                                   Else
                                       ' Forms are recorded by Name, which is why tests can assert
                                       ' that text such as "frmFilterTanggalBayarFeePiutang" is in
                                       ' Said.
                                       seen.Add(f.Name)
                                       Try
                                           If onForm IsNot Nothing Then onForm(f)
                                       Catch ex As Exception
                                           ' Only the first fault is kept. The form is still
                                           ' closed below, so a failing assertion does not leave
                                           ' the dialog open and stall the test.
                                           fault = If(fault, ex)
                                       End Try
                                       ' A form a nested dialog disposed itself in may ignore Close under Mono; its
                                       ' DialogResult still ends the modal loop.
                                       If f.Visible AndAlso f.Modal Then f.DialogResult = DialogResult.Cancel
                                       ' A second attempt for a form that is still showing after
                                       ' DialogResult was set.
                                       If f.Visible AndAlso f.Modal Then f.Close()
                                   End If
                               Finally
                                   ' Reset in Finally, so an early Return or an exception does not
                                   ' block every later tick.
                                   busy = False
                               End Try
                           End Sub
        ' Started before act, because act blocks inside ShowDialog until a tick ends the dialog it
        ' opened.
        t.Start()
        Try
            ' act usually runs a handler that opens one or more modal forms. Each one is answered
            ' by the ticks above while act waits.
            act()
        Finally
            ' Stopped and disposed in Finally, so no tick can touch forms that belong to the
            ' test's next step, even when act throws.
            t.Stop()
            t.Dispose()
        End Try
        ' Rethrown after the timer is gone, so an assertion failure or a handler exception inside
        ' onForm fails the calling test. Callers that expect a failure wrap it in
        ' Record.Exception.
        If fault IsNot Nothing Then Throw fault
        Return seen
    End Function

    ''' <summary>Runs a handler of a form as a click does, answering its message boxes.</summary>
    Private Sub Click(target As Object, name As String)
        ' Every message box text and form name met while the handler ran is added to Said, where
        ' the tests assert on it.
        Said.AddRange(Answer(Sub() Handler(target, name)))
    End Sub

    ''' <summary>Shows a modal form of the program and runs inner on it (inner clicks through Click).</summary>
    Private Sub Modal(Of T As Form)(show As Action, inner As Action(Of T))
        ' Each new modal form is cast to T before inner gets it. If a form of another type appears
        ' first, the cast throws; that is stored as the fault and rethrown, failing the step.
        Said.AddRange(Answer(show, Sub(d) inner(CType(d, T))))
    End Sub

    Private Function OpenPendapatan() As frmPendapatan
        ' The default instance is taken from My.Forms before the navigation click, so this
        ' reference is the same object the handler shows and fills.
        Dim f = Global.ZenneRix.My.MyProject.Forms.frmPendapatan
        ' Dialogs answers whatever the navigation item opens, so the click returns.
        Dialogs(Sub() Handler(Utama, "NavBarItem7_LinkClicked"))
        ' Both ends of the departure range are Tgl and the agent filter is the test agent. This
        ' limits the grid to rows that AddPendapatan wrote.
        f.dtDateDepartFilter.Text = Tgl
        f.dtDateDepartFilterAkhir.Text = Tgl
        f.cmbFilterAgent.Text = Agent
        ' "Tampilkan"; other tests' check-ins may raise the "not yet in revenue" warning and its monitor.
        Dim shown = Dialogs(Sub() Handler(f, "SimpleButton3_Click"))
        Assert.All(shown, Sub(m) Assert.True(m.Contains("belum masuk") OrElse m = "frmMonitoringAcc", m))
        Return f
    End Function

    ''' <summary>Double-clicks a ticket of the revenue grid and runs inner on frmKonfirmAccounting.</summary>
    Private Sub Konfirm(ticket As String, inner As Action(Of frmKonfirmAccounting))
        Dim f = OpenPendapatan()
        ' Selects the grid row whose ticket_number is the given ticket, because the double-click
        ' handler acts on the focused row.
        Fokus(f.GridView1, "ticket_number", ticket)
        ' A fresh dialog each time, as after a restart (the last one may have been ended by DialogResult).
        Global.ZenneRix.My.MyProject.Forms.frmKonfirmAccounting = Nothing
        ' The double-click opens the confirmation dialog modally. inner runs on it, and the dialog
        ' is closed when inner returns.
        Modal(Of frmKonfirmAccounting)(Sub() Handler(f, "GridData_DoubleClick"), inner)
    End Sub

    Private Function OpenKolektorBoard(navItem As String) As frmPendapatanKolektor2021
        ' Taken from My.Forms before the navigation handler runs, so filters are set on the
        ' instance the handler showed.
        Dim f = Global.ZenneRix.My.MyProject.Forms.frmPendapatanKolektor2021
        Dialogs(Sub() Handler(Utama, navItem))
        ' The month combo is 0-based, so the current month number minus one selects it. Month and
        ' year are both set to now.
        f.cmbBulan.SelectedIndex = Now.Month - 1
        f.cmbTahun.Text = Format(Now, "yyyy")
        f.cmbFilterAgent.Text = Agent
        ' The load button runs through Click, so its message boxes are answered and recorded in
        ' Said.
        Click(f, "SimpleButton3_Click")
        Return f
    End Function

    ' ---- 38 revenue report ----

    <Fact>
    Public Sub J38_RevenueReportShowsTheAgentsRowsAndFiltersByPaidDate()
        ' Logs in with a role; the role decides which buttons and dialogs the later steps reach.
        LoginAs("Akunting")
        ' S38A carries only a receivable and S38B only a fee. Only S38B then gets a fee paid date,
        ' so a paid-date filter on fees should keep S38B alone.
        AddPendapatan("H12A-S38A", 150000, 0)
        AddPendapatan("H12A-S38B", 0, 25000)
        Sql("UPDATE sysoffice_pendapatan SET FeePaidDate=@p0 WHERE ticket_number='H12A-S38B'", Tgl)
        Dim f = OpenPendapatan()
        Assert.Contains("H12A-S38A", Tickets(f.GridData))
        Assert.Contains("H12A-S38B", Tickets(f.GridData))
        ' "Filter Bayar": only fees paid on the day.
        Modal(Of frmFilterTanggalBayarFeePiutang)(Sub() Handler(f, "SimpleButton6_Click"),
                                                  Sub(flt)
                                                      flt.cmbFilterStatusPayment.Text = "Fee"
                                                      Click(flt, "SimpleButton6_Click")
                                                  End Sub)
        ' A global flag that outlives the test instance. It is cleared here so the paid-date
        ' filter does not carry into later tests' grid loads.
        TrigerFIlterTanggal = False
        Assert.Contains("frmFilterTanggalBayarFeePiutang", Said)
        ' Only H12A- tickets are compared, since other rows may share the same date and agent in
        ' the grid.
        Assert.Equal({"H12A-S38B"}, Tickets(f.GridData).Where(Function(t) t.StartsWith("H12A-")).ToArray())
    End Sub

    <Fact>
    Public Sub J38_FixAgentSplitsTheBookerFromTheAgentName()
        LoginAs("Akunting")
        AddPendapatan("H12A-S38C", 0, 0)
        ' The agent name gets a hyphenated suffix. The dialog should split it back into the agent
        ' name and a booked_by of "-Budi", hyphen kept.
        Sql("UPDATE sysoffice_pendapatan SET agent=@p0 WHERE ticket_number='H12A-S38C'", Agent & "-Budi")
        Dim f = OpenPendapatan()
        Modal(Of fixAgent)(Sub() Handler(f, "SimpleButton8_Click"),
                           Sub(fx)
                               ' The plain agent name is chosen in the dialog's filter before its
                               ' button runs on the matching rows.
                               fx.cmbFilterAgent.Text = Agent
                               Click(fx, "SimpleButton4_Click")
                           End Sub)
        Assert.Equal(Agent, CStr(Scalar("SELECT agent FROM sysoffice_pendapatan WHERE ticket_number='H12A-S38C'")))
        Assert.Equal("-Budi", CStr(Scalar("SELECT booked_by FROM sysoffice_pendapatan WHERE ticket_number='H12A-S38C'")))
    End Sub

    ' ---- 39 settle one transaction ----

    <Fact>
    Public Sub J39_PayOneInvoiceFromTheRevenueGrid()
        LoginAs("Akunting")
        ' Earlier payment rows for this ticket are removed, so the bank check below selects this
        ' run's row only.
        Sql("DELETE FROM sysoffice_bayar_acc_fee WHERE ticket_nomer='H12A-S39A'")
        AddPendapatan("H12A-S39A", 150000, 0)
        ' Three nested dialogs run here. Konfirm opens the confirmation, its button opens the pay
        ' dialog, and the pay dialog's fields are filled before Bayar. Each Answer leaves the
        ' outer dialogs alone until its own act returns.
        Konfirm("H12A-S39A", Sub(k) Modal(Of frmBayarPiutangsatuan)(Sub() Handler(k, "SimpleButton2_Click"),
                                                                    Sub(b)
                                                                        b.cmbJenisPembayaran.Text = "Bank BCA"
                                                                        b.cmbBank.Text = "BCA"
                                                                        b.txtJumlahdiBayarkan.Text = "100000"
                                                                        Click(b, "btnBayar_Click")
                                                                    End Sub))
        Assert.Contains(Said, Function(m) m.StartsWith("Proses Sukses"))
        ' 150000 owed, 100000 paid through BCA: the BCA column shows 100000 and the receivable
        ' left is 150000 - 100000 = 50000.
        Assert.Equal(100000, Num("SELECT InvoicePayment_BCA FROM sysoffice_pendapatan WHERE ticket_number='H12A-S39A'"))
        Assert.Equal(50000, Num("SELECT nominal_account FROM sysoffice_pendapatan WHERE ticket_number='H12A-S39A'"))
        ' The payment row is picked by jenis_payment 'ACCOUNT' and must record bank BCA.
        Assert.Equal("BCA", CStr(Scalar("SELECT bank FROM sysoffice_bayar_acc_fee WHERE ticket_nomer='H12A-S39A' AND jenis_payment='ACCOUNT'")))
    End Sub

    ' An apostrophe in the payment type is saved as typed.
    <Fact>
    Public Sub J39_PaymentTypeWithAnApostropheIsSaved()
        LoginAs("Akunting")
        Sql("DELETE FROM sysoffice_bayar_acc_fee WHERE ticket_nomer='H12A-S39G'")
        AddPendapatan("H12A-S39G", 150000, 0)
        Konfirm("H12A-S39G", Sub(k) Modal(Of frmBayarPiutangsatuan)(Sub() Handler(k, "SimpleButton2_Click"),
                                                                    Sub(b)
                                                                        ' The apostrophe goes into SQL text, so saving it
                                                                        ' shows the payment type is passed intact.
                                                                        b.cmbJenisPembayaran.Text = "Giro Ayu's Tour"
                                                                        b.cmbBank.Text = "BRI"
                                                                        b.txtJumlahdiBayarkan.Text = "100000"
                                                                        Click(b, "btnBayar_Click")
                                                                    End Sub))
        Assert.Contains(Said, Function(m) m.StartsWith("Proses Sukses"))
        Assert.Equal(50000, Num("SELECT nominal_account FROM sysoffice_pendapatan WHERE ticket_number='H12A-S39G'"))
        ' CONCAT with '|' checks the payment type and the bank together in a single scalar query.
        Assert.Equal("Giro Ayu's Tour|BRI", CStr(Scalar("SELECT CONCAT(payment_type, '|', bank) FROM sysoffice_bayar_acc_fee WHERE ticket_nomer='H12A-S39G' AND jenis_payment='ACCOUNT'")))
    End Sub

    <Fact>
    Public Sub J39_CollectorPaysFromTheCollectionBoard()
        ' As Collector, the payment goes through the collection board opened by NavBarItem32 and
        ' frmKonfirmKolektor instead of the revenue grid.
        LoginAs("Collector")
        Sql("DELETE FROM sysoffice_bayar_acc_fee WHERE ticket_nomer='H12A-S39F'")
        AddPendapatan("H12A-S39F", 40000, 0)
        Dim f = OpenKolektorBoard("NavBarItem32_LinkClicked")
        Fokus(f.GridView1, "ticket_number", "H12A-S39F")
        Modal(Of frmKonfirmKolektor)(Sub() Handler(f, "GridData_DoubleClick"),
                                     Sub(k) Modal(Of frmBayarPiutangsatuan)(Sub() Handler(k, "SimpleButton2_Click"),
                                                                            Sub(b)
                                                                                b.cmbJenisPembayaran.Text = "Cash"
                                                                                ' No amount is typed; the assertions below expect
                                                                                ' the whole 40000 to be paid in cash, leaving
                                                                                ' nothing owed.
                                                                                Click(b, "btnBayar_Click")
                                                                            End Sub))
        Assert.Contains(Said, Function(m) m.StartsWith("Proses Sukses"))
        Assert.Equal(40000, Num("SELECT InvoicePayment_Cash FROM sysoffice_pendapatan WHERE ticket_number='H12A-S39F'"))
        Assert.Equal(0, Num("SELECT nominal_account FROM sysoffice_pendapatan WHERE ticket_number='H12A-S39F'"))
    End Sub

    <Fact>
    Public Sub J39_PaymentAboveTheReceivableIsRefused()
        LoginAs("Akunting")
        AddPendapatan("H12A-S39B", 50000, 0)
        Konfirm("H12A-S39B", Sub(k) Modal(Of frmBayarPiutangsatuan)(Sub() Handler(k, "SimpleButton2_Click"),
                                                                    Sub(b)
                                                                        b.cmbJenisPembayaran.Text = "Cash"
                                                                        ' 60000 is more than the 50000 owed. The refusal
                                                                        ' message is expected, and the receivable must stay
                                                                        ' at 50000.
                                                                        b.txtJumlahdiBayarkan.Text = "60000"
                                                                        Click(b, "btnBayar_Click")
                                                                    End Sub))
        Assert.Contains(Said, Function(m) m.Contains("tidak boleh lebih besar"))
        Assert.Equal(50000, Num("SELECT nominal_account FROM sysoffice_pendapatan WHERE ticket_number='H12A-S39B'"))
    End Sub

    <Fact>
    Public Sub J39_EditAPaymentMovesItToAnotherChannel()
        LoginAs("Owner")
        Sql("DELETE FROM sysoffice_bayar_acc_fee WHERE ticket_nomer='H12A-S39C'")
        AddPendapatan("H12A-S39C", 80000, 0)
        ' A cash payment of 20000 is already recorded on a total of 100000, leaving the 80000
        ' receivable.
        Sql("UPDATE sysoffice_pendapatan SET InvoicePayment_Cash=20000, nominal_total_price=100000 WHERE ticket_number='H12A-S39C'")
        ' The matching payment row is inserted without a column list, so the values follow the
        ' table's column order: ticket, date, amount, payment type, then jenis_payment 'ACCOUNT'.
        Sql("INSERT INTO sysoffice_bayar_acc_fee VALUES ('', 'H12A-S39C', @p0, 20000, 'Cash', 'h12a', 'ACCOUNT', '')", Tgl)
        Konfirm("H12A-S39C", Sub(k) Modal(Of frmBayarPiutangsatuan)(Sub() Handler(k, "SimpleButton2_Click"),
                                                                    Sub(b) Modal(Of frmEditpembayaranAccount)(Sub() Handler(b, "GridData_DoubleClick"),
                                                                                                              Sub(ed)
                                                                                                                  ' The original payment date selects which stored
                                                                                                                  ' payment is edited. The channel changes to Bank BRI
                                                                                                                  ' and the amount stays 20000.
                                                                                                                  ed.txtTanggalBayarAsli.Text = Tgl
                                                                                                                  ed.cmbJenisPembayaranEdit.Text = "Bank BRI"
                                                                                                                  ed.txtNominalPembayaranBaru.Text = "20000"
                                                                                                                  Click(ed, "btnBayar_Click")
                                                                                                              End Sub)))
        Assert.Contains(Said, Function(m) m.Contains("edit by Owner"))
        ' Cash goes back to 0 and BRI gets 20000. GROUP_CONCAT returns a single "Bank BRI", which
        ' shows the old row was replaced rather than a second row added.
        Assert.Equal(0, Num("SELECT InvoicePayment_Cash FROM sysoffice_pendapatan WHERE ticket_number='H12A-S39C'"))
        Assert.Equal(20000, Num("SELECT InvoicePayment_BRI FROM sysoffice_pendapatan WHERE ticket_number='H12A-S39C'"))
        Assert.Equal("Bank BRI", CStr(Scalar("SELECT GROUP_CONCAT(payment_type) FROM sysoffice_bayar_acc_fee WHERE ticket_nomer='H12A-S39C'")))
    End Sub

    ' A payment moved to another date replaces the old payment row, not adds one beside it.
    <Fact>
    Public Sub J39_EditAPaymentToAnotherDate()
        LoginAs("Owner")
        Sql("DELETE FROM sysoffice_bayar_acc_fee WHERE ticket_nomer='H12A-S39E'")
        AddPendapatan("H12A-S39E", 80000, 0)
        Sql("INSERT INTO sysoffice_bayar_acc_fee VALUES ('', 'H12A-S39E', @p0, 20000, 'Cash', 'h12a', 'ACCOUNT', '')", Tgl)
        Konfirm("H12A-S39E", Sub(k) Modal(Of frmBayarPiutangsatuan)(Sub() Handler(k, "SimpleButton2_Click"),
                                                                    Sub(b) Modal(Of frmEditpembayaranAccount)(Sub() Handler(b, "GridData_DoubleClick"),
                                                                                                              Sub(ed)
                                                                                                                  ' The new date differs from the stored Tgl row. Only
                                                                                                                  ' the new date may remain afterwards.
                                                                                                                  ed.txtTanggalBayarAsli.Text = "2031-03-16"
                                                                                                                  ed.cmbJenisPembayaranEdit.Text = "Cash"
                                                                                                                  ed.txtNominalPembayaranBaru.Text = "20000"
                                                                                                                  Click(ed, "btnBayar_Click")
                                                                                                              End Sub)))
        ' GROUP_CONCAT would list two dates if the edit had added a row beside the old one.
        Assert.Equal("2031-03-16", CStr(Scalar("SELECT GROUP_CONCAT(tangal_bayar) FROM sysoffice_bayar_acc_fee WHERE ticket_nomer='H12A-S39E'")))
    End Sub

    <Fact>
    Public Sub J39_PayOneFeeButNotAsCollector()
        LoginAs("Akunting")
        Sql("DELETE FROM sysoffice_paidbyfee WHERE ticket_number='H12A-S39D'")
        AddPendapatan("H12A-S39D", 0, 30000)
        ' The confirmation's fee button opens the single-fee payment dialog. It is paid in cash,
        ' with no amount typed.
        Konfirm("H12A-S39D", Sub(k) Modal(Of frmBayarFeeSatuan)(Sub() Handler(k, "SimpleButton3_Click"),
                                                                Sub(b)
                                                                    b.cmbJenisPembayaran.Text = "Cash"
                                                                    Click(b, "SimpleButton1_Click_1")
                                                                End Sub))
        ' The whole 30000 fee lands in FeePaidRp, and exactly one row is written to
        ' sysoffice_paidbyfee.
        Assert.Equal(30000, Num("SELECT FeePaidRp FROM sysoffice_pendapatan WHERE ticket_number='H12A-S39D'"))
        Assert.Equal(1, Num("SELECT COUNT(*) FROM sysoffice_paidbyfee WHERE ticket_number='H12A-S39D'"))

        ' Second half: as Collector, the pay button of the same dialog must be disabled.
        LoginAs("Collector")
        ' The global ticket is set by hand before the dialog is shown directly from My.Forms,
        ' without going through the confirmation.
        TiketNumberBayarFee = "H12A-S39D"
        Dim enabled As Boolean = True
        ' Only the button's Enabled state is read; Answer then ends the dialog without paying.
        Modal(Of frmBayarFeeSatuan)(Sub() Global.ZenneRix.My.MyProject.Forms.frmBayarFeeSatuan.ShowDialog(), Sub(b) enabled = b.SimpleButton1.Enabled)
        Assert.False(enabled)
    End Sub

    ' An emptied amount is warned, and no payment type books nothing.
    <Fact>
    Public Sub J39_PaymentWithoutAmountOrTypeIsRefused()
        LoginAs("Akunting")
        Sql("DELETE FROM sysoffice_bayar_acc_fee WHERE ticket_nomer='H12A-S39I'")
        AddPendapatan("H12A-S39I", 150000, 0)
        Konfirm("H12A-S39I", Sub(k) Modal(Of frmBayarPiutangsatuan)(Sub() Handler(k, "SimpleButton2_Click"),
                                                                    Sub(b)
                                                                        ' The first press has an empty amount and should
                                                                        ' give the warning. The second has an amount but no
                                                                        ' payment type and must book nothing.
                                                                        b.txtJumlahdiBayarkan.Text = ""
                                                                        Click(b, "btnBayar_Click")
                                                                        b.cmbJenisPembayaran.Text = ""
                                                                        b.txtJumlahdiBayarkan.Text = "100000"
                                                                        Click(b, "btnBayar_Click")
                                                                    End Sub))
        Assert.Contains("Silahkan input jumlah pembayaran", Said)
        Assert.DoesNotContain(Said, Function(m) m.StartsWith("Proses Sukses"))
        ' Neither press may move money: BRI stays 0 and the full 150000 stays owed.
        Assert.Equal(0, Num("SELECT InvoicePayment_BRI FROM sysoffice_pendapatan WHERE ticket_number='H12A-S39I'"))
        Assert.Equal(150000, Num("SELECT nominal_account FROM sysoffice_pendapatan WHERE ticket_number='H12A-S39I'"))
    End Sub

    ' An agent with more than 101 open rows, refreshed twice.
    <Fact>
    Public Sub J41_BalanceRefreshesAnAgentWithManyRows()
        LoginAs("Akunting")
        ' Rows of this agent from earlier runs are removed, so exactly 102 rows count.
        Sql("DELETE FROM sysoffice_pendapatan WHERE agent='H12A Many'")
        ' 102 rows at 1000 receivable and 500 fee each, with unique tickets from the loop suffix.
        ' Totals are 102 × 1000 = 102000 and 102 × 500 = 51000.
        For i = 1 To 102
            Sql("INSERT INTO sysoffice_pendapatan (depart_date, depart_from, depart_time, ticket_number, guest_name, agent, nominal_total_price, nominal_account, nominal_fee, srcServer) " &
                "VALUES (@p0, 'Sanur', '09:30', @p1, 'Guest H12A', 'H12A Many', 1000, 1000, 500, 'h12a')", Tgl, "H12A-S41M" & i)
        Next
        Dim f = OpenPendapatan()
        Dim piutang = "", fee = ""
        Modal(Of frmBalanceAcc)(Sub() Handler(f, "SimpleButton5_Click"),
                                Sub(b)
                                    b.cmbAgent.Text = "H12A Many"
                                    b.dtDateDepartFilter.Text = Tgl
                                    ' Refreshing twice must give the same totals; a second refresh
                                    ' that added onto the first would show 204000.
                                    Click(b, "btnRefresh_Click")
                                    Click(b, "btnRefresh_Click")
                                    piutang = b.txtSisaPiutang.Text : fee = b.txtSisaFee.Text
                                End Sub)
        ' The text boxes are parsed with CDbl under the current culture before comparing with the
        ' expected totals.
        Assert.Equal(102000, CDbl(piutang))
        Assert.Equal(51000, CDbl(fee))
    End Sub

    ' ---- 40 bulk agent payments ----

    <Fact>
    Public Sub J40_PayAnInvoiceFromTheAgentsSaldo()
        LoginAs("Akunting")
        ' One invoice number shared by both tickets, so finding the invoice brings in both
        ' receivables.
        Const Inv As String = "H12A/AC/40"
        ' Top-up history and earlier payment rows are cleared, and the saldo set to 500000, so the
        ' sums below count this run only.
        Sql("DELETE FROM sysoffice_history_topup WHERE nama_agent=@p0", Agent)
        Sql("DELETE FROM sysoffice_bayar_acc_fee WHERE ticket_nomer LIKE 'H12A-S40%'")
        Sql("UPDATE sysoffice_agent SET saldo=500000 WHERE nama_agent=@p0", Agent)
        AddPendapatan("H12A-S40A", 150000, 0)
        AddPendapatan("H12A-S40B", 50000, 0)
        Sql("UPDATE sysoffice_pendapatan SET InvoiceNo=@p0 WHERE ticket_number IN ('H12A-S40A','H12A-S40B')", Inv)
        Dim f = OpenPendapatan()
        Dim failed As Exception = Nothing
        Dim agentShown As String = "", kewajiban As String = ""
        Modal(Of frmPembayaranFeeAccount)(Sub() Handler(f, "SimpleButton4_Click"),
                                          Sub(p)
                                              ' The search dialog opened from the payment form.
                                              ' Double-clicking the focused invoice row hands the
                                              ' invoice back to the payment form.
                                              Modal(Of frmCariNoInvoice)(Sub() Handler(p, "btnHitungPiutangFeeAwal_Click"),
                                                                         Sub(cari)
                                                                             Fokus(cari.GridView1, "InvoiceNo", Inv)
                                                                             Click(cari, "GridData_DoubleClick")
                                                                         End Sub)
                                              ' Refresh loads the invoice's tickets. The amount
                                              ' owed becomes 150000 + 50000 = 200000, and the
                                              ' agent name is read back.
                                              Click(p, "btnRefresh_Click")
                                              agentShown = p.txtNamaAgent.Text
                                              kewajiban = p.txtTotalKewajiban.Text
                                              p.cmbJenisPembayaran.Text = "Saldo"
                                              p.txtJumlahBayar.Text = "200000"
                                              ' The payment is expected to stop at the receipt
                                              ' step. Record.Exception keeps that failure, so the
                                              ' dialog still closes and the database can be
                                              ' checked.
                                              failed = Record.Exception(Sub() Click(p, "SimpleButton2_Click"))
                                          End Sub)
        Assert.Equal(Agent, agentShown)
        Assert.Equal(200000, CDbl(kewajiban))
        ' The saldo drops from 500000 to 300000, both receivables reach 0, 200000 is logged as
        ' SaldoOut, and each ticket gets one Saldo payment row.
        Assert.Equal(300000, Num("SELECT saldo FROM sysoffice_agent WHERE nama_agent=@p0", Agent))
        Assert.Equal(150000, Num("SELECT AccountPaidBySaldo FROM sysoffice_pendapatan WHERE ticket_number='H12A-S40A'"))
        Assert.Equal(0, Num("SELECT SUM(nominal_account) FROM sysoffice_pendapatan WHERE ticket_number IN ('H12A-S40A','H12A-S40B')"))
        Assert.Equal(200000, Num("SELECT SUM(SaldoOut) FROM sysoffice_history_topup WHERE nama_agent=@p0", Agent))
        Assert.Equal(2, Num("SELECT COUNT(*) FROM sysoffice_bayar_acc_fee WHERE ticket_nomer IN ('H12A-S40A','H12A-S40B') AND payment_type='Saldo'"))
        ' The receipt is staged in MS Access (sysoffice_pendapatan_lunas), which this machine lacks.
        Assert.Contains("OleDb", failed?.Message)
    End Sub

    <Fact>
    Public Sub J40_PayAllFeesOfAnInvoiceTogether()
        LoginAs("Akunting")
        ' Two fees of 20000 and 15000 share this invoice, 35000 in all.
        Const Inv As String = "H12A/FEE/40"
        Sql("DELETE FROM sysoffice_bayar_acc_fee WHERE ticket_nomer LIKE 'H12A-S40%'")
        AddPendapatan("H12A-S40C", 0, 20000)
        AddPendapatan("H12A-S40D", 0, 15000)
        Sql("UPDATE sysoffice_pendapatan SET InvoiceNo=@p0 WHERE ticket_number IN ('H12A-S40C','H12A-S40D')", Inv)
        Dim f = OpenPendapatan()
        Modal(Of frmBayarFeegabung)(Sub() Handler(f, "btnBayarFeeGabung_Click"),
                                    Sub(g)
                                        ' The invoice number and the departure range are set
                                        ' before Refresh loads the invoice's fees.
                                        g.txtNomerInvoice.Text = Inv
                                        g.dtDateDepartFilter.Text = Tgl
                                        g.dtDateDepartFilterAkhir.Text = Tgl
                                        Click(g, "btnRefresh_Click")
                                        g.cmbJenisPembayaran.Text = "Bank BCA"
                                        ' Less than the whole fee is refused: the pay loop settles every ticket in full.
                                        g.txtJumlahBayar.Text = "20000"
                                        Click(g, "btnBayarFee_Click")
                                        ' Checked while the dialog is still open: the refused
                                        ' 20000 left the full 35000 owed.
                                        Assert.Equal(35000, Num("SELECT SUM(nominal_fee) FROM sysoffice_pendapatan WHERE InvoiceNo=@p0", Inv))
                                        g.txtJumlahBayar.Text = "35000"
                                        ' The full 35000 settles both tickets through BCA.
                                        Click(g, "btnBayarFee_Click")
                                    End Sub)
        Assert.Contains(Said, Function(m) m.Contains("Fee Gabung sukses"))
        Assert.Equal(0, Num("SELECT SUM(nominal_fee) FROM sysoffice_pendapatan WHERE InvoiceNo=@p0", Inv))
        Assert.Equal(35000, Num("SELECT SUM(FeePaidBCA) FROM sysoffice_pendapatan WHERE InvoiceNo=@p0", Inv))
        ' Each ticket gets one FEE payment row with bank BCA, so two rows in all.
        Assert.Equal(2, Num("SELECT COUNT(*) FROM sysoffice_bayar_acc_fee WHERE ticket_nomer IN ('H12A-S40C','H12A-S40D') AND jenis_payment='FEE' AND bank='BCA'"))
    End Sub

    <Fact>
    Public Sub J40_CetakInvoicePaysTheAgentsReceivablesFromSaldo()
        LoginAs("Akunting")
        Sql("DELETE FROM sysoffice_history_topup WHERE nama_agent=@p0", Agent)
        ' The saldo is set to 100000, and every other receivable of the agent is zeroed, so only
        ' this test's rows can be paid.
        Sql("UPDATE sysoffice_agent SET saldo=100000 WHERE nama_agent=@p0", Agent)
        Sql("UPDATE sysoffice_pendapatan SET nominal_account=0 WHERE agent=@p0", Agent)
        Sql("DELETE FROM sysoffice_bayar_acc_fee WHERE ticket_nomer LIKE '%H12A-S40E%'")
        AddPendapatan("H12A-S40E", 60000, 0)
        ' S40F owes 50000 with 30000 collected through BCA, and is moved one day past Tgl, outside
        ' the print range.
        AddPendapatan("H12A-S40F", 50000, 0, 30000)
        Sql("UPDATE sysoffice_pendapatan SET depart_date=DATE_ADD(depart_date, INTERVAL 1 DAY) WHERE ticket_number='H12A-S40F'")
        ' The print range and agent are set through these globals before the form opens; both ends
        ' of the range are Tgl.
        TanggalCetakMulai = Tgl
        TanggalCetakSelesai = Tgl
        NamaAgentCetak = Agent
        Dim f = Global.ZenneRix.My.MyProject.Forms.frmCetakInvoice
        Modal(Of frmCetakInvoice)(Sub() Handler(Utama, "NavBarItem9_LinkClicked"),
                                  Sub(c)
                                      c.cmbJenisPembayaran.Text = "Saldo"
                                      c.txtSisaPembayaran.Text = "60000"
                                      ' Paying 60000 from saldo should settle S40E only.
                                      Click(c, "SimpleButton1_Click")
                                  End Sub)
        Assert.Contains(Said, Function(m) m.Contains("Proses pembayaran sukses"))
        Assert.Equal(60000, Num("SELECT AccountPaidBySaldo FROM sysoffice_pendapatan WHERE ticket_number='H12A-S40E'"))
        Assert.Equal(0, Num("SELECT nominal_account FROM sysoffice_pendapatan WHERE ticket_number='H12A-S40E'"))
        Assert.Equal(50000, Num("SELECT nominal_account FROM sysoffice_pendapatan WHERE ticket_number='H12A-S40F'"))
        ' 100000 - 60000 = 40000 saldo left; S40F, outside the range, still owes 50000.
        Assert.Equal(40000, Num("SELECT saldo FROM sysoffice_agent WHERE nama_agent=@p0", Agent))
        Assert.Equal(60000, Num("SELECT SUM(SaldoOut) FROM sysoffice_history_topup WHERE nama_agent=@p0", Agent))
        Assert.Equal(1, Num("SELECT COUNT(*) FROM sysoffice_bayar_acc_fee WHERE ticket_nomer LIKE '%H12A-S40E%' AND payment_type='Saldo'"))
    End Sub

    ' On the office's id-ID machines a saldo with cents (left by a refund) pays a receivable with cents.
    <Fact>
    Public Sub J40_CetakInvoicePaysCentsFromSaldoUnderCommaCulture()
        LoginAs("Akunting")
        Sql("DELETE FROM sysoffice_history_topup WHERE nama_agent=@p0", Agent)
        ' A saldo of 100000.5 and a receivable of 60000.5 both carry cents, while only 60000 is
        ' typed.
        Sql("UPDATE sysoffice_agent SET saldo=100000.5 WHERE nama_agent=@p0", Agent)
        Sql("UPDATE sysoffice_pendapatan SET nominal_account=0 WHERE agent=@p0", Agent)
        AddPendapatan("H12A-S40F", 60000.5, 0)
        TanggalCetakMulai = Tgl
        TanggalCetakSelesai = Tgl
        NamaAgentCetak = Agent
        Dim budaya = Threading.Thread.CurrentThread.CurrentCulture
        ' id-ID uses a comma as the decimal separator, so amounts read or written as text are
        ' parsed under that culture.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("id-ID")
        Try
            Modal(Of frmCetakInvoice)(Sub() Handler(Utama, "NavBarItem9_LinkClicked"),
                                      Sub(c)
                                          c.cmbJenisPembayaran.Text = "Saldo"
                                          c.txtSisaPembayaran.Text = "60000"
                                          Click(c, "SimpleButton1_Click")
                                      End Sub)
        Finally
            ' Restored in Finally, so later tests keep the runner's culture even when the dialog
            ' step fails.
            Threading.Thread.CurrentThread.CurrentCulture = budaya
        End Try
        ' The cents are paid too: 60000.5 taken from saldo, and 100000.5 - 60000.5 = 40000 left.
        Assert.Equal(60000.5, Num("SELECT AccountPaidBySaldo FROM sysoffice_pendapatan WHERE ticket_number='H12A-S40F'"))
        Assert.Equal(60000.5, Num("SELECT SUM(SaldoOut) FROM sysoffice_history_topup WHERE nama_agent=@p0", Agent))
        Assert.Equal(40000, Num("SELECT saldo FROM sysoffice_agent WHERE nama_agent=@p0", Agent))
    End Sub

    ' A fee paid in two parts through "Pengeluaran Fee" ends fully paid, and the booking board's
    ' fee list keeps the partly paid ticket in between.
    <Fact>
    Public Sub J40_CetakInvoicePaysAFeeInTwoParts()
        LoginAs("Akunting")
        ' The agent's other fees are zeroed, so only the two new tickets carry fees.
        Sql("UPDATE sysoffice_pendapatan SET nominal_fee=0 WHERE agent=@p0", Agent)
        ' G owes a 30000 fee and H a 5000 fee. Both start with a 130000 total, then set to 100000;
        ' H also has 25000 of fee already paid through BCA.
        AddPendapatan("H12A-S40G", 0, 30000, 130000)
        AddPendapatan("H12A-S40H", 0, 5000, 130000)
        Sql("UPDATE sysoffice_pendapatan SET nominal_total_price=100000 WHERE ticket_number IN ('H12A-S40G', 'H12A-S40H')")
        Sql("UPDATE sysoffice_pendapatan SET FeePaidBCA=25000 WHERE ticket_number='H12A-S40H'")
        Dim f = OpenPendapatan()
        Dim listed As New List(Of String)
        Modal(Of frmCetakInvoice)(Sub() Handler(f, "SimpleButton2_Click"),
                                  Sub(c)
                                      c.cmbJenisPembayaran.Text = "Cash"
                                      c.txtSisaPembayaran.Text = "20000"
                                      ' The first cash payment of 20000 is only part of G's 30000
                                      ' fee.
                                      Click(c, "SimpleButton1_Click")
                                      Dim board = Global.ZenneRix.My.MyProject.Forms.frmBookingList
                                      ' The booking board's fee list is filled between the two
                                      ' payments, to see that G is still listed while partly paid.
                                      board.IsiGridFee()
                                      listed = Tickets(board.GridFeeAgent)
                                      c.cmbJenisPembayaran.Text = "Cash"
                                      c.txtSisaPembayaran.Text = "10000"
                                      ' The second payment of 10000 completes G's fee: 20000 +
                                      ' 10000 = 30000.
                                      Click(c, "SimpleButton1_Click")
                                  End Sub)
        Assert.Contains("H12A-S40G", listed)
        Assert.Equal(30000, Num("SELECT FeePaidRp FROM sysoffice_pendapatan WHERE ticket_number='H12A-S40G'"))
        Assert.Equal(0, Num("SELECT nominal_fee FROM sysoffice_pendapatan WHERE ticket_number='H12A-S40G'"))
        ' H is left with its 5000 fee owed.
        Assert.Equal(5000, Num("SELECT nominal_fee FROM sysoffice_pendapatan WHERE ticket_number='H12A-S40H'"))
    End Sub

    ' An agent whose name has an apostrophe is printed for and pays from its saldo.
    <Fact>
    Public Sub J40_CetakInvoicePrintsAndPaysFromSaldoForAnAgentWithAnApostrophe()
        LoginAs("Akunting")
        Const Ayu As String = "Ayu's Tour"
        ' The apostrophe agent is recreated with a saldo of 100000 and no top-up history, so the
        ' sums below count this run only.
        Sql("DELETE FROM sysoffice_agent WHERE nama_agent=@p0", Ayu)
        Sql("INSERT INTO sysoffice_agent (nama_agent, alamat, telp, status_verifikasi, saldo) VALUES (@p0, 'Jl. H12A', '0361', 'Sudah', 100000)", Ayu)
        Sql("DELETE FROM sysoffice_history_topup WHERE nama_agent=@p0", Ayu)
        Sql("DELETE FROM sysoffice_bayar_acc_fee WHERE ticket_nomer LIKE '%H12A-S40H%'")
        Sql("UPDATE sysoffice_pendapatan SET nominal_account=0 WHERE agent=@p0", Ayu)
        AddPendapatan("H12A-S40H", 60000, 0)
        ' AddPendapatan always books to Agent, so the ticket is moved to the apostrophe agent
        ' afterwards.
        Sql("UPDATE sysoffice_pendapatan SET agent=@p0 WHERE ticket_number='H12A-S40H'", Ayu)
        TanggalCetakMulai = Tgl
        TanggalCetakSelesai = Tgl
        NamaAgentCetak = Ayu
        Dim failed As Exception = Nothing
        Modal(Of frmCetakInvoice)(Sub() Handler(Utama, "NavBarItem9_LinkClicked"),
                                  Sub(c)
                                      ' Printing runs first and is expected to fail at the staging
                                      ' step. Record.Exception keeps the failure so the payment
                                      ' can follow in the same dialog.
                                      failed = Record.Exception(Sub() Click(c, "SimpleButton2_Click"))
                                      c.cmbJenisPembayaran.Text = "Saldo"
                                      c.txtSisaPembayaran.Text = "60000"
                                      Click(c, "SimpleButton1_Click")
                                  End Sub)
        ' The print marks the rows, then stops at the MS Access staging, which this machine lacks.
        Assert.Contains("OleDb", failed?.Message)
        ' The print still stamped today's date on the row before it failed.
        Assert.Equal(Today, CDate(Scalar("SELECT InvoicePrintDate FROM sysoffice_pendapatan WHERE ticket_number='H12A-S40H'")).ToString("yyyy-MM-dd"))
        Assert.Equal(60000, Num("SELECT AccountPaidBySaldo FROM sysoffice_pendapatan WHERE ticket_number='H12A-S40H'"))
        ' 100000 - 60000 = 40000 saldo, matched by 60000 of SaldoOut and one Saldo payment row.
        Assert.Equal(40000, Num("SELECT saldo FROM sysoffice_agent WHERE nama_agent=@p0", Ayu))
        Assert.Equal(60000, Num("SELECT SUM(SaldoOut) FROM sysoffice_history_topup WHERE nama_agent=@p0", Ayu))
        Assert.Equal(1, Num("SELECT COUNT(*) FROM sysoffice_bayar_acc_fee WHERE ticket_nomer LIKE '%H12A-S40H%' AND payment_type='Saldo'"))
    End Sub

    ' Saldo, offered on the fee form, pays no fee: no payment is recorded and none is reported.
    <Fact>
    Public Sub J40_CetakInvoiceFeeBySaldoRecordsNoPayment()
        LoginAs("Akunting")
        ' A saldo of 10000 is offered against a 30000 fee.
        Sql("UPDATE sysoffice_agent SET saldo=10000 WHERE nama_agent=@p0", Agent)
        Sql("UPDATE sysoffice_pendapatan SET nominal_fee=0 WHERE agent=@p0", Agent)
        Sql("DELETE FROM sysoffice_bayar_acc_fee WHERE ticket_nomer LIKE '%H12A-S40J%'")
        AddPendapatan("H12A-S40J", 0, 30000, 130000)
        Dim f = OpenPendapatan()
        Modal(Of frmCetakInvoice)(Sub() Handler(f, "SimpleButton2_Click"),
                                  Sub(c)
                                      c.cmbJenisPembayaran.Text = "Saldo"
                                      c.txtSisaPembayaran.Text = "10000"
                                      Click(c, "SimpleButton1_Click")
                                  End Sub)
        Assert.DoesNotContain(Said, Function(m) m.Contains("Proses pembayaran sukses"))
        ' No payment row of any type exists for the ticket afterwards.
        Assert.Equal(0, Num("SELECT COUNT(*) FROM sysoffice_bayar_acc_fee WHERE ticket_nomer LIKE '%H12A-S40J%'"))
    End Sub

    ' A clerk whose name has an apostrophe pays an agent's receivable in cash.
    <Fact>
    Public Sub J40_CetakInvoicePaysInCashForAClerkWithAnApostrophe()
        ' A user with an apostrophe in the display name, made for this test and logged in; the
        ' login must report success.
        AddUser("t_maruf", "pw_t_maruf", "Akunting")
        Sql("UPDATE sysoffice_user SET nama_user=@p0 WHERE server_kode='t_maruf'", "Ma'ruf")
        Assert.Contains(Login("t_maruf", "pw_t_maruf"), Function(m) m.Contains("Login sukses"))
        ' Other receivables of the agent are zeroed, so the cash payment reaches only S40K.
        Sql("UPDATE sysoffice_pendapatan SET nominal_account=0 WHERE agent=@p0", Agent)
        AddPendapatan("H12A-S40K", 60000, 0)
        TanggalCetakMulai = Tgl
        TanggalCetakSelesai = Tgl
        NamaAgentCetak = Agent
        Modal(Of frmCetakInvoice)(Sub() Handler(Utama, "NavBarItem9_LinkClicked"),
                                  Sub(c)
                                      c.cmbJenisPembayaran.Text = "Cash"
                                      c.txtSisaPembayaran.Text = "60000"
                                      Click(c, "SimpleButton1_Click")
                                  End Sub)
        Assert.Equal(60000, Num("SELECT InvoicePayment_Cash FROM sysoffice_pendapatan WHERE ticket_number='H12A-S40K'"))
        ' PaidBy holds the clerk's display name with its apostrophe intact.
        Assert.Equal("Ma'ruf", Scalar("SELECT PaidBy FROM sysoffice_pendapatan WHERE ticket_number='H12A-S40K'"))
    End Sub

    ' ---- 41 print, balance and reprint invoices ----

    <Fact>
    Public Sub J41_BalanceShowsTheAgentsSaldoAndPrintRunsUpToTheAccessStaging()
        LoginAs("Akunting")
        Sql("UPDATE sysoffice_pendapatan SET nominal_account=0, nominal_fee=0 WHERE agent=@p0", Agent)
        AddPendapatan("H12A-S41A", 90000, 0)
        AddPendapatan("H12A-S41B", 0, 30000)
        ' The invoice counter before the print attempt; it must be the same afterwards.
        Dim before = Num("SELECT num_invoice_piutang FROM sysoffice_invoice")
        Dim f = OpenPendapatan()
        Dim shown As New List(Of String), piutang = "", fee = "", sisa = ""
        Dim failed As Exception = Nothing
        Modal(Of frmBalanceAcc)(Sub() Handler(f, "SimpleButton5_Click"),
                                Sub(b)
                                    ' The agent and departure date are set before Refresh fills
                                    ' the grid and the three totals.
                                    b.cmbAgent.Text = Agent
                                    b.dtDateDepartFilter.Text = Tgl
                                    Click(b, "btnRefresh_Click")
                                    shown = Tickets(b.GridData)
                                    piutang = b.txtSisaPiutang.Text : fee = b.txtSisaFee.Text : sisa = b.txtSisa.Text
                                End Sub)
        ' "Cetak Invoice" asks for an accounting password first.
        Dim c As New frmBalanceAcc()
        c.cmbAgent.Text = Agent
        c.dtDateDepartFilter.Text = Tgl
        failed = Record.Exception(Sub() Modal(Of frmVerifikasiAccounting)(Sub() Handler(c, "SimpleButton2_Click"),
                                                               Sub(v)
                                                                   ' The Akunting test user's password, which passes
                                                                   ' verification.
                                                                   v.txtPassword.Text = "pw_t_akunting"
                                                                   Click(v, "btnVerifikasi_Click")
                                                               End Sub))
        Assert.Equal({"H12A-S41A", "H12A-S41B"}, shown.OrderBy(Function(t) t).ToArray())
        Assert.Equal(90000, CDbl(piutang))
        Assert.Equal(30000, CDbl(fee))
        ' 90000 receivable minus the 30000 fee owed to the agent leaves 60000.
        Assert.Equal(60000, CDbl(sisa))
        ' Set by the successful verification before the print went on.
        Assert.True(StatusAccounting)
        ' The invoice rows are staged in MS Access first; the counter moves only after they are.
        Assert.Contains("OleDb", failed?.Message)
        Assert.Equal(before, Num("SELECT num_invoice_piutang FROM sysoffice_invoice"))
    End Sub

    <Fact>
    Public Sub J41_BalanceRecapsTheMonthBeforeLast()
        LoginAs("Akunting")
        AddPendapatan("H12A-S41C", 70000, 0)
        ' The ticket is moved to the first day of the month two months back. Opening the balance
        ' then writes a recap row whose piutang_lalu should hold its 70000.
        Sql("UPDATE sysoffice_pendapatan SET depart_date=@p0 WHERE ticket_number='H12A-S41C'", Format(Now.AddMonths(-2), "yyyy-MM-01"))
        Dim f = OpenPendapatan()
        Dialogs(Sub() Handler(f, "SimpleButton5_Click"))
        Assert.Equal(70000, Num("SELECT piutang_lalu FROM calvator_piutang_2021 WHERE nama_agent=@p0 ORDER BY id_piutang DESC LIMIT 1", Agent))
    End Sub

    <Fact>
    Public Sub J41_AccountingPasswordIsTakenFromOwnerAkuntingAndCollectorOnly()
        ' Each role gets a new user. The password follows "pw_" plus the code that AddUser
        ' returns.
        For Each r In {"Owner", "Akunting", "Collector", "Reservasi"}
            Dim kode = AddUser(r)
            Dim v = Global.ZenneRix.My.MyProject.Forms.frmVerifikasiAccounting
            v.txtPassword.Text = "pw_" & kode
            Click(v, "btnVerifikasi_Click")
            ' Only Reservasi is refused.
            Assert.True(StatusAccounting = (r <> "Reservasi"), r)
        Next
        Dim w = Global.ZenneRix.My.MyProject.Forms.frmVerifikasiAccounting
        w.txtPassword.Text = "h12a-wrong"
        ' A password no user has must also leave StatusAccounting false.
        Click(w, "btnVerifikasi_Click")
        Assert.False(StatusAccounting)
        ' Two refusals in all: the Reservasi user and the wrong password.
        Assert.Equal(2, Said.Where(Function(m) m = "Password salah").Count())
    End Sub

    <Fact>
    Public Sub J41_BalanceIsRefusedToOtherRoles()
        LoginAs("Reservasi")
        ' The default instance is used without being shown; the button handler alone checks the
        ' role.
        Dim b = Global.ZenneRix.My.MyProject.Forms.frmBalanceAcc
        b.cmbAgent.Text = Agent
        Click(b, "SimpleButton1_Click")
        Assert.Contains("Tidak boleh akses ke halaman ini", Said)
        ' Disposed so that the next access through My.Forms builds a new instance.
        b.Dispose()
    End Sub

    <Fact>
    Public Sub J41_ReprintTakesTheInvoiceNumberOfTheRow()
        LoginAs("Akunting")
        AddPendapatan("H12A-S41C", 10000, 0)
        ' The row is marked printed under an invoice number, so the reprint dialog should show
        ' that number.
        Sql("UPDATE sysoffice_pendapatan SET InvoiceNo='H12A/AC/41', InvoicePrintBy='h12a' WHERE ticket_number='H12A-S41C'")
        Dim nomer = ""
        Dim failed As Exception = Nothing
        Konfirm("H12A-S41C", Sub(k) Modal(Of frmReprintInvoice)(Sub() Handler(k, "btnRePrint_Click"),
                                                                Sub(r)
                                                                    nomer = r.txtNomerInvoice.Text
                                                                    ' Reprint verification is expected to stop at the
                                                                    ' staging step, after the number was read.
                                                                    failed = Record.Exception(Sub() Click(r, "btnVerifikasi_Click"))
                                                                End Sub))
        Assert.Equal("H12A/AC/41", nomer)
        Assert.Contains("OleDb", failed?.Message)
    End Sub

    ' ---- 42 receivable and fee collection board ----

    <Fact>
    Public Sub J42_CollectionBoardShowsOpenAndPaidTickets()
        LoginAs("Akunting")
        Sql("DELETE FROM sysoffice_bayar_acc_fee WHERE ticket_nomer LIKE 'H12A-S42%'")
        AddPendapatan("H12A-S42A", 70000, 0)
        AddPendapatan("H12A-S42B", 0, 0)
        ' A BCA payment of 45000 dated today on S42B. The board row must show it in
        ' InvoicePayment_BCA.
        Sql("INSERT INTO sysoffice_bayar_acc_fee VALUES ('', 'H12A-S42B', @p0, 45000, 'Bank BCA', 'h12a', 'ACCOUNT', 'BCA')", Today)
        Dim f = OpenKolektorBoard("NavBarItem8_LinkClicked")
        Dim rows = CType(f.GridData.DataSource, DataTable).Rows.Cast(Of DataRow).ToDictionary(Function(r) CStr(r("ticket_number")))
        Assert.True(rows.ContainsKey("H12A-S42A"))
        Assert.Equal(45000, CDbl(rows("H12A-S42B")("InvoicePayment_BCA")))
        ' The board's SimpleButton1 is enabled for Akunting; the Collector's board below has it
        ' disabled.
        Assert.True(f.SimpleButton1.Enabled)
        f.Close()

        LoginAs("Collector")
        Dim g = OpenKolektorBoard("NavBarItem32_LinkClicked")
        Assert.False(g.SimpleButton1.Enabled)
        g.Close()
    End Sub

    <Fact>
    Public Sub J42_OldCollectorBoardListsPaymentsInTheRange()
        LoginAs("Owner")
        Sql("DELETE FROM sysoffice_bayar_acc_fee WHERE ticket_nomer='H12A-S42C'")
        AddPendapatan("H12A-S42C", 0, 0)
        ' A cash payment of 5000 dated today. The old board filtered on today must list the
        ' ticket.
        Sql("INSERT INTO sysoffice_bayar_acc_fee VALUES ('', 'H12A-S42C', @p0, 5000, 'Cash', 'h12a', 'ACCOUNT', '')", Today)
        Dim f = Global.ZenneRix.My.MyProject.Forms.frmPendapatanKolektor
        Dialogs(Sub() Handler(Utama, "NavBarItem40_LinkClicked"))
        f.dtDateDepartFilter.Text = Today
        f.dtDateDepartFilterAkhir.Text = Today
        f.cmbFilterAgent.Text = Agent
        Click(f, "SimpleButton3_Click")
        Assert.Contains("H12A-S42C", Tickets(f.GridData))
        f.Close()
    End Sub

    <Fact>
    Public Sub J42_OpeningTotalsAndTheAgentsBalanceDetail()
        LoginAs("Akunting")
        AddPendapatan("H12A-S42D", 80000, 0)
        AddPendapatan("H12A-S42E", 0, 20000)
        ' TotalInvoice is zeroed, so the opening-totals step must restore it from nominal_account:
        ' 80000.
        Sql("UPDATE sysoffice_pendapatan SET TotalInvoice=0 WHERE ticket_number='H12A-S42D'")
        Dim f = OpenKolektorBoard("NavBarItem8_LinkClicked")
        Modal(Of frmGenerateFeePiutangAwal)(Sub() Handler(f, "btnHitungPiutangFeeAwal_Click"), Sub(gen) Click(gen, "SimpleButton3_Click"))
        Assert.Equal(80000, Num("SELECT TotalInvoice FROM sysoffice_pendapatan WHERE ticket_number='H12A-S42D'"))

        Dim detail As New List(Of String)
        Modal(Of frmBalanceAccFee)(Sub() Handler(f, "SimpleButton9_Click"),
                                   Sub(bal)
                                       ' The agent's row in the balance form is focused, and its
                                       ' double-click opens the detail grid holding both tickets.
                                       Fokus(bal.GridView1, "agent", Agent)
                                       Modal(Of frmDetailAccFee)(Sub() Handler(bal, "GridData_DoubleClick"), Sub(d) detail = Tickets(d.GridData))
                                   End Sub)
        Assert.Contains("H12A-S42D", detail)
        Assert.Contains("H12A-S42E", detail)
        f.Close()
    End Sub

    ' ---- 43 receivables aging ----

    <Fact>
    Public Sub J43_AgingRecountsTheAgentsReceivables()
        LoginAs("Akunting")
        AddPendapatan("H12A-S43A", 55000, 0)
        Dim f = Global.ZenneRix.My.MyProject.Forms.frmLaporanPiutang2021
        Dialogs(Sub() Handler(Utama, "NavBarItem11_LinkClicked"))
        ' The recount button is enabled for Akunting; for Collector below it is disabled.
        Assert.True(f.SimpleButton6.Enabled)
        f.cmbBulan.SelectedIndex = Now.Month - 1
        f.cmbTahun.Text = Format(Now, "yyyy")
        Click(f, "SimpleButton6_Click")
        ' The agent must appear in the nama_agent column of the aging grid after the recount.
        Assert.Contains(Agent, Tickets(f.GridData, "nama_agent"))
        f.Close()

        LoginAs("Collector")
        Dim g = Global.ZenneRix.My.MyProject.Forms.frmLaporanPiutang2021
        Dialogs(Sub() Handler(Utama, "NavBarItem34_LinkClicked"))
        Assert.False(g.SimpleButton6.Enabled)
        g.Close()
    End Sub

    ' A fee on a ticket three months back is still owed to the agent in the aging's fee total.
    <Fact>
    Public Sub J43_AgingCountsTheOlderFeeStillOwed()
        LoginAs("Akunting")
        AddPendapatan("H12A-S43B", 0, 25000)
        ' The fee row is dated on the 15th, three months back.
        Sql("UPDATE sysoffice_pendapatan SET depart_date=@p0 WHERE ticket_number='H12A-S43B'", Format(Now.AddMonths(-3), "yyyy-MM-15"))
        ' The agent's rows staged for the aging, as the collection board stages them: only this ticket.
        Sql("DELETE FROM sysoffice_pendapatan_piutang WHERE agent=@p0", Agent)
        ' SELECT * copies the row as it is, so the staging table must share the revenue table's
        ' columns.
        Sql("INSERT INTO sysoffice_pendapatan_piutang SELECT * FROM sysoffice_pendapatan WHERE ticket_number='H12A-S43B'")
        Dim f = Global.ZenneRix.My.MyProject.Forms.frmLaporanPiutang2021
        Dialogs(Sub() Handler(Utama, "NavBarItem11_LinkClicked"))
        f.cmbBulan.SelectedIndex = Now.Month - 1
        f.cmbTahun.Text = Format(Now, "yyyy")
        Click(f, "SimpleButton6_Click")
        ' The period is matched by the month and year text the combos display.
        Assert.Equal(25000, Num("SELECT grand_total_sisa_komisi FROM calvator_piutang_2021 WHERE nama_agent=@p0 AND periode_bulan=@p1 AND periode_tahun=@p2", Agent, f.cmbBulan.Text, f.cmbTahun.Text))
        f.Close()
    End Sub

    ' A payment on a ticket of another agent whose name starts with this agent's is not this agent's.
    <Fact>
    Public Sub J43_RecapLeavesOutTheAgentWhoseNameStartsTheSame()
        LoginAs("Akunting")
        AddPendapatan("H12A-S43C", 40000, 0)
        AddPendapatan("H12A-S43D", 0, 0)
        ' "H12A Pre" owes 40000 and "H12A Pre Jaya" gets a 5000 cash payment today. Matching on
        ' the name prefix would wrongly add that 5000 to "H12A Pre".
        Sql("UPDATE sysoffice_pendapatan SET agent=@p0, depart_date=@p1 WHERE ticket_number='H12A-S43C'", "H12A Pre", Today)
        Sql("UPDATE sysoffice_pendapatan SET agent=@p0, depart_date=@p1 WHERE ticket_number='H12A-S43D'", "H12A Pre Jaya", Today)
        Sql("DELETE FROM sysoffice_bayar_acc_fee WHERE ticket_nomer='H12A-S43D'")
        Sql("INSERT INTO sysoffice_bayar_acc_fee VALUES ('', 'H12A-S43D', @p0, 5000, 'Cash', 'h12a', 'ACCOUNT', '')", Today)
        Dim f = OpenPendapatan()
        f.cmbFilterAgent.Text = "H12A Pre"
        ' Opening the balance writes the recap for the filter agent; cash_sekarang must stay 0.
        Dialogs(Sub() Handler(f, "SimpleButton5_Click"))
        Assert.Equal(0, Num("SELECT cash_sekarang FROM calvator_piutang_2021 WHERE nama_agent='H12A Pre' ORDER BY id_piutang DESC LIMIT 1"))
    End Sub

    ' Pressing Proses again shows the same remaining receivable: this month's EDC receivable counts once.
    <Fact>
    Public Sub J43_AgingAddsTheEdcReceivableOnce()
        LoginAs("Akunting")
        Sql("DELETE FROM sysoffice_piutang_edc WHERE ticketnumber='H12A-S43E'")
        ' An EDC receivable of 7000 dated now, so it falls in the current month.
        Sql("INSERT INTO sysoffice_piutang_edc (tanggal, ticketnumber, bank, nominal) VALUES (NOW(), 'H12A-S43E', 'BCA', 7000)")
        Dim f = Global.ZenneRix.My.MyProject.Forms.frmLaporanPiutang2021
        Dialogs(Sub() Handler(Utama, "NavBarItem11_LinkClicked"))
        f.cmbBulan.SelectedIndex = Now.Month - 1
        f.cmbTahun.Text = Format(Now, "yyyy")
        Click(f, "SimpleButton6_Click")
        Dim first = f.txtSisaPiutangBerjalan.Text
        ' A second press must show the same remaining receivable; counting the EDC 7000 twice
        ' would change it.
        Click(f, "SimpleButton6_Click")
        Assert.Equal(first, f.txtSisaPiutangBerjalan.Text)
        f.Close()
    End Sub

    ' ---- 44 EDC receivables ----

    Private Sub MakeEdc(ticket As String)
        ' LIKE with a trailing % also removes the " - Settlement" row left by an earlier run.
        Sql("DELETE FROM sysoffice_piutang_edc WHERE ticketnumber LIKE @p0", ticket & "%")
        Sql("DELETE FROM sysoffice_bayar_acc_fee WHERE ticket_nomer=@p0", ticket)
        ' Account 0 with 80000 collected through BCA. The confirmation's SimpleButton5 turns it
        ' into an EDC receivable, as the asserts after MakeEdc expect.
        AddPendapatan(ticket, 0, 0, 80000)
        Konfirm(ticket, Sub(k) Click(k, "SimpleButton5_Click"))
    End Sub

    Private Sub OnEdcRow(ticket As String, inner As Action(Of frmKonfirmPiutangEDC))
        Dim f = Global.ZenneRix.My.MyProject.Forms.frmLaporanPiutangEDC
        ' The EDC report is shown modally from the main form. Inside it the ticket row is focused
        ' and double-clicked to open its confirmation.
        Modal(Of frmLaporanPiutangEDC)(Sub() Handler(Utama, "NavBarItem43_LinkClicked"),
                                       Sub(l)
                                           Fokus(l.GridView1, "ticketnumber", ticket)
                                           Modal(Of frmKonfirmPiutangEDC)(Sub() Handler(l, "GridData_DoubleClick"), inner)
                                       End Sub)
    End Sub

    <Fact>
    Public Sub J44_EdcReceivableIsSettled()
        LoginAs("Akunting")
        MakeEdc("H12A-S44A")
        Assert.Equal(80000, Num("SELECT nominal_account FROM sysoffice_pendapatan WHERE ticket_number='H12A-S44A'"))
        Assert.Equal(1, Num("SELECT COUNT(*) FROM sysoffice_piutang_edc WHERE ticketnumber='H12A-S44A' AND bank='BCA'"))
        ' A second press on the still open dialog (where the button lets it) settles nothing again.
        OnEdcRow("H12A-S44A", Sub(k)
                                  ' The second press is made only when the button still allows it.
                                  ' The counts below show that it settled nothing more.
                                  Click(k, "SimpleButton1_Click")
                                  If k.SimpleButton1.Enabled Then Click(k, "SimpleButton1_Click")
                              End Sub)
        Assert.Contains("Proses sukses", Said)
        Assert.Equal(0, Num("SELECT nominal_account FROM sysoffice_pendapatan WHERE ticket_number='H12A-S44A'"))
        Assert.Equal(80000, Num("SELECT InvoicePayment_BCA FROM sysoffice_pendapatan WHERE ticket_number='H12A-S44A'"))
        Assert.StartsWith("Settlement EDC", CStr(Scalar("SELECT guest_name FROM sysoffice_pendapatan WHERE ticket_number='H12A-S44A'")))
        ' Settlement writes one "- Settlement" EDC row and one BCA payment row, and nothing more.
        Assert.Equal(1, Num("SELECT COUNT(*) FROM sysoffice_piutang_edc WHERE ticketnumber='H12A-S44A - Settlement'"))
        Assert.Equal(1, Num("SELECT COUNT(*) FROM sysoffice_bayar_acc_fee WHERE ticket_nomer='H12A-S44A' AND bank='BCA'"))
        ' A settled receivable is not opened again.
        Said.Clear()
        ' The settlement row is refused with a message, and no confirmation dialog name reaches
        ' Said.
        OnEdcRow("H12A-S44A - Settlement", Sub(k) Click(k, "SimpleButton1_Click"))
        Assert.Contains("Transaksi ini sudah di Settlement", Said)
        Assert.DoesNotContain("frmKonfirmPiutangEDC", Said)
    End Sub

    <Fact>
    Public Sub J44_EdcReceivableIsDeletedAndNotMadeTwice()
        LoginAs("Akunting")
        MakeEdc("H12A-S44B")
        Said.Clear()
        ' Making the same ticket an EDC receivable again is refused, and the count stays at one
        ' row.
        Konfirm("H12A-S44B", Sub(k) Click(k, "SimpleButton5_Click"))
        Assert.Contains("Transaksi ini sudah menjadi piutang EDC", Said)
        Assert.Equal(1, Num("SELECT COUNT(*) FROM sysoffice_piutang_edc WHERE ticketnumber='H12A-S44B'"))
        ' The delete button removes the EDC row, and the ticket keeps its original guest name.
        OnEdcRow("H12A-S44B", Sub(k) Click(k, "SimpleButton2_Click"))
        Assert.Equal(0, Num("SELECT COUNT(*) FROM sysoffice_piutang_edc WHERE ticketnumber='H12A-S44B'"))
        Assert.Equal("Guest H12A", CStr(Scalar("SELECT guest_name FROM sysoffice_pendapatan WHERE ticket_number='H12A-S44B'")))
    End Sub
End Class
