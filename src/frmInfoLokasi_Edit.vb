' Lookup form that lists hotel names with their location from MySQL, filtered by the search box
' and by the location description in keteranganLokasi. Loading the form and every edit of the
' search text rerun IsiGrid, which queries, binds the result and then styles the grid through
' SetGrid. Query text, adapter, dataset and connection are shared module-level state.
' Double-clicking a row copies its hotel name into frmEditInfoDrop's drop-off box and disposes the
' form; Escape closes it.
Imports DevExpress
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.GridControl

Public Class frmInfoLokasi_Edit
    Public Sub IsiGrid()

        objDataSet = New DataSet

        ObjKoneksiMySQLLOCAL.Close()
        'Memanggil Tabel Dan Mengisi Data-Datanya Pada Baris

        If StatusIncludeExtra = "EXTRA" Then
            ' EXTRA mode keeps only locations that have a positive price for the given
            ' description.
            sSql = "select str_nama_hotel,str_lokasi from sysoffice_hotels where str_nama_hotel like @cari and str_lokasi in (select lokasi from sysoffice_extra where keterangan=@keterangan) and str_lokasi in (select lokasi from sysoffice_extra where harga>0 ) order by str_nama_hotel asc"
        Else
            ' Otherwise a fixed ' Include' row with location '-' is added to the zero-price
            ' locations, and its leading space sorts it ahead of names beginning with a letter or
            ' digit.
            sSql = "select ' Include' as str_nama_hotel,  '-' as str_lokasi UNION select str_nama_hotel,str_lokasi from sysoffice_hotels where str_nama_hotel like @cari and str_lokasi in (select lokasi from sysoffice_extra where keterangan=@keterangan) and str_lokasi in (select lokasi from sysoffice_extra where harga=0 ) order by str_nama_hotel asc"
        End If


        objDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(sSql, ObjKoneksiMySQLLOCAL)
        ' Wrapping the text in % matches it anywhere in the name, so an empty search box lists
        ' every name.
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@cari", "%" & txtCari.Text & "%")
        ' Appending "" turns a Nothing value into an empty string, so the parameter is never null.
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@keterangan", keteranganLokasi & "")
        objDataAdapter.Fill(objDataSet, "Data")
        GridData.DataSource = objDataSet.Tables(0)

        ObjKoneksiMySQLLOCAL.Close()
        ' Runs after binding because the grid creates columns 0 and 1 only once DataSource is set.
        SetGrid()
    End Sub

    Sub SetGrid()
        With GridView1
            .Columns(0).Caption = "Nama Hotel"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = Utils.HorzAlignment.Center
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(1).Caption = "Lokasi / Area"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .BestFitColumns()
            .OptionsView.ShowFooter = True
            .OptionsView.ShowAutoFilterRow = True
            .OptionsView.AllowCellMerge = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
        End With
    End Sub

    Private Sub frmInfoLokasi_Edit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtCari.Focus()
        txtCari.Select()
        IsiGrid()
    End Sub

    Private Sub txtCari_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCari.EditValueChanged
        IsiGrid()
    End Sub

    Private Sub frmInfoLokasi_Edit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub GridData_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridData.DoubleClick
        ' Column 0 holds the name, so picking the first row writes "Include" once Trim removes its
        ' space.
        frmEditInfoDrop.cmbDropOffDepart.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        Me.Dispose()
    End Sub
End Class
