' Lists, adds and edits area records, each with a location, a price and a base description, in a
' grid that also shows each area's detail rows. Loading clears the inputs and fills the grid.
' Double-clicking a data row copies its values into the inputs and opens frmPopupAreaDetail for
' that area. The save button validates the inputs, then inserts or updates and reloads. txtID is
' the shared state between these steps: the text "OTOMATIS" means a new record, and any other
' value is the kode_extra of the record to update.
Imports MySql.Data.MySqlClient

Public Class frmAreaDinamis
    Dim dr As MySqlDataReader
    Dim con As New MySqlConnection

    ''' <summary>
    ''' Reformats the price as it is typed, with thousands grouping, e.g. "1234567" becomes
    ''' "1,234,567" when the culture groups with commas. Empty or non-numeric text is left as it is.
    ''' Input outside the Long range, such as "1e30", still passes IsNumeric, but CLng then throws
    ''' an OverflowException.
    ''' </summary>
    Private Sub txtharga_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtharga.EditValueChanged
        If txtharga.Text = "" Or Not (IsNumeric(txtharga.Text)) Then
            Exit Sub
        End If
        ' CLng rounds fractions to the nearest whole number, with halves going to even, so "2.5"
        ' is stored as 2.
        Dim isi As Long = CLng(txtharga.Text)
        txtharga.Text = Format(isi, "##,##0")
        ' Assigning Text resets the caret, so it is moved back to the end so typing can continue.
        txtharga.SelectionStart = Len(txtharga.Text)
    End Sub

    ''' <summary>
    ''' Returns the form to insert mode. The "OTOMATIS" value is what the save button checks to
    ''' choose INSERT over UPDATE.
    ''' </summary>
    Sub Kosong()
        txtID.Text = "OTOMATIS"
        txtID.Visible = False
        txtLokasi.Text = ""
        txtharga.Text = "0"

        cmbKeteranganBase.Text = ""
    End Sub

    ''' <summary>
    ''' The left join repeats an area once for each of its detail rows, and shows an area with no
    ''' details once with null detail columns. The SELECT column order must match the column indexes
    ''' used by SetGrid and GridData_DoubleClick.
    ''' </summary>
    Sub IsiGrid()
        objDataSet = New DataSet
        ObjKoneksiMySQL.Close()
        sSql = "SELECT aa.kode_extra, aa.lokasi, aa.harga, aa.keterangan, bb.keterangan_waktu, bb.jam_penjemputan FROM sysoffice_area aa left join sysoffice_area_detail bb on aa.lokasi = bb.nama_lokasi order by aa.lokasi asc"
        ' If the connection is closed, Fill opens it and closes it again.
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.Fill(objDataSet, "Data")
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        SetGrid()
    End Sub

    ''' <summary>
    ''' Columns are addressed by index in the query's column order, so reordering the SELECT changes
    ''' which column each caption applies to.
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

            .Columns(1).Caption = "Nama Lokasi"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' Grouping by location inserts group rows into the view, and the double-click handler
            ' has to skip those.
            .Columns(1).Group()

            .Columns(2).Caption = "Harga"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(2).DisplayFormat.FormatString = "#,##"
            .Columns(2).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(3).Caption = "Lokasi"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(4).Caption = "Trip"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(5).Caption = "Jam Penjemputan"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .BestFitColumns()
            ' Groups are expanded at once so data rows are visible without clicking.
            .OptionsBehavior.AutoExpandAllGroups = True
            .OptionsView.ShowAutoFilterRow = True
            .OptionsView.AllowCellMerge = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
        End With
    End Sub

    Private Sub frmAreaDinamis_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Kosong()
        IsiGrid()
    End Sub

    Private Sub GridData_DoubleClick(sender As Object, e As System.EventArgs) Handles GridData.DoubleClick
        ' Group rows hold no cell values, so only data rows are loaded.
        If GridView1.IsGroupRow(GridView1.FocusedRowHandle) Then
            Exit Sub
        End If
        ' The hidden ID column is still readable. Putting the ID in txtID switches the next save
        ' to an UPDATE of this record.
        txtID.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0))
        txtLokasi.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
        ' Setting the price text also runs txtharga_EditValueChanged, which reformats it.
        txtharga.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
        cmbKeteranganBase.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(3))

        frmPopupAreaDetail.txtBase.Text = cmbKeteranganBase.Text
        frmPopupAreaDetail.txtLokasi.Text = txtLokasi.Text
        ' The dialog is modal, so this handler waits until the popup closes.
        frmPopupAreaDetail.ShowDialog()
    End Sub

    Private Sub cmbKeteranganBase_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbKeteranganBase.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' The checks run in order and the first failure stops the save. A grouped price such as
    ''' "1,234" passes IsNumeric, and CDbl reads it as 1234 under a comma-grouping culture.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton3.Click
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
            ' The values are positional: an empty first value, then location, price and
            ' description. They must line up with the table's column order.
            sSql = "insert into sysoffice_area values ('','" & MySqlHelper.EscapeString(txtLokasi.Text) & "','" & CDbl(txtharga.Text) & "','" & MySqlHelper.EscapeString(cmbKeteranganBase.Text) & "')"
            EksekusiQuery(sSql)

        Else
            sSql = "update sysoffice_area set lokasi='" & MySqlHelper.EscapeString(txtLokasi.Text) & "', harga='" & CDbl(txtharga.Text) & "', keterangan='" & MySqlHelper.EscapeString(cmbKeteranganBase.Text) & "'  where kode_extra='" & MySqlHelper.EscapeString(txtID.Text) & "'"
            EksekusiQuery(sSql)
        End If

        ' Both branches reach this point. After logging and the message, the form is reset to
        ' insert mode and the grid is reloaded so it shows the saved row.
        SaveLog(xKodeLogin, "Simpan Area dengan nama  : " + txtLokasi.Text)
        PesanProses("Proses Simpan/Update Sukses")
        Kosong()
        IsiGrid()
    End Sub

    ''' <summary>
    ''' Reloads the grid and discards any loaded record, so the next save inserts.
    ''' </summary>
    Private Sub btnRefrsh_Click(sender As Object, e As System.EventArgs) Handles btnRefrsh.Click
        IsiGrid()
        Kosong()
    End Sub
End Class
