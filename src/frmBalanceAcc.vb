Imports MySql.Data.MySqlClient
Imports MySql.Data
''' <summary>
''' Form for reconciling an agent's balance. It lists income rows from sysoffice_pendapatan up to a
''' departure date and totals the account and fee amounts. The Refresh button nets these totals into
''' one remaining figure. The two SimpleButtons check the user's role and a password, then build a
''' numbered invoice and fill print tables.
''' </summary>
Public Class frmBalanceAcc
    ''' <summary>
    ''' GetSisaAccount and GetSisaFee fill these arrays with ticket numbers and amounts stored as
    ''' strings. ReDim Preserve resizes them to the exact row count of the latest call, so the
    ''' declared size of 101 holds only until the first call that returns at least one row.
    ''' </summary>
    Dim TicketFee(100), TicketAcc(100), xNominalFee(100), xNominalAcc(100) As String
    ''' <summary>
    ''' Rows stored by the latest GetSisaAccount or GetSisaFee call. Each call resets its counter to
    ''' 0 before reading, so the value never adds up across refreshes.
    ''' </summary>
    Dim CounterFee, CounterAcc As Integer
    ''' <summary>
    ''' Totals from the latest Refresh. btnRefresh_Click subtracts the fee from the account to get
    ''' the net amount shown in txtSisa.
    ''' </summary>
    Dim SisaFee, SisaAcc As Decimal
    ''' <summary>
    ''' Fills the grid with rows whose depart_date is on or before the filter date, whose agent
    ''' contains the combo text, and where either amount is positive. The adapter's Fill opens the
    ''' closed connection and closes it again, so the Close calls only make sure Fill starts from a
    ''' closed state. SetGrid must run after the DataSource is bound, because it addresses the
    ''' columns that binding creates.
    ''' </summary>
    Public Sub IsiGrid()
        objDataSet = New DataSet
        ObjKoneksiMySQL.Close()
        sSql = "select ticket_number, depart_date,depart_time, guest_name, nominal_account, nominal_fee from sysoffice_pendapatan where depart_date <=@tgl and agent like @agent and (nominal_account>0 or nominal_fee>0)"
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        ' The date goes in as text. The Load handler fixes the editor to yyyy-MM-dd, so the
        ' comparison against depart_date gets text in that form.
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@tgl", dtDateDepartFilter.Text)
        ' The agent text is trimmed and wrapped in % wildcards, so "ABC" also matches "ABC Tours".
        ' GetSisaAccount and GetSisaFee wrap the text without trimming it. An empty combo gives
        ' "%%", which matches every non-null agent.
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@agent", "%" & Trim(cmbAgent.Text) & "%")
        objDataAdapter.Fill(objDataSet, "Data")
        ' objDataSet is new on each call, so Tables(0) is always the "Data" table that was just
        ' filled.
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        SetGrid()
    End Sub
    ''' <summary>
    ''' Formats the grid columns by position, not by name. Index 0 to 5 must stay in the column
    ''' order of the SELECT in IsiGrid: ticket_number, depart_date, depart_time, guest_name,
    ''' nominal_account, nominal_fee. Reordering that query would put captions and sums on the wrong
    ''' columns.
    ''' </summary>
    Public Sub SetGrid()
        With GridView1
            .Columns(0).Caption = "Ticket Number"
            ' Only the ticket column is editable. Merging is off here so that two adjacent rows
            ' with the same ticket number stay as separate cells.
            .Columns(0).OptionsColumn.AllowEdit = True
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(1).Caption = "Depart Date"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            ' With merging on, adjacent rows with equal dates show as one tall cell, which groups
            ' the tickets of the same departure.
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(2).Caption = "Time"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(3).Caption = "Pass Name"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(4).Caption = "Account"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            ' The custom pattern "#,##" adds group separators and drops decimals. Under .NET
            ' custom formatting a value of 0 renders as an empty cell. That is common here,
            ' because a row needs only one of the two amounts to be positive.
            .Columns(4).DisplayFormat.FormatString = "#,##"
            .Columns(4).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            ' This overrides the AllowMerge = True set a few lines above, so equal amounts in
            ' adjacent rows never merge.
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            ' The footer shows the column sum with two decimals behind "Rp. ". For example, rows
            ' of 100000 and 250000 give "Rp. 350,000.00", with separators following the current
            ' culture.
            .Columns(4).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(4).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(5).Caption = "Fee"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(5).DisplayFormat.FormatString = "#,##"
            .Columns(5).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(5).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(5).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Best-fit runs after the captions are set, so the widths account for the new header
            ' text.
            .BestFitColumns()
            ' The footer must be visible for the Sum summary items defined above to appear.
            .OptionsView.ShowFooter = True
            .OptionsView.ShowAutoFilterRow = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
        End With
    End Sub
    Private Sub frmBalanceAcc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dtDateDepartFilter.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilter.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepartFilter.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilter.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepartFilter.Properties.Mask.EditMask = "yyyy-MM-dd"
        ' The filter defaults to today, so the first grid load covers every row departing up to
        ' now.
        dtDateDepartFilter.Text = Format(Now(), "yyyy-MM-dd")
        ' The agent list holds only agents that still have a positive account or fee. Blank and
        ' "-" agent values are left out.
        IsiCombobox(cmbAgent, "select distinct agent from sysoffice_pendapatan where agent not in ('','-') and (nominal_account>0 or nominal_fee>0) order by agent")
        ' Setting Text raises the EditValueChanged handlers below, which format the zero as "0".
        txtSisaPiutang.Text = 0
        txtSisaFee.Text = 0
        txtSisa.Text = 0
        ' The first load runs with whatever the combo holds. When it is empty, the LIKE "%%"
        ' filter shows rows for every agent.
        IsiGrid()
    End Sub
    ''' <summary>
    ''' Sums nominal_account over the same date and agent filter as the grid and records each ticket
    ''' and amount in ticket order. For example, rows of 100000 and 250000 return 350000 and leave
    ''' CounterAcc = 2 with both arrays of length 2. With no rows it returns 0 and the arrays keep
    ''' their previous size.
    ''' </summary>
    Public Function GetSisaAccount() As Decimal
        Dim hasil As Decimal = 0
        Dim objCmd As MySqlCommand
        Dim dbRead As MySqlDataReader
        sSql = "select ticket_number, nominal_account from sysoffice_pendapatan where  depart_date <=@tgl and agent like @agent and nominal_account>0 order by ticket_number "
        objCmd = New MySqlCommand(sSql, ObjKoneksiMySQL)
        objCmd.Parameters.AddWithValue("@tgl", dtDateDepartFilter.Text)
        objCmd.Parameters.AddWithValue("@agent", "%" & cmbAgent.Text & "%")

        ' Closing before Opening avoids the exception ADO.NET raises when Open is called on a
        ' connection that is already open, for example after an earlier method left it open.
        ObjKoneksiMySQL.Close()
        ObjKoneksiMySQL.Open()
        dbRead = objCmd.ExecuteReader
        CounterAcc = 0
        Do While dbRead.Read
            ' dbRead(1) is an Object and is converted to Decimal at run time. The
            ' nominal_account>0 filter excludes NULLs, so no DBNull reaches the addition.
            hasil = hasil + dbRead(1)
            ' Each pass sets the upper bound to the current index, which grows the arrays by one
            ' element while keeping the earlier entries.
            ReDim Preserve TicketAcc(CounterAcc), xNominalAcc(CounterAcc)
            TicketAcc(CounterAcc) = dbRead(0)
            xNominalAcc(CounterAcc) = dbRead(1)
            CounterAcc = CounterAcc + 1
        Loop
        dbRead.Close()
        ObjKoneksiMySQL.Close()
        Return hasil
    End Function
    ''' <summary>
    ''' Works like GetSisaAccount but for nominal_fee. It fills TicketFee, xNominalFee and
    ''' CounterFee, and its result sums the same values as the Fee column footer.
    ''' </summary>
    Public Function GetSisaFee() As Decimal
        Dim hasil As Decimal = 0
        Dim objCmd As MySqlCommand
        Dim dbRead As MySqlDataReader
        sSql = "select ticket_number, nominal_fee from sysoffice_pendapatan where depart_date <=@tgl and agent like @agent and nominal_fee>0 order by ticket_number"
        objCmd = New MySqlCommand(sSql, ObjKoneksiMySQL)
        objCmd.Parameters.AddWithValue("@tgl", dtDateDepartFilter.Text)
        objCmd.Parameters.AddWithValue("@agent", "%" & cmbAgent.Text & "%")

        ObjKoneksiMySQL.Close()
        ObjKoneksiMySQL.Open()
        dbRead = objCmd.ExecuteReader
        CounterFee = 0
        Do While dbRead.Read
            hasil = hasil + dbRead(1)
            ReDim Preserve TicketFee(CounterFee), xNominalFee(CounterFee)
            TicketFee(CounterFee) = dbRead(0)
            xNominalFee(CounterFee) = dbRead(1)
            CounterFee = CounterFee + 1
        Loop
        dbRead.Close()
        ObjKoneksiMySQL.Close()
        Return hasil
    End Function
    ''' <summary>
    ''' An agent must be chosen before any totals are computed. The grid is reloaded first, then
    ''' both totals are read with the same date and agent filter. As a result, txtSisaPiutang and
    ''' txtSisaFee match the grid's Account and Fee footers, unless the agent text has surrounding
    ''' spaces, which only IsiGrid trims.
    ''' </summary>
    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        If cmbAgent.Text = "" Then
            Peringatan("Harus pilih Agent")
            Exit Sub
        End If
        Dim AmountTemp As Decimal = 0
        IsiGrid()
        SisaAcc = GetSisaAccount()
        SisaFee = GetSisaFee()

        ' Assigning the Decimal turns it into text and raises the EditValueChanged handler, which
        ' reformats it with group separators.
        txtSisaPiutang.Text = SisaAcc
        txtSisaFee.Text = SisaFee
        ' The sign decides the label. For example, account 500000 and fee 650000 give -150000, so
        ' the label becomes "Sisa Fee" and txtSisa shows 150000. A result of zero or more keeps
        ' "Sisa Piutang".
        AmountTemp = SisaAcc - SisaFee
        If AmountTemp < 0 Then
            lblSisa.Text = "Sisa Fee"
            AmountTemp = AmountTemp * -1
        Else
            lblSisa.Text = "Sisa Piutang"
        End If
        txtSisa.Text = AmountTemp
    End Sub
    ''' <summary>
    ''' Reformats the typed or assigned number as a whole number with group separators. For example,
    ''' 1500000 becomes "1,500,000". CLng rounds any fraction to the nearest whole number, with
    ''' halves going to the even value. Setting Text re-enters this handler, and the formatted text
    ''' parses back to the same number, so the second pass yields the same string.
    ''' </summary>
    Private Sub txtSisaPiutang_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSisaPiutang.EditValueChanged
        If txtSisaPiutang.Text = "" Or Not IsNumeric(txtSisaPiutang.Text) Then Exit Sub
        Dim MyItempTotal As Long
        MyItempTotal = CLng(txtSisaPiutang.Text)
        txtSisaPiutang.Text = Format(MyItempTotal, "##,##0")
        ' Moving the caret to the end keeps typing at the end of the text after the reformat.
        txtSisaPiutang.SelectionStart = Len(txtSisaPiutang.Text)
    End Sub
    ''' <summary>
    ''' Same reformatting as txtSisaPiutang_EditValueChanged, applied to the fee total.
    ''' </summary>
    Private Sub txtSisaFee_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSisaFee.EditValueChanged
        If txtSisaFee.Text = "" Or Not IsNumeric(txtSisaFee.Text) Then Exit Sub
        Dim MyItempTotal As Long
        MyItempTotal = CLng(txtSisaFee.Text)
        txtSisaFee.Text = Format(MyItempTotal, "##,##0")
        txtSisaFee.SelectionStart = Len(txtSisaFee.Text)
    End Sub
    ''' <summary>
    ''' Same reformatting, applied to the net amount that btnRefresh_Click computes.
    ''' </summary>
    Private Sub txtSisa_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSisa.EditValueChanged
        If txtSisa.Text = "" Or Not IsNumeric(txtSisa.Text) Then Exit Sub
        Dim MyItempTotal As Long
        MyItempTotal = CLng(txtSisa.Text)
        txtSisa.Text = Format(MyItempTotal, "##,##0")
        txtSisa.SelectionStart = Len(txtSisa.Text)
    End Sub
    ''' <summary>
    ''' Only the Collector, Akunting and Owner roles may continue. InputBox starts with a single
    ''' space as its default text, so both that untouched default and an empty result, which Cancel
    ''' also returns, are rejected before CekAccounting checks the password.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        If StatusUserLogin = "Collector" Or StatusUserLogin = "Akunting" Or StatusUserLogin = "Owner" Then
            Dim NomerInvoice As String
            Dim TIP As String = InputBox("Input Password ", "Verifikasi Accounting / Kolektor", " ")
            If TIP = " " Then
                Peringatan("Data tidak boleh kosong")
                Exit Sub
            ElseIf TIP = "" Then
                Peringatan("Data tidak boleh kosong")
                Exit Sub
            ElseIf CekAccounting(TIP) = True Then
                ' Nomer stays 0 if sysoffice_tiket has no row or the read fails. Only the first
                ' row's NomerInvoiceBalance is used. Unlike the two print paths in
                ' SimpleButton2_Click, nothing here advances this counter.
                Dim Nomer As Integer = 0
                Try
                    sSql = "SELECT NomerInvoiceBalance from sysoffice_tiket"
                    Dim CommandCariNomer As New MySqlCommand(sSql, ObjKoneksiMySQL)
                    ObjKoneksiMySQL.Open()
                    Dim CariNomer As MySqlDataReader = CommandCariNomer.ExecuteReader
                    If CariNomer.Read Then
                        Nomer = CariNomer.Item("NomerInvoiceBalance")
                    End If
                    CariNomer.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    ObjKoneksiMySQL.Close()
                End Try
                NomerInvoice = ""
                Dim NomerRomawi As String = ""
                ' Format "MM" always yields "01" to "12", and each value maps to a Roman numeral,
                ' so NomerRomawi is never left empty.
                Dim strBlnGab As String = Format(Now, "MM")
                If strBlnGab = "01" Then
                    NomerRomawi = "I"
                ElseIf strBlnGab = "02" Then
                    NomerRomawi = "II"
                ElseIf strBlnGab = "03" Then
                    NomerRomawi = "III"
                ElseIf strBlnGab = "04" Then
                    NomerRomawi = "IV"
                ElseIf strBlnGab = "05" Then
                    NomerRomawi = "V"
                ElseIf strBlnGab = "06" Then
                    NomerRomawi = "VI"
                ElseIf strBlnGab = "07" Then
                    NomerRomawi = "VII"
                ElseIf strBlnGab = "08" Then
                    NomerRomawi = "VIII"
                ElseIf strBlnGab = "09" Then
                    NomerRomawi = "IX"
                ElseIf strBlnGab = "10" Then
                    NomerRomawi = "X"
                ElseIf strBlnGab = "11" Then
                    NomerRomawi = "XI"
                ElseIf strBlnGab = "12" Then
                    NomerRomawi = "XII"
                End If
                ' The number has the form day/BL/month numeral/year-counter. For example, day 07,
                ' month 03 and counter 15 give "07/BL/III/" followed by the four-digit year, then
                ' "-15".
                NomerInvoice = Format(Now(), "dd") & "/BL/" & NomerRomawi & "/" & Format(Now(), "yyyy") & "-" & Nomer
                PesanProses(NomerInvoice)
            Else
                Peringatan("Password salah")
            End If
        Else
            Peringatan("Tidak boleh akses ke halaman ini")
            Exit Sub
        End If
        ' This runs after a successful verification and also after a wrong password, because those
        ' branches do not exit. Only an empty password or a disallowed role returns before it.
        UpdateRekapanAkunting(cmbAgent.Text, Format(Now, "yyyy-MM-dd"))
    End Sub
    ''' <summary>
    ''' After the role check and the verification dialog, which sets StatusAccounting, the
    ''' lblStatusKontrol caption picks the path. Any caption other than "Form Cetak Invoice (FEE)"
    ''' builds the account invoice, and that exact caption builds the fee invoice. Each path numbers
    ''' its invoice from its own counter in sysoffice_invoice and advances that counter afterwards.
    ''' </summary>
    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        If StatusUserLogin = "Collector" Or StatusUserLogin = "Akunting" Or StatusUserLogin = "Owner" Then
            frmVerifikasiAccounting.ShowDialog()
            If StatusAccounting = True Then
                If lblStatusKontrol.Text <> "Form Cetak Invoice (FEE)" Then
                    Dim telp1, telp2, alamat, namaAgent As String
                    ' Empties sysoffice_pendapatan through EksekusiQuerySQL, the same helper the
                    ' loop below uses to insert one row per source row read over ObjKoneksiMySQL.
                    sSql = "delete from sysoffice_pendapatan"
                    EksekusiQuerySQL(sSql)
                    namaAgent = ""
                    Try
                        ' The agent is matched by exact name. If no row is found, telp1, telp2 and
                        ' alamat stay Nothing and namaAgent stays "". The If(x, "") calls in the
                        ' insert below turn those into empty strings. Both phone variables read
                        ' the same telp column.
                        sSql = "SELECT * from sysoffice_agent where nama_agent = @agent"
                        Dim CommandUser As New MySqlCommand(sSql, ObjKoneksiMySQL)
                        CommandUser.Parameters.AddWithValue("@agent", cmbAgent.Text)
                        ObjKoneksiMySQL.Open()
                        Dim CariUser As MySqlDataReader = CommandUser.ExecuteReader
                        If CariUser.Read Then
                            telp1 = CariUser.Item("telp")
                            telp2 = CariUser.Item("telp")
                            alamat = CariUser.Item("alamat")
                            namaAgent = CariUser.Item("nama_agent")
                        End If
                        CariUser.Close()
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    Finally
                        ObjKoneksiMySQL.Close()
                    End Try
                    ' Nomer stays 0 when the read fails or sysoffice_invoice has no row. The
                    ' counter is advanced only after the rows are written.
                    Dim Nomer As Integer = 0
                    Try
                        sSql = "SELECT num_invoice_piutang from sysoffice_invoice"
                        Dim CommandCariNomer As New MySqlCommand(sSql, ObjKoneksiMySQL)
                        ObjKoneksiMySQL.Open()
                        Dim CariNomer As MySqlDataReader = CommandCariNomer.ExecuteReader
                        If CariNomer.Read Then
                            Nomer = CariNomer.Item("num_invoice_piutang")
                        End If
                        CariNomer.Close()
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    Finally
                        ObjKoneksiMySQL.Close()
                    End Try
                    Dim NomerInvoice As String = ""
                    Dim NomerRomawi As String = ""
                    Dim strBlnGab As String = Format(Now, "MM")
                    If strBlnGab = "01" Then
                        NomerRomawi = "I"
                    ElseIf strBlnGab = "02" Then
                        NomerRomawi = "II"
                    ElseIf strBlnGab = "03" Then
                        NomerRomawi = "III"
                    ElseIf strBlnGab = "04" Then
                        NomerRomawi = "IV"
                    ElseIf strBlnGab = "05" Then
                        NomerRomawi = "V"
                    ElseIf strBlnGab = "06" Then
                        NomerRomawi = "VI"
                    ElseIf strBlnGab = "07" Then
                        NomerRomawi = "VII"
                    ElseIf strBlnGab = "08" Then
                        NomerRomawi = "VIII"
                    ElseIf strBlnGab = "09" Then
                        NomerRomawi = "IX"
                    ElseIf strBlnGab = "10" Then
                        NomerRomawi = "X"
                    ElseIf strBlnGab = "11" Then
                        NomerRomawi = "XI"
                    ElseIf strBlnGab = "12" Then
                        NomerRomawi = "XII"
                    End If
                    ' Same layout as the BL number, but with the AC marker and the
                    ' num_invoice_piutang counter.
                    NomerInvoice = Format(Now(), "dd") & "/AC/" & NomerRomawi & "/" & Format(Now(), "yyyy") & "-" & Nomer

                    Try
                        ' Unlike the LIKE filter in IsiGrid, this uses agent = @agent, so only
                        ' rows whose agent equals the full combo text are invoiced. Ordering by
                        ' id_laporan keeps the printed lines in their stored order.
                        sSql = "Select  * from sysoffice_pendapatan where (nominal_account>0 or nominal_fee>0)  and agent = @agent  and depart_date <= @tgl   order by id_laporan asc"
                        Dim MysqlCommand2 As New MySqlCommand(sSql, ObjKoneksiMySQL)
                        MysqlCommand2.Parameters.AddWithValue("@agent", cmbAgent.Text)
                        MysqlCommand2.Parameters.AddWithValue("@tgl", dtDateDepartFilter.Text)
                        ObjKoneksiMySQL.Open()
                        Dim MySQLReader2 As MySqlDataReader
                        MySQLReader2 = MysqlCommand2.ExecuteReader()
                        Do While MySQLReader2.Read
                            sSqlLaporan = "insert into sysoffice_pendapatan values (@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11,@p12,@p13,@p14,@p15,@p16,@p17,@p18,@p19,@p20,@p21,@p22,@p23,@p24,@p25,@p26,@p27,@p28)"
                            ' Passes 29 values for @p0 to @p28. depart_date is turned into a
                            ' string by concatenation with "". The looked-up namaAgent replaces
                            ' the row's own agent, the print time has minute precision, and the
                            ' invoice number and the logged-in user come last.
                            EksekusiQuerySQL(sSqlLaporan, "" & MySQLReader2.Item("depart_date"), MySQLReader2.Item("depart_from"), MySQLReader2.Item("depart_time"), MySQLReader2.Item("ticket_number"), MySQLReader2.Item("guest_name"), MySQLReader2.Item("wna_adult"), MySQLReader2.Item("wna_child"), MySQLReader2.Item("wni_adult"), MySQLReader2.Item("wni_child"), MySQLReader2.Item("foc"), MySQLReader2.Item("guide"), MySQLReader2.Item("infant"), MySQLReader2.Item("cargo"), MySQLReader2.Item("type_trip"), MySQLReader2.Item("nationality"), namaAgent, MySQLReader2.Item("nominal_cancellatin_fee"), MySQLReader2.Item("nominal_total_price"), MySQLReader2.Item("nominal_collect_cash"), MySQLReader2.Item("nominal_collect_BCA"), MySQLReader2.Item("nominal_collect_BRI"), MySQLReader2.Item("nominal_account"), MySQLReader2.Item("nominal_fee"), Format(Now, "yyyy-MM-dd HH:mm"), If(telp1, ""), If(telp2, ""), If(alamat, ""), NomerInvoice, NamaygLogin)
                            sSql = "update sysoffice_pendapatan set InvoicePrintDate=@p0, InvoicePrintBy=@p1, InvoiceNo=@p2 where ticket_number=@p3"
                            ' Stamps each source row, matched by ticket_number, with today's date,
                            ' the user and the invoice number.
                            EksekusiQuery(sSql, Format(Now, "yyyy-MM-dd"), NamaygLogin, NomerInvoice, MySQLReader2.Item("ticket_number"))
                            ' The first column gets '' and a literal '0' sits between @p29 and
                            ' @p30, so the 52 parameters @p0 to @p51 must stay in step with the
                            ' column order of sysoffice_pendapatan_invoice.
                            sSql = "insert sysoffice_pendapatan_invoice values ('',@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11,@p12,@p13,@p14,@p15,@p16,@p17,@p18,@p19,@p20,@p21,@p22,@p23,@p24,@p25,@p26,@p27,@p28,@p29,'0',@p30,@p31,@p32,@p33,@p34,@p35,@p36,@p37,@p38,@p39,@p40,@p41,@p42,@p43,@p44,@p45,@p46,@p47,@p48,@p49,@p50,@p51)"
                            EksekusiQuery(sSql, Format(CDate(MySQLReader2.Item("depart_date")), "yyyy-MM-dd"), MySQLReader2.Item("depart_from"), MySQLReader2.Item("depart_time"), MySQLReader2.Item("ticket_number"), MySQLReader2.Item("guest_name"), MySQLReader2.Item("wna_adult"), MySQLReader2.Item("wna_child"), MySQLReader2.Item("wni_adult"), MySQLReader2.Item("wni_child"), MySQLReader2.Item("foc"), MySQLReader2.Item("guide"), MySQLReader2.Item("infant"), MySQLReader2.Item("cargo"), MySQLReader2.Item("type_trip"), MySQLReader2.Item("nationality"), MySQLReader2.Item("agent"), MySQLReader2.Item("nominal_boat"), MySQLReader2.Item("nominal_activity"), MySQLReader2.Item("nominal_hotel"), MySQLReader2.Item("nominal_cargo"), MySQLReader2.Item("nominal_extra_charge"), MySQLReader2.Item("nominal_additional"), MySQLReader2.Item("nominal_cancellatin_fee"), MySQLReader2.Item("nominal_total_price"), MySQLReader2.Item("nominal_deposit"), MySQLReader2.Item("nominal_deposit_BCA"), MySQLReader2.Item("nominal_deposit_BRI"), MySQLReader2.Item("nominal_collect_cash"), MySQLReader2.Item("nominal_collect_BCA"), MySQLReader2.Item("nominal_collect_BRI"), MySQLReader2.Item("nominal_account"), MySQLReader2.Item("nominal_fee"), Format(Now(), "yyyy-MM-dd"), NamaygLogin, NomerInvoice, MySQLReader2.Item("InvoicePayment_Cash"), MySQLReader2.Item("InvoicePayment_BCA"), MySQLReader2.Item("InvoicePayment_BRI"), MySQLReader2.Item("PaidBy"), MySQLReader2.Item("PaidDate"), MySQLReader2.Item("AccountBalanceFee"), MySQLReader2.Item("AccountPaidBySaldo"), MySQLReader2.Item("FeePaidRp"), MySQLReader2.Item("FeePaidBCA"), MySQLReader2.Item("FeePaidBRI"), MySQLReader2.Item("FeePaidDate"), MySQLReader2.Item("TotalInvoice"), MySQLReader2.Item("TotalFee"), MySQLReader2.Item("periode_lock"), MySQLReader2.Item("lastUpdate"), MySQLReader2.Item("srcServer"), MySQLReader2.Item("booked_by"))
                        Loop
                        MySQLReader2.Close()
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    Finally
                        ObjKoneksiMySQL.Close()
                    End Try
                    ' This increment runs whether or not the loop above finished, because the
                    ' Catch only shows the message. The print form opens afterwards.
                    EksekusiQuery("update sysoffice_invoice set num_invoice_piutang = num_invoice_piutang + 1")
                    frmHalamanCetakInvoice.ShowDialog()
                Else
                    ' Marks only the ticket held in TiketNumberBayarFee as printed, with its date
                    ' and user. This line builds its SQL by concatenating the values directly.
                    sSql = "update sysoffice_pendapatan set InvoicePrintDate='" & Format(Now, "yyyy-MM-dd") & "', InvoicePrintBy='" & NamaygLogin & "' where ticket_number='" & TiketNumberBayarFee & "'"
                    EksekusiQuery(sSql)

                    sSql = "delete from sysoffice_fee"
                    EksekusiQuerySQL(sSql)
                    Dim telp1, telp2, alamat, namaAgent, serverID, remark As String
                    namaAgent = ""
                    ' Only the text before the first "-" is used as the agent name, with spaces
                    ' trimmed. For example, "ABC - Bali" gives "ABC". Split always returns at
                    ' least one element, so split(0) exists even when there is no "-".
                    Dim split As String() = cmbAgent.Text.Split(New Char() {"-"c})
                    Dim tempAgent2 As String = ""
                    tempAgent2 = Trim(split(0))
                    Try
                        sSql = "SELECT * from sysoffice_agent where nama_agent = @agent"
                        Dim CommandUser As New MySqlCommand(sSql, ObjKoneksiMySQL)
                        CommandUser.Parameters.AddWithValue("@agent", tempAgent2)
                        ObjKoneksiMySQL.Open()
                        Dim CariUser As MySqlDataReader = CommandUser.ExecuteReader
                        If CariUser.Read Then
                            telp1 = CariUser.Item("telp")
                            telp2 = CariUser.Item("telp")
                            alamat = CariUser.Item("alamat")
                            namaAgent = CariUser.Item("nama_agent")
                        End If
                        CariUser.Close()
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    Finally
                        ObjKoneksiMySQL.Close()
                    End Try

                    serverID = ""
                    remark = ""
                    Try
                        ' The server ID and remark come from the check-in row of the same ticket
                        ' and default to "" when none exists. They are then written onto every fee
                        ' line below.
                        sSql = "SELECT ServerID, remark from sysoffice_checkin where TicketNumber =@ticket"
                        Dim CommandUser As New MySqlCommand(sSql, ObjKoneksiMySQL)
                        CommandUser.Parameters.AddWithValue("@ticket", TiketNumberBayarFee)
                        ObjKoneksiMySQL.Open()
                        Dim CariUser As MySqlDataReader = CommandUser.ExecuteReader
                        If CariUser.Read Then
                            serverID = CariUser.Item("ServerID")
                            remark = CariUser.Item("remark")
                        End If
                        CariUser.Close()
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    Finally
                        ObjKoneksiMySQL.Close()
                    End Try

                    ' Same counter read as the account path, but from num_invoice_fee.
                    Dim Nomer As Integer = 0
                    Try
                        sSql = "SELECT num_invoice_fee from sysoffice_invoice"
                        Dim CommandCariNomer As New MySqlCommand(sSql, ObjKoneksiMySQL)
                        ObjKoneksiMySQL.Open()
                        Dim CariNomer As MySqlDataReader = CommandCariNomer.ExecuteReader
                        If CariNomer.Read Then
                            Nomer = CariNomer.Item("num_invoice_fee")
                        End If
                        CariNomer.Close()
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    Finally
                        ObjKoneksiMySQL.Close()
                    End Try
                    Dim NomerInvoice2 As String = ""
                    Dim NomerRomawi As String = ""
                    Dim strBlnGab As String = Format(Now, "MM")
                    If strBlnGab = "01" Then
                        NomerRomawi = "I"
                    ElseIf strBlnGab = "02" Then
                        NomerRomawi = "II"
                    ElseIf strBlnGab = "03" Then
                        NomerRomawi = "III"
                    ElseIf strBlnGab = "04" Then
                        NomerRomawi = "IV"
                    ElseIf strBlnGab = "05" Then
                        NomerRomawi = "V"
                    ElseIf strBlnGab = "06" Then
                        NomerRomawi = "VI"
                    ElseIf strBlnGab = "07" Then
                        NomerRomawi = "VII"
                    ElseIf strBlnGab = "08" Then
                        NomerRomawi = "VIII"
                    ElseIf strBlnGab = "09" Then
                        NomerRomawi = "IX"
                    ElseIf strBlnGab = "10" Then
                        NomerRomawi = "X"
                    ElseIf strBlnGab = "11" Then
                        NomerRomawi = "XI"
                    ElseIf strBlnGab = "12" Then
                        NomerRomawi = "XII"
                    End If
                    ' Same layout as the other numbers, with the FEE marker and the fee counter.
                    NomerInvoice2 = Format(Now(), "dd") & "/FEE/" & NomerRomawi & "/" & Format(Now(), "yyyy") & "-" & Nomer
                    Try
                        ' Copies every matching fee row wholesale with INSERT ... SELECT *. This
                        ' works only while sysoffice_pendapatan and sysoffice_pendapatan_invoice
                        ' have the same columns in the same order.
                        sSql = "insert into sysoffice_pendapatan_invoice Select  * from sysoffice_pendapatan where agent = @p0 and  depart_date <= @p1  and nominal_fee>0  order by id_laporan asc"
                        EksekusiQuery(sSql, tempAgent2, dtDateDepartFilter.Text)

                        sSql = "Select  * from sysoffice_pendapatan where agent = @agent and  depart_date <= @tgl  and nominal_fee>0  order by id_laporan asc"
                        Dim MysqlCommand2 As New MySqlCommand(sSql, ObjKoneksiMySQL)
                        MysqlCommand2.Parameters.AddWithValue("@agent", tempAgent2)
                        MysqlCommand2.Parameters.AddWithValue("@tgl", dtDateDepartFilter.Text)
                        ObjKoneksiMySQL.Open()
                        Dim MySQLReader2 As MySqlDataReader
                        MySQLReader2 = MysqlCommand2.ExecuteReader()
                        Do While MySQLReader2.Read
                            sSqlLaporan = "insert into sysoffice_fee values (@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10)"
                            ' The passenger text adds the six head counts before appending the
                            ' infant count, because & binds more loosely than +. For example, 2
                            ' adults, 1 child and 1 infant give "3 + 1 infant". The collected
                            ' amount is cash plus BCA plus BRI.
                            EksekusiQuerySQL(sSqlLaporan, MySQLReader2.Item("ticket_number"), "" & MySQLReader2.Item("depart_date"), MySQLReader2.Item("guest_name"), MySQLReader2.Item("wna_adult") + MySQLReader2.Item("wna_child") + MySQLReader2.Item("wni_adult") + MySQLReader2.Item("wni_child") + MySQLReader2.Item("foc") + MySQLReader2.Item("guide") & " + " & MySQLReader2.Item("infant") & " infant", MySQLReader2.Item("nominal_total_price"), MySQLReader2.Item("nominal_collect_cash") + MySQLReader2.Item("nominal_collect_BCA") + MySQLReader2.Item("nominal_collect_BRI"), MySQLReader2.Item("nominal_fee"), serverID, NamaygLogin, MySQLReader2.Item("agent"), remark)
                        Loop
                        MySQLReader2.Close()
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    Finally
                        ObjKoneksiMySQL.Close()
                    End Try
                    ' The fee counter advances even if the copy or the loop failed, and then the
                    ' fee print form opens.
                    EksekusiQuery("update sysoffice_invoice set num_invoice_fee = num_invoice_fee + 1")
                    frmCetakInvAgentFee.ShowDialog()
                End If
            Else
                Peringatan("Password salah")
            End If
        Else
            ' A disallowed role leaves here without any message. A failed verification shows
            ' "Password salah" and still reaches UpdateRekapanAkunting below.
            Exit Sub
        End If
        UpdateRekapanAkunting(cmbAgent.Text, Format(Now, "yyyy-MM-dd"))
    End Sub
End Class
