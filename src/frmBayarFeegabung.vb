' Settles outstanding fees and account balances in sysoffice_pendapatan, either for one invoice
' number or for every invoiced row of the agent in AgentBayarFeeGabung, within a departure-date
' range. Every query picks its WHERE clause from the ckbyAgent check box. The refresh button
' validates input, fills the grid, looks up the agent name and sets the total obligation to the
' fee sum minus the account sum. The pay button accepts only an amount equal to that total. It
' then walks the same rows, writes a payment record for each nonzero account and fee into
' sysoffice_bayar_acc_fee, zeroes those amounts and refreshes.
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraGrid
Public Class frmBayarFeegabung
    ''' <summary>
    ''' Ticket numbers and amounts collected by GetSisaFee and GetSisaAccount. Each array has 101
    ''' slots (indexes 0 to 100), and a row is stored only while its counter is within that bound,
    ''' so later rows still add to the sum but are not kept.
    ''' </summary>
    Dim TicketFee(100), TicketAcc(100), xNominalFee(100), xNominalAcc(100) As String
    ''' <summary>
    ''' Incremented for every row read and not reset by any method here, so they keep counting
    ''' across refreshes.
    ''' </summary>
    Dim CounterFee, CounterAcc As Integer
    Dim SisaFee, SisaAcc As Decimal

    ''' <summary>
    ''' Shows the invoice search dialog modally with the caption Invoice Fee; this handler changes
    ''' nothing else on the form.
    ''' </summary>
    Private Sub btnHitungPiutangFeeAwal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHitungPiutangFeeAwal.Click
        frmCariNoInvoice.Text = "Invoice Fee"
        frmCariNoInvoice.ShowDialog()
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        ' Input checks apply only in invoice mode; in agent mode rows are selected by
        ' AgentBayarFeeGabung and an empty invoice box is allowed.
        If ckbyAgent.Checked = False Then
            If txtNomerInvoice.Text = "" Then
                Call Peringatan("Nomer Invoice kosong.")
                Exit Sub
            Else
                'cek apakah invalid ticket
                If isTicketValid(txtNomerInvoice.Text) = False Then
                    Call Peringatan("Invalid Ticket")
                    Exit Sub
                End If
            End If
        End If

        ' IsiGrid and GetNamaAgent run outside the Try, so only the sum queries below are caught
        ' here; GetNamaAgent reports its own errors.
        Call IsiGrid()
        Call GetNamaAgent()
        Try
            Call HitungKewajiban()

            ' GetSisaFee queries again even though HitungKewajiban just did. A fee sum of zero,
            ' including when no row matched, is reported as fully paid.
            If GetSisaFee() = 0 Then
                Call PesanProses("Transaksi dengan No. Invoice " & txtNomerInvoice.Text & ", sudah lunas.")
            End If

            ' While any account balance remains, the method is locked to Cash, and the pay loop
            ' settles those account amounts as Cash. With no account balance the user may pick
            ' another method.
            If GetSisaAccount() > 0 Then
                cmbJenisPembayaran.Text = "Cash"
                cmbJenisPembayaran.Enabled = False
            Else
                cmbJenisPembayaran.Text = "Cash"
                cmbJenisPembayaran.Enabled = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Public Sub HitungKewajiban()
        ' Fee sum minus account sum, both read fresh from the database: fees 500,000 and account
        ' 200,000 give 300,000. Assigning the Decimal to Text then triggers the thousands
        ' formatting in txtTotalKewajiban_EditValueChanged.
        txtTotalKewajiban.Text = GetSisaFee() - GetSisaAccount()
    End Sub

    Function GetSisaAccount() As Decimal

        ' Any error jumps to GagalBacaAcc, which closes the shared connection and rethrows, so
        ' btnRefresh_Click sees the exception.
        On Error GoTo GagalBacaAcc

        Dim dtread As MySqlDataReader
        Dim cmd As MySqlCommand
        Dim xSisa As Decimal = 0

        ' Same row choice as GetSisaFee, so both sums cover the same tickets; the agent branch
        ' takes every row of that agent with a nonempty InvoiceNo.
        If ckbyAgent.Checked = False Then
            sSql = "select ticket_number, nominal_account from sysoffice_pendapatan where  InvoiceNo=@inv and depart_date between @tgl1 and @tgl2 order by depart_date "
        Else
            sSql = "select ticket_number, nominal_account from sysoffice_pendapatan where  agent=@agent and InvoiceNo <> '' and depart_date between @tgl1 and @tgl2 order by depart_date "
        End If


        cmd = New MySqlCommand(sSql, ObjKoneksiMySQL)
        ' Both the invoice and agent parameters are always supplied, though each statement
        ' references only one. The date boxes pass their yyyy-MM-dd text, set up in the Load
        ' handler, for the inclusive BETWEEN range.
        cmd.Parameters.AddWithValue("@inv", txtNomerInvoice.Text)
        cmd.Parameters.AddWithValue("@agent", AgentBayarFeeGabung)
        cmd.Parameters.AddWithValue("@tgl1", dtDateDepartFilter.Text)
        cmd.Parameters.AddWithValue("@tgl2", dtDateDepartFilterAkhir.Text)
        ' Closing first lets Open succeed whatever state an earlier call left the connection in,
        ' since opening an already open connection throws.
        ObjKoneksiMySQL.Close()
        ObjKoneksiMySQL.Open()

        dtread = cmd.ExecuteReader
        While (dtread.Read = True)

            ' CDec fails on a NULL nominal_account, which lands in the error handler.
            xSisa = xSisa + CDec(dtread(1))
            If CounterAcc <= UBound(TicketAcc) Then
                TicketAcc(CounterAcc) = dtread(0)
                xNominalAcc(CounterAcc) = dtread(1)
            End If
            CounterAcc = CounterAcc + 1

        End While
        dtread.Close()
        ObjKoneksiMySQL.Close()

        GetSisaAccount = xSisa
        Exit Function

GagalBacaAcc:
        ' Err.GetException recovers the exception object so it can be rethrown after the
        ' connection is closed.
        Dim xErrAcc As Exception = Err.GetException()
        ObjKoneksiMySQL.Close()
        Throw xErrAcc

    End Function

    Function GetSisaFee() As Decimal
        ' Same pattern as GetSisaAccount, applied to nominal_fee with its own error label, arrays
        ' and counter.
        On Error GoTo GagalBacaFee

        Dim dtread As MySqlDataReader
        Dim cmd As MySqlCommand
        Dim xSisa As Decimal = 0


        If ckbyAgent.Checked = False Then
            sSql = "select ticket_number, nominal_fee from sysoffice_pendapatan where  InvoiceNo=@inv and depart_date between @tgl1 and @tgl2 order by depart_date"
        Else
            sSql = "select ticket_number, nominal_fee from sysoffice_pendapatan where  agent=@agent and InvoiceNo <> '' and depart_date between @tgl1 and @tgl2 order by depart_date"
        End If

        cmd = New MySqlCommand(sSql, ObjKoneksiMySQL)
        cmd.Parameters.AddWithValue("@inv", txtNomerInvoice.Text)
        cmd.Parameters.AddWithValue("@agent", AgentBayarFeeGabung)
        cmd.Parameters.AddWithValue("@tgl1", dtDateDepartFilter.Text)
        cmd.Parameters.AddWithValue("@tgl2", dtDateDepartFilterAkhir.Text)
        ObjKoneksiMySQL.Close()
        ObjKoneksiMySQL.Open()

        dtread = cmd.ExecuteReader
        While (dtread.Read = True)

            xSisa = xSisa + CDec(dtread(1))
            If CounterFee <= UBound(TicketFee) Then
                TicketFee(CounterFee) = dtread(0)
                xNominalFee(CounterFee) = dtread(1)
            End If
            CounterFee = CounterFee + 1
        End While

        dtread.Close()
        ObjKoneksiMySQL.Close()

        GetSisaFee = xSisa
        Exit Function

GagalBacaFee:
        Dim xErrFee As Exception = Err.GetException()
        ObjKoneksiMySQL.Close()
        Throw xErrFee

    End Function

    Public Sub GetNamaAgent()
        Dim dTread As MySqlDataReader

        Try
            ' The agent name always comes from the invoice number, even in agent mode. Only the
            ' first matching row is used; an empty or unknown invoice clears the box.
            Dim mySQLCmd As New MySqlCommand("Select agent from sysoffice_pendapatan where InvoiceNo=@inv ", ObjKoneksiMySQL)
            mySQLCmd.Parameters.AddWithValue("@inv", txtNomerInvoice.Text)
            ' Opens without closing first, relying on IsiGrid having just closed the shared
            ' connection; the Finally closes it again for the next caller.
            ObjKoneksiMySQL.Open()
            dTread = mySQLCmd.ExecuteReader
            If dTread.Read Then
                txtNamaAgent.Text = dTread.Item(0)
            Else
                txtNamaAgent.Text = ""

            End If
            dTread.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

    End Sub

    Public Sub Kosong()
        txtTotalKewajiban.Text = 0
        txtJumlahBayar.Text = 0
        txtNamaAgent.Text = ""
        txtNomerInvoice.Text = ""
    End Sub

    Public Sub IsiGrid()
        ' A new DataSet on each call replaces the previous grid data instead of appending to the
        ' Data table.
        objDataSet = New DataSet

        ObjKoneksiMySQL.Close()

        If ckbyAgent.Checked = False Then
            ' This query drops rows with an empty InvoiceNo, and so do the sums and the payment
            ' loop, so the totals and the payments cover the tickets the grid lists.
            sSql = "select ticket_number, depart_date,depart_time, guest_name, nominal_account, nominal_fee from sysoffice_pendapatan where InvoiceNo=@inv and InvoiceNo <> '' and depart_date between @tgl1 and @tgl2 order by depart_date"
        Else
            sSql = "select ticket_number, depart_date,depart_time, guest_name, nominal_account, nominal_fee from sysoffice_pendapatan where agent =@agent and InvoiceNo <> '' and depart_date between @tgl1 and @tgl2 order by depart_date"
        End If

        ' The adapter opens and closes the connection itself during Fill when it finds it closed.
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@inv", txtNomerInvoice.Text)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@agent", AgentBayarFeeGabung)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@tgl1", dtDateDepartFilter.Text)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@tgl2", dtDateDepartFilterAkhir.Text)
        objDataAdapter.Fill(objDataSet, "Data")
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        ' SetGrid addresses columns by position, so it depends on the column order of the SELECT
        ' above: ticket, date, time, guest, account, fee.
        SetGrid()

    End Sub

    Public Sub SetGrid()
        With GridView1
            .Columns(0).Caption = "Ticket Number"
            ' Only the ticket column allows editing; every other column is read-only.
            .Columns(0).OptionsColumn.AllowEdit = True
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(1).Caption = "Depart Date"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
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
            ' #,## shows thousands separators with no decimals, and a zero shows as empty; the
            ' footer Sum keeps two decimals with the Rp. prefix.
            .Columns(4).DisplayFormat.FormatString = "#,##"
            .Columns(4).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            ' This AllowMerge False overrides the True set a few lines above.
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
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

            .BestFitColumns()
            ' The footer must be visible for the Sum summaries on the Account and Fee columns to
            ' appear.
            .OptionsView.ShowFooter = True
            .OptionsView.ShowAutoFilterRow = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
        End With

    End Sub

    Private Sub txtTotalKewajiban_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTotalKewajiban.EditValueChanged
        If txtTotalKewajiban.Text = "" Or Not IsNumeric(txtTotalKewajiban.Text) Then Exit Sub
        Dim xCur As Long
        ' CLng rounds to a whole number, so typed decimals are dropped. For example, 1500000 shows
        ' as 1,500,000 where the culture's group separator is a comma. The formatted text stays
        ' numeric, so it passes this check again.
        xCur = CLng(txtTotalKewajiban.Text)
        txtTotalKewajiban.Text = Format(xCur, "##,##0")
        ' Moves the caret to the end so typing continues after the reformatted digits.
        txtTotalKewajiban.SelectionStart = Len(txtTotalKewajiban.Text)
    End Sub

    Private Sub txtJumlahBayar_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtJumlahBayar.EditValueChanged
        ' Same formatting as txtTotalKewajiban_EditValueChanged, applied to the amount being paid.
        If txtJumlahBayar.Text = "" Or Not IsNumeric(txtJumlahBayar.Text) Then Exit Sub
        Dim xCur As Long
        xCur = CLng(txtJumlahBayar.Text)
        txtJumlahBayar.Text = Format(xCur, "##,##0")
        txtJumlahBayar.SelectionStart = Len(txtJumlahBayar.Text)
    End Sub

    Private Sub btnBayarFee_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBayarFee.Click

        If Not IsNumeric(txtJumlahBayar.Text) Then
            Peringatan("Jumlah Bayar tidak valid")
            Exit Sub
        End If

        ' CDbl reads the formatted text, separators included. Any amount above or below the total
        ' is refused, so only an exact full payment proceeds.
        If CDbl(txtJumlahBayar.Text) > CDbl(txtTotalKewajiban.Text) Then
            Peringatan("Jumlah Bayar melebihi jumlah Fee")
            Exit Sub
        End If
        If CDbl(txtJumlahBayar.Text) < CDbl(txtTotalKewajiban.Text) Then
            Peringatan("Jumlah Bayar kurang dari jumlah Fee")
            Exit Sub
        End If

        Dim JenisPembayaran, NoInvoice, TicketNumber, NamaGuest, InvoiceFee, xBayarFeeGab As String
        Dim dtread As MySqlDataReader
        Dim cmd As MySqlCommand
        Dim xInvoice, xBayar, xFeeTIcket, xNominalAcc, xSisaFeeGab As Decimal

        xBayar = CDbl(txtJumlahBayar.Text)
        NoInvoice = txtNomerInvoice.Text
        NamaGuest = ""
        xFeeTIcket = 0
        xInvoice = 0

        ' The loop reads through ObjKoneksiMySQL2 and keeps the reader open until the Finally. A
        ' MySqlConnection serves one open reader at a time, so the writes inside the loop cannot
        ' share it meanwhile.
        ObjKoneksiMySQL2.Close()

        ' Rows are ordered by id_laporan here, but the filters match GetSisaFee and
        ' GetSisaAccount, so the rows paid are the rows summed.
        If ckbyAgent.Checked = False Then
            sSql = "select id_laporan, nominal_fee as 'sisa', ticket_number , nominal_account from  sysoffice_pendapatan where InvoiceNo =@inv and depart_date between @tgl1 and @tgl2  order by id_laporan asc "
        Else
            sSql = "select id_laporan, nominal_fee as 'sisa', ticket_number , nominal_account from  sysoffice_pendapatan where agent  =@agent and InvoiceNo <> '' and depart_date between @tgl1 and @tgl2  order by id_laporan asc "

        End If


        cmd = New MySqlCommand(sSql, ObjKoneksiMySQL2)
        cmd.Parameters.AddWithValue("@inv", txtNomerInvoice.Text)
        cmd.Parameters.AddWithValue("@agent", AgentBayarFeeGabung)
        cmd.Parameters.AddWithValue("@tgl1", dtDateDepartFilter.Text)
        cmd.Parameters.AddWithValue("@tgl2", dtDateDepartFilterAkhir.Text)
        ObjKoneksiMySQL2.Open()

        dtread = cmd.ExecuteReader

        TicketNumber = ""
        xNominalAcc = 0

        xSisaFeeGab = CDbl(txtJumlahBayar.Text)
        xBayarFeeGab = xSisaFeeGab

        Try
        While (dtread.Read = True)

            NoInvoice = dtread(0)
            xInvoice = CDec(dtread(1))
            ' Escaped because it is spliced into the insert and update strings below; updates
            ' match by ticket_number, so every row with that ticket number is changed.
            TicketNumber = MySqlHelper.EscapeString(CStr(dtread(2)))
            xNominalAcc = dtread(3)

            ' Each outstanding account amount is settled in full as a Cash ACCOUNT payment,
            ' whatever the combo shows. The insert runs before the update, so it still uses the
            ' amount read from the row.
            If xNominalAcc > 0 Then

                'Insert pembayaran account ke table account payment sebesar xNominalAcc
                sSql = "insert into sysoffice_bayar_acc_fee values ('','" & TicketNumber & "',now(),'" & xNominalAcc & "','Cash','" & MySqlHelper.EscapeString(NamaygLogin) & "','ACCOUNT','-')"
                EksekusiQuery(sSql)

                'Update account di laporan
                sSql = "update sysoffice_pendapatan  set nominal_account=0, InvoicePayment_Cash = '" & xNominalAcc & "', PaidBy='" & MySqlHelper.EscapeString(NamaygLogin) & "', PaidDate=now() where ticket_number = '" & TicketNumber & "'"
                EksekusiQuery(sSql)

            End If

            If xInvoice > 0 Then


                ' Maps the combo text to a short code stored in the last column, while the combo
                ' text itself goes into the method column; Bank BRI gives BRI.
                If cmbJenisPembayaran.Text = "Cash" Then
                    JenisPembayaran = "Cash"
                ElseIf cmbJenisPembayaran.Text = "Bank BCA" Then
                    JenisPembayaran = "BCA"
                ElseIf cmbJenisPembayaran.Text = "Bank BRI" Then
                    JenisPembayaran = "BRI"
                End If
                'Insert pembayaran fee ke table account payment sebesar xInvoice

                sSql = "insert into sysoffice_bayar_acc_fee values ('','" & TicketNumber & "',now(),'" & xInvoice & "','" & cmbJenisPembayaran.Text & "','" & MySqlHelper.EscapeString(NamaygLogin) & "','FEE','" & JenisPembayaran & "')"
                EksekusiQuery(sSql)

                'Update fee di laporan sesuai jenis pembayaran
                If cmbJenisPembayaran.Text = "Cash" Then
                    sSql = "update sysoffice_pendapatan  set nominal_fee=0, FeePaidRp = TotalFee,  FeePaidDate=now() where ticket_number = '" & TicketNumber & "'"
                ElseIf cmbJenisPembayaran.Text = "Bank BCA" Then
                    sSql = "update sysoffice_pendapatan  set nominal_fee=0, FeePaidBCA = TotalFee,  FeePaidDate=now() where ticket_number = '" & TicketNumber & "'"
                ElseIf cmbJenisPembayaran.Text = "Bank BRI" Then
                    sSql = "update sysoffice_pendapatan  set nominal_fee=0, FeePaidBRI = TotalFee,  FeePaidDate=now() where ticket_number = '" & TicketNumber & "'"
                End If

                EksekusiQuery(sSql)

            End If

        End While
        Finally
            ' The Finally releases the reader and connection even if a write throws; the exception
            ' then propagates without the success message.
            dtread.Close()
            ObjKoneksiMySQL2.Close()
        End Try

        Call PesanProses("Proses pengeluaran Fee Gabung sukses")

        ' Refreshing recalculates from the updated rows, so a completed run shows the paid
        ' message.
        btnRefresh_Click(sender, e)

    End Sub

    Private Sub frmBayarFeegabung_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Clears the agent used by agent mode until it is assigned again.
        AgentBayarFeeGabung = ""

        dtDateDepartFilter.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilter.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepartFilter.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilter.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepartFilter.Properties.Mask.EditMask = "yyyy-MM-dd"
        ' The range defaults to the first of the current month through today, as yyyy-MM-dd text
        ' the queries pass straight to BETWEEN.
        dtDateDepartFilter.Text = Format(Now, "yyyy-MM-01")

        dtDateDepartFilterAkhir.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilterAkhir.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepartFilterAkhir.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilterAkhir.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepartFilterAkhir.Properties.Mask.EditMask = "yyyy-MM-dd"
        dtDateDepartFilterAkhir.Text = Format(Now, "yyyy-MM-dd")

    End Sub

    Private Sub ckBayarSemua_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckBayarSemua.CheckedChanged
        If ckBayarSemua.Checked = True Then
            ' Copies the formatted total so the exact-match check in btnBayarFee_Click passes,
            ' then locks the box; unchecking puts 0 back and unlocks it.
            txtJumlahBayar.Text = txtTotalKewajiban.Text
            txtJumlahBayar.Properties.ReadOnly = True
        Else
            txtJumlahBayar.Text = 0
            txtJumlahBayar.Properties.ReadOnly = False
        End If
    End Sub

    Private Sub txtNamaAgent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNamaAgent.Click

    End Sub

    Private Sub ckbyAgent_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckbyAgent.CheckedChanged
        ' Checking opens the agent popup modally; unchecking opens nothing and returns the queries
        ' to invoice mode.
        If ckbyAgent.Checked = True Then
            frmPopupAgent.Text = "Bayar Fee Gabung | Data Agent"
            frmPopupAgent.ShowDialog()
        End If
    End Sub

    Private Sub txtNamaAgent_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNamaAgent.EditValueChanged

    End Sub
End Class
