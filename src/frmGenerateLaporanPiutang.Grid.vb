' Reloads the grid with calvator_piutang rows for the month and year chosen in the two combo
' boxes, then runs grid setup.
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class frmGenerateLaporanPiutang
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub IsiGrid()
        objDataSet = New DataSet
        ' A closed connection lets Fill open and close it by itself.
        ObjKoneksiMySQL.Close()
        sSql = "select * from calvator_piutang where periode_bulan=@periode_bulan and periode_tahun=@periode_tahun"
        objDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@periode_bulan", Me.cmbBulan.Text)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@periode_tahun", Me.cmbTahun.Text)
        objDataAdapter.Fill(objDataSet, "Data")
        ' Tables(0) is the "Data" table, because the data set is new.
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        ' Runs only after the new data source is bound.
        SetGrid()
    End Sub

End Class
