' A log viewer form that reads rows from sysoffice_log, filtered by user and an optional date
' range, into a DevExpress grid. On load, Kosong resets both date editors to today in yyyy-MM-dd
' format and disables them. The user combo then gets the "Semua User" entry plus every nama_user
' from sysoffice_user. CKAll switches the date editors on or off. The button runs IsiGrid, which
' builds the SQL from the current filters and fills a new DataSet through the shared objDataSet,
' ObjKoneksiMySQL, objDataAdapter and sSql. It binds the first table and calls SetGrid, which
' styles the columns by position.
Imports MySql.Data.MySqlClient

Public Class frmLog
    Dim dr As MySqlDataReader
    Dim con As New MySqlConnection
    ''' <summary>
    ''' Resets the filters to defaults: today for both dates and all users.
    ''' </summary>
    Sub Kosong()

        dtDateDepartFilter.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilter.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepartFilter.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilter.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepartFilter.Properties.Mask.EditMask = "yyyy-MM-dd"
        ' The initial text uses the same yyyy-MM-dd pattern as the mask, so IsiGrid later sends
        ' the picker text in that form as a query parameter.
        dtDateDepartFilter.Text = Format(Now, "yyyy-MM-dd")

        dtDateDepartFilterAkhir.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilterAkhir.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepartFilterAkhir.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilterAkhir.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepartFilterAkhir.Properties.Mask.EditMask = "yyyy-MM-dd"
        dtDateDepartFilterAkhir.Text = Format(Now, "yyyy-MM-dd")

        ' Both date editors start disabled whatever CKAll shows, until CKAll's checked state
        ' changes.
        dtDateDepartFilterAkhir.Enabled = False
        dtDateDepartFilter.Enabled = False

        cmbPengguna.Text = "Semua User"
    End Sub

    Private Sub frmLog_Load(sender As Object, e As EventArgs) Handles Me.Load
        Call Kosong()
        ' This sentinel must match the literal tested in IsiGrid exactly, or choosing it would
        ' filter on a user literally named "Semua User".
        cmbPengguna.Properties.Items.Add("Semua User")
        Call IsiCombobox(cmbPengguna, "select nama_user from sysoffice_user order by nama_user asc")
    End Sub

    Private Sub CKAll_CheckedChanged(sender As Object, e As EventArgs) Handles CKAll.CheckedChanged
        If CKAll.Checked = True Then
            dtDateDepartFilterAkhir.Enabled = False
            dtDateDepartFilter.Enabled = False
        Else
            dtDateDepartFilterAkhir.Enabled = True
            dtDateDepartFilter.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the query from the current filter controls on each call and replaces the grid's
    ''' data source with a new DataSet.
    ''' </summary>
    Sub IsiGrid()
        objDataSet = New DataSet
        ObjKoneksiMySQL.Close()
        ' The base query drops rows with empty tanggal or nama_user, and the optional clauses
        ' below are appended with "and".
        sSql = "select id_log, tanggal, aktivitas, nama_user from sysoffice_log where tanggal <>'' and nama_user<>'' "

        If cmbPengguna.Text <> "Semua User" Then
            sSql = sSql & " and nama_user=@nama_user"
        End If

        If CKAll.Checked = False Then
            ' tanggal is converted from text with STR_TO_DATE before the comparison, and BETWEEN
            ' includes both end dates.
            sSql = sSql & " and STR_TO_DATE(tanggal, '%Y-%m-%D') between @tgl_awal and @tgl_akhir"
        End If

        ' Sorts by the first selected column, id_log.
        sSql = sSql & " order by 1"

        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        ' All three parameters are added on every call, whether or not the clause that names them
        ' was appended above.
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@nama_user", cmbPengguna.Text)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@tgl_awal", dtDateDepartFilter.Text)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@tgl_akhir", dtDateDepartFilterAkhir.Text)
        ' Fill opens the connection itself when it is closed and closes it again afterwards.
        objDataAdapter.Fill(objDataSet, "Data")

        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()

        ' SetGrid must run after binding, because the grid columns only exist once DataSource is
        ' set.
        SetGrid()
    End Sub

    ''' <summary>
    ''' Columns are addressed by index in the order of IsiGrid's select list, so reordering that
    ''' list changes which caption lands on which field.
    ''' </summary>
    Sub SetGrid()

        With GridView1

            .Columns(0).Caption = "ID"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(1).Caption = "Tanggal "
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(2).Caption = "Aktivitas"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(3).Caption = "Nama User"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            ' Column widths are fitted to the data that was just loaded.
            .BestFitColumns()
            .OptionsView.ShowFooter = True
            .OptionsView.ShowAutoFilterRow = True
            .OptionsView.AllowCellMerge = False
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
        End With

    End Sub
    ''' <summary>
    ''' The only path in this form that loads log rows, so the grid stays empty until this button is
    ''' clicked.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        Call IsiGrid()
    End Sub

End Class
