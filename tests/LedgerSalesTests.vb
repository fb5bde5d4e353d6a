Imports ZenneRix

''' <summary>Ledger, expense, report and Sales/Owner jobs, run from frmUtama as a user runs them.</summary>
Public Class LedgerSalesTests
    ''' <summary>
    ''' Helpers.Utama disposes every other form's default instance and reconnects before showing
    ''' frmUtama. xUnit builds a new instance of this class for each test, so each test starts with
    ''' fresh form instances. Tests never overlap, because the assembly turns off parallel test
    ''' runs.
    ''' </summary>
    Private ReadOnly Utama As frmUtama

    ''' <summary>
    ''' Forms opened through frmUtama's handlers are reached afterwards through My.MyProject.Forms
    ''' default instances. This reset is what keeps those instances from carrying fields or grid
    ''' rows over from an earlier test.
    ''' </summary>
    Public Sub New()
        Utama = Helpers.Utama()
    End Sub

    ''' <summary>
    ''' Deletes any agent of that name before inserting it, so a rerun or a duplicate left by an
    ''' earlier run still leaves exactly one row. The saldo column then starts at the given value, 0
    ''' by default.
    ''' </summary>
    Private Sub Agent(nama As String, Optional saldo As Double = 0)
        Sql("DELETE FROM sysoffice_agent WHERE nama_agent=@p0", nama)
        Sql("INSERT INTO sysoffice_agent (nama_agent, alamat, telp, saldo) VALUES (@p0, 'Jl. Test', '0361', @p1)", nama, saldo)
    End Sub

    ' Top up an agent's saldo from frmSaldoAgent, then see it in frmLaporanSaldo.
    <Fact>
    Public Sub TopupSaldoAgentShowsInLaporanSaldo()
        ' LoginAs makes the user t_akunting with password pw_t_akunting and fails the test unless
        ' the login reports "Login sukses".
        LoginAs("Akunting")
        ' The saldo starts at 100000, so the 250000 top-up below should leave 350000.
        Agent("H12B Topup", 100000)
        ' History and discount rows from earlier runs are removed so that the single-value Scalar
        ' reads below see only this run's rows.
        Sql("DELETE FROM sysoffice_history_topup WHERE nama_agent='H12B Topup'")
        Sql("DELETE FROM sysoffice_diskon_saldo WHERE nama_agent='H12B Topup'")
        ' The navigation handler runs before the default instance is read, so the form the test
        ' works on is the one that handler used.
        Handler(Utama, "NavBarItem14_LinkClicked")
        Dim saldo = Global.ZenneRix.My.MyProject.Forms.frmSaldoAgent
        ' Runs before Pilih, because Fokus throws InvalidOperationException when the agent's row
        ' is not among GridView1's rows.
        Handler(saldo, "btnSemuaAgent_Click")
        ' The double-click opens a modal form, which onForm treats as frmAddSaldoAgent. Message
        ' boxes raised while it runs are recorded in said and answered Yes. An assertion failing
        ' inside onForm is thrown again once the double-click returns.
        Dim said = Dialogs(Sub() Pilih(saldo, "nama_agent", "H12B Topup"), onForm:=Sub(f)
                                                                                    Dim add = CType(f, frmAddSaldoAgent)
                                                                                    add.txtNominal.Text = "250000"
                                                                                    add.cmbTypeBayar.Text = "BANK BCA"
                                                                                    add.txtPersentaseDiskon.Text = "5"
                                                                                    ' The save runs inside onForm. The confirmation it
                                                                                    ' raises is answered by the extra timer Dialogs
                                                                                    ' starts for each form it hands to onForm, because
                                                                                    ' the outer timer's Tick is still running at this
                                                                                    ' point.
                                                                                    Handler(add, "btnSimpan_Click")
                                                                                End Sub)
        Assert.Contains(said, Function(m) m.Contains("Sukses"))
        ' 100000 + 250000 = 350000. The 5 percent is not taken off the stored saldo; it is checked
        ' separately in sysoffice_diskon_saldo.
        Assert.Equal(350000.0, CDbl(Scalar("SELECT saldo FROM sysoffice_agent WHERE nama_agent='H12B Topup'")))
        ' SisaSaldo on the history row records the balance after this top-up, 350000 again.
        Assert.Equal(350000.0, CDbl(Scalar("SELECT SisaSaldo FROM sysoffice_history_topup WHERE nama_agent='H12B Topup' AND topup_bca=250000")))
        Assert.Equal(5.0, CDbl(Scalar("SELECT persentase_diskon FROM sysoffice_diskon_saldo WHERE nama_agent='H12B Topup'")))

        Handler(Utama, "NavBarItem31_LinkClicked")
        Dim laporan = Global.ZenneRix.My.MyProject.Forms.frmLaporanSaldo
        ' Sets the agent filter as text before the report button is pressed.
        laporan.cmbFilterAgent.Text = "H12B Topup"
        Handler(laporan, "SimpleButton3_Click")
        ' GridData is reached through Member because it may be private. Rows casts its DataSource
        ' to a DataTable, so the grid must be bound to one.
        Dim shown = Rows(Member(laporan, "GridData"))
        ' Exactly one history row for this agent, since its earlier rows were deleted at the
        ' start.
        Assert.Equal(1, shown.Rows.Count)
        Assert.Equal(250000.0, CDbl(shown.Rows(0)("topup_bca")))
    End Sub

    ' A top-up of 0 is refused and leaves the saldo alone (the discount percent is still stored).
    <Fact>
    Public Sub TopupOfZeroIsRefused()
        ' Same path as the top-up test, but with a nominal of 0 and a different agent, so the two
        ' tests do not disturb each other's rows.
        LoginAs("Akunting")
        Agent("H12B Topup Nol", 40000)
        Sql("DELETE FROM sysoffice_history_topup WHERE nama_agent='H12B Topup Nol'")
        Handler(Utama, "NavBarItem14_LinkClicked")
        Dim saldo = Global.ZenneRix.My.MyProject.Forms.frmSaldoAgent
        ' Here the agent grid is filled through SimpleButton3_Click rather than
        ' btnSemuaAgent_Click. Pilih still needs the agent's row present.
        Handler(saldo, "SimpleButton3_Click")
        Dim said = Dialogs(Sub() Pilih(saldo, "nama_agent", "H12B Topup Nol"), onForm:=Sub(f)
                                                                                           Dim add = CType(f, frmAddSaldoAgent)
                                                                                           add.txtNominal.Text = "0"
                                                                                           add.cmbTypeBayar.Text = "Cash"
                                                                                           add.txtPersentaseDiskon.Text = "7"
                                                                                           Handler(add, "btnSimpan_Click")
                                                                                       End Sub)
        ' The exact refusal text must be among the recorded message boxes. Contains on a List(Of
        ' String) compares whole strings.
        Assert.Contains("Silahkan periksa kolom nominal", said)
        ' The saldo keeps its starting 40000.
        Assert.Equal(40000.0, CDbl(Scalar("SELECT saldo FROM sysoffice_agent WHERE nama_agent='H12B Topup Nol'")))
        ' COUNT(*) comes back from MySQL as a 64-bit integer, hence 0L and CLng.
        Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM sysoffice_history_topup WHERE nama_agent='H12B Topup Nol'")))
        ' The 7 percent typed in the refused top-up is still found stored.
        Assert.Equal(7.0, CDbl(Scalar("SELECT persentase_diskon FROM sysoffice_diskon_saldo WHERE nama_agent='H12B Topup Nol'")))
    End Sub

    ' The financial summary of one month adds up that month's revenue, top-ups and payments.
    <Fact>
    Public Sub LaporanKeuanganSumsTheMonth()
        ' The expected report values below are sums over July 2037. They hold only while the rows
        ' inserted here are the only ones of those tables falling in that month.
        LoginAs("Akunting")
        ' Deleting by the H12B-K prefix and the agent name clears every row an earlier run of this
        ' test inserted.
        Sql("DELETE FROM sysoffice_pendapatan WHERE ticket_number LIKE 'H12B-K%'")
        Sql("DELETE FROM sysoffice_history_topup WHERE nama_agent='H12B Keuangan'")
        Sql("DELETE FROM sysoffice_bayar_acc_fee WHERE ticket_nomer LIKE 'H12B-K%'")
        ' K1 departs in July with price 1000000, fee 100000, account 300000 and BCA collect
        ' 200000. These match txtNet, txtTotalKomisiAwal, txtSisaPiutang and txtCollectBCA below.
        Sql("INSERT INTO sysoffice_pendapatan (ticket_number, depart_date, agent, nominal_total_price, nominal_fee, nominal_account, nominal_collect_BCA) VALUES ('H12B-K1', '2037-07-10', 'H12B Keuangan', 1000000, 100000, 300000, 200000)")
        Sql("INSERT INTO sysoffice_pendapatan (ticket_number, depart_date, agent, nominal_total_price) VALUES ('H12B-K0', '2037-06-10', 'H12B Keuangan', 400000)")
        ' A 500000 BCA top-up on 11 July, expected in txtSaldoBCA.
        Sql("INSERT INTO sysoffice_history_topup (nama_agent, tanggal, topup_bca) VALUES ('H12B Keuangan', '2037-07-11', 500000)")
        Sql("INSERT INTO sysoffice_bayar_acc_fee (ticket_nomer, tangal_bayar, nominal, payment_type, jenis_payment, bank) VALUES ('H12B-K0', '2037-07-12', 400000, 'Cash', 'ACCOUNT', '')")
        ' A ticket of November of the year before, paid in July, counts among the older months.
        Sql("INSERT INTO sysoffice_pendapatan (ticket_number, depart_date, agent) VALUES ('H12B-K2', '2036-11-10', 'H12B Keuangan')")
        ' K2 departed in November 2036 and was paid 300000 in July 2037, giving the expected
        ' txt3BulanSebelumCash.
        Sql("INSERT INTO sysoffice_bayar_acc_fee (ticket_nomer, tangal_bayar, nominal, payment_type, jenis_payment, bank) VALUES ('H12B-K2', '2037-07-13', 300000, 'Cash', 'ACCOUNT', '')")
        Handler(Utama, "NavBarItem46_LinkClicked")
        Dim f = Global.ZenneRix.My.MyProject.Forms.frmLaporanKeuangan
        ' Elsewhere in this file the month combo is set as Month - 1, so index 6 selects July.
        f.cmbBulan.SelectedIndex = 6
        f.cmbTahun.Text = "2037"
        ' No onForm is given and Assert.Empty follows, so the report must finish without opening
        ' any message box.
        Dim said = Dialogs(Sub() Handler(f, "SimpleButton3_Click"))
        Assert.Empty(said)
        Assert.Equal("1,000,000", f.txtNet.Text)
        Assert.Equal("100,000", f.txtTotalKomisiAwal.Text)
        Assert.Equal("300,000", f.txtSisaPiutang.Text)
        Assert.Equal("500,000", f.txtSaldoBCA.Text)
        Assert.Equal("200,000", f.txtCollectBCA.Text)
        Assert.Equal("400,000", f.txtBulanSebelumnyaCash.Text)
        Assert.Equal("300,000", f.txt3BulanSebelumCash.Text)
        ' The expected grand total is 1,100,000.
        Assert.Equal("1,100,000", f.txtTotal.Text)
    End Sub

    ' Hidden items: the net report per departure slot and the gross report per date.
    <Fact>
    Public Sub LaporanNetDanBrutoShowTheDay()
        LoginAs("Owner")
        ' The row is inserted with depart_time 09:30 and is the only row on 3 August 2037.
        Sql("DELETE FROM persentation_nett0930 WHERE depart_date='2037-08-03'")
        Sql("INSERT INTO persentation_nett0930 (depart_date, depart_time, nominal_total_price, wna_adult, total) VALUES ('2037-08-03', '09:30', 750000, 3, 3)")
        Sql("DELETE FROM sysoffice_pendapatan WHERE ticket_number='H12B-B1'")
        Sql("INSERT INTO sysoffice_pendapatan (ticket_number, depart_date, depart_time, nominal_collect_cash, nominal_fee) VALUES ('H12B-B1', '2037-08-03', '08:30', 450000, 50000)")

        ' No button is pressed after opening. The grid is read straight away, so opening the form
        ' must already fill GridData.
        Handler(Utama, "NavBarItem12_LinkClicked")
        ' DataTable.Select filters the bound rows by depart_date, so other days in the report do
        ' not matter.
        Dim net = Rows(Member(Global.ZenneRix.My.MyProject.Forms.frmLaporanNet, "GridData")).Select("depart_date='2037-08-03'")
        Assert.Single(net)
        ' The row's nominal_total_price of 750000 and wna_adult of 3 are expected in the columns
        ' Nett_2 and WNA_Adult_2.
        Assert.Equal(750000.0, CDbl(net(0)("Nett_2")))
        Assert.Equal(3, CInt(net(0)("WNA_Adult_2")))

        Handler(Utama, "NavBarItem13_LinkClicked")
        Dim bruto = Global.ZenneRix.My.MyProject.Forms.frmLaporanBruto
        ' CKAll is cleared before the August range is typed into the two date editors.
        bruto.CKAll.Checked = False
        bruto.dtDateDepartFilter.Text = "2037-08-01"
        bruto.dtDateDepartFilterAkhir.Text = "2037-08-31"
        Handler(bruto, "SimpleButton3_Click")
        Dim shown = Rows(Member(bruto, "GridData"))
        Assert.Equal(1, shown.Rows.Count)
        ' Column 1 and TotalCash both hold the 450000 cash collected. The 50000 fee on the same
        ' ticket is not in either figure.
        Assert.Equal(450000.0, CDbl(shown.Rows(0)(1)))
        Assert.Equal(450000.0, CDbl(shown.Rows(0)("TotalCash")))
    End Sub

    ''' <summary>
    ''' Does what a user does: Fokus focuses the first row whose column kolom, read as a string,
    ''' equals nilai, and then the form's own double-click handler runs on that focused row.
    ''' </summary>
    Private Sub Pilih(f As Form, kolom As String, nilai As String)
        Fokus(Member(f, "GridView1"), kolom, nilai)
        Handler(f, "GridData_DoubleClick")
    End Sub

    ' A new expense category, then an expense of that category bought by a chosen user.
    <Fact>
    Public Sub PengeluaranWithItsCategoryAndBuyer()
        LoginAs("Akunting")
        Sql("DELETE FROM accounting_master_pengeluaran WHERE nama_pengeluaran='H12B Bensin'")
        Sql("DELETE FROM accounting_transaksi_pengeluaran WHERE item_pengeluaran='H12B solar'")
        ' The first btnSimpan_Click runs with the category box still empty and should only warn.
        ' The second runs after the category and type are filled, and should save.
        Dim warned = Dialogs(Sub() Handler(Utama, "NavBarItem49_LinkClicked"), onForm:=Sub(f)
                                                                                         Dim m = CType(f, frmMasterPengeluaran)
                                                                                         Handler(m, "btnSimpan_Click")
                                                                                         m.txtKategori.Text = "H12B Bensin"
                                                                                         m.cmbTIpe.Text = "Pengeluaran"
                                                                                         Handler(m, "btnSimpan_Click")
                                                                                     End Sub)
        Assert.Contains(warned, Function(m) m.Contains("Kategori tidak boleh kosong"))
        ' The type typed into cmbTIpe is stored in the flag column of the new category.
        Assert.Equal("Pengeluaran", Scalar("SELECT flag FROM accounting_master_pengeluaran WHERE nama_pengeluaran='H12B Bensin'"))

        Handler(Utama, "NavBarItem50_LinkClicked")
        Dim t = Global.ZenneRix.My.MyProject.Forms.frmTransaksiPengeluaranAccounting
        ' Each click opens a modal picker. onForm picks the row in it the same way a double-click
        ' would.
        Dialogs(Sub() Handler(t, "txtKategoriPengeluaran_Click"), onForm:=Sub(f) Pilih(f, "nama_pengeluaran", "H12B Bensin"))
        ' t_akunting is the user made by LoginAs("Akunting") at the start of this test.
        Dialogs(Sub() Handler(t, "txtUserBelanja_Click"), onForm:=Sub(f) Pilih(f, "nama_user", "t_akunting"))
        ' Picking a category fills both its name and its flag (shown in lblStatus) into the
        ' transaction form.
        Assert.Equal("H12B Bensin", t.txtKategoriPengeluaran.Text)
        Assert.Equal("Pengeluaran", t.lblStatus.Text)
        t.txtItemPengeluaran.Text = "H12B solar"
        ' Quantity 2 at 15000 each gives the 30000 sub_total checked below.
        t.txtQTY.Text = "2"
        t.txtHargaSatuan.Text = "15000"
        Dim said = Dialogs(Sub() Handler(t, "btnSimpanTransaksi_Click"))
        Assert.Contains(said, Function(m) m.Contains("sukses SIMPAN"))
        ' The row is found by today's date, so the save must stamp the transaction with the
        ' current date.
        Assert.Equal(30000.0, CDbl(Scalar("SELECT sub_total FROM accounting_transaksi_pengeluaran WHERE item_pengeluaran='H12B solar' AND user_belanja='t_akunting' AND tanggal_transaksi=CURDATE()")))
        ' The saved row must also appear in the form's own grid after saving.
        Assert.Single(Rows(Member(t, "GridData")).Select("item_pengeluaran='H12B solar'"))
    End Sub

    ' A quantity of a thousand or more is stored whole, not cut at its group separator.
    <Fact>
    Public Sub PengeluaranKeepsAQuantityOfAThousandOrMore()
        LoginAs("Akunting")
        Sql("DELETE FROM accounting_transaksi_pengeluaran WHERE item_pengeluaran='H12B baut'")
        Handler(Utama, "NavBarItem50_LinkClicked")
        Dim t = Global.ZenneRix.My.MyProject.Forms.frmTransaksiPengeluaranAccounting
        ' The category is typed in directly instead of being picked. Only the stored quantity is
        ' checked.
        t.txtKategoriPengeluaran.Text = "H12B Bensin"
        t.txtItemPengeluaran.Text = "H12B baut"
        ' 1500 may be shown with a group separator. The stored qty must still be 1500, not the
        ' part before the separator.
        t.txtQTY.Text = "1500"
        t.txtHargaSatuan.Text = "200"
        Dialogs(Sub() Handler(t, "btnSimpanTransaksi_Click"))
        Assert.Equal(1500.0, CDbl(Scalar("SELECT qty FROM accounting_transaksi_pengeluaran WHERE item_pengeluaran='H12B baut'")))
    End Sub

    ' "Tarik Data Fee" copies the month's paid agent fees into the expenses.
    <Fact>
    Public Sub TarikDataFeeCopiesPaidFees()
        LoginAs("Akunting")
        Sql("DELETE FROM sysoffice_bayar_acc_fee WHERE ticket_nomer='H12B-F1'")
        Sql("DELETE FROM sysoffice_checkin_view WHERE TicketNumber='H12B-F1'")
        ' A FEE payment of 75000 made on 5 September 2037.
        Sql("INSERT INTO sysoffice_bayar_acc_fee (ticket_nomer, tangal_bayar, nominal, payment_type, server, jenis_payment) VALUES ('H12B-F1', '2037-09-05', 75000, 'Cash', 't_akunting', 'FEE')")
        ' The check-in row gives the ticket a departure on 4 September and an agent.
        Sql("INSERT INTO sysoffice_checkin_view (TicketNumber, DateDeparture, agent, remark) VALUES ('H12B-F1', '2037-09-04', 'H12B Fee Agent', 'ok')")
        Handler(Utama, "NavBarItem50_LinkClicked")
        Dim t = Global.ZenneRix.My.MyProject.Forms.frmTransaksiPengeluaranAccounting
        ' Index 8 selects September.
        t.cmbBulan.SelectedIndex = 8
        t.cmbTahun.Text = "2037"
        Dim said = Dialogs(Sub() Handler(t, "btnTarikDataFee_Click"))
        Assert.Contains(said, Function(m) m.Contains("Load Pembayaran Fee sukses"))
        ' The pulled fee appears under the category 'Pengeluaran FEE (ACC)' with the ticket number
        ' inside its item text.
        Dim shown = Rows(Member(t, "GridData")).Select("kategori_pengeluaran='Pengeluaran FEE (ACC)' AND item_pengeluaran LIKE '%H12B-F1%'")
        Assert.Single(shown)
        Assert.Equal(75000.0, CDbl(shown(0)("sub_total")))
        ' The expense takes the payment date, 5 September, not the departure date, 4 September.
        Assert.Equal(#9/5/2037#, CDate(shown(0)("tanggal_transaksi")))
    End Sub

    ' Expenses: the required fields are checked; only this month's rows can be edited.
    <Fact>
    Public Sub PengeluaranRequiredFieldsAndMonthRule()
        LoginAs("Akunting")
        Sql("DELETE FROM accounting_transaksi_pengeluaran WHERE item_pengeluaran LIKE 'H12B edit%'")
        ' This month's row has every column filled, so loading it for edit has values for each
        ' editor.
        Sql("INSERT INTO accounting_transaksi_pengeluaran (tanggal_transaksi, kategori, kategori_pengeluaran, accounting_simpan, user_belanja, item_pengeluaran, qty, harga_satuan, sub_total, bank, keterangan) VALUES (CURDATE(), 'Pengeluaran', 'H12B Bensin', 'x', 'x', 'H12B edit ini', 1, 5000, 5000, 'Cash', '-')")
        ' Rows one month back and one year back in the same month. Both must refuse editing.
        Sql("INSERT INTO accounting_transaksi_pengeluaran (tanggal_transaksi, kategori, kategori_pengeluaran, item_pengeluaran, qty, harga_satuan, sub_total, bank) VALUES (CURDATE() - INTERVAL 1 MONTH, 'Pengeluaran', 'H12B Bensin', 'H12B edit lalu', 1, 5000, 5000, 'Cash')")
        Sql("INSERT INTO accounting_transaksi_pengeluaran (tanggal_transaksi, kategori, kategori_pengeluaran, item_pengeluaran, qty, harga_satuan, sub_total, bank) VALUES (CURDATE() - INTERVAL 1 YEAR, 'Pengeluaran', 'H12B Bensin', 'H12B edit tahun lalu', 1, 5000, 5000, 'Cash')")
        Handler(Utama, "NavBarItem50_LinkClicked")
        Dim t = Global.ZenneRix.My.MyProject.Forms.frmTransaksiPengeluaranAccounting
        ' Clears the editors, so the two saves below test empty required fields.
        Handler(t, "btnClear_Click")
        t.txtKategoriPengeluaran.Text = "H12B Bensin"
        ' Converting to an array makes the comparison exact: the save must raise this one message
        ' box and no other.
        Assert.Equal({"Item Pengeluaran / Penerimaan tidak boleh kosong"}, Dialogs(Sub() Handler(t, "btnSimpanTransaksi_Click")).ToArray())
        t.txtItemPengeluaran.Text = "H12B edit baru"
        ' With an item now given, the next check to fail is the unit price.
        Assert.Equal({"Harga Satuan tidak boleh 0"}, Dialogs(Sub() Handler(t, "btnSimpanTransaksi_Click")).ToArray())
        ' Neither refused save may have written a row.
        Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM accounting_transaksi_pengeluaran WHERE item_pengeluaran='H12B edit baru'")))

        ' AddMonths rolls over the year, so in January this selects December of the previous year.
        Dim bulanLalu = Today.AddMonths(-1)
        t.cmbBulan.SelectedIndex = bulanLalu.Month - 1
        t.cmbTahun.Text = CStr(bulanLalu.Year)
        ' Reloads GridData for the selected month and year, so the row Pilih looks for is present.
        Handler(t, "SimpleButton3_Click")
        Dim said = Dialogs(Sub() Pilih(t, "item_pengeluaran", "H12B edit lalu"))
        Assert.Contains("Transaksi ini tidak boleh di Edit karena berbeda Bulan", said)
        ' The hidden transaction code stays OTOMATIS, meaning the refused row was not loaded into
        ' the editors.
        Assert.Equal("OTOMATIS", t.txtKodeTransaksiHidden.Text)
        ' This month of an earlier year is closed as well.
        t.cmbBulan.SelectedIndex = Today.Month - 1
        t.cmbTahun.Text = CStr(Today.Year - 1)
        Handler(t, "SimpleButton3_Click")
        Assert.Contains("Transaksi ini tidak boleh di Edit karena berbeda Bulan", Dialogs(Sub() Pilih(t, "item_pengeluaran", "H12B edit tahun lalu")))
        Assert.Equal("OTOMATIS", t.txtKodeTransaksiHidden.Text)

        ' The current month and year, where the row inserted with CURDATE() can be edited.
        t.cmbBulan.SelectedIndex = Today.Month - 1
        t.cmbTahun.Text = CStr(Today.Year)
        Handler(t, "SimpleButton3_Click")
        ' Loading the row puts its code into txtKodeTransaksiHidden. The next save therefore
        ' reports an update instead of adding a row.
        Dialogs(Sub() Pilih(t, "item_pengeluaran", "H12B edit ini"))
        t.txtHargaSatuan.Text = "7000"
        said = Dialogs(Sub() Handler(t, "btnSimpanTransaksi_Click"))
        Assert.Contains(said, Function(m) m.Contains("sukses UPDATE"))
        ' Quantity 1 at the new price of 7000 gives a sub_total of 7000.
        Assert.Equal(7000.0, CDbl(Scalar("SELECT sub_total FROM accounting_transaksi_pengeluaran WHERE item_pengeluaran='H12B edit ini'")))
    End Sub

    ' A double-click on the grid of a month with no entries does nothing.
    <Fact>
    Public Sub PengeluaranDoubleClickOnAnEmptyGrid()
        LoginAs("Akunting")
        Handler(Utama, "NavBarItem50_LinkClicked")
        Dim t = Global.ZenneRix.My.MyProject.Forms.frmTransaksiPengeluaranAccounting
        ' No expense rows are expected for 2099, so after the reload the grid has no focused row.
        t.cmbTahun.Text = "2099"
        Handler(t, "SimpleButton3_Click")
        ' A double-click with no rows must raise no message box and load nothing into the editors.
        Assert.Empty(Dialogs(Sub() Handler(t, "GridData_DoubleClick")))
        Assert.Equal("OTOMATIS", t.txtKodeTransaksiHidden.Text)
    End Sub

    ' The month's journal is built from expenses and fee payments, and the recap sums it.
    <Fact>
    Public Sub JurnalCashBankAndItsRecap()
        LoginAs("Akunting")
        Sql("DELETE FROM accounting_master_pengeluaran WHERE nama_pengeluaran='H12B Listrik'")
        ' The expense category the journal and recap group by, created afresh for this run.
        Sql("INSERT INTO accounting_master_pengeluaran (nama_pengeluaran, flag) VALUES ('H12B Listrik', 'Pengeluaran')")
        Sql("DELETE FROM accounting_transaksi_pengeluaran WHERE item_pengeluaran='H12B PLN'")
        ' An October 2037 expense of 120000 paid through BCA.
        Sql("INSERT INTO accounting_transaksi_pengeluaran (tanggal_transaksi, kategori, kategori_pengeluaran, item_pengeluaran, qty, harga_satuan, sub_total, bank) VALUES ('2037-10-05', 'Pengeluaran', 'H12B Listrik', 'H12B PLN', 1, 120000, 120000, 'BCA')")
        Sql("DELETE FROM sysoffice_bayar_acc_fee WHERE ticket_nomer='H12B-J1'")
        Sql("INSERT INTO sysoffice_bayar_acc_fee (ticket_nomer, tangal_bayar, nominal, payment_type, jenis_payment) VALUES ('H12B-J1', '2037-10-06', 30000, 'Cash', 'FEE')")
        Sql("DELETE FROM sysoffice_pendapatan WHERE ticket_number='H12B-J1'")
        Sql("INSERT INTO sysoffice_pendapatan (ticket_number, depart_date) VALUES ('H12B-J1', '2037-09-20')")

        Handler(Utama, "NavBarItem51_LinkClicked")
        Dim jurnal = Global.ZenneRix.My.MyProject.Forms.frmJurnalCashBank
        ' Index 9 selects October.
        jurnal.cmbBulan.SelectedIndex = 9
        jurnal.cmbTahun.Text = "2037"
        Dim said = Dialogs(Sub() Handler(jurnal, "SimpleButton3_Click"))
        Assert.Contains(said, Function(m) m.Contains("sukses"))
        ' Two journal rows, the expense and the fee payment. This holds only while they are the
        ' only October 2037 entries.
        Assert.Equal(2, Rows(Member(jurnal, "GridData")).Rows.Count)

        Handler(Utama, "NavBarItem52_LinkClicked")
        Dim rekap = Global.ZenneRix.My.MyProject.Forms.frmRekapanCashdanBank
        rekap.cmbBulan.SelectedIndex = 9
        rekap.cmbTahun.Text = "2037"
        ' The recap reads the same month and year and sums per transaksi_kategori into the Total
        ' column.
        Handler(rekap, "SimpleButton2_Click")
        Dim shown = Rows(Member(rekap, "GridData"))
        Assert.Equal(120000.0, CDbl(shown.Select("transaksi_kategori='H12B Listrik'")(0)("Total")))
        Assert.Equal(30000.0, CDbl(shown.Select("transaksi_kategori='Fee Bulan Lalu'")(0)("Total")))
    End Sub

    ' Hidden items: re-work one agent's account and fee, and delete a 2020 opening row.
    <Fact>
    Public Sub KolektorLeftovers()
        LoginAs("Owner")
        Agent("H12B Update Fee")
        ' FilterJourneyDepart is shared module state. Helpers.Utama resets only forms, so a value
        ' left by an earlier test is cleared here.
        ZenneRix.Module1.FilterJourneyDepart = ""
        Sql("DELETE FROM sysoffice_pendapatan WHERE agent='H12B Update Fee'")
        ' S1: total 500000, cash collected 200000. The expected nominal_account of 300000 equals
        ' 500000 − 200000.
        Sql("INSERT INTO sysoffice_pendapatan (ticket_number, agent, depart_date, nominal_total_price, nominal_collect_cash) VALUES ('H12B-S1', 'H12B Update Fee', CURDATE(), 500000, 200000)")
        ' L2: total 300000, BCA collected 400000, fee already paid 30000. The expected nominal_fee
        ' of 70000 equals 400000 − 300000 − 30000.
        Sql("INSERT INTO sysoffice_pendapatan (ticket_number, agent, depart_date, nominal_total_price, nominal_collect_BCA, FeePaidRp) VALUES ('H12B-L2', 'H12B Update Fee', CURDATE(), 300000, 400000, 30000)")
        Dim shown As Integer
        ' The menu item opens a modal form. Its cmbAgent_Click opens a second modal frmPopupAgent
        ' from inside onForm. The fresh timer Dialogs starts for the outer form serves that nested
        ' picker, and the type test routes each form to its own step.
        Dim said = Dialogs(Sub() Handler(Utama, "NavBarItem36_LinkClicked"), onForm:=Sub(f)
                                                                                       If TypeOf f Is frmPopupAgent Then
                                                                                           Pilih(f, "nama_agent", "H12B Update Fee")
                                                                                       Else
                                                                                           Handler(f, "cmbAgent_Click")
                                                                                           ' Counted after the agent is picked, before the
                                                                                           ' update runs. Both of the agent's tickets must be
                                                                                           ' listed.
                                                                                           shown = Rows(Member(f, "GridData")).Rows.Count
                                                                                           ' The update button. Its success message box is
                                                                                           ' recorded in said.
                                                                                           Handler(f, "SimpleButton3_Click")
                                                                                       End If
                                                                                   End Sub)
        Assert.Equal(2, shown)
        Assert.Contains(said, Function(m) m.Contains("Update fee account sukses"))
        Assert.Equal(300000.0, CDbl(Scalar("SELECT nominal_account FROM sysoffice_pendapatan WHERE ticket_number='H12B-S1'")))
        Assert.Equal(70000.0, CDbl(Scalar("SELECT nominal_fee FROM sysoffice_pendapatan WHERE ticket_number='H12B-L2'")))

        Sql("DELETE FROM sysoffice_pendapatan_2020 WHERE agent='H12B Awal'")
        ' An opening row for the year 2020 with a fixed id_laporan. Earlier runs' rows are removed
        ' by agent first.
        Sql("INSERT INTO sysoffice_pendapatan_2020 (id_laporan, agent, depart_date, TotalInvoice) VALUES (912012, 'H12B Awal', '2020-05-01', 80000)")
        Handler(Utama, "NavBarItem37_LinkClicked")
        Dim v = Global.ZenneRix.My.MyProject.Forms.frmViewInputPendapatan
        Handler(v, "SimpleButton3_Click")
        ' The double-click on this grid deletes. Any confirmation it asks for is answered Yes, the
        ' default answer of Dialogs.
        Dim hapus = Dialogs(Sub() Pilih(v, "agent", "H12B Awal"))
        Assert.Contains(hapus, Function(m) m.Contains("Hapus sukses"))
        Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM sysoffice_pendapatan_2020 WHERE agent='H12B Awal'")))
        ' The form's grid must drop the deleted row as well.
        Assert.Empty(Rows(Member(v, "GridData")).Select("agent='H12B Awal'"))
    End Sub

    ' A Sales user deactivates an agent, edits its net prices, adds a new agent and exports the list.
    <Fact>
    Public Sub DataAgentStatusPricesAndExcel()
        LoginAs("Sales")
        Agent("H12B Agent Net")
        Handler(Utama, "NavBarItem20_LinkClicked")
        Dim cetak = Global.ZenneRix.My.MyProject.Forms.frmCetakDataAgent
        ' The double-click opens frmSetAktifTidakAktif first and frmDataAgent after it. Each is
        ' handled by its own branch.
        Dim said = Dialogs(Sub() Pilih(cetak, "nama_agent", "H12B Agent Net"), onForm:=Sub(f)
                                                                                        If TypeOf f Is frmSetAktifTidakAktif Then
                                                                                            Handler(f, "SimpleButton3_Click")
                                                                                            Handler(f, "SimpleButton2_Click")
                                                                                        Else
                                                                                            Dim d = CType(f, frmDataAgent)
                                                                                            Assert.Equal("H12B Agent Net", d.txtNamaAgent.Text)
                                                                                            d.txtWNAOWAdultInclude.Text = "350000"
                                                                                            d.txtPaket1.Text = "90000"
                                                                                            Handler(d, "btnSimpanBooking_Click")
                                                                                        End If
                                                                                    End Sub)
        ' Dialogs records a form by its Name and a message box by its text. The order here is
        ' therefore the order in which they opened, and the update message includes its trailing
        ' space.
        Assert.Equal({"frmSetAktifTidakAktif", "frmDataAgent", "Update Sukses "}, said.ToArray())
        Sql("DELETE FROM sysoffice_agent WHERE nama_agent='H12B Agent Baru'")
        ' This button opens an empty frmDataAgent whose code still reads OTOMATIS, because no
        ' agent is loaded.
        Dim baru = Dialogs(Sub() Handler(cetak, "SimpleButton2_Click"), onForm:=Sub(f)
                                                                             Dim d = CType(f, frmDataAgent)
                                                                             Assert.Equal("OTOMATIS", d.txtKodeAgent.Text)
                                                                             d.txtNamaAgent.Text = "H12B Agent Baru"
                                                                             d.txtWNAOWAdultInclude.Text = "325000"
                                                                             d.txtPaket5.Text = "610000"
                                                                             ' Every TextEdit field of the form that is still
                                                                             ' empty is set to "0". Only the name and the two
                                                                             ' prices set above carry other values.
                                                                             For Each box In d.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Select(Function(x) x.GetValue(d)).OfType(Of DevExpress.XtraEditors.TextEdit)().Where(Function(t) t.Text = "")
                                                                                 box.Text = "0"
                                                                             Next
                                                                             Handler(d, "btnSimpanBooking_Click")
                                                                         End Sub)
        ' The only message box is the completeness question. Answered Yes by default, it lets the
        ' save go ahead.
        Assert.Equal({"frmDataAgent", "Apakah semua data sudah lengkap dan diisi dengan benar ?"}, baru.ToArray())
        ' Reloads the agent list, so the new agent's row can be read from GridData.
        Handler(cetak, "SimpleButton3_Click")
        Dim row = Rows(Member(cetak, "GridData")).Select("nama_agent='H12B Agent Baru'").Single()
        Assert.Equal(325000.0, CDbl(row("wna_ow_adult_include")))
        Assert.Equal(610000.0, CDbl(row("paket5")))
        ' A newly added agent is stored as AKTIF.
        Assert.Equal("AKTIF", row("status_aktif"))
        Assert.Equal(350000.0, CDbl(Scalar("SELECT wna_ow_adult_include FROM sysoffice_agent WHERE nama_agent='H12B Agent Net'")))
        Assert.Equal(90000.0, CDbl(Scalar("SELECT paket1 FROM sysoffice_agent WHERE nama_agent='H12B Agent Net'")))
        Assert.Equal("TIDAK AKTIF", Rows(Member(cetak, "GridData")).Select("nama_agent='H12B Agent Net'")(0)("status_aktif"))

        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "h12b_agent.xlsx")
        ' A file left by an earlier run is removed first, so the check below reads only this
        ' export.
        If IO.File.Exists(file) Then IO.File.Delete(file)
        ' The export opens a modal form holding a FileDialog. SimpanSebagai types the path into it
        ' and presses its Save button.
        Dialogs(Sub() Handler(cetak, "SimpleButton1_Click"), onForm:=Sub(f) SimpanSebagai(f, file))
        Assert.Contains("H12B Agent Net", IO.File.ReadAllText(file))
    End Sub

    ' An agent joins the promo group, the group's prices are set, then it leaves the group.
    <Fact>
    Public Sub GroupAgentPromoPrices()
        LoginAs("Owner")
        Agent("H12B Promo")
        ' kode_agent is read from the table after the insert, because Agent does not set it.
        Dim kode = CStr(Scalar("SELECT kode_agent FROM sysoffice_agent WHERE nama_agent='H12B Promo'"))
        Dim said = Dialogs(Sub() Handler(Utama, "NavBarItem1_LinkClicked"), onForm:=Sub(f)
                                                                                     ' frmPopupAgentGroup is opened by
                                                                                     ' btnTambahAgent_Click inside the frmGroupAgent
                                                                                     ' branch. Return keeps the group steps below from
                                                                                     ' running for the picker.
                                                                                     If TypeOf f Is frmPopupAgentGroup Then
                                                                                         ' The search box gets the agent's name before the
                                                                                         ' row is picked.
                                                                                         CType(f, frmPopupAgentGroup).txtCari.Text = "H12B Promo"
                                                                                         Pilih(f, "nama_agent", "H12B Promo")
                                                                                         Return
                                                                                     End If
                                                                                     Dim g = CType(f, frmGroupAgent)
                                                                                     Handler(g, "btnTambahAgent_Click")
                                                                                     ' After the picker closes, the agent must be in the
                                                                                     ' group grid exactly once.
                                                                                     Assert.Single(Rows(Member(g, "GridData")).Select("kode_Agent='" & kode & "'"))
                                                                                     g.txtNominalAdultOW.Text = "210000"
                                                                                     g.txtNominalChildOw.Text = "150000"
                                                                                     g.txtNominalAdultReturn.Text = "400000"
                                                                                     g.txtNominalChildReturn.Text = "280000"
                                                                                     g.txtSnorkeling.Text = "100000"
                                                                                     g.txtFullDay.Text = "500000"
                                                                                     g.txtNusaCeningan.Text = "300000"
                                                                                     g.txtNusaPenidaWestTrip.Text = "650000"
                                                                                     ' The save is expected to write the group's prices
                                                                                     ' to its member agents: 210000 to
                                                                                     ' wna_ow_adult_exclude and 650000 to paket5, as
                                                                                     ' checked after Dialogs returns.
                                                                                     Handler(g, "btnSimpan_Click")
                                                                                     ' The double-click on the member's row removes it
                                                                                     ' from the group. Afterwards no sysoffice_groupagent
                                                                                     ' row remains for its code, while the written prices
                                                                                     ' stay on the agent.
                                                                                     Pilih(g, "kode_Agent", kode)
                                                                                 End Sub)
        Assert.Contains(said, Function(m) m.Contains("Update Promo grup Agent Sukses"))
        Assert.Equal(210000.0, CDbl(Scalar("SELECT wna_ow_adult_exclude FROM sysoffice_agent WHERE kode_agent=@p0", kode)))
        Assert.Equal(650000.0, CDbl(Scalar("SELECT paket5 FROM sysoffice_agent WHERE kode_agent=@p0", kode)))
        Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM sysoffice_groupagent WHERE kode_Agent=@p0", kode)))
    End Sub

    ' An agent activity's net price is changed, a direct-passenger activity is deleted.
    <Fact>
    Public Sub NetActivityOnlyUpdateAndDelete()
        LoginAs("Sales")
        ' The LIKE prefix also clears activities left by the next test, such as H12B Diving and
        ' H12B Kayak.
        Sql("DELETE FROM sysoffice_activity_only WHERE nama_act LIKE 'H12B %'")
        Sql("DELETE FROM sysoffice_activity_only_direct WHERE nama_act='H12B Snorkel Direct'")
        Sql("INSERT INTO sysoffice_activity_only (nama_act, harga) VALUES ('H12B Snorkel', 100000)")
        Sql("INSERT INTO sysoffice_activity_only_direct (nama_act, harga) VALUES ('H12B Snorkel Direct', 150000)")
        Handler(Utama, "btnActivityOnly_LinkClicked")
        Dim f = Global.ZenneRix.My.MyProject.Forms.frmNetActivityOnly
        Pilih(f, "nama_act", "H12B Snorkel")
        f.txtharga.Text = "125000"
        ' SimpleButton3_Click_1 saves the new price of the picked activity.
        Dim said = Dialogs(Sub() Handler(f, "SimpleButton3_Click_1"))
        Assert.Contains(said, Function(m) m.Contains("Update Net H12B Snorkel, sukses"))
        Assert.Equal(125000.0, CDbl(Rows(Member(f, "GridData")).Select("nama_act='H12B Snorkel'")(0)("harga")))

        Dim direct = Rows(f.GridDataDirect)
        ' The focused row handle is taken as the row's index in the bound DataTable. This holds
        ' only while GridView2 shows the rows unsorted and unfiltered.
        f.GridView2.FocusedRowHandle = direct.Rows.IndexOf(direct.Select("nama_act='H12B Snorkel Direct'")(0))
        Handler(f, "GridDataDirect_DoubleClick")
        ' The loaded price is shown with group separators.
        Assert.Equal("150,000", f.txtHargaDirect.Text)
        ' The delete button. A confirmation, if it asks one, is answered Yes.
        Dialogs(Sub() Handler(f, "SimpleButton2_Click"))
        Assert.Equal(0L, CLng(Scalar("SELECT COUNT(*) FROM sysoffice_activity_only_direct WHERE nama_act='H12B Snorkel Direct'")))
        Assert.Empty(Rows(f.GridDataDirect).Select("nama_act='H12B Snorkel Direct'"))
    End Sub

    ' New forgets the row picked before it, so an Update then leaves that row as it was.
    <Fact>
    Public Sub NetActivityOnlyNewForgetsThePickedRow()
        LoginAs("Sales")
        Sql("DELETE FROM sysoffice_activity_only WHERE nama_act LIKE 'H12B %'")
        Sql("INSERT INTO sysoffice_activity_only (nama_act, harga) VALUES ('H12B Diving', 100000)")
        Handler(Utama, "btnActivityOnly_LinkClicked")
        Dim f = Global.ZenneRix.My.MyProject.Forms.frmNetActivityOnly
        ' Picking loads H12B Diving into the editors.
        Pilih(f, "nama_act", "H12B Diving")
        ' New is pressed after the pick.
        Handler(f, "btnNew_Click_1")
        f.txtNamaActivity.Text = "H12B Kayak"
        f.txtharga.Text = "90000"
        Dialogs(Sub() Handler(f, "SimpleButton3_Click_1"))
        ' The save after New must leave the picked row's price at 100000. The new name is not
        ' checked here.
        Assert.Equal(100000.0, CDbl(Scalar("SELECT harga FROM sysoffice_activity_only WHERE nama_act='H12B Diving'")))
    End Sub

    ' Pax per agent and trip type of one sales person, without locals and cargo.
    <Fact>
    Public Sub PaxSalesOfOneSalesPerson()
        LoginAs("Sales")
        Agent("H12B Pax Agent")
        Agent("H12B Pax Other")
        ' The two agents are given different sales persons. Only the rows of H12B Sales may be
        ' counted.
        Sql("UPDATE sysoffice_agent SET nama_sales='H12B Sales' WHERE nama_agent='H12B Pax Agent'")
        Sql("UPDATE sysoffice_agent SET nama_sales='H12B Sales Lain' WHERE nama_agent='H12B Pax Other'")
        Sql("DELETE FROM sysoffice_pendapatan WHERE ticket_number LIKE 'H12B-P%'")
        ' nominal_activity is computed in SQL as a tenth of the boat amount, so each row carries
        ' both figures from one number.
        Dim tambah = Sub(tiket As String, agent As String, nat As String, trip As String, adult As Integer, boat As Double)
                         Sql("INSERT INTO sysoffice_pendapatan (ticket_number, depart_date, agent, nationality, type_trip, wna_adult, nominal_boat, nominal_activity) VALUES (@p0, '2037-11-05', @p1, @p2, @p3, @p4, @p5, @p5 / 10)", tiket, agent, nat, trip, adult, boat)
                     End Sub
        ' P1 (Australia, 2 adults, 300000) and P2 (France, 3 adults, 500000) should be counted. P3
        ' (nationality Bali), P4 (CARGO) and P5 (the other sales person's agent) should not.
        tambah("H12B-P1", "H12B Pax Agent - Sanur", "Australia", "Return", 2, 300000)
        tambah("H12B-P2", "H12B Pax Agent - Sanur", "France", "Return", 3, 500000)
        tambah("H12B-P3", "H12B Pax Agent - Sanur", "Bali", "Return", 4, 700000)
        tambah("H12B-P4", "H12B Pax Agent - Sanur", "Australia", "CARGO", 1, 900000)
        tambah("H12B-P5", "H12B Pax Other", "Australia", "Return", 6, 1100000)
        Handler(Utama, "NavBarItem25_LinkClicked")
        Dim f = Global.ZenneRix.My.MyProject.Forms.frmlaporanPaxSales
        f.cmbSales.Text = "H12B Sales"
        f.dtDateDepartFilter.Text = "2037-11-01"
        f.dtDateDepartAkhir.Text = "2037-11-30"
        Handler(f, "btnCetakForm_Click")
        Dim shown = Rows(Member(f, "GridData"))
        Assert.Equal(1, shown.Rows.Count)
        ' The report keeps the agent name as written on the ticket, with its " - Sanur" part.
        Assert.Equal("H12B Pax Agent - Sanur", shown.Rows(0)("agent"))
        ' 2 + 3 adults = 5. The boat amount is 300000 + 500000 = 800000, and the activity amount
        ' is a tenth of each, 80000.
        Assert.Equal(5, CInt(shown.Rows(0)("WNAAdult")))
        Assert.Equal(800000.0, CDbl(shown.Rows(0)("nominal_boat")))
        Assert.Equal(80000.0, CDbl(shown.Rows(0)("nominal_activity")))
    End Sub

    ' The Owner renames an agent everywhere, then reads a user's log for a day.
    <Fact>
    Public Sub OwnerRenamesAgentAndReadsLog()
        LoginAs("Owner")
        ' The target name is removed first, so the count of 1 below is this rename's row.
        Sql("DELETE FROM sysoffice_agent WHERE nama_agent='H12B Nama Baru'")
        Agent("H12B Nama Lama")
        For Each tabel In {"sysoffice_prebooking", "sysoffice_checkin", "sysoffice_cargo"}
            Sql("DELETE FROM " & tabel & " WHERE TicketNumber='H12B-N1'")
            Sql("INSERT INTO " & tabel & " (TicketNumber, Agent) VALUES ('H12B-N1', 'H12B Nama Lama')")
        Next
        Sql("DELETE FROM sysoffice_pendapatan WHERE ticket_number='H12B-N1'")
        Sql("INSERT INTO sysoffice_pendapatan (ticket_number, agent) VALUES ('H12B-N1', 'H12B Nama Lama')")
        Dim said = Dialogs(Sub() Handler(Utama, "NavBarItem27_LinkClicked"), onForm:=Sub(f)
                                                                                      Pilih(f, "nama_agent", "H12B Nama Lama")
                                                                                      CType(f, frmEditNamaAgent).txtNamaAgent.Text = "H12B Nama Baru"
                                                                                      Handler(f, "btnSimpan_Click")
                                                                                  End Sub)
        ' The exact success message must be among the recorded message boxes.
        Assert.Contains("Update Nama Agent Sukses", said)
        Assert.Equal(1L, CLng(Scalar("SELECT COUNT(*) FROM sysoffice_agent WHERE nama_agent='H12B Nama Baru'")))
        For Each tabel In {"sysoffice_prebooking", "sysoffice_checkin", "sysoffice_cargo"}
            Assert.Equal("H12B Nama Baru", Scalar("SELECT Agent FROM " & tabel & " WHERE TicketNumber='H12B-N1'"))
        Next
        Assert.Equal("H12B Nama Baru", Scalar("SELECT agent FROM sysoffice_pendapatan WHERE ticket_number='H12B-N1'"))

        Sql("DELETE FROM sysoffice_log WHERE nama_user='t_owner'")
        ' Two log rows for t_owner, on 2 and 5 December 2037. The 1–3 December range set below
        ' keeps only the first.
        Sql("INSERT INTO sysoffice_log (tanggal, server_kode, nama_user, aktivitas) VALUES ('2037-12-02 10:00:00', 't_owner', 't_owner', 'H12B hari ini')")
        Sql("INSERT INTO sysoffice_log (tanggal, server_kode, nama_user, aktivitas) VALUES ('2037-12-05 10:00:00', 't_owner', 't_owner', 'H12B hari lain')")
        Handler(Utama, "NavBarItem28_LinkClicked")
        Dim log = Global.ZenneRix.My.MyProject.Forms.frmLog
        log.cmbPengguna.Text = "t_owner"
        ' CKAll is cleared, like in the gross report, before the date range is typed.
        log.CKAll.Checked = False
        log.dtDateDepartFilter.Text = "2037-12-01"
        log.dtDateDepartFilterAkhir.Text = "2037-12-03"
        Handler(log, "SimpleButton3_Click")
        Dim shown = Rows(Member(log, "GridData"))
        Assert.Equal(1, shown.Rows.Count)
        Assert.Equal("H12B hari ini", shown.Rows(0)("aktivitas"))
    End Sub

    ' The recap page opens the report link kept in the accounting settings, or none.
    <Fact>
    Public Sub RekapLaporanOpensTheStoredLink()
        LoginAs("Akunting")
        Dim page = IO.Path.Combine(IO.Path.GetTempPath(), "h12b_laporan.html")
        IO.File.WriteAllText(page, "<html><body>Rekap H12B</body></html>")
        Dim link = New Uri(page).AbsoluteUri
        ' Every settings row is deleted. The Finally block leaves the table empty again even when
        ' an assertion fails.
        Sql("DELETE FROM sysoffice_pengaturan_accounting")
        Try
            ' With no settings row, opening the recap must raise no message box, and URLLaporan
            ' stays Nothing.
            Assert.Empty(Dialogs(Sub() Handler(Utama, "NavBarItem53_LinkClicked")))
            Assert.Null(Member(Global.ZenneRix.My.MyProject.Forms.frmRekapLaporan, "URLLaporan"))
            ' Disposing the default instance makes the next access create and load a new form, so
            ' the link inserted below is read again.
            Global.ZenneRix.My.MyProject.Forms.frmRekapLaporan.Dispose()

            Sql("INSERT INTO sysoffice_pengaturan_accounting (link_laporan) VALUES (@p0)", link)
            Assert.Empty(Dialogs(Sub() Handler(Utama, "NavBarItem53_LinkClicked")))
            ' The form now holds exactly the stored link.
            Assert.Equal(link, Member(Global.ZenneRix.My.MyProject.Forms.frmRekapLaporan, "URLLaporan"))
        Finally
            Sql("DELETE FROM sysoffice_pengaturan_accounting")
        End Try
    End Sub
End Class
