' Shows the top-up history table in a DevExpress grid, splitting each signed amount into separate
' debit and credit columns with summed footers. On load, Kosong prepares the two date editors and
' the "all" checkbox, then IsiGrid runs the query and binds the result, then calls SetGrid to
' format the columns. The connection, dataset, adapter and query string are variables not declared
' in this class. SetGrid addresses columns by position, so it depends on the SELECT column order
' staying the same.
Imports MySql.Data.MySqlClient

Public Class frmHistorySaldo
    Private Sub frmHistorySaldo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Kosong runs before IsiGrid, so the date editors and checkbox are set up before the grid
        ' is filled.
        Kosong()
        IsiGrid()
    End Sub


    Public Sub IsiGrid()
        ' A new DataSet on each call means a reload replaces the old rows instead of adding to
        ' them.
        objDataSet = New DataSet

        ' The connection is closed first so Fill can open it and close it again itself.
        ObjKoneksiMySQL.Close()
        ' The signed jumlah_topup is split in two. For example, 50000 gives debet 50000 and kredit
        ' 0, and -20000 gives debet 0 and kredit 20000. Zero matches the first branch of both
        ' CASEs, so both columns are 0. A NULL amount matches no WHEN, so both columns are NULL.
        ' Rows are sorted by tanggal.
        sSql = "select nama_agent, tanggal, " & _
                " case  " & _
                "    when jumlah_topup >=0 then ifnull(jumlah_topup,0) " & _
                "    when jumlah_topup <0 THEN 0 " & _
                " end as 'debet'," & _
                " case  " & _
                "    when jumlah_topup<=0 then ifnull(jumlah_topup*-1,0) " & _
                "    when jumlah_topup >0 THEN 0" & _
                " end as 'kredit'," & _
                "Note, nama_server " & _
                " from(sysoffice_history_topup) order by tanggal"

        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.Fill(objDataSet, "Data")
        ' Only the first table is bound. It is the "Data" table filled just above.
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        ' Formatting has to come after binding, because the grid columns exist only once
        ' DataSource is set.
        SetGrid()
    End Sub

    ''' <summary>
    ''' Indexes 0 to 5 follow the SELECT order: agent name, date, debet, kredit, note and server.
    ''' Adding or reordering query columns shifts every setting below.
    ''' </summary>
    Sub SetGrid()
        With GridView1
            .Columns.Item(0).Caption = "Nama Agent"
            .Columns.Item(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns.Item(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns.Item(1).Caption = "Tanggal"
            .Columns.Item(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns.Item(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns.Item(2).Caption = "Debet (Rp.)"
            .Columns.Item(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns.Item(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' AllowMerge is set three times on this column. The last assignment, False, is the one
            ' that takes effect, so equal debit values are never merged.
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' "#,##" shows 1500000 as 1,500,000 using the current culture's separator. A zero
            ' value shows as an empty cell.
            .Columns(2).DisplayFormat.FormatString = ("#,##")
            .Columns(2).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(2).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            ' The footer shows the column total, for example "Rp. 1,500,000.00" in a culture that
            ' uses commas.
            .Columns(2).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns.Item(3).Caption = "Kredit (Rp.)"
            .Columns.Item(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns.Item(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' Same formatting as the debit column. Here too the later AllowMerge = False wins.
            .Columns(3).DisplayFormat.FormatString = ("#,##")
            .Columns(3).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(3).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(3).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns.Item(4).Caption = "Note"
            .Columns.Item(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns.Item(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns.Item(5).Caption = "Server"
            .Columns.Item(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns.Item(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .BestFitColumns()
            ' The footer must be visible for the Sum summaries to appear.
            .OptionsView.ShowFooter = True
            .OptionsView.ShowAutoFilterRow = True
            ' Cell merging applies only to columns whose AllowMerge is still True, so debit and
            ' kredit stay unmerged.
            .OptionsView.AllowCellMerge = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
        End With
    End Sub
    ''' <summary>
    ''' Gives both date editors the same yyyy-MM-dd format for display, editing and input mask. Both
    ''' start at today's date.
    ''' </summary>
    Sub Kosong()
        dtDateDepartFilter.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilter.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime

        dtDateDepartFilter.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilter.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime

        dtDateDepartFilter.Properties.Mask.EditMask = "yyyy-MM-dd"
        dtDateDepartFilter.Text = Format(Now, "yyyy-MM-dd")

        dtDateDepartFilterAkhir.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilterAkhir.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime

        dtDateDepartFilterAkhir.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilterAkhir.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime

        dtDateDepartFilterAkhir.Properties.Mask.EditMask = "yyyy-MM-dd"
        dtDateDepartFilterAkhir.Text = Format(Now, "yyyy-MM-dd")

        ' Both editors start disabled to match CKAll being checked on the next line.
        dtDateDepartFilter.Enabled = False
        dtDateDepartFilterAkhir.Enabled = False
        CKAll.Checked = True
    End Sub

    Private Sub CKAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CKAll.CheckedChanged
        ' When checked, both date editors are locked. When unchecked, both become editable
        ' together.
        If CKAll.Checked = True Then
            dtDateDepartFilter.Enabled = False
            dtDateDepartFilterAkhir.Enabled = False
        Else
            dtDateDepartFilter.Enabled = True
            dtDateDepartFilterAkhir.Enabled = True
        End If
    End Sub
End Class
