' Keeps the expense categories in accounting_master_pengeluaran: all rows are listed in a grid,
' and a small form edits one category and its type. Kosong puts the form in insert mode with the
' placeholder code OTOMATIS. A double-click on a row copies its code in, so the next save becomes
' an update. Saving builds SQL into the shared sSql, clears the form, runs it through
' EksekusiQuery and reloads the grid. The grid setup, the insert and the double-click all assume
' the table's columns are code, name and type, in that order.
Imports MySql.Data.MySqlClient
Public Class frmMasterPengeluaran
    Sub Kosong()
        ' The code is only set by the program, either to the placeholder here or from a grid row,
        ' so the user cannot type one.
        txtKode.Properties.ReadOnly = True
        txtKode.Text = "OTOMATIS"
        txtKategori.Text = ""
        cmbTIpe.SelectedIndex = 0
    End Sub

    Private Sub frmMasterPengeluaran_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Kosong()
        IsiGrid()
    End Sub

    Sub IsiGrid()
        ' A fresh DataSet on each load keeps earlier rows from staying beside the new ones.
        objDataSet = New DataSet
        ' The adapter opens a closed connection for Fill and closes it again afterwards.
        ObjKoneksiMySQL.Close()
        sSql = "select * from accounting_master_pengeluaran"
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.Fill(objDataSet, "Data")
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()

        SetGrid()
    End Sub

    Sub SetGrid()
        ' Columns are addressed by position, so they follow the column order that select *
        ' returns.
        With Me.GridView1
            .Columns(0).Caption = "Kode Pengeluaran"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(0).MaxWidth = 120

            .Columns(1).Caption = "Kategori Pengeluaran"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(2).Caption = "Tipe"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .BestFitColumns()
            .OptionsView.ShowAutoFilterRow = True
            .OptionsView.AllowCellMerge = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
        End With
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        IsiGrid()
        Kosong()
    End Sub

    Private Sub btnSimpan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSimpan.Click
        If txtKategori.Text = "" Then
            Peringatan("Kategori tidak boleh kosong")
            txtKategori.Focus()
        Else
            ' OTOMATIS means no row was picked, so a new record is inserted; any other code came
            ' from a double-clicked row and that row is updated.
            If txtKode.Text = "OTOMATIS" Then
                ' <-- untuk save data 
                sSql = "insert into accounting_master_pengeluaran values ('','" & MySqlHelper.EscapeString(txtKategori.Text) & "','" & MySqlHelper.EscapeString(cmbTIpe.Text) & "')"
            Else
                ' <-- kalo update 
                sSql = "update accounting_master_pengeluaran set nama_pengeluaran='" & MySqlHelper.EscapeString(txtKategori.Text) & "', flag='" & MySqlHelper.EscapeString(cmbTIpe.Text) & "'" _
                & " where kode_pengeluaran = '" & MySqlHelper.EscapeString(txtKode.Text) & "'"
            End If
            ' sSql is already built, so clearing the fields here leaves the statement unchanged
            ' and returns the form to insert mode.
            Kosong()
            EksekusiQuery(sSql)
            IsiGrid()
        End If
    End Sub

    Private Sub GridData_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridData.DoubleClick
        ' Group rows and the auto filter row are not data rows, so double-clicking them loads
        ' nothing.
        If Not GridView1.IsDataRow(GridView1.FocusedRowHandle) Then Exit Sub
        txtKode.Text = CStr(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        txtKategori.Text = CStr(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1)))
        cmbTIpe.Text = CStr(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2)))
    End Sub
End Class
