Imports MySql.Data.MySqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns

''' <summary>
''' The cash and bank journal of one month: the rows of accounting_jurnal_bank_cash_trial that
''' frmRekapanCashdanBank sums. "Proses Jurnal" builds the month's rows again from the expense
''' transactions (accounting_transaksi_pengeluaran) and the fee payments (sysoffice_bayar_acc_fee).
''' </summary>
Public Class frmJurnalCashBank

    Private Sub frmJurnalCashBank_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' cmbBulan lists the months in calendar order, so month 1 is index 0.
        cmbBulan.SelectedIndex = Today.Month - 1
        ' The year is kept as four-digit text, e.g. "2024", and both IsiGrid and ProsesJurnal pass
        ' that text to @tahun as it stands.
        cmbTahun.Text = Format(Now, "yyyy")
        IsiGrid()
    End Sub

    ''' <summary>
    ''' Each call makes a new DataSet, so the grid shows only the latest query. The shared
    ''' connection is closed first, so Fill opens the connection and closes it again itself.
    ''' </summary>
    Sub IsiGrid()
        objDataSet = New DataSet
        ObjKoneksiMySQL.Close()
        ' The column order here must match the caption array in SetGrid, which works by index and
        ' treats index 3 onward as amounts.
        sSql = "select tanggal, transaksi_kategori, keterangan, pengeluaran_cash_lain, pengeluaran_lain_bri, pengeluaran_lain_bca, " & _
               " pembayaran_komisi_bulan_ini, pembayaran_komisi_bulan_lalu " & _
               " from accounting_jurnal_bank_cash_trial where bulan=@bulan and tahun=@tahun order by tanggal, transaksi_kategori"
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        ' Same month and year values as frmRekapanCashdanBank passes, e.g. "3" and "2024".
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@bulan", CStr(cmbBulan.SelectedIndex + 1))
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@tahun", cmbTahun.Text)
        objDataAdapter.Fill(objDataSet, "Data")
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        SetGrid()
    End Sub

    Sub SetGrid()
        ' These eight captions match the eight selected columns in order. If a column is added to
        ' the select, this array has to change with it.
        Dim Judul() As String = {"Tanggal", "Kategori", "Keterangan", "Cash", "BRI", "BCA", "Fee Bulan Ini", "Fee Bulan Lalu"}
        With GridView1
            For i As Integer = 0 To Judul.Length - 1
                .Columns(i).Caption = Judul(i)
                .Columns(i).OptionsColumn.AllowEdit = False
                .Columns(i).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
                .Columns(i).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                .Columns(i).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
                ' Indexes 3 to 7 are the five amount columns. They get a thousands format and a
                ' summed footer. Under an en-US culture, a cell of 1500000 shows "1,500,000" and a
                ' zero amount shows as an empty cell.
                If i >= 3 Then
                    .Columns(i).DisplayFormat.FormatString = "#,##"
                    .Columns(i).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
                    .Columns(i).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                    .Columns(i).SummaryItem.DisplayFormat = "Rp. {0:n2}"
                End If
            Next
            .BestFitColumns()
            .OptionsView.ShowAutoFilterRow = True
            .OptionsView.ShowFooter = True
            .OptionsView.ColumnAutoWidth = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
        End With
    End Sub

    ''' <summary>
    ''' Replaces the chosen month's journal rows. Expenses of a "Pengeluaran" category go to the
    ''' cash, BRI or BCA column by their payment; a fee payment goes to "bulan ini" when the ticket
    ''' departs in that month or later, otherwise to "bulan lalu". The fee rows copied into the
    ''' expenses by "Tarik Data Fee" are left out, as the fee payments themselves are taken.
    ''' </summary>
    Sub ProsesJurnal()
        ' Bulan is unpadded, e.g. "3", to match the stored bulan values and MONTH(). AwalBulan is
        ' the padded first day of the month, e.g. "2024-03-01", used as the fee cutoff.
        Dim Bulan As String = CStr(cmbBulan.SelectedIndex + 1)
        Dim Tahun As String = cmbTahun.Text
        Dim AwalBulan As String = Tahun & "-" & Format(cmbBulan.SelectedIndex + 1, "00") & "-01"
        Try
            ObjKoneksiMySQL.Close()
            ' One open connection serves all three statements.
            ObjKoneksiMySQL.Open()
            ' The month's rows are deleted first, so running the process again replaces them
            ' instead of adding duplicates.
            Dim CmdHapus As New MySqlCommand("delete from accounting_jurnal_bank_cash_trial where bulan=@bulan and tahun=@tahun", ObjKoneksiMySQL)
            CmdHapus.Parameters.AddWithValue("@bulan", Bulan)
            CmdHapus.Parameters.AddWithValue("@tahun", Tahun)
            CmdHapus.ExecuteNonQuery()

            ' Each expense row fills exactly one of the three columns by its bank value. A bank
            ' other than Cash, BRI or BCA gives 0 in all three. Only categories flagged
            ' 'Pengeluaran' in the master are taken.
            Dim CmdPengeluaran As New MySqlCommand("insert into accounting_jurnal_bank_cash_trial (tanggal, bulan, tahun, transaksi_kategori, keterangan, pengeluaran_cash_lain, pengeluaran_lain_bri, pengeluaran_lain_bca, pembayaran_komisi_bulan_ini, pembayaran_komisi_bulan_lalu) " & _
                " select tanggal_transaksi, @bulan, @tahun, kategori_pengeluaran, item_pengeluaran, " & _
                " case when bank='Cash' then sub_total else 0 end, case when bank='BRI' then sub_total else 0 end, case when bank='BCA' then sub_total else 0 end, 0, 0 " & _
                " from accounting_transaksi_pengeluaran where MONTH(tanggal_transaksi)=@bulan and YEAR(tanggal_transaksi)=@tahun " & _
                " and kategori_pengeluaran in (select nama_pengeluaran from accounting_master_pengeluaran where flag='Pengeluaran') " & _
                " and kategori_pengeluaran <> 'Pengeluaran FEE (ACC)'", ObjKoneksiMySQL)
            CmdPengeluaran.Parameters.AddWithValue("@bulan", Bulan)
            CmdPengeluaran.Parameters.AddWithValue("@tahun", Tahun)
            CmdPengeluaran.ExecuteNonQuery()

            ' A fee paid in March 2024 for a ticket departing 2024-03-15 is not before
            ' '2024-03-01', so it goes to bulan ini. A departure on 2024-02-20 goes to bulan lalu.
            ' With no matching ticket, max is NULL and both conditions are false, so the nominal
            ' lands in bulan lalu.
            Dim CmdFee As New MySqlCommand("insert into accounting_jurnal_bank_cash_trial (tanggal, bulan, tahun, transaksi_kategori, keterangan, pengeluaran_cash_lain, pengeluaran_lain_bri, pengeluaran_lain_bca, pembayaran_komisi_bulan_ini, pembayaran_komisi_bulan_lalu) " & _
                " select aa.tangal_bayar, @bulan, @tahun, 'Pembayaran Fee', concat('Fee tiket ', aa.ticket_nomer, ' (', aa.payment_type, ')'), 0, 0, 0, " & _
                " case when (select max(bb.depart_date) from sysoffice_pendapatan bb where bb.ticket_number=aa.ticket_nomer) >= @awal then aa.nominal else 0 end, " & _
                " case when (select max(bb.depart_date) from sysoffice_pendapatan bb where bb.ticket_number=aa.ticket_nomer) >= @awal then 0 else aa.nominal end " & _
                " from sysoffice_bayar_acc_fee aa where aa.jenis_payment='FEE' and MONTH(aa.tangal_bayar)=@bulan and YEAR(aa.tangal_bayar)=@tahun", ObjKoneksiMySQL)
            CmdFee.Parameters.AddWithValue("@bulan", Bulan)
            CmdFee.Parameters.AddWithValue("@tahun", Tahun)
            CmdFee.Parameters.AddWithValue("@awal", AwalBulan)
            CmdFee.ExecuteNonQuery()
        Catch ex As Exception
            ' The error is only shown. ProsesJurnal still returns normally and reloads the grid
            ' with whatever rows the month now has.
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        IsiGrid()
    End Sub

    ''' <summary>
    ''' Reloads the chosen month without rebuilding it.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        IsiGrid()
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        ' The process deletes the month's rows before it rebuilds them, which is why it asks
        ' first.
        If XtraMessageBox.Show("Proses ulang jurnal bulan " & cmbBulan.Text & " " & cmbTahun.Text & "?", "Konfirmasi",
            MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            ProsesJurnal()
            PesanProses("Proses jurnal cash dan bank sukses")
        End If
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim SaveFileDialog1 As New SaveFileDialog
        SaveFileDialog1.Filter = "Excell Workbook (*.xlsx)|*.xlsx|Excell Workbook 97-2003 (*.xls)|*.xls"
        SaveFileDialog1.FilterIndex = 0
        SaveFileDialog1.RestoreDirectory = True
        If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' The file type is picked from the name's last character: "laporan.xlsx" ends in x and
            ' gets Xlsx, while "laporan.xls" gets the older format.
            If SaveFileDialog1.FileName.EndsWith("x") Then
                GridData.ExportToXlsx(SaveFileDialog1.FileName)
            Else
                GridData.ExportToXls(SaveFileDialog1.FileName)
            End If
        End If
    End Sub
End Class
