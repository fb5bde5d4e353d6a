' Edits the pickup-time rows in sysoffice_area_detail for one location. Changing the location
' reloads the grid with that location's rows, and double-clicking a row copies its values into the
' edit fields. The save button inserts a new row while the ID field still shows "OTOMATIS", and
' otherwise updates the row with that ID. After each save, Kosong puts the marker back. Choosing a
' base fills the time-description list with trip times from sysoffice_trip.
Imports MySql.Data.MySqlClient
Public Class frmPopupAreaDetail
    Dim dr As MySqlDataReader
    Dim con As New MySqlConnection


    Private Sub frmPopupAreaDetail_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Kosong()
    End Sub

    ''' <summary>
    ''' Nothing becomes an empty string, and the escaped result is only ever placed inside
    ''' single-quoted SQL literals built below.
    ''' </summary>
    Private Function AmanSql(ByVal nilai As String) As String
        Return MySqlHelper.EscapeString(If(nilai, ""))
    End Function

    Sub IsiGrid()
        objDataSet = New DataSet
        ' Once the connection is closed, Fill opens it itself and closes it again when done.
        ObjKoneksiMySQL.Close()
        sSql = "select id_area_detail, keterangan_waktu, jam_penjemputan, nama_lokasi  from  sysoffice_area_detail  " & _
               "where nama_lokasi=@lokasi "
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        ' The location is sent as a parameter, so an empty location simply gives an empty grid.
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@lokasi", txtLokasi.Text)
        objDataAdapter.Fill(objDataSet, "Data")
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        SetGrid()
    End Sub

    ''' <summary>
    ''' The columns are addressed by position, so this depends on the select list order: ID, time
    ''' description, pickup time, location.
    ''' </summary>
    Sub SetGrid()
        With GridView1
            .Columns(0).Caption = "ID"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            ' The ID column and the location column (index 3) are hidden but still hold values,
            ' which the double-click handler reads.
            .Columns(0).Visible = 0

            .Columns(1).Caption = "Keterangan Waktu"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(2).Caption = "Waktu Penjemputan"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(3).Visible = 0
            .BestFitColumns()
            .OptionsView.AllowCellMerge = True
        End With
    End Sub

    Private Sub txtLokasi_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtLokasi.EditValueChanged
        IsiGrid()
        txtKeteranganWaktu.Focus()
    End Sub

    Sub Kosong()
        ' "OTOMATIS" is the marker the save button checks to choose an insert over an update.
        txtIDDetail.Text = "OTOMATIS"
        txtKeteranganWaktu.Text = ""
        txtJamPenjemputan.Text = ""
    End Sub

    Private Sub SimpleButton3_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton3.Click
        ' Both fields are required. The location is not checked here.
        If txtKeteranganWaktu.Text = "" Or txtJamPenjemputan.Text = "" Then
            Peringatan("Silahkan periksa data input")
            txtKeteranganWaktu.Focus()
            Exit Sub
        End If
        If txtIDDetail.Text = "OTOMATIS" Then
            ' The VALUES list names no columns, so its four values must follow the table's column
            ' order: ID, location, time description, pickup time.
            sSql = "insert into sysoffice_area_detail values " & _
                   "('','" & AmanSql(txtLokasi.Text) & "','" & AmanSql(txtKeteranganWaktu.Text) & "','" & AmanSql(txtJamPenjemputan.Text) & "')"
        Else
            sSql = "update sysoffice_area_detail  set keterangan_waktu='" & AmanSql(txtKeteranganWaktu.Text) & "', " & _
                   "jam_penjemputan='" & AmanSql(txtJamPenjemputan.Text) & "' where id_area_detail ='" & AmanSql(txtIDDetail.Text) & "'"
        End If
        EksekusiQuery(sSql)
        ' The grid is reloaded before the fields are cleared, so the saved row shows at once and
        ' the next save is an insert.
        IsiGrid()
        Kosong()
    End Sub

    Private Sub GridData_DoubleClick(sender As System.Object, e As System.EventArgs) Handles GridData.DoubleClick
        txtIDDetail.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0))
        txtKeteranganWaktu.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
        txtJamPenjemputan.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
        txtLokasi.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(3))
    End Sub

    Private Sub txtBase_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtBase.EditValueChanged
        ' The list is cleared first so that times from the previous base do not remain. An empty
        ' base leaves the list empty.
        txtKeteranganWaktu.Properties.Items.Clear()
        If Not txtBase.Text = "" Then
            IsiCombobox(txtKeteranganWaktu, "select str_time from sysoffice_trip where str_rute='" & AmanSql(txtBase.Text) & "' order by num_kode_trip ")
        End If
    End Sub
End Class
