' Loads rows of sysoffice_piutang_edc whose tanggal falls in the month and year picked in cmbBulan
' and cmbTahun into a DevExpress grid, formats its first five columns, and can export the grid to
' Excel. On load the pickers are set to today's month and year and IsiGrid runs; SimpleButton3
' runs it again. IsiGrid always ends with SetGrid, which finds columns by position, so the query's
' column order must match it. Double-clicking a data row copies its columns 2 to 4 into
' TiketNumberEDC, BankEDC and NominalEDC, then opens frmKonfirmPiutangEDC as a modal dialog.
Imports MySql.Data.MySqlClient

Public Class frmLaporanPiutangEDC

    Private Sub SimpleButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton6.Click
        Dim saveExcel As New SaveFileDialog
        saveExcel.Filter = "Excell Workbook (*.xlsx)|*.xlsx|Excell Workbook 97-2003 (*.xls)|*.xls"
        saveExcel.FilterIndex = 0
        saveExcel.RestoreDirectory = True
        If saveExcel.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The format is picked from the last character of the chosen name. "report.xlsx" ends
            ' in "x" and goes to ExportToXlsx, and "report.xls" ends in "s" and goes to
            ' ExportToXls. Any other ending exports nothing.
            If saveExcel.FileName.Substring(saveExcel.FileName.Length - 1, 1) = "x" Then
                GridData.ExportToXlsx(saveExcel.FileName)
            ElseIf saveExcel.FileName.Substring(saveExcel.FileName.Length - 1, 1) = "s" Then
                GridData.ExportToXls(saveExcel.FileName)
            End If
        End If
    End Sub

    Private Sub frmLaporanPiutangEDC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim indexBulan As Integer
        ' Maps month 1..12 to combo index 0..11, so March gives 2. IsiGrid adds 1 back, so the
        ' combo items must be in calendar order.
        Select Case CStr(Today.Month)
            Case "1"
                indexBulan = 0
            Case "2"
                indexBulan = 1
            Case "3"
                indexBulan = 2
            Case "4"
                indexBulan = 3
            Case "5"
                indexBulan = 4
            Case "6"
                indexBulan = 5
            Case "7"
                indexBulan = 6
            Case "8"
                indexBulan = 7
            Case "9"
                indexBulan = 8
            Case "10"
                indexBulan = 9
            Case "11"
                indexBulan = 10
            Case "12"
                indexBulan = 11
        End Select
        cmbBulan.SelectedIndex = indexBulan
        ' The year goes in as text, and IsiGrid passes that text unchanged as the @tahun
        ' parameter.
        cmbTahun.Text = Format(Now, "yyyy")
        IsiGrid()
    End Sub

    Sub IsiGrid()
        ' A new DataSet on each call means the grid shows only the latest query's rows.
        objDataSet = New DataSet
        ObjKoneksiMySQL.Close()
        sSql = "select * from sysoffice_piutang_edc where  MONTH(tanggal) =@bulan and YEAR(tanggal) =@tahun "
        objDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        ' SelectedIndex is zero-based, so index 4 sends "5" to match MONTH(tanggal) for May.
        ' Parameters keep the picker values out of the SQL text.
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@bulan", CStr(cmbBulan.SelectedIndex + 1))
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@tahun", cmbTahun.Text)
        ' Fill opens a closed connection itself and closes it again afterwards, and the Close
        ' above makes sure it starts closed.
        objDataAdapter.Fill(objDataSet, "Data")
        ' Tables(0) is the "Data" table just filled, because the DataSet is new.
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        SetGrid()
    End Sub

    Sub SetGrid()
        With GridView1
            .Columns(0).Caption = "ID"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).Visible = False
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(1).Caption = "Tanggal"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(2).Caption = "Tiket Number"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(3).Caption = "Bank"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(4).Caption = "Nominal"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' "#,##" groups thousands and shows no decimals, so 1500000 shows as 1,500,000 with
            ' the culture's separator. A value of 0 shows as an empty cell.
            .Columns(4).DisplayFormat.FormatString = "#,##"
            .Columns(4).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            ' The last AllowMerge setting wins, so Nominal cells are not merged even though
            ' merging is turned on for the view.
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            ' The footer shows the column total with two decimals, so 150000 plus 250000 shows as
            ' "Rp. 400,000.00" with the culture's separators.
            .Columns(4).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(4).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .BestFitColumns()
            .OptionsView.ShowFooter = True
            .OptionsView.ShowAutoFilterRow = True
            .OptionsView.AllowCellMerge = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
            .OptionsView.ColumnAutoWidth = True
        End With
    End Sub

    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        IsiGrid()
    End Sub

    Private Sub GridData_DoubleClick(sender As Object, e As System.EventArgs) Handles GridData.DoubleClick
        ' Group rows and the auto-filter row are not data rows, so a double-click on them does
        ' nothing.
        If Not GridView1.IsDataRow(GridView1.FocusedRowHandle) Then Exit Sub
        ' Values are read by column position, so they depend on the query's column order, just as
        ' SetGrid does.
        TiketNumberEDC = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns.Item(2))
        BankEDC = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns.Item(3))
        NominalEDC = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns.Item(4))

        ' The match is case-sensitive. A row whose ticket value contains "Settlement" stops here
        ' after Peringatan, and the dialog is not opened.
        If TiketNumberEDC.Contains("Settlement") Then
            Peringatan("Transaksi ini sudah di Settlement")
            Exit Sub
        End If

        ' The dialog is modal, and the three values set above are in place before it opens. The
        ' grid is not reloaded here after it closes.
        frmKonfirmPiutangEDC.ShowDialog()

    End Sub
End Class
