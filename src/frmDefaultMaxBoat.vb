' Shows every row of sysoffice_boat_mapping, ordered by departure date and then time, in a
' read-only DevExpress grid when the form loads. The load handler calls IsiGrid, which fills a new
' DataSet through the shared connection, adapter and sSql fields, binds it, and then calls
' SetGrid. SetGrid formats the grid's columns, so it must run after the binding has created them.
Imports MySql.Data.MySqlClient
Public Class frmDefaultMaxBoat
    Sub IsiGrid()
        objDataSet = New DataSet
        ' Fill opens a closed connection itself and closes it again afterwards; closing first
        ' makes sure Fill starts from that state.
        ObjKoneksiMySQL.Close()
        sSql = "select * from sysoffice_boat_mapping order by date_depart, time_depart"
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        ' The DataSet is new, so the "Data" table filled here is the only table, and Tables(0)
        ' below refers to it.
        objDataAdapter.Fill(objDataSet, "Data")
        GridData.DataSource = (objDataSet.Tables(0))
        ObjKoneksiMySQL.Close()
        ' SetGrid styles columns by position, so it must run after binding, when the columns
        ' exist.
        Call SetGrid()
    End Sub
    ''' <summary>
    ''' Columns are addressed by index, following the column order of select *. If the table's
    ''' columns are reordered, the captions land on the wrong data.
    ''' </summary>
    Sub SetGrid()
        With GridView1
            .Columns(0).Caption = "ID"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(1).Caption = "Date Depart"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(2).Caption = "Time"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(3).Caption = "Nama Boat"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(4).Caption = "Max Kapasitas"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(5).Caption = "Jumlah Terisi"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            ' Runs after the captions are set, so column widths fit the new header text.
            .BestFitColumns()
            ' Filter-row text matches anywhere in a cell, using the Contains condition set on each
            ' column.
            .OptionsView.ShowAutoFilterRow = True
            ' Columns 0 to 5 each turn merging off, so cell merging affects only columns past the
            ' sixth.
            .OptionsView.AllowCellMerge = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
        End With
    End Sub

    Private Sub frmDefaultMaxBoat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call IsiGrid()
    End Sub
End Class
