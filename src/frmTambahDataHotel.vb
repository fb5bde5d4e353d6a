' Maintains the sysoffice_hotels list through a DevExpress grid and an edit panel: IsiGrid loads
' rows with status_hide=0, and cmbLokasi_EditValueChanged narrows them to one location.
' Double-clicking a row copies its values into the inputs and records the current name in
' LokasiHotelAwal. SimpleButton3_Click then inserts or updates, depending on whether txtID still
' holds the "OTOMATIS" marker set by Kosong. On update, a changed name is copied into matching
' pickup and drop-off fields of sysoffice_prebooking and sysoffice_checkin. Deleting only sets
' status_hide=1, so the row drops out of every grid query but stays in the table.
Imports MySql.Data.MySqlClient
Public Class frmTambahDataHotel
    Dim dr As MySqlDataReader
    Dim con As New MySqlConnection
    Dim LokasiHotelAwal As String = ""

    ''' <summary>
    ''' Also handles a double-click on cmbLokasi, so double-clicking the location box reloads the
    ''' full unfiltered list and clears the inputs.
    ''' </summary>
    Private Sub frmTambahDataHotel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load, cmbLokasi.DoubleClick
        Call IsiGrid()
        Call Kosong()
    End Sub
    Sub Kosong()
        ' SimpleButton3_Click checks for this marker to choose insert over update;
        ' GridData_DoubleClick replaces it with the row's ID.
        txtID.Text = "OTOMATIS"
        txtID.Visible = False
        cmbLokasi.Text = ""
        txtNamaHotel.Text = ""
        txtLink.Text = ""
        txtHP.Text = ""
        lblNotif.Text = ""
        lblNotif.Visible = False

    End Sub
    Sub IsiGrid()
        ' A new DataSet on each call means the grid shows only this query's rows; "order by 2"
        ' sorts on the second column, which SetGrid captions as the location.
        objDataSet = New DataSet
        ObjKoneksiMySQL.Close()
        sSql = "select * from sysoffice_hotels where status_hide=0 order by 2 asc"
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.Fill(objDataSet, "Data")
        GridData.DataSource = (objDataSet.Tables(0))
        ObjKoneksiMySQL.Close()

        Call SetGrid()
    End Sub
    ''' <summary>
    ''' Columns are addressed by position, so the query's column order must hold at least six
    ''' columns in this layout; column 0 is hidden but GridData_DoubleClick still reads the ID from
    ''' it.
    ''' </summary>
    Sub SetGrid()
        With GridView1
            .Columns(0).Caption = "ID"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(0).Visible = False


            .Columns(1).Caption = "Lokasi (Area)"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(1).MinWidth = 75

            .Columns(2).Caption = "Nama Hotel / Villa"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(2).MinWidth = 75


            .Columns(3).Caption = "Link Google Maps"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(3).MaxWidth = 250

            .Columns(4).Caption = "Telp Hotels"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(5).Visible = False

            .BestFitColumns()
            .OptionsView.ShowFooter = True
            .OptionsView.ShowAutoFilterRow = True
            .OptionsView.AllowCellMerge = False
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."

        End With
    End Sub

    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click

        ' Location and name are required; the link and phone may be empty.
        If cmbLokasi.Text = "" Then
            Call Peringatan("Pilih salah satu lokasi")
            cmbLokasi.Focus()
            Exit Sub
        End If
        If txtNamaHotel.Text = "" Then
            Call Peringatan("Silahkan isi kolom nama hotel / villa")
            txtNamaHotel.Focus()
            Exit Sub
        End If
        ' The duplicate-name check runs only for new records, so an update can rename a hotel to a
        ' name that already exists.
        If txtID.Text = "OTOMATIS" Then
            'Periksa apakah nama hotel sudah ada
            If CekNamaHotels(txtNamaHotel.Text) = True Then
                Call Peringatan("Nama hotel sudah ada")
                Exit Sub
            End If

            ' The value list is positional: an empty first value for the ID column, four escaped
            ' text fields, then 0 as the last column, so it must match the table's column order
            ' exactly.
            sSql = "insert into sysoffice_hotels values ('','" & MySqlHelper.EscapeString(cmbLokasi.Text) & "','" & MySqlHelper.EscapeString(txtNamaHotel.Text) & "','" & MySqlHelper.EscapeString(txtLink.Text) & "','" & MySqlHelper.EscapeString(txtHP.Text) & "',0)"
            Call EksekusiQuery(sSql)

        Else
            sSql = "update sysoffice_hotels set str_lokasi='" & MySqlHelper.EscapeString(cmbLokasi.Text) & "', str_nama_hotel='" & MySqlHelper.EscapeString(txtNamaHotel.Text) & "', str_link_lokasi='" & MySqlHelper.EscapeString(txtLink.Text) & "', str_hp='" & MySqlHelper.EscapeString(txtHP.Text) & "' where num_kode_hotel='" & MySqlHelper.EscapeString(txtID.Text) & "'"
            Call EksekusiQuery(sSql)
            ' For ordinary locations a rename is propagated: every booking or check-in whose
            ' pickup or drop-off text equals the old name is rewritten. For example, renaming "A"
            ' to "B" turns PinPointPickupDep='A' into 'B'. If the name is unchanged, the rows are
            ' rewritten with the same value.
            If isLokasiExtra(cmbLokasi.Text) = False Then
                sSql = "update sysoffice_prebooking set PinPointPickupDep='" & MySqlHelper.EscapeString(txtNamaHotel.Text) & "' where PinPointPickupDep='" & MySqlHelper.EscapeString(LokasiHotelAwal) & "'"
                Call EksekusiQuery(sSql)

                sSql = "update sysoffice_prebooking set DropOffDep='" & MySqlHelper.EscapeString(txtNamaHotel.Text) & "' where DropOffDep='" & MySqlHelper.EscapeString(LokasiHotelAwal) & "'"
                Call EksekusiQuery(sSql)

                sSql = "update sysoffice_checkin set PinPointPickupDep='" & MySqlHelper.EscapeString(txtNamaHotel.Text) & "' where PinPointPickupDep='" & MySqlHelper.EscapeString(LokasiHotelAwal) & "'"
                Call EksekusiQuery(sSql)

                sSql = "update sysoffice_checkin set DropOffDep='" & MySqlHelper.EscapeString(txtNamaHotel.Text) & "' where DropOffDep ='" & MySqlHelper.EscapeString(LokasiHotelAwal) & "'"
                Call EksekusiQuery(sSql)

            End If
        End If
        Call SaveLog(xKodeLogin, "Simpan lokasi dengan nama  : " & txtNamaHotel.Text)

        ' Kosong runs before IsiGrid so txtID is back to "OTOMATIS", and the next save inserts
        ' unless a row is double-clicked again.
        Call Kosong()
        Call IsiGrid()
    End Sub


    Private Sub GridData_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridData.DoubleClick
        ' Reads the focused row by column position: 0 is the ID, 1 the location, 2 the name, 3 the
        ' link and 4 the phone.
        txtID.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0))
        txtNamaHotel.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
        txtLink.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(3))
        txtHP.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(4))
        cmbLokasi.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
        
        ' Snapshot of the name before any edit, used by SimpleButton3_Click as the match key when
        ' propagating a rename.
        LokasiHotelAwal = txtNamaHotel.Text
        ' Names under extra locations are locked; the lock persists after saving until
        ' SimpleButton1_Click re-enables the box.
        If isLokasiExtra(cmbLokasi.Text) Then
            txtNamaHotel.Enabled = False
            txtNamaHotel.Properties.ReadOnly = True
        Else
            txtNamaHotel.Enabled = True
            txtNamaHotel.Properties.ReadOnly = False
        End If


    End Sub

    
    Private Sub cmbLokasi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbLokasi.Click
        frmPopUpArea.ShowDialog()


    End Sub

    ''' <summary>
    ''' The empty-text guard skips reloading when Kosong clears the box; the location is passed as a
    ''' parameter rather than concatenated.
    ''' </summary>
    Private Sub cmbLokasi_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbLokasi.EditValueChanged
        If cmbLokasi.Text <> "" Then
            objDataSet = New DataSet
            ObjKoneksiMySQL.Close()
            sSql = "select * from sysoffice_hotels where str_lokasi=@lokasi and status_hide=0 order by 2 asc"
            objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
            objDataAdapter.SelectCommand.Parameters.AddWithValue("@lokasi", cmbLokasi.Text)
            objDataAdapter.Fill(objDataSet, "Data")
            GridData.DataSource = (objDataSet.Tables(0))
            ObjKoneksiMySQL.Close()

            Call SetGrid()
        End If
    End Sub

    ''' <summary>
    ''' Uses whatever ID is in txtID, so a row must first be loaded by double-click; the inputs are
    ''' not cleared afterwards.
    ''' </summary>
    Private Sub btnHapus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHapus.Click
        If KonfirmasiHapus() Then
            Dim sQuery As String = "update sysoffice_hotels set status_hide=1 where num_kode_hotel='" & MySqlHelper.EscapeString(txtID.Text) & "'"
            Call EksekusiQuery(sQuery)
            Call PesanProses("Proses Hapus Sukses")
            Call IsiGrid()
        End If
    End Sub

    ''' <summary>
    ''' Full reset: unlocks the name box that GridData_DoubleClick may have locked, reloads all
    ''' visible rows and restores the insert marker.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        txtNamaHotel.Enabled = True
        txtNamaHotel.Properties.ReadOnly = False
        Call IsiGrid()
        Call Kosong()
    End Sub

    ''' <summary>
    ''' Only shows or hides a notice on leaving the name box; saving is still allowed while the
    ''' notice is shown.
    ''' </summary>
    Private Sub txtNamaHotel_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNamaHotel.Leave
        If CekLokasi(txtNamaHotel.Text) Then
            lblNotif.Visible = True
            lblNotif.Text = "Lokasi Sudah ada !!"
        Else
            lblNotif.Visible = False
            lblNotif.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' True when any row has exactly this name, including rows hidden with status_hide=1, because
    ''' the query has no status filter. On an exception the message is shown and False is returned,
    ''' and the shared connection is closed in Finally either way.
    ''' </summary>
    Public Function CekLokasi(ByVal NamaLokasi As String) As Boolean
        Dim hasil As Boolean = False
        Try
            Dim cmd As New MySqlCommand("Select * from sysoffice_hotels where str_nama_hotel=@nama ", ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@nama", NamaLokasi)
            ObjKoneksiMySQL.Open()
            Dim reader As MySqlDataReader
            reader = cmd.ExecuteReader
            If reader.HasRows Then
                hasil = True
            End If
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        Return hasil
    End Function


End Class
