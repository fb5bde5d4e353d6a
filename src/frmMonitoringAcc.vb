' Lists departures from 2022 onward whose ticket numbers have no row yet in sysoffice_pendapatan,
' with check-in tickets in one grid and cargo-only shipments in the other. IsiGridTiket and
' IsiGridCargo each run a query through the connection, adapter, DataSet and SQL-string fields,
' which this class uses but does not declare. Each one binds the result and then hands off to
' SetGridTiket or SetGridCargo, which format the six columns by position. Both grids are filled on
' load and again on Refresh. A double-click stores the chosen ticket number in TiketNomerPushAcc
' and the source in EksekusiPilih before opening frmKonfirmMonitoringAcc modally, so those two
' values are what the dialog sees.
Imports mms = MySql.Data.MySqlClient

Public Class frmMonitoringAcc

    Public Sub IsiGridTiket()

        objDataSet = New DataSet
        ' The connection is closed first so that Fill finds it closed; the adapter then opens it
        ' and closes it again around the query.
        ObjKoneksiMySQL.Close()

        ' The column order here must match the indexes used in SetGridTiket, where 0 is the date
        ' and 5 is the amount. Rows pass only if their year is 2022 or later, their
        ' TicketNumber_Count is 1, their ticket is not yet in sysoffice_pendapatan, and their
        ' ticket number contains no letter C.
        sSql = "select DateDeparture, TimeDeparture, TicketNumber, Agent, PaymentType,GrandTotal " + _
               "from sysoffice_checkin " + _
               "where YEAR(DateDeparture)>='2022' and TicketNumber_Count=1 " + _
               "and TicketNumber not in (select ticket_number from sysoffice_pendapatan ) " + _
               "and TicketNumber not like '%C%'; "

        objDataAdapter = New mms.MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        ' Because the DataSet was just created, the "Data" table filled here is its only table,
        ' which is why Tables(0) is used below.
        objDataAdapter.Fill(objDataSet, "Data")
        GridDataTiket.DataSource = objDataSet.Tables(0)

        ObjKoneksiMySQL.Close()
        ' This must run after the DataSource is set, because it reaches the grid columns by index
        ' and those columns come from the bound table.
        SetGridTiket()

    End Sub

    Public Sub IsiGridCargo()

        objDataSet = New DataSet
        ObjKoneksiMySQL.Close()

        ' This matches the ticket query except that it has no TicketNumber_Count or C filter and
        ' is sorted by date. The Time column still lands at index 1, so SetGridCargo can use the
        ' same indexes.
        sSql = "select DateDeparture, Time,TicketNumber,Agent, PaymentType, GrandTotal " +
               "from sysoffice_cargoonly " +
               "where YEAR(DateDeparture)>='2022' " +
               "and TicketNumber not in (select ticket_number from sysoffice_pendapatan ) " +
               "order by DateDeparture"

        objDataAdapter = New mms.MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.Fill(objDataSet, "Data")
        GridDataCargo.DataSource = objDataSet.Tables(0)

        ObjKoneksiMySQL.Close()
        SetGridCargo()

    End Sub

    ''' <summary>
    ''' Every setting refers to a column by position, so reordering the SELECT list would put
    ''' captions and the money format on the wrong columns.
    ''' </summary>
    Public Sub SetGridTiket()
        'Buat grid menjadi seperti yang diinginkan 
        With GridView1
            ' Mengatur grid nya 

            'kolom pertama 
            .Columns(0).Caption = "Depart Date"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            'kolom kedua 
            .Columns(1).Caption = "Depart Time"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            'kolom ketiga 
            .Columns(2).Caption = "Ticket Number"
            ' Only the ticket number column is left editable; the other five are set read-only.
            .Columns(2).OptionsColumn.AllowEdit = True
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            'kolom keempat  
            .Columns(3).Caption = "Agent"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            'kolom kelima 
            .Columns(4).Caption = "Payment Type"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            'kolom keenam   
            .Columns(5).Caption = "Nominal"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            ' With "#,##", 1500000 shows as 1,500,000, and a zero amount shows as an empty cell
            ' because the # placeholders suppress a lone zero.
            .Columns(5).DisplayFormat.FormatString = "#,##"
            .Columns(5).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            ' This overrides the AllowMerge True set a few lines above, so adjacent rows with
            ' equal amounts stay separate cells.
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(5).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            ' The footer sums the whole column. For example, 1500000 plus 250000 shows as "Rp.
            ' 1,750,000.00" under a culture that uses commas to group digits.
            .Columns(5).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .BestFitColumns()
            .OptionsView.ShowFooter = True
            ' The filter row uses the Contains condition set on each column, so typing 12 under
            ' Ticket Number keeps every ticket with 12 anywhere in it.
            .OptionsView.ShowAutoFilterRow = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
            .OptionsView.ColumnAutoWidth = True

        End With
    End Sub

    ''' <summary>
    ''' This applies the same layout as SetGridTiket to the cargo grid, and it depends in the same
    ''' way on the column order of its query.
    ''' </summary>
    Public Sub SetGridCargo()

        With GridView2
            ' Mengatur grid nya 
            'kolom pertama 
            .Columns(0).Caption = "Depart Date"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            'kolom kedua 
            .Columns(1).Caption = "Depart Time"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            'kolom ketiga 
            .Columns(2).Caption = "Ticket Number"
            .Columns(2).OptionsColumn.AllowEdit = True
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            'kolom keempat  
            .Columns(3).Caption = "Agent"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            'kolom kelima 
            .Columns(4).Caption = "Payment Type"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            'kolom keenam  
            .Columns(5).Caption = "Nominal"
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
            .OptionsView.ShowFooter = True
            .OptionsView.ShowAutoFilterRow = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
            .OptionsView.ColumnAutoWidth = True
        End With

    End Sub

    ''' <summary>
    ''' Both grids are filled here, and btnRefresh_Click reuses the same two calls.
    ''' </summary>
    Private Sub frmMonitoringAcc_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Panggil prosedur menampilkan data
        IsiGridTiket()
        IsiGridCargo()

    End Sub

    Private Sub GridDataTiket_DoubleClick(sender As Object, e As EventArgs) Handles GridDataTiket.DoubleClick

        ' The value comes from column 2 of whichever row has focus, so the confirmation acts on
        ' the focused row rather than on any particular clicked cell.
        TiketNomerPushAcc = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
        ' EksekusiPilih tells the dialog whether the number came from the ticket grid or the cargo
        ' grid.
        EksekusiPilih = "Tiket"

        ' ShowDialog blocks until the dialog closes, and the grids are not reloaded afterwards.
        ' Rows the user has just handled stay visible until Refresh is pressed.
        frmKonfirmMonitoringAcc.ShowDialog()

    End Sub

    Private Sub GridDataCargo_DoubleClick(sender As Object, e As EventArgs) Handles GridDataCargo.DoubleClick

        TiketNomerPushAcc = GridView2.GetRowCellValue(GridView2.FocusedRowHandle, GridView2.Columns(2))
        EksekusiPilih = "Cargo"

        frmKonfirmMonitoringAcc.ShowDialog()

    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click

        ' Both queries run again on fresh DataSets, so any ticket that has since been written to
        ' sysoffice_pendapatan drops out of its grid.
        IsiGridTiket()
        IsiGridCargo()

    End Sub
End Class
