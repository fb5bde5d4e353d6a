' Maintains the rows of the MySQL table sysoffice_extra through a DevExpress grid and a set of
' input fields. Loading fills the grid and resets the inputs. Double-clicking a grid row copies it
' into the fields, and the save button then inserts or updates depending on whether txtID still
' holds the "OTOMATIS" marker. Queries go through the shared variables sSql, objDataSet,
' objDataAdapter and ObjKoneksiMySQL. SetGrid addresses columns by position, so the grid, the
' insert's value order and the double-click mapping all depend on the table's column order.
Imports MySql.Data.MySqlClient

Public Class frmArea
    Dim dr As MySqlDataReader
    Dim con As New MySqlConnection
    Private Sub frmArea_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The grid is filled before the fields are reset, so the form opens with every row listed
        ' and in insert mode.
        IsiGrid()
        Kosong()
    End Sub
    Sub Kosong()
        ' "OTOMATIS" is the marker that SimpleButton3_Click checks to choose an INSERT over an
        ' UPDATE, so every reset returns the form to insert mode.
        txtID.Text = "OTOMATIS"
        txtID.Visible = False
        txtLokasi.Text = ""
        txtharga.Text = "0"
        txtPickupPagi.Text = ""
        txtPickupSiang.Text = ""
        txtPickupSore.Text = ""
        cmbKeteranganBase.Text = ""
    End Sub
    Sub IsiGrid()
        objDataSet = New DataSet
        ' The shared connection is closed first so Fill starts from a closed connection. Fill then
        ' opens it for the query and closes it again.
        ObjKoneksiMySQL.Close()
        sSql = "select * from sysoffice_extra order by lokasi asc"
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.Fill(objDataSet, "Data")
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        Call SetGrid()
    End Sub
    ''' <summary>
    ''' Assumes the result has at least eight columns, because any missing index here throws. Column
    ''' 0 is the hidden key, and column 3 is captioned "Lokasi" but holds the keterangan value that
    ''' cmbKeteranganBase edits.
    ''' </summary>
    Sub SetGrid()
        With GridView1
            .Columns(0).Caption = "ID"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            ' The key stays bound but hidden, because GridData_DoubleClick still reads it from
            ' column 0 to switch the form into update mode.
            .Columns(0).Visible = False
            .Columns(1).Caption = "Nama Lokasi"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(2).Caption = "Harga"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(3).Caption = "Lokasi"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(4).Caption = "Pickup Pagi"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(5).Caption = "Pickup Siang"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(6).Caption = "Pickup Sore"
            .Columns(6).OptionsColumn.AllowEdit = False
            .Columns(6).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(7).Caption = "Sever"
            .Columns(7).OptionsColumn.AllowEdit = False
            .Columns(7).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(7).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(7).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .BestFitColumns()
            .OptionsView.ShowFooter = True
            .OptionsView.ShowAutoFilterRow = True
            .OptionsView.AllowCellMerge = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
        End With

    End Sub
    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        ' Checks run in order and stop at the first failure. An empty location is rejected first,
        ' then an empty price, then a non-numeric price, and nothing is written to the database
        ' until all three pass.
        If txtLokasi.Text = "" Then
            Peringatan("Kolom lokasi masih kosong")
            txtLokasi.Focus()
            Exit Sub
        ElseIf txtharga.Text = "" Then
            Peringatan("Kolom harga masih kosong")
            txtharga.Text = ""
            Exit Sub
        ElseIf IsNumeric(txtharga.Text) = False Then
            Peringatan("Kolom harga harus berupa angka")
            txtharga.Focus()
            Exit Sub
        ElseIf txtID.Text = "OTOMATIS" Then
            ' Values are positional and follow the table's column order: key, lokasi, harga,
            ' keterangan, pagi, siang, sore and server. This matches grid columns 0 to 7. CDbl
            ' turns grouped text such as "15,000" back into 15000 under a culture that uses comma
            ' grouping.
            sSql = "insert into sysoffice_extra values ('','" & MySqlHelper.EscapeString(txtLokasi.Text) & "','" & CDbl(txtharga.Text) & "','" & MySqlHelper.EscapeString(cmbKeteranganBase.Text) & "','" & MySqlHelper.EscapeString(txtPickupPagi.Text) & "','" & MySqlHelper.EscapeString(txtPickupSiang.Text) & "','" & MySqlHelper.EscapeString(txtPickupSore.Text) & "','" & MySqlHelper.EscapeString(xKodeLogin) & "')"
            EksekusiQuery(sSql)
        Else
            ' Matches the row by kode_extra, using the key copied into txtID by a grid
            ' double-click. The server column is always overwritten with the current login code.
            sSql = "update sysoffice_extra set lokasi='" & MySqlHelper.EscapeString(txtLokasi.Text) & "', harga='" & CDbl(txtharga.Text) & "', keterangan='" & MySqlHelper.EscapeString(cmbKeteranganBase.Text) & "', pagi='" & MySqlHelper.EscapeString(txtPickupPagi.Text) & "', siang='" & MySqlHelper.EscapeString(txtPickupSiang.Text) & "', sore='" & MySqlHelper.EscapeString(txtPickupSore.Text) & "', server='" & MySqlHelper.EscapeString(xKodeLogin) & "' where kode_extra='" & MySqlHelper.EscapeString(txtID.Text) & "'"
            EksekusiQuery(sSql)
        End If
        ' The log, the message, the reset and the reload run after either branch. The reload shows
        ' all rows again, even if the combo filter had narrowed the grid.
        SaveLog(xKodeLogin, "Simpan Area dengan nama  : " & txtLokasi.Text)
        PesanProses("Proses Simpan/Update Sukses")
        Kosong()
        IsiGrid()
    End Sub
    Private Sub txtharga_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtharga.EditValueChanged
        ' Empty or non-numeric text is left untouched, so the user can keep typing without being
        ' interrupted.
        If txtharga.Text = "" Or IsNumeric(txtharga.Text) = False Then
        Else
            ' The implicit conversion to Long drops any fraction. For example, "1234" becomes
            ' 1234, which the format displays as "1,234". Setting Text raises this event again,
            ' but the second pass yields the same text.
            Dim nilai As Long = txtharga.Text
            txtharga.Text = Format(nilai, "##,##0")
            ' Replacing the text moves the caret, so it is put back at the end to let typing
            ' continue naturally.
            txtharga.SelectionStart = Len(txtharga.Text)
        End If
    End Sub

    Private Sub GridData_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridData.DoubleClick
        ' A non-"OTOMATIS" key in the hidden txtID is what makes the next save an UPDATE. The
        ' server column is not copied, because saving always writes the current login code.
        txtID.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0))
        txtLokasi.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
        ' Assigning the price raises txtharga_EditValueChanged, which reapplies the thousands
        ' grouping.
        txtharga.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
        cmbKeteranganBase.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(3))
        txtPickupPagi.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(4))
        txtPickupSiang.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(5))
        txtPickupSore.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(6))
    End Sub

    Private Sub cmbKeteranganBase_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbKeteranganBase.SelectedIndexChanged
        objDataSet = New DataSet
        ObjKoneksiMySQL.Close()
        ' Uses the same fill pattern as IsiGrid but keeps only rows whose keterangan equals the
        ' combo text. The grid stays filtered until the next save or reload.
        sSql = "select * from sysoffice_extra where keterangan='" & MySqlHelper.EscapeString(cmbKeteranganBase.Text) & "' order by lokasi asc"
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.Fill(objDataSet, "Data")
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        Call SetGrid()
    End Sub

    Private Sub GridData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridData.Click

    End Sub

End Class
