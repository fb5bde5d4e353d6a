Imports MySql.Data.MySqlClient
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils

''' <summary>
''' Maintains driver records in the sysoffice_driver table through a grid of existing rows and a set
''' of editor fields. IsiGrid reloads every row into the shared objDataSet and binds it, then
''' SetGrid captions and configures the columns by position. Double-clicking a row copies its values
''' into the editors. The save button inserts or updates depending on whether txtID still holds the
''' "OTOMATIS" marker that Kosong writes. Every save and the New button end with Kosong followed by
''' IsiGrid, so the form returns to insert mode with a fresh grid.
''' </summary>
Public Class frmTambahDataDriver
    Dim dr As MySqlDataReader
    Dim con As New MySqlConnection

    Private Sub frmTambahDataDriver_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The grid is filled before the editors are reset.
        Call IsiGrid()
        Call Kosong()
    End Sub

    Sub IsiGrid()
        ' A new DataSet is made on each reload, so rows from an earlier load never pile up in
        ' "Data".
        objDataSet = New DataSet
        ObjKoneksiMySQL.Close()
        ' Ordering by the first column sorts rows by the table's leading column, which the insert
        ' fills positionally as the ID.
        sSql = "select * from sysoffice_driver order by 1 asc"
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        ' Fill opens the shared connection itself when it is closed and leaves it closed again
        ' afterwards.
        objDataAdapter.Fill(objDataSet, "Data")
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()

        ' SetGrid runs after binding because the columns only exist once the DataSource has been
        ' set.
        Call SetGrid()
    End Sub

    Sub SetGrid()
        ' Every setting is by column index, so this code depends on the table's column order: ID,
        ' name, address, phone, base, username, password, status. A table with fewer than eight
        ' columns makes these lookups fail.
        With GridView1
            .Columns(0).Caption = "ID"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(0).AppearanceCell.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            ' The ID stays in the grid, although hidden, because the double-click handler reads it
            ' to switch the form into update mode.
            .Columns(0).Visible = False

            .Columns(1).Caption = "Nama Driver"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(1).MinWidth = 75


            .Columns(2).Caption = "Alamat"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(2).MinWidth = 75

            .Columns(3).Caption = "Phone"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(4).Caption = "Base Lokasi"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(5).Caption = "Username"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(6).Caption = "Password"
            .Columns(6).OptionsColumn.AllowEdit = False
            .Columns(6).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' Password is hidden from view but still bound, so the double-click handler can load
            ' it into txtPassword.
            .Columns(6).Visible = False


            .Columns(7).Caption = "Status Driver"
            .Columns(7).OptionsColumn.AllowEdit = False
            .Columns(7).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(7).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(7).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .BestFitColumns()
            .OptionsView.ShowAutoFilterRow = True
            .OptionsView.AllowCellMerge = False
            .OptionsView.ShowFooter = True
            .OptionsBehavior.AutoExpandAllGroups = True
        End With
    End Sub

    Sub Kosong()
        txtID.Visible = False
        ' "OTOMATIS" is the marker the save handler checks to choose an insert over an update. The
        ' two combo boxes are not cleared here and keep their last text.
        txtID.Text = "OTOMATIS"
        txtNamaDriver.Text = ""
        txtAlamat.Text = ""
        txtPassword.Text = ""

        txtPhone.Text = ""
        txtUsername.Text = ""

    End Sub

    Private Sub GridData_DoubleClick(sender As Object, e As EventArgs) Handles GridData.DoubleClick
        ' Writing the real ID over "OTOMATIS" makes the next save an update of this row. The
        ' columns are read by the same indices that SetGrid uses.
        txtID.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0))
        txtNamaDriver.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
        txtAlamat.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
        txtPhone.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(3))
        cmbBaseLokasi.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(4))
        txtUsername.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(5))
        txtPassword.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(6))
        cmbStatusDriver.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(7))
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        ' Checks run in this order and stop at the first empty field, focusing it. Phone and the
        ' two combo boxes may be left blank.
        If txtNamaDriver.Text = "" Then
            Call Peringatan("Nama driver masih kosong")
            txtNamaDriver.Focus()
            Exit Sub
        ElseIf txtAlamat.Text = "" Then
            Call Peringatan("Alamat driver masih kosong")
            txtAlamat.Focus()
            Exit Sub
        ElseIf txtUsername.Text = "" Then
            Call Peringatan("Username masih kosong")
            txtUsername.Focus()
            Exit Sub
        ElseIf txtPassword.Text = "" Then
            Call Peringatan("Password masih kosong")
            txtPassword.Focus()
            Exit Sub
        ElseIf txtID.Text = "OTOMATIS" Then
            ' The values are positional and follow the grid's column order. The leading '' goes
            ' into the first column, and the new ID is left to the table.
            sSql = "insert into sysoffice_driver values ('','" & MySqlHelper.EscapeString(txtNamaDriver.Text) & "','" & MySqlHelper.EscapeString(txtAlamat.Text) & "'," &
            "'" & MySqlHelper.EscapeString(txtPhone.Text) & "','" & MySqlHelper.EscapeString(cmbBaseLokasi.Text) & "','" & MySqlHelper.EscapeString(txtUsername.Text) & "','" & MySqlHelper.EscapeString(txtPassword.Text) & "','" & MySqlHelper.EscapeString(cmbStatusDriver.Text) & "')"
            Call EksekusiQuery(sSql)
            Call PesanProses("Proses simpan driver sukses")
        Else
            ' The columns are named here, so the update does not depend on column order. It
            ' matches the row by id_driver, using the ID taken from the grid.
            sSql = "update sysoffice_driver set nama_driver='" & MySqlHelper.EscapeString(txtNamaDriver.Text) & "'," &
                    " alamat='" & MySqlHelper.EscapeString(txtAlamat.Text) & "',base='" & MySqlHelper.EscapeString(cmbBaseLokasi.Text) & "'," &
                    " phone='" & MySqlHelper.EscapeString(txtPhone.Text) & "', username='" & MySqlHelper.EscapeString(txtUsername.Text) &
                    "', password='" & MySqlHelper.EscapeString(txtPassword.Text) & "', status_driver ='" & MySqlHelper.EscapeString(cmbStatusDriver.Text) & "'" &
                    " where id_driver='" & MySqlHelper.EscapeString(txtID.Text) & "'"
            Call EksekusiQuery(sSql)
            Call PesanProses("Proses update driver suskes")
        End If

        ' The log entry is written before Kosong, because Kosong clears the name that the message
        ' reads. The same text is logged for inserts and updates.
        Call SaveLog(xKodeLogin, "Simpan Driver dengan nama  : " & txtNamaDriver.Text)
        ' Resetting txtID to "OTOMATIS" means that a second click on save inserts a new record
        ' instead of updating this one again.
        Call Kosong()
        Call IsiGrid()
    End Sub

    Private Sub btnNew_Click(sender As Object, e As EventArgs) Handles btnNew.Click
        ' Discards any row loaded by double-click and rereads the table, so the next save is an
        ' insert.
        Call Kosong()
        Call IsiGrid()
    End Sub
End Class
