' Keeps a MySQL table of expense and income transactions, shows one month of them in a DevExpress
' grid, and lets the user add, edit, export and bulk-import rows. The hidden code box
' txtKodeTransaksiHidden holds either "OTOMATIS" or a loaded record id, and
' btnSimpanTransaksi_Click uses it to choose between INSERT and UPDATE. The month combo is turned
' into BulanBerjalan, which IsiGrid and the fee import use to filter by month. Every query in the
' form is built in sSql and runs on the same ObjKoneksiMySQL connection, which each method opens
' and closes itself.
Imports MySql.Data.MySqlClient

Public Class frmTransaksiPengeluaranAccounting
    ''' <summary>
    ''' 1-based month number (1 to 12) used in the MONTH() filters, always set as
    ''' cmbBulan.SelectedIndex + 1 before a refresh or import.
    ''' </summary>
    Dim BulanBerjalan As Integer
    ''' <summary>
    ''' Resets the entry panel to a new, unsaved transaction. The "OTOMATIS" marker is what makes
    ''' the next save an INSERT rather than an UPDATE.
    ''' </summary>
    Sub kosong()
        txtKodeTransaksiHidden.Text = "OTOMATIS"
        dtTanggalTransaksi.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtTanggalTransaksi.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtTanggalTransaksi.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtTanggalTransaksi.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtTanggalTransaksi.Properties.Mask.EditMask = "yyyy-MM-dd"
        ' The earliest date allowed is the first day of the current month, so new entries cannot
        ' be dated into an earlier month.
        dtTanggalTransaksi.Properties.MinValue = Format(Now(), "yyyy-MM-01")
        dtTanggalTransaksi.Text = Format(Now(), "yyyy-MM-dd")
        txtKategoriPengeluaran.Text = ""
        txtItemPengeluaran.Text = ""
        txtQTY.Text = 1
        txtHargaSatuan.Text = 0
        txtSubtotal.Text = 0
        txtKeterangan.Text = ""
        cmbPayment.SelectedIndex = 0
        lblStatus.Text = ""
        txtUserBelanja.Text = ""

    End Sub
    ''' <summary>
    ''' Clears the entry panel, shows the logged-in user's name, fills the grid, then points the
    ''' month and year combos at today.
    ''' </summary>
    Private Sub frmTransaksiPengeluaranAccounting_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        kosong()
        txtAccountingLogin.Text = NamaygLogin
        IsiGrid()
        Dim bln As Integer
        ' Maps calendar month to a zero-based combo index. For example, March gives "3", which
        ' maps to index 2.
        Select Case CStr(Today.Month)
            Case "1"
                bln = 0
            Case "2"
                bln = 1
            Case "3"
                bln = 2
            Case "4"
                bln = 3
            Case "5"
                bln = 4
            Case "6"
                bln = 5
            Case "7"
                bln = 6
            Case "8"
                bln = 7
            Case "9"
                bln = 8
            Case "10"
                bln = 9
            Case "11"
                bln = 10
            Case "12"
                bln = 11
        End Select
        ' The selected index + 1 becomes BulanBerjalan in SimpleButton3_Click and
        ' btnTarikDataFee_Click, so index 2 filters on month 3.
        cmbBulan.SelectedIndex = bln
        cmbTahun.Text = Format(Now(), "yyyy")

    End Sub

    ''' <summary>
    ''' Regroups the quantity with thousands separators and recomputes the subtotal. The handler
    ''' does nothing while the text is empty or not numeric, such as mid-typing.
    ''' </summary>
    Private Sub txtQTY_EditValueChanged(sender As Object, e As EventArgs) Handles txtQTY.EditValueChanged
        Dim nilai As Long

        If txtQTY.Text = "" Or Not IsNumeric(txtQTY.Text) Then
            Exit Sub
        End If

        ' CLng rounds to the nearest whole number, with ties going to even. So "2.5" becomes 2 and
        ' "3.5" becomes 4, and fractional quantities are lost.
        nilai = CLng(txtQTY.Text)
        txtQTY.Text = Format(nilai, "##,##0")
        txtQTY.SelectionStart = Len(txtQTY.Text)

        ' Subtotal = quantity × unit price. For example, QTY "2" and price "15,000" give 30000,
        ' which txtSubtotal's own handler then shows as "30,000".
        If IsNumeric(txtQTY.Text) And IsNumeric(txtHargaSatuan.Text) Then
            txtSubtotal.Text = CDbl(txtQTY.Text) * CDbl(txtHargaSatuan.Text)
        End If

    End Sub

    Private Sub txtHargaSatuan_EditValueChanged(sender As Object, e As EventArgs) Handles txtHargaSatuan.EditValueChanged
        Dim nilai As Long

        If txtHargaSatuan.Text = "" Or Not IsNumeric(txtHargaSatuan.Text) Then
            Exit Sub
        End If

        nilai = CLng(txtHargaSatuan.Text)
        txtHargaSatuan.Text = Format(nilai, "##,##0")
        txtHargaSatuan.SelectionStart = Len(txtHargaSatuan.Text)

        If IsNumeric(txtQTY.Text) And IsNumeric(txtHargaSatuan.Text) Then
            txtSubtotal.Text = CDbl(txtQTY.Text) * CDbl(txtHargaSatuan.Text)
        End If

    End Sub

    ''' <summary>
    ''' Only reformats the subtotal text with thousands grouping. The value itself is always
    ''' computed by the quantity and price handlers.
    ''' </summary>
    Private Sub txtSubtotal_EditValueChanged(sender As Object, e As EventArgs) Handles txtSubtotal.EditValueChanged
        Dim nilai As Long
        If txtSubtotal.Text = "" Or Not IsNumeric(txtSubtotal.Text) Then
            Exit Sub
        End If
        nilai = CLng(txtSubtotal.Text)
        txtSubtotal.Text = Format(nilai, "##,##0")
        txtSubtotal.SelectionStart = Len(txtSubtotal.Text)
    End Sub

    ''' <summary>
    ''' The category is picked through a modal popup, so setting txtKategoriPengeluaran is left to
    ''' that popup form.
    ''' </summary>
    Private Sub txtKategoriPengeluaran_Click(sender As Object, e As EventArgs) Handles txtKategoriPengeluaran.Click
        frmPopupKategoriPengeluaran.ShowDialog()
    End Sub

    Private Sub txtUserBelanja_Click(sender As Object, e As EventArgs) Handles txtUserBelanja.Click
        frmPopupUserBelanja.ShowDialog()
    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        kosong()
    End Sub

    ''' <summary>
    ''' Checks the required fields, then builds an INSERT or an UPDATE depending on the hidden code.
    ''' After executing it, the handler clears the form and reloads the grid for the selected month
    ''' and year.
    ''' </summary>
    Private Sub btnSimpanTransaksi_Click(sender As Object, e As EventArgs) Handles btnSimpanTransaksi.Click

        If txtKategoriPengeluaran.Text = "" Then
            Call Peringatan("Kategori Transaksi Harus diisi")
            Call frmPopupKategoriPengeluaran.ShowDialog()
            Exit Sub
        End If

        If txtItemPengeluaran.Text = "" Then
            Call Peringatan("Item Pengeluaran / Penerimaan tidak boleh kosong")
            txtItemPengeluaran.Focus()
            Exit Sub
        End If


        ' Only the literal texts "" and "0" are rejected. A grouped value such as "1,000" passes
        ' and is converted with CDbl below.
        If txtHargaSatuan.Text = "" Or txtHargaSatuan.Text = "0" Then
            Call Peringatan("Harga Satuan tidak boleh 0")
            Exit Sub
        End If


        Dim SimpanUpdate As String
        ' "OTOMATIS" means no record was loaded by a double-click, so a new row is added. Any
        ' other value is the id of the record being edited.
        If txtKodeTransaksiHidden.Text = "OTOMATIS" Then
            ' The values are positional, in table column order: id (left empty), date, lblStatus
            ' type, category, accounting user, buyer, item, qty, unit price, subtotal, payment,
            ' note, timestamp. A non-numeric quantity is stored as 0.
            sSql = "insert into accounting_transaksi_pengeluaran values ('','" & MySqlHelper.EscapeString(dtTanggalTransaksi.Text) & "','" & MySqlHelper.EscapeString(lblStatus.Text) & "','" & MySqlHelper.EscapeString(txtKategoriPengeluaran.Text) & "','" & MySqlHelper.EscapeString(txtAccountingLogin.Text) & "','" & MySqlHelper.EscapeString(txtUserBelanja.Text) & "','" & MySqlHelper.EscapeString(txtItemPengeluaran.Text) & "','" & If(IsNumeric(txtQTY.Text), CDbl(txtQTY.Text), 0) & "','" & CDbl(txtHargaSatuan.Text) & "','" & CDbl(txtSubtotal.Text) & "','" & MySqlHelper.EscapeString(cmbPayment.Text) & "','" & MySqlHelper.EscapeString(txtKeterangan.Text) & "',now())"
            SimpanUpdate = "SIMPAN"

        Else

            ' Writes the same fields back by name and refreshes last_update, matching on the id
            ' that GridData_DoubleClick placed in the hidden code box.
            sSql = "update accounting_transaksi_pengeluaran set tanggal_transaksi='" & MySqlHelper.EscapeString(dtTanggalTransaksi.Text) & "', kategori='" & MySqlHelper.EscapeString(lblStatus.Text) & "', kategori_pengeluaran='" & MySqlHelper.EscapeString(txtKategoriPengeluaran.Text) & "',accounting_simpan='" & MySqlHelper.EscapeString(txtAccountingLogin.Text) & "', user_belanja='" & MySqlHelper.EscapeString(txtUserBelanja.Text) & "', item_pengeluaran='" & MySqlHelper.EscapeString(txtItemPengeluaran.Text) & "', qty='" & CDbl(txtQTY.Text) & "', harga_satuan='" & CDbl(txtHargaSatuan.Text) & "', sub_total='" & CDbl(txtSubtotal.Text) & "', bank='" & MySqlHelper.EscapeString(cmbPayment.Text) & "', keterangan='" & MySqlHelper.EscapeString(txtKeterangan.Text) & "', last_update=now() WHERE id_transaksi_pengeluaran='" & MySqlHelper.EscapeString(txtKodeTransaksiHidden.Text) & "'"
            SimpanUpdate = "UPDATE"
        End If

        Call PesanProses("Transaksi Pengeluaran / Penerimaan sukses " & SimpanUpdate & "")
        EksekusiQuery(sSql)
        ' Resetting the form also puts "OTOMATIS" back, so after an update the next save inserts a
        ' new row instead of overwriting the same record.
        kosong()
        ' Reuses the refresh button's handler so BulanBerjalan is recomputed from cmbBulan before
        ' the grid reloads.
        Call SimpleButton3_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Reloads the grid from the transactions table for BulanBerjalan and cmbTahun, optionally
    ''' narrowed by cmbStatus, then applies the column layout.
    ''' </summary>
    Sub IsiGrid()
        objDataSet = New DataSet

        ObjKoneksiMySQL.Close()
        ' Filters by MONTH() and YEAR() of the transaction date. Rows are ordered by date and then
        ' id, so same-day entries appear in insertion order.
        sSql = "select * from accounting_transaksi_pengeluaran WHERE MONTH(tanggal_transaksi)='" & BulanBerjalan & "' and YEAR(tanggal_transaksi)='" & MySqlHelper.EscapeString(cmbTahun.Text) & "'   "

        ' "Pengeluaran" and any other non-"All" value choose categories by their flag in the
        ' master category table. Anything that is not "Pengeluaran" falls through to the
        ' 'Penerimaan' subquery.
        If cmbStatus.Text <> "All" Then
            If cmbStatus.Text = "Pengeluaran" Then
                sSql = sSql & " AND kategori_pengeluaran in (select nama_pengeluaran from accounting_master_pengeluaran WHERE flag='Pengeluaran')"
            Else
                sSql = sSql & " AND kategori_pengeluaran in (select nama_pengeluaran from accounting_master_pengeluaran WHERE flag='Penerimaan')"
            End If
        End If

        sSql = sSql & " ORDER BY tanggal_transaksi, id_transaksi_pengeluaran"

        ' The adapter fills table "Data", and the grid binds to the first table in a fresh
        ' DataSet, so earlier results are not kept.
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.Fill(objDataSet, "Data")
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        Call SetGrid()

    End Sub

    ''' <summary>
    ''' Column settings are applied by position, so they rely on SELECT * returning the table's
    ''' columns in the order used by the INSERT (id first, timestamps at 11 and 12).
    ''' </summary>
    Sub SetGrid()
        With GridView1
            ' Column 0 is the record id. It is hidden, but GridData_DoubleClick still reads it to
            ' find the row to edit.
            .Columns(0).Caption = ""
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(0).Visible = False

            .Columns(1).Caption = "Tanggal Transaksi"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(2).Caption = "Jenis"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(3).Caption = "Kategori Transaksi"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(4).Caption = "Accounting Input"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(5).Caption = "User Belanja"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(6).Caption = "Nama Item"
            .Columns(6).OptionsColumn.AllowEdit = False
            .Columns(6).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(7).Caption = "QTY"
            .Columns(7).OptionsColumn.AllowEdit = False
            .Columns(7).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(7).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(7).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(8).Caption = "Harga Satuan"
            .Columns(8).OptionsColumn.AllowEdit = False
            .Columns(8).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(8).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(8).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            ' "#,##" shows grouped whole numbers. The footer summary below adds up the column over
            ' the rows currently shown, using a "Rp." prefix and two decimals.
            .Columns(8).DisplayFormat.FormatString = "#,##"
            .Columns(8).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(8).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            ' With ShowFooter enabled further down, this puts the unit-price total in the footer.
            ' The same is done for the subtotal column.
            .Columns(8).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(8).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(9).Caption = "Sub Total"
            .Columns(9).OptionsColumn.AllowEdit = False
            .Columns(9).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(9).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(9).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(9).DisplayFormat.FormatString = "#,##"
            .Columns(9).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(9).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(9).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(9).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(9).DisplayFormat.FormatString = "#,##"
            .Columns(9).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(9).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(10).Caption = "Payment Type"
            .Columns(10).OptionsColumn.AllowEdit = False
            .Columns(10).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(10).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(10).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            ' Columns 11 and 12 hold the note and the save timestamp from the INSERT's last two
            ' values. They stay in the data but are not displayed.
            .Columns(11).Visible = False
            .Columns(12).Visible = False
            .BestFitColumns()
            .OptionsView.ShowAutoFilterRow = True
            .OptionsView.AllowCellMerge = False
            .OptionsView.ShowFooter = True
            .OptionsBehavior.AutoExpandAllGroups = True
            .OptionsView.ColumnAutoWidth = False

            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."


        End With

    End Sub

    ''' <summary>
    ''' Refresh button: turns the chosen month into BulanBerjalan and reloads the grid. It is also
    ''' called after each save.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        BulanBerjalan = cmbBulan.SelectedIndex + 1
        Call IsiGrid()

    End Sub

    ''' <summary>
    ''' Loads the focused row into the entry form for editing, but only if its transaction date
    ''' falls in the current calendar month and the user confirms.
    ''' </summary>
    Private Sub GridData_DoubleClick(sender As Object, e As EventArgs) Handles GridData.DoubleClick
        ' The id comes from the hidden column 0 of the focused row. An empty result leaves tg as
        ' Nothing below, and the handler exits.
        Dim id As String = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0))


        sSql = "select tanggal_transaksi from  accounting_transaksi_pengeluaran where id_transaksi_pengeluaran = '" & MySqlHelper.EscapeString(id & "") & "'"
        Dim cmd As MySqlCommand = New MySqlCommand(sSql, ObjKoneksiMySQL)
        ObjKoneksiMySQL.Open()

        Dim dr As MySqlDataReader = cmd.ExecuteReader
        Dim tg As String = Nothing
        If dr.Read = True Then
            tg = Format(dr(0), "yyyy-MM-dd")
        End If
        dr.Close()
        ObjKoneksiMySQL.Close()

        ' No matching row means there is nothing to edit, so the form is left untouched.
        If tg Is Nothing Then
            Exit Sub
        End If

        Dim ar() As String
        ar = tg.Split("-")
        ' ar(0) and ar(1) are the year and month parts of "yyyy-MM-dd", e.g. "2024-03-15" gives
        ' "2024-03", compared with the current "yyyy-MM".
        Dim bulanAmbil As String = ar(0) & "-" & ar(1)

        Dim byln As String = Format(Now(), "yyyy-MM")
        ' Only records dated in the current year and month may be edited. For example, with today
        ' in April, a March record is refused with a warning.
        If bulanAmbil <> byln Then
            Call Peringatan("Transaksi ini tidak boleh di Edit karena berbeda Bulan")
            Exit Sub
        End If


        ' The user must confirm in KonfirmasiHapusEditAcc before the form is overwritten with the
        ' stored record.
        If KonfirmasiHapusEditAcc() = False Then
            Exit Sub
        End If

        Me.XtraTabControl1.SelectedTabPageIndex = 0
        sSql = "select * from  accounting_transaksi_pengeluaran where id_transaksi_pengeluaran = '" & MySqlHelper.EscapeString(id) & "'"
        Dim cmd2 As MySqlCommand = New MySqlCommand(sSql, ObjKoneksiMySQL)
        ObjKoneksiMySQL.Open()

        Dim dr2 As MySqlDataReader = cmd2.ExecuteReader

        ' Reader indexes 0 to 11 follow the table's column order. Loading the id into
        ' txtKodeTransaksiHidden switches the next save to an UPDATE of this record.
        If dr2.Read = True Then
            txtKodeTransaksiHidden.Text = dr2(0)
            dtTanggalTransaksi.Text = Format(dr2(1), "yyyy-MM-dd")
            lblStatus.Text = dr2(2)
            txtKategoriPengeluaran.Text = dr2(3)
            txtAccountingLogin.Text = dr2(4)
            txtUserBelanja.Text = dr2(5)
            txtItemPengeluaran.Text = dr2(6)
            txtQTY.Text = dr2(7)
            txtHargaSatuan.Text = dr2(8)
            txtSubtotal.Text = dr2(9)
            cmbPayment.Text = dr2(10)
            txtKeterangan.Text = dr2(11)

        End If
        dr2.Close()

        ObjKoneksiMySQL.Close()
    End Sub

    ''' <summary>
    ''' Exports the grid as it is currently shown to an Excel file chosen by the user.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim fileDialog As New SaveFileDialog()
        fileDialog.Filter = "Excell Workbook (*.xlsx)|*.xlsx|Excell Workbook 97-2003 (*.xls)|*.xls"
        fileDialog.FilterIndex = 0
        fileDialog.RestoreDirectory = True
        If fileDialog.ShowDialog() <> DialogResult.OK Then
            Return
        Else
            ' The format is chosen from the last character of the file name: ".xlsx" ends in "x"
            ' and ".xls" ends in "s". A name ending in anything else writes no file.
            If fileDialog.FileName.Substring(fileDialog.FileName.Length - 1, 1) = "x" Then
                GridData.ExportToXlsx(fileDialog.FileName)
            ElseIf fileDialog.FileName.Substring(fileDialog.FileName.Length - 1, 1) = "s" Then
                GridData.ExportToXls(fileDialog.FileName)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the fee expense rows for the selected month and year from the fee payment records,
    ''' joined to check-in data on ticket number.
    ''' </summary>
    Private Sub btnTarikDataFee_Click(sender As Object, e As EventArgs) Handles btnTarikDataFee.Click
        BulanBerjalan = cmbBulan.SelectedIndex + 1

        Dim agent, remark, DeparturDate, tNumber, tanggalBayar, paymentType, Server As String
        Dim nominalFee As Decimal

        ' Selects FEE-type payments for the chosen year and month, pairing each payment with its
        ' check-in row through aa.ticket_nomer = bb.TicketNumber.
        sSql = "select aa.ticket_nomer,aa.tangal_bayar ,aa.nominal , aa.payment_type, aa.server , bb.agent, bb.remark, bb.DateDeparture  from sysoffice_bayar_acc_fee aa, sysoffice_checkin_view bb where YEAR(aa.tangal_bayar)='" & MySqlHelper.EscapeString(cmbTahun.Text) & "' and MONTH(aa.tangal_bayar) ='" & BulanBerjalan & "' and aa.jenis_payment='FEE' and aa.ticket_nomer = bb.TicketNumber; "
        Dim cmd As MySqlCommand = New MySqlCommand(sSql, ObjKoneksiMySQL)
        ObjKoneksiMySQL.Open()
        Dim dr As MySqlDataReader = cmd.ExecuteReader
        nominalFee = 0


        ' Deletes the month's existing "Pengeluaran FEE (ACC)" rows first, so running the import
        ' again replaces earlier imported rows instead of adding duplicates.
        sSql = "delete from accounting_transaksi_pengeluaran where MONTH(tanggal_transaksi)='" & BulanBerjalan & "' and YEAR(tanggal_transaksi)='" & MySqlHelper.EscapeString(cmbTahun.Text) & "' and kategori_pengeluaran='Pengeluaran FEE (ACC)'"
        EksekusiQuery(sSql)


        ' Each fee payment becomes one expense row with quantity 1. The payment nominal is stored
        ' as both unit price and subtotal, so a 250000 fee gives price 250000 and subtotal 250000.
        While dr.Read = True
            tNumber = dr("ticket_nomer")
            tanggalBayar = Format(dr("tangal_bayar"), "yyyy-MM-dd")
            nominalFee = dr("nominal")
            paymentType = dr("payment_type")
            Server = dr("server")
            agent = dr("agent")
            remark = dr("remark")
            DeparturDate = dr("DateDeparture")

            ' The accounting-user column receives the payment's server value, the buyer and note
            ' are "-", and the item text combines agent, ticket number, departure date and remark.
            sSql = "insert into  accounting_transaksi_pengeluaran values ('','" & MySqlHelper.EscapeString(tanggalBayar) & "','Pengeluaran','Pengeluaran FEE (ACC)','" & MySqlHelper.EscapeString(Server) & "','-','Pengeluaran FEE, Agent " & MySqlHelper.EscapeString(agent) & ", tiket number " & MySqlHelper.EscapeString(tNumber) & " tanggal berangkat " & MySqlHelper.EscapeString(DeparturDate) & ", remark : " & MySqlHelper.EscapeString(remark) & "','1','" & nominalFee & "','" & nominalFee & "','" & MySqlHelper.EscapeString(paymentType) & "','-',now())"
            EksekusiQuery(sSql)
        End While
        dr.Close()
        ObjKoneksiMySQL.Close()
        ' Reloads the grid with the same BulanBerjalan and year, so the newly inserted fee rows
        ' appear under the current status filter.
        IsiGrid()
        PesanProses("Load Pembayaran Fee sukses")
    End Sub
End Class
