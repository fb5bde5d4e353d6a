' Shows user names from sysoffice_user in a DevExpress grid when the popup loads. On double-click,
' it writes the focused name into txtUserBelanja on frmTransaksiPengeluaranAccounting and closes.
' IsiGrid fills the grid through the shared dataset, adapter and connection, then calls SetGrid to
' format the single column.
Imports DevExpress.XtraEditors
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraGrid.Columns

Public Class frmPopupUserBelanja
    Sub IsiGrid()
        objDataSet = New DataSet
        ObjKoneksiMySQL.Close()
        ' One fixed name is excluded. Only nama_user is selected, so column 0 is the only grid
        ' column.
        sSql = "SELECT nama_user from sysoffice_user where nama_user not in ('Kerja Praktel') order by nama_user"
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.Fill(objDataSet, "Data")
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()

        Call SetGrid()
    End Sub
    Sub SetGrid()
        With GridView1
            .Columns(0).Caption = "Nama User"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .BestFitColumns()
            .OptionsView.ShowAutoFilterRow = True
            .OptionsView.AllowCellMerge = True

            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
        End With
    End Sub

    Private Sub frmPopupUserBelanja_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call IsiGrid()
    End Sub


    Private Sub GridData_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridData.DoubleClick
        ' The name comes from the focused row, and Dispose then closes the popup.
        frmTransaksiPengeluaranAccounting.txtUserBelanja.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0))
        Me.Dispose()
    End Sub
End Class
