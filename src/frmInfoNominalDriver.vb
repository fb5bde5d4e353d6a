' Loads driver nominal records from a MySQL table into a DevExpress grid, optionally filtered by
' the status chosen in cmbStatusnya. On load the form formats the depart date editor, sets it from
' DateNominalDriver, then calls IsiGrid, and the Load button calls IsiGrid again. IsiGrid replaces
' the shared objDataSet, fills it through a new adapter on the shared ObjKoneksiMySQL connection,
' binds the first table, and then calls SetGrid. SetGrid must run after binding because it styles
' columns by position, and those columns come from the query result.
Imports DevExpress.XtraGrid.Views.Grid
Imports MySql.Data.MySqlClient
Public Class frmInfoNominalDriver

    Private Sub frmInfoNominalDriver_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Display format, edit format and edit mask all use the same pattern, so the date shows,
        ' edits and types in one form.
        Me.dtDateDepartFilter.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        Me.dtDateDepartFilter.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtDateDepartFilter.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        Me.dtDateDepartFilter.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtDateDepartFilter.Properties.Mask.EditMask = "yyyy-MM-dd"
        Me.dtDateDepartFilter.Text = DateNominalDriver
        IsiGrid()
    End Sub
    Sub IsiGrid()
        objDataSet = New DataSet
        ' Fill opens a closed connection itself and closes it again afterwards, but leaves an
        ' already open one open. Closing first lets Fill manage the connection.
        ObjKoneksiMySQL.Close()
        ' Only the exact text "ALL" loads the whole table. Any other text, including an empty
        ' combo, becomes a status filter. For example, "X" returns only rows where statusnya is
        ' 'X'.
        If cmbStatusnya.Text = "ALL" Then
            sSql = "select * from sysoffice_driver_nominal"
        Else
            sSql = "select * from sysoffice_driver_nominal where statusnya=@statusnya"
        End If
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        If cmbStatusnya.Text <> "ALL" Then
            objDataAdapter.SelectCommand.Parameters.AddWithValue("@statusnya", cmbStatusnya.Text)
        End If
        objDataAdapter.Fill(objDataSet, "Data")
        ' The dataset is new on each call, so Tables(0) is the "Data" table just filled. Its
        ' columns follow the table's order because the query uses select *.
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        SetGrid()
    End Sub

    ''' <summary>
    ''' Addresses columns by index 0 to 11, so a reordered table would put these captions and
    ''' formats on the wrong fields.
    ''' </summary>
    Sub SetGrid()
        With GridView1
            .Columns(0).Visible = False

            .Columns(1).Caption = "Depart Date"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(1).MaxWidth = 120

            .Columns(2).Caption = "Depart Time"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(3).Caption = "Nama Driver"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(4).Caption = "Tanggal Input"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(5).Caption = "Tiket Number"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(6).Caption = "Area"
            .Columns(6).OptionsColumn.AllowEdit = False
            .Columns(6).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(7).Caption = "Hotel"
            .Columns(7).OptionsColumn.AllowEdit = False
            .Columns(7).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(7).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(7).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(8).Caption = "Pax"
            .Columns(8).OptionsColumn.AllowEdit = False
            .Columns(8).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(8).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(8).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(9).Caption = "Tipe Trip"
            .Columns(9).OptionsColumn.AllowEdit = False
            .Columns(9).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(9).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(9).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(10).Caption = "Nominal"
            .Columns(10).OptionsColumn.AllowEdit = False
            .Columns(10).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(10).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(10).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            ' The custom "#,##" format groups thousands, so 1500000 shows as 1,500,000 with the
            ' culture's separator. A value of 0 shows as an empty cell, because "#" prints no
            ' digit for zero.
            .Columns(10).DisplayFormat.FormatString = "#,##"
            .Columns(10).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(10).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            ' Sums column 10 over the grid's rows and formats the total with two decimals, so
            ' 1500000 gives "Rp. 1,500,000.00".
            .Columns(10).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(10).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(11).Visible = False

            ' Best-fit sizes each column to its content, and the MaxWidth of 120 on column 1 caps
            ' that width.
            .BestFitColumns()
            ' The auto filter row matches text anywhere in a cell, because each visible column was
            ' given the Contains condition above.
            .OptionsView.ShowAutoFilterRow = True
            .OptionsView.AllowCellMerge = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
            .OptionsView.ColumnAutoWidth = False
        End With
    End Sub

    ''' <summary>
    ''' Re-queries with the current combo status and rebinds a fresh dataset, which discards the
    ''' previous grid data.
    ''' </summary>
    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click
        IsiGrid()
    End Sub
End Class
