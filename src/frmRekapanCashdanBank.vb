' Builds a monthly recap of expenses split into cash, BRI and BCA columns, plus two commission-fee
' rows, and shows it in a DevExpress grid that can be exported to Excel. On load, the form
' preselects the current month and year. Clicking SimpleButton2 runs IsiGrid, which queries MySQL
' for the chosen month and year and binds the result. IsiGrid then calls SetGrid, which formats
' the grid columns by position. SimpleButton1 exports whatever the grid currently shows. RowStyle
' colours the fee rows while the grid paints.
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports MessagingToolkit.QRCode.Codec

Public Class frmRekapanCashdanBank
    ''' <summary>
    ''' Today.Month is converted implicitly to text, so in March this holds "3" rather than a
    ''' number.
    ''' </summary>
    Dim Bulan As String = Today.Month
    Dim BulanIndex As Integer

    ''' <summary>
    ''' Converts the month text into a zero-based combo index, so "3" becomes 2. IsiGrid later adds
    ''' 1 back to get the month number for the query.
    ''' </summary>
    Private Sub frmRekapanCashdanBank_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Bulan = "1" Then
            BulanIndex = 0
        ElseIf Bulan = "2" Then
            BulanIndex = 1
        ElseIf Bulan = "3" Then
            BulanIndex = 2
        ElseIf Bulan = "4" Then
            BulanIndex = 3
        ElseIf Bulan = "5" Then
            BulanIndex = 4
        ElseIf Bulan = "6" Then
            BulanIndex = 5
        ElseIf Bulan = "7" Then
            BulanIndex = 6
        ElseIf Bulan = "8" Then
            BulanIndex = 7
        ElseIf Bulan = "9" Then
            BulanIndex = 8
        ElseIf Bulan = "10" Then
            BulanIndex = 9
        ElseIf Bulan = "11" Then
            BulanIndex = 10
        ElseIf Bulan = "12" Then
            BulanIndex = 11
        End If
        cmbBulan.SelectedIndex = BulanIndex
        ' Sets the year as four digits, such as "2024" style text, which is sent to the query as
        ' the tahun parameter.
        cmbTahun.Text = Format(Now, "yyyy")
    End Sub

    Sub IsiGrid()
        objDataSet = New DataSet
        ObjKoneksiMySQL.Close()
        ' Joins three queries in one result with the same five-column shape. The first part sums
        ' each expense category whose name is flagged 'Pengeluaran' in the master table. The other
        ' two parts each return a single labelled row for this month's and last month's
        ' commission. Those two fee rows appear even when no rows match, because an aggregate
        ' without GROUP BY still yields one row, in that case with NULL sums. The final ORDER BY
        ' sorts the whole union by the first column.
        sSql = "select transaksi_kategori, sum(pengeluaran_cash_lain), sum(pengeluaran_lain_bri), sum(pengeluaran_lain_bca), sum((pengeluaran_cash_lain+ pengeluaran_lain_bri+ pengeluaran_lain_bca)) as 'Total' " & _
               " from accounting_jurnal_bank_cash_trial where bulan=@bulan and tahun=@tahun " & _
               "  and transaksi_kategori in (select nama_pengeluaran from accounting_master_pengeluaran where flag='Pengeluaran')  " & _
               " group by transaksi_kategori  " & _
               " UNION ALL " & _
               " select 'Fee Bulan Ini' as 'ket', sum(pembayaran_komisi_bulan_ini), 0 as 'BRI', 0 as 'BCA', sum((pembayaran_komisi_bulan_ini)) as 'Total' " & _
               " from accounting_jurnal_bank_cash_trial where bulan=@bulan and tahun=@tahun " & _
               "  and pembayaran_komisi_bulan_ini>0 " & _
               " UNION ALL " & _
               " select 'Fee Bulan Lalu' as 'ket', sum(pembayaran_komisi_bulan_lalu), 0 as 'BRI', 0 as 'BCA', sum((pembayaran_komisi_bulan_lalu)) as 'Total' " & _
               " from accounting_jurnal_bank_cash_trial where bulan=@bulan and tahun=@tahun " & _
               "  and pembayaran_komisi_bulan_lalu>0" & _
               " order by transaksi_kategori;"

        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        ' Turns the combo index back into a month number, so index 0 is sent as "1" and index 11
        ' as "12".
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@bulan", CStr(cmbBulan.SelectedIndex + 1))
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@tahun", cmbTahun.Text)
        objDataAdapter.Fill(objDataSet, "Data")
        ' The DataSet is created fresh on every call, so Tables(0) is always the "Data" table just
        ' filled and earlier results are dropped.
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        'set grid
        SetGrid()
    End Sub

    ''' <summary>
    ''' Columns are addressed by position, so they must match the SELECT order: 0 category, 1 cash,
    ''' 2 BRI, 3 BCA, 4 total. This must run after the DataSource is set, because the grid builds
    ''' its columns from the bound table.
    ''' </summary>
    Sub SetGrid()
        With GridView1
            'PENGELUARAN
            .Columns(0).Caption = "Pengeluaran"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            'CASH
            .Columns(1).Caption = "Total Cash"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            ' The "#,##" format groups thousands, so 1500000 shows as 1,500,000, while a zero
            ' value shows as an empty cell.
            .Columns(1).DisplayFormat.FormatString = "#,##"
            .Columns(1).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(1).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            ' The footer sum uses its own format, so the same 1500000 total reads "Rp.
            ' 1,500,000.00", with separators depending on the current culture.
            .Columns(1).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            'BRI
            .Columns(2).Caption = "Total BRI"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(2).DisplayFormat.FormatString = "#,##"
            .Columns(2).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(2).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(2).SummaryItem.DisplayFormat = "Rp. {0:n2}"


            'BCA
            .Columns(3).Caption = "Total BCA"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(3).DisplayFormat.FormatString = "#,##"
            .Columns(3).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(3).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(3).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            'TOTAL
            .Columns(4).Caption = "Grand Total"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(4).DisplayFormat.FormatString = "#,##"
            .Columns(4).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(4).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(4).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .BestFitColumns()
            .OptionsView.ShowAutoFilterRow = True
            .OptionsView.AllowCellMerge = False
            .OptionsView.ShowFooter = True
            .OptionsBehavior.AutoExpandAllGroups = True
            .OptionsView.ColumnAutoWidth = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
        End With
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        IsiGrid()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim SaveFileDialog1 As New SaveFileDialog
        SaveFileDialog1.Filter = "Excell Workbook (*.xlsx)|*.xlsx|Excell Workbook 97-2003 (*.xls)|*.xls"
        SaveFileDialog1.FilterIndex = 0
        SaveFileDialog1.RestoreDirectory = True
        If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' The export type is chosen from the last character of the file name: ".xlsx" ends in
            ' x and ".xls" ends in s. A name ending in any other character writes no file.
            If SaveFileDialog1.FileName.Substring(SaveFileDialog1.FileName.Length - 1, 1) = "x" Then
                GridData.ExportToXlsx(SaveFileDialog1.FileName)
            ElseIf SaveFileDialog1.FileName.Substring(SaveFileDialog1.FileName.Length - 1, 1) = "s" Then
                GridData.ExportToXls(SaveFileDialog1.FileName)
            End If
        End If
    End Sub

    Private Sub GridView1_RowStyle(sender As Object, e As RowStyleEventArgs) Handles GridView1.RowStyle
        ' Any error while styling a row is skipped, so painting goes on for the remaining rows.
        On Error Resume Next
        Dim View As GridView = DirectCast(sender, GridView)
        Dim Kategori As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns(0))
        ' Fee rows are recognised by the display text of the first column, which matches the
        ' literal labels in the query. Changing those labels in the SQL stops the violet
        ' highlight.
        If Kategori.Contains("Fee Bulan Ini") Or Kategori.Contains("Fee Bulan Lalu") Then
            e.Appearance.BackColor = Color.Violet
            e.Appearance.BackColor2 = Color.Violet
        End If

    End Sub
End Class
