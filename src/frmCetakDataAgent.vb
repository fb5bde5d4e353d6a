''' <summary>
''' Shows the rows of the sysoffice_agent table in a DevExpress grid, optionally filtered to one
''' sales name, and lets the user export that grid to an Excel file or open other forms from it. On
''' load, the sales combobox gets a "Semua Sales" entry plus the distinct sales names, and the first
''' IsiGrid call runs with that entry selected. IsiGrid runs the query, binds the result and then
''' calls SetGrid. SetGrid formats the columns purely by position, so it depends on the query's
''' column order: column 0 is the constant 'Kolom' the query adds, and columns 1 onward are the
''' table's own columns in table order. SetGrid assumes at least 44 columns, and RowStyle reads
''' column 43 by index as well. The form sets KodeAgent just before opening each modal dialog, and
''' it reloads the grid only through IsiGrid, which runs on load and from the Search button.
''' </summary>
Public Class frmCetakDataAgent
    ''' <summary>
    ''' Rebuilds the grid from the database using the current combobox text as the filter. It builds
    ''' the query, fills a new DataSet through a new adapter, binds the first table to GridData and
    ''' then reapplies the column layout. The dataset, adapter, SQL text and connection are all
    ''' reused outside this method, so each call replaces them rather than adding to them.
    ''' </summary>
    Sub IsiGrid()
        ' A fresh DataSet is needed on every call. If the previous one were reused, Fill would add
        ' the new rows into the existing "Data" table, and a second search would show the old rows
        ' next to the new ones.
        objDataSet = New DataSet
        ' Closing first hands a closed connection to Fill. A data adapter opens a closed
        ' connection itself and closes it again when it is done, so the connection is never left
        ' open between searches.
        ObjKoneksiMySQL.Close()
        ' "Semua Sales" is the same text the Load handler adds as the first combobox item. It
        ' selects the unfiltered query. The comparison is exact and case-sensitive, so "semua
        ' sales" would be treated as a sales name and would most likely return no rows.
        If cmbNamaSales.Text = "Semua Sales" Then
            ' Column 0 is the literal 0 aliased 'Kolom', and it shifts every table column one
            ' position to the right. SetGrid's indexes (Agent ID at 1, the status column at 43)
            ' count that extra column.
            sSql = "select 0 as 'Kolom',aa.* from sysoffice_agent aa"
        Else
            ' The sales name is passed as the @nama_sales parameter and is not spliced into the
            ' text, so a name containing a quote still matches as written. The match is equality,
            ' not a partial match.
            sSql = "select 0 as 'Kolom',aa.* from sysoffice_agent aa where aa.nama_sales=@nama_sales"
        End If
        objDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        ' This parameter is added in both branches. In the "Semua Sales" query there is no
        ' @nama_sales placeholder, so the parameter has no effect there.
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@nama_sales", cmbNamaSales.Text)
        ' The table is named "Data", but because the DataSet is new it is also the only table,
        ' which is why the next line can address it as Tables(0).
        objDataAdapter.Fill(objDataSet, "Data")
        ' Binding the DataTable lets the grid view build one column per DataTable column in the
        ' same order. SetGrid relies on that order.
        GridData.DataSource = (objDataSet.Tables(0))
        ' Fill has already closed the connection it opened, so this call simply leaves the
        ' connection closed in case it was open beforehand.
        ObjKoneksiMySQL.Close()
        ' SetGrid must run after the binding, because the columns it addresses by index only match
        ' the query's layout once the new table is bound.
        SetGrid()
    End Sub

    ''' <summary>
    ''' Applies captions and display options to the 44 columns by index, then sets options for the
    ''' whole view. Every column is read-only and filters with "Contains". Columns 7 to 30 are
    ''' treated as amounts and get a "#,##" cell format and a Sum footer. If the table gains, loses
    ''' or reorders columns, these captions and formats land on the wrong data.
    ''' </summary>
    Sub SetGrid()
        With GridView1
            ' The constant 'Kolom' column is hidden. It carries no data, since every row holds 0.
            .Columns(0).Caption = "" : .Columns(0).Visible = False
            ' AllowEdit False makes the cell read-only in the grid. Even an editable cell would
            ' only change the in-memory DataTable, because nothing here writes back to the
            ' database.
            .Columns(1).Caption = "Agent ID" : .Columns(1).OptionsColumn.AllowEdit = False : .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains : .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center : .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(2).Caption = "Nama Agent" : .Columns(2).OptionsColumn.AllowEdit = False : .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains : .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center : .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(3).Caption = "Alamat" : .Columns(3).OptionsColumn.AllowEdit = False : .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains : .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center : .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(4).Caption = "Telp" : .Columns(4).OptionsColumn.AllowEdit = False : .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains : .Columns(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center : .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(5).Caption = "Email" : .Columns(5).OptionsColumn.AllowEdit = False : .Columns(5).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains : .Columns(5).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center : .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(6).Caption = "Tanggal Kontrak" : .Columns(6).OptionsColumn.AllowEdit = False : .Columns(6).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains : .Columns(6).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center : .Columns(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' This line starts the run of amount columns 7 to 30. AllowMerge is set twice on the
            ' same line, and the later False wins. With "#,##", a cell value of 1500.75 shows as
            ' "1,501", and 0 shows as an empty cell because both digit placeholders are optional.
            ' The footer sums the whole column: cells of 150000 and 250000 give "Rp. 400,000.00".
            ' The separators follow the current culture.
            .Columns(7).Caption = "WNA OW ADULT INCLUDE" : .Columns(7).OptionsColumn.AllowEdit = False : .Columns(7).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains : .Columns(7).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center : .Columns(7).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True : .Columns(7).DisplayFormat.FormatString = "#,##" : .Columns(7).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom : .Columns(7).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False : .Columns(7).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum : .Columns(7).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(8).Caption = "WNA OW CHILD INCLUDE" : .Columns(8).OptionsColumn.AllowEdit = False : .Columns(8).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains : .Columns(8).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center : .Columns(8).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True : .Columns(8).DisplayFormat.FormatString = "#,##" : .Columns(8).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom : .Columns(8).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False : .Columns(8).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum : .Columns(8).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(9).Caption = "WNA RT ADULT INCLUDE" : .Columns(9).OptionsColumn.AllowEdit = False : .Columns(9).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains : .Columns(9).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center : .Columns(9).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True : .Columns(9).DisplayFormat.FormatString = "#,##" : .Columns(9).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom : .Columns(9).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False : .Columns(9).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum : .Columns(9).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(10).Caption = "WNA RT CHILD INCLUDE" : .Columns(10).OptionsColumn.AllowEdit = False : .Columns(10).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains : .Columns(10).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center : .Columns(10).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True : .Columns(10).DisplayFormat.FormatString = "#,##" : .Columns(10).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom : .Columns(10).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False : .Columns(10).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum : .Columns(10).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(11).Caption = "WNA OW ADULT EX" : .Columns(11).OptionsColumn.AllowEdit = False : .Columns(11).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains : .Columns(11).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center : .Columns(11).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True : .Columns(11).DisplayFormat.FormatString = "#,##" : .Columns(11).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom : .Columns(11).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False : .Columns(11).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum : .Columns(11).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(12).Caption = "WNA OW CHILD EX" : .Columns(12).OptionsColumn.AllowEdit = False : .Columns(12).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains : .Columns(12).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center : .Columns(12).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True : .Columns(12).DisplayFormat.FormatString = "#,##" : .Columns(12).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom : .Columns(12).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False : .Columns(12).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum : .Columns(12).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(13).Caption = "WNA RT ADULT EX" : .Columns(13).OptionsColumn.AllowEdit = False : .Columns(13).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains : .Columns(13).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center : .Columns(13).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True : .Columns(13).DisplayFormat.FormatString = "#,##" : .Columns(13).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom : .Columns(13).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False : .Columns(13).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum : .Columns(13).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(14).Caption = "WNA RT CHILD EX" : .Columns(14).OptionsColumn.AllowEdit = False : .Columns(14).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains : .Columns(14).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center : .Columns(14).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True : .Columns(14).DisplayFormat.FormatString = "#,##" : .Columns(14).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom : .Columns(14).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False : .Columns(14).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum : .Columns(14).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(15).Caption = "WNI OW ADULT INCLUDE" : .Columns(15).OptionsColumn.AllowEdit = False : .Columns(15).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains : .Columns(15).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center : .Columns(15).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True : .Columns(15).DisplayFormat.FormatString = "#,##" : .Columns(15).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom : .Columns(15).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False : .Columns(15).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum : .Columns(15).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(16).Caption = "WNI OW CHILD INCLUDE" : .Columns(16).OptionsColumn.AllowEdit = False : .Columns(16).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains : .Columns(16).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center : .Columns(16).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True : .Columns(16).DisplayFormat.FormatString = "#,##" : .Columns(16).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom : .Columns(16).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False : .Columns(16).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum : .Columns(16).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(17).Caption = "WNI RT ADULT INCLUDE" : .Columns(17).OptionsColumn.AllowEdit = False : .Columns(17).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains : .Columns(17).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center : .Columns(17).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True : .Columns(17).DisplayFormat.FormatString = "#,##" : .Columns(17).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom : .Columns(17).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False : .Columns(17).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum : .Columns(17).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(18).Caption = "WNI RT CHILD INCLUDE" : .Columns(18).OptionsColumn.AllowEdit = False : .Columns(18).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains : .Columns(18).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center : .Columns(18).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True : .Columns(18).DisplayFormat.FormatString = "#,##" : .Columns(18).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom : .Columns(18).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False : .Columns(18).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum : .Columns(18).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(19).Caption = "WNI OW ADULT EX" : .Columns(19).OptionsColumn.AllowEdit = False : .Columns(19).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains : .Columns(19).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center : .Columns(19).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True : .Columns(19).DisplayFormat.FormatString = "#,##" : .Columns(19).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom : .Columns(19).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False : .Columns(19).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum : .Columns(19).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(20).Caption = "WNI OW CHILD EX" : .Columns(20).OptionsColumn.AllowEdit = False : .Columns(20).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains : .Columns(20).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center : .Columns(20).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True : .Columns(20).DisplayFormat.FormatString = "#,##" : .Columns(20).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom : .Columns(20).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False : .Columns(20).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum : .Columns(20).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(21).Caption = "WNI RT ADULT EX" : .Columns(21).OptionsColumn.AllowEdit = False : .Columns(21).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains : .Columns(21).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center : .Columns(21).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True : .Columns(21).DisplayFormat.FormatString = "#,##" : .Columns(21).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom : .Columns(21).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False : .Columns(21).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum : .Columns(21).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(22).Caption = "WNI RT CHILD EX" : .Columns(22).OptionsColumn.AllowEdit = False : .Columns(22).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains : .Columns(22).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center : .Columns(22).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True : .Columns(22).DisplayFormat.FormatString = "#,##" : .Columns(22).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom : .Columns(22).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False : .Columns(22).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum : .Columns(22).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            ' Hotel and the trip and package columns that follow use the same amount formatting
            ' and Sum footer as the fare columns above.
            .Columns(23).Caption = "Hotel" : .Columns(23).OptionsColumn.AllowEdit = False : .Columns(23).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains : .Columns(23).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center : .Columns(23).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True : .Columns(23).DisplayFormat.FormatString = "#,##" : .Columns(23).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom : .Columns(23).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False : .Columns(23).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum : .Columns(23).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(24).Caption = "Activities" : .Columns(24).OptionsColumn.AllowEdit = False : .Columns(24).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains : .Columns(24).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center : .Columns(24).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True : .Columns(24).DisplayFormat.FormatString = "#,##" : .Columns(24).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom : .Columns(24).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False : .Columns(24).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum : .Columns(24).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(25).Caption = "Snorkeling Trip" : .Columns(25).OptionsColumn.AllowEdit = False : .Columns(25).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains : .Columns(25).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center : .Columns(25).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True : .Columns(25).DisplayFormat.FormatString = "#,##" : .Columns(25).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom : .Columns(25).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False : .Columns(25).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum : .Columns(25).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(26).Caption = "One Day Trip" : .Columns(26).OptionsColumn.AllowEdit = False : .Columns(26).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains : .Columns(26).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center : .Columns(26).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True : .Columns(26).DisplayFormat.FormatString = "#,##" : .Columns(26).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom : .Columns(26).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False : .Columns(26).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum : .Columns(26).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(27).Caption = "Stay Well Package" : .Columns(27).OptionsColumn.AllowEdit = False : .Columns(27).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains : .Columns(27).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center : .Columns(27).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True : .Columns(27).DisplayFormat.FormatString = "#,##" : .Columns(27).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom : .Columns(27).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False : .Columns(27).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum : .Columns(27).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(28).Caption = "Nusa Penida Twin Islands" : .Columns(28).OptionsColumn.AllowEdit = False : .Columns(28).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains : .Columns(28).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center : .Columns(28).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True : .Columns(28).DisplayFormat.FormatString = "#,##" : .Columns(28).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom : .Columns(28).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False : .Columns(28).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum : .Columns(28).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(29).Caption = "Nusa Penida West Trip" : .Columns(29).OptionsColumn.AllowEdit = False : .Columns(29).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains : .Columns(29).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center : .Columns(29).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True : .Columns(29).DisplayFormat.FormatString = "#,##" : .Columns(29).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom : .Columns(29).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False : .Columns(29).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum : .Columns(29).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(30).Caption = "Paket Nusa Ceningan" : .Columns(30).OptionsColumn.AllowEdit = False : .Columns(30).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains : .Columns(30).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center : .Columns(30).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True : .Columns(30).DisplayFormat.FormatString = "#,##" : .Columns(30).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom : .Columns(30).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False : .Columns(30).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum : .Columns(30).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            ' From here on, columns go back to plain text settings with no display format and no
            ' footer summary.
            .Columns(31).Caption = "Kode Server" : .Columns(31).OptionsColumn.AllowEdit = False : .Columns(31).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains : .Columns(31).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center : .Columns(31).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(32).Caption = "Nama Sales" : .Columns(32).OptionsColumn.AllowEdit = False : .Columns(32).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains : .Columns(32).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center : .Columns(32).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(33).Caption = "Status Verifikasi" : .Columns(33).OptionsColumn.AllowEdit = False : .Columns(33).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains : .Columns(33).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center : .Columns(33).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' Saldo gets no number format or summary, unlike columns 7 to 30, so it shows its raw
            ' value and has no footer total.
            .Columns(34).Caption = "Saldo" : .Columns(34).OptionsColumn.AllowEdit = False : .Columns(34).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains : .Columns(34).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center : .Columns(34).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(35).Caption = "isCash" : .Columns(35).OptionsColumn.AllowEdit = False : .Columns(35).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains : .Columns(35).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center : .Columns(35).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(36).Caption = "isCredit" : .Columns(36).OptionsColumn.AllowEdit = False : .Columns(36).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains : .Columns(36).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center : .Columns(36).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(37).Caption = "isAccount" : .Columns(37).OptionsColumn.AllowEdit = False : .Columns(37).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains : .Columns(37).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center : .Columns(37).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(38).Caption = "isSaldo" : .Columns(38).OptionsColumn.AllowEdit = False : .Columns(38).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains : .Columns(38).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center : .Columns(38).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(39).Caption = "Tanggal berakhir Kontak" : .Columns(39).OptionsColumn.AllowEdit = False : .Columns(39).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains : .Columns(39).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center : .Columns(39).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(40).Caption = "Username" : .Columns(40).OptionsColumn.AllowEdit = False : .Columns(40).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains : .Columns(40).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center : .Columns(40).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' The Password column is hidden, and ShowInCustomizationForm False keeps it out of the
            ' column chooser, so the user can't bring it back from the grid menu. The value is
            ' still loaded into the DataTable.
            .Columns(41).Caption = "Password" : .Columns(41).OptionsColumn.AllowEdit = False : .Columns(41).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains : .Columns(41).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center : .Columns(41).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True : .Columns(41).Visible = False : .Columns(41).OptionsColumn.ShowInCustomizationForm = False
            .Columns(42).Caption = "Status Agent Khusus" : .Columns(42).OptionsColumn.AllowEdit = False : .Columns(42).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains : .Columns(42).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center : .Columns(42).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' RowStyle reads this column by index to color inactive agents, so this column must
            ' stay at position 43.
            .Columns(43).Caption = "Atatus Aktif" : .Columns(43).OptionsColumn.AllowEdit = False : .Columns(43).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains : .Columns(43).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center : .Columns(43).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' Widths are computed from the loaded content and captions. Because SetGrid runs after
            ' each reload, the widths are recalculated on every search.
            .BestFitColumns()
            ' The footer has to be visible for the Sum summaries on columns 7 to 30 to show at
            ' all.
            .OptionsView.ShowFooter = True
            ' The filter row uses each column's Contains condition. For example, typing "Jl" under
            ' Alamat keeps every row whose address contains "Jl" anywhere, not only at the start.
            .OptionsView.ShowAutoFilterRow = True
            ' Turning cell merging off for the whole view means the AllowMerge True set on many
            ' columns above has no visible effect.
            .OptionsView.AllowCellMerge = False
            ' With ColumnAutoWidth False, the 44 columns keep their best-fit widths and the grid
            ' scrolls horizontally instead of squeezing every column into the visible width.
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut." : .OptionsView.ColumnAutoWidth = False
        End With
    End Sub

    ''' <summary>
    ''' The order matters: the "Semua Sales" item is added before the distinct names, so it is
    ''' listed first. The text is then set before IsiGrid runs, so the first load is unfiltered.
    ''' </summary>
    Private Sub frmCetakDataAgent_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        cmbNamaSales.Properties.Items.Add("Semua Sales")
        ' DISTINCT gives each sales name once, however many agents share it. The list is built
        ' only on load, so a sales name added later appears only after the form is opened again.
        IsiCombobox(cmbNamaSales, "select distinct nama_sales from sysoffice_agent")
        ' IsiGrid branches on this text, so the text must be set before the first IsiGrid call, or
        ' the first load would filter on whatever text the combobox held.
        cmbNamaSales.Text = "Semua Sales"
        IsiGrid()
    End Sub

    ''' <summary>
    ''' Exports the grid to an Excel file the user chooses. The export format follows the chosen
    ''' file name, not the filter the user picked in the dialog.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        Dim save As New SaveFileDialog
        save.Filter = "Excell Workbook (*.xlsx)|*.xlsx|Excell Workbook 97-2003 (*.xls)|*.xls"
        save.FilterIndex = 0
        ' RestoreDirectory puts the process's current directory back after the dialog closes, so
        ' browsing to another folder doesn't change relative paths used elsewhere.
        save.RestoreDirectory = True
        ' Cancelling the dialog writes nothing and shows no message.
        If save.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Picks the export format by the last character of the chosen name: ".xlsx" ends in
            ' "x" and ".xls" ends in "s". The test ignores case. Any other ending writes no
            ' file and shows no message.
            If save.FileName.Substring(save.FileName.Length - 1, 1).ToLowerInvariant() = "x" Then
                ' The data comes from GridData, not from objDataSet, so what is written follows
                ' the grid as the user currently has it.
                GridData.ExportToXlsx(save.FileName)
            ElseIf save.FileName.Substring(save.FileName.Length - 1, 1).ToLowerInvariant() = "s" Then
                ' The .xls branch calls the grid's older-format exporter. Otherwise it follows the
                ' same rule as the .xlsx branch.
                GridData.ExportToXls(save.FileName)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The Search button reloads from the database using the current combobox text. Both changes
    ''' from the dialogs opened by this form and a new sales choice appear only after this runs.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton3.Click
        IsiGrid()
    End Sub

    ''' <summary>
    ''' This handler is attached to the whole GridData control, so a double-click on a header or an
    ''' empty area also opens the dialog for whatever row is focused. The clicked row is not used.
    ''' </summary>
    Private Sub GridData_DoubleClick(sender As System.Object, e As System.EventArgs) Handles GridData.DoubleClick
        ' Column 1 is Agent ID, per SetGrid's captions. Its value is taken from the focused row
        ' and stored in KodeAgent before the dialog opens.
        KodeAgent = CStr(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1)))
        ' The dialog is modal, so this form waits until it closes. The grid isn't reloaded
        ' afterwards, so a changed status shows only after the next Search.
        frmSetAktifTidakAktif.ShowDialog()
    End Sub

    ''' <summary>
    ''' Runs for each row the view paints and marks agents whose status column reads "TIDAK AKTIF".
    ''' Because the style is decided at paint time, filtering, sorting and grouping keep the
    ''' coloring on the right rows.
    ''' </summary>
    Private Sub GridView1_RowStyle(sender As System.Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles GridView1.RowStyle
        ' Any error inside this handler, such as a missing column 43, is skipped. The row then
        ' keeps its default style instead of breaking the painting of the grid.
        On Error Resume Next
        Dim View As DevExpress.XtraGrid.Views.Grid.GridView = DirectCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)

        ' This compares the displayed text of column 43 exactly and case-sensitively. For example,
        ' "TIDAK AKTIF" is colored, but "Tidak Aktif" or a value with trailing spaces is not.
        If View.GetRowCellDisplayText(e.RowHandle, View.Columns(43)) = "TIDAK AKTIF" Then
            ' BackColor and BackColor2 together give the row a fill from red to a light gray, not
            ' a solid red.
            e.Appearance.BackColor = Color.Red
            e.Appearance.BackColor2 = Color.FromArgb(230, 229, 229)
        End If
    End Sub

    Private Sub SimpleButton2_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton2.Click
        ' Opens the add-agent form modally. New agents appear only after the next Search. The
        ' agent code is cleared so the form opens for a new agent, not the last one double-clicked.
        KodeAgent = ""
        frmDataAgent.ShowDialog()
    End Sub
End Class
