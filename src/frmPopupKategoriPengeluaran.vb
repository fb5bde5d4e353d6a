' Lists expense categories from accounting_master_pengeluaran in a DevExpress grid when the popup
' loads. On double-click, it copies the focused row's category and third column into
' frmTransaksiPengeluaranAccounting and closes. Load calls IsiGrid, which fills the grid and then
' calls SetGrid to caption and format the generated columns.
Imports DevExpress.XtraEditors
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraGrid.Columns

Public Class frmPopupKategoriPengeluaran

 Sub IsiGrid()
        objDataSet = New DataSet
        ' Fill opens a closed connection and closes it again, so closing first lets the adapter
        ' manage it.
        ObjKoneksiMySQL.Close()
        sSql = "select * from accounting_master_pengeluaran order by 1 asc"
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.Fill(objDataSet, "Data")
        ' The grid builds its columns from this table in select * order, so every column index
        ' below depends on the table's column order.
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()

        ' This must run after binding, because the columns that SetGrid indexes only exist once
        ' the grid has a data source.
        Call SetGrid()
    End Sub
    Sub SetGrid()
        With GridView1
            .Columns(0).Caption = "Kode Pengeluaran"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(0).MaxWidth = 120


            .Columns(1).Caption = "Kategori Pengeluaran"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .BestFitColumns()
            .OptionsView.ShowAutoFilterRow = True
            .OptionsView.AllowCellMerge = True

            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
        End With
    End Sub

    Private Sub GridData_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridData.DoubleClick

        With frmTransaksiPengeluaranAccounting
            .txtKategoriPengeluaran.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
            ' Column 2 is a third column from select * that SetGrid never captions. Its value goes
            ' to the status label.
            .lblStatus.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
        End With

        ' Disposing closes the popup right after the values are copied.
        Me.Dispose()

    End Sub

    Private Sub frmPopupKategoriPengeluaran_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call IsiGrid()
    End Sub
End Class
