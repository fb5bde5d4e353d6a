''' <summary>
''' Lists revenue rows from one MySQL table in a DevExpress grid, and deletes the focused row when
''' the grid is double-clicked. IsiGrid runs the query and binds the result. SetGrid then formats
''' the columns by position, so the order of fields in the SELECT must match the indexes 0–4 it
''' uses. Load, the refresh button and the delete handler all call IsiGrid, so every change is
''' followed by a full reload.
''' </summary>
Public Class frmViewInputPendapatan
    Public Sub IsiGrid()
        objDataSet = New DataSet
        ' Fill opens a closed connection and closes it again afterwards, so closing first leaves
        ' the connection closed after the load.
        ObjKoneksiMySQL.Close()

        ' Keeps rows up to the fixed cutoff date where at least one total is positive. Sorting by
        ' agent places equal names next to each other, so the grid can merge their cells.
        sSql = "Select agent, depart_date,  TotalInvoice ,TotalFee, id_laporan from sysoffice_pendapatan_2020 where depart_date<='2020-06-01' and (TotalInvoice >0 or TotalFee>0)  order by agent"
        objDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.Fill(objDataSet, "Data")
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        SetGrid()
    End Sub
    Public Sub SetGrid()
        With GridView1
            .Columns(0).Caption = "Nama Agent"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(1).Caption = "Tanggal"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(2).Caption = "Total Invoice (Rp.)"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' With "#,##", a value of 0 shows as blank, and 1500000 shows as 1,500,000 with the
            ' culture's group separator.
            .Columns(2).DisplayFormat.FormatString = "#,##"
            .Columns(2).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            ' This last assignment wins, so amount cells are never merged, even when neighbouring
            ' values are equal.
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(2).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            ' Footer sum, for example 1500000 + 250000 gives "Rp. 1,750,000.00".
            .Columns(2).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(3).Caption = "Total Fee (Rp.)"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(3).DisplayFormat.FormatString = "#,##"
            .Columns(3).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(3).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(3).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' id_laporan stays hidden but is still read by the double-click handler as the key of
            ' the row.
            .Columns(4).Visible = False
            .BestFitColumns()
            .OptionsView.ShowFooter = True
            .OptionsView.ShowAutoFilterRow = True
            .OptionsView.AllowCellMerge = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
        End With
    End Sub
    Private Sub frmViewInputPendapatan_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        IsiGrid()
    End Sub
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        IsiGrid()
    End Sub

    Private Sub GridData_DoubleClick(sender As Object, e As EventArgs) Handles GridData.DoubleClick
        If KonfirmasiHapus() = True Then
            Dim sID As String
            ' The key comes from the focused row, not from the cell that was clicked.
            sID = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(4)))
            ' EscapeString keeps quotes in the ID from ending the string literal.
            sSql = "Delete from sysoffice_pendapatan_2020 where id_laporan='" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(sID) & "'"
            EksekusiQuery(sSql)
            PesanProses("Hapus sukses")
            IsiGrid()
        End If
    End Sub
End Class
