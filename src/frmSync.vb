' Loads two read-only DevExpress grids when the form opens: one lists rows from
' sysoffice_prebooking and the other from sysoffice_checkin, in both cases only rows whose
' srcServer is 'localhost' and whose TicketNumber_Count is 1. Each fill method runs a query
' through the shared connection ObjKoneksiMySQLSync into a new DataSet, binds the first table to
' its grid and then calls its matching layout method. The layout methods address columns by
' position, so they only work after binding and rely on the seven-column order of the select list.
' The shared variables objDataSet, objDataAdapter and sSql are overwritten by each fill, while
' each grid keeps the DataTable it was given.
Imports System
Imports System.Data
Imports System.Windows.Forms
Imports MySql.Data.MySqlClient
Public Class frmSync

    Sub IsiGridPreBooking()
        objDataSet = New DataSet
        ' The connection is closed first because DataAdapter.Fill opens a closed connection and
        ' closes it again when it finishes, but it leaves an already open connection open.
        ObjKoneksiMySQLSync.Close()
        ' The converted lastUpdate expression has no alias, so its column name is the expression
        ' text; SetGrid gives it the readable caption at index 6.
        sSql = " select TicketNumber, TipeTrip, Departure, DateDeparture, TimeDeparture,PassangerName,convert(lastUpdate,varchar(50))  from sysoffice_prebooking where srcServer='localhost' and TicketNumber_Count=1"
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQLSync)
        ' Fill names the table "Data", and because the DataSet was just created it is the only
        ' table, so Tables(0) on the next line is that same table.
        objDataAdapter.Fill(objDataSet, "Data")
        GridPrebooking.DataSource = objDataSet.Tables(0)
        ' Leaves the shared connection closed for whichever method uses it next.
        ObjKoneksiMySQLSync.Close()
        ' Runs after the DataSource assignment because the grid columns that SetGrid indexes exist
        ' only once data is bound; a query returning fewer than seven columns would make
        ' Columns(6) fail.
        SetGrid()
    End Sub
    Sub SetGrid()
        ' Indexes 0 to 6 follow the select list order in IsiGridPreBooking, so reordering or
        ' adding query columns means shifting these indexes to match.
        With GridView1
            .Columns(0).Caption = "Ticket Number"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            ' Only the ticket number column centres its cell text; the other columns centre just
            ' their header.
            .Columns(0).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            ' The per-column AllowMerge flags take effect only when view-level AllowCellMerge is
            ' on, and the end of this block turns it off.
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(1).Caption = "TipeTrip"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(2).Caption = "Departure"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(3).Caption = "Date Departure"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(4).Caption = "Time Departure"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(5).Caption = "Passanger Name"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(6).Caption = "Last Update"
            .Columns(6).OptionsColumn.AllowEdit = False
            .Columns(6).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' Sizes each column to its caption and to the rows already loaded, so it must come
            ' after the captions are set and the data is bound.
            .BestFitColumns()
            .OptionsView.ShowFooter = False
            ' Combined with the Contains filter condition on every column, text typed in the
            ' filter row matches anywhere inside a value. For example, typing "12" matches ticket
            ' "A1203".
            .OptionsView.ShowAutoFilterRow = True
            .OptionsView.AllowCellMerge = False
            ' The Indonesian text asks the user to drag a column here to group the rows by that
            ' column.
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
        End With
    End Sub
    '=====================GRID CHECKIN ================================================================= 
    Sub IsiGridCheckin()
        ' Follows the same steps as IsiGridPreBooking but reads the check-in table. Replacing
        ' objDataSet here does not affect the pre-booking grid, which still holds its own
        ' DataTable.
        objDataSet = New DataSet
        ObjKoneksiMySQLSync.Close()
        ' Uses the same filter and column list as the pre-booking query, so SetGridCheckin can use
        ' the same column indexes.
        sSql = " select TicketNumber, TipeTrip, Departure, DateDeparture, TimeDeparture,PassangerName,convert(lastUpdate,varchar(50))  from sysoffice_checkin where srcServer='localhost' and TicketNumber_Count=1"
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQLSync)
        objDataAdapter.Fill(objDataSet, "Data")
        GridCheckin.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQLSync.Close()
        SetGridCheckin()
    End Sub
    Sub SetGridCheckin()
        ' This block repeats SetGrid setting for setting, so a layout change made to one grid must
        ' also be made to the other to keep the two tabs consistent.
        With GridView2
            .Columns(0).Caption = "Ticket Number"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(1).Caption = "TipeTrip"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(2).Caption = "Departure"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(3).Caption = "Date Departure"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(4).Caption = "Time Departure"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(5).Caption = "Passanger Name"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(6).Caption = "Last Update"
            .Columns(6).OptionsColumn.AllowEdit = False
            .Columns(6).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .BestFitColumns()
            .OptionsView.ShowFooter = False
            .OptionsView.ShowAutoFilterRow = True
            .OptionsView.AllowCellMerge = False
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
        End With
    End Sub
    '=====================================================================================================
    Private Sub frmSync_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both grids load one after the other on the UI thread, with no error handling, so if the
        ' pre-booking query throws, the check-in grid is never filled.
        IsiGridPreBooking()
        IsiGridCheckin()
    End Sub

    Private Sub btnDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDownload.Click

    End Sub
End Class
