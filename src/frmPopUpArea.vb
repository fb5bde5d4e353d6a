' Shows a lookup list of location names from sysoffice_extra and hands the chosen one back to
' frmTambahDataHotel. Typing in txtCari or changing cmbKeteranganBase reruns the same query and
' rebinds the grid; SetGrid then styles the single result column. The data set, adapter, SQL text
' and connection are shared fields that each query run replaces.
Imports MySql.Data.MySqlClient
Public Class frmPopUpArea
    Sub IsiGrid()
        objDataSet = New DataSet
        ObjKoneksiMySQLLOCAL.Close()
        ' "ALL" drops the keterangan condition; @keterangan is still added below but only the
        ' second query uses it.
        If cmbKeteranganBase.Text = "ALL" Then
            sSql = "select lokasi from sysoffice_extra where lokasi like @cari  order by lokasi asc"
        Else
            sSql = "select lokasi from sysoffice_extra where lokasi like @cari and keterangan=@keterangan order by lokasi asc"
        End If
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQLLOCAL)
        ' Substring match: typing "jak" sends "%jak%", and an empty box sends "%%", which lists
        ' every non-null lokasi.
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@cari", "%" & txtCari.Text & "%")
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@keterangan", cmbKeteranganBase.Text)
        ' With the connection closed beforehand, Fill opens it and closes it again after loading.
        objDataAdapter.Fill(objDataSet, "Data")
        ' The DataSet is new, so table 0 is always the "Data" table just filled.
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQLLOCAL.Close()
        SetGrid()
    End Sub
    ''' <summary>
    ''' Assumes column 0 exists, which holds because each query selects only lokasi.
    ''' </summary>
    Sub SetGrid()
        With GridView1
            .Columns(0).Caption = "Nama Lokasi / Area"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .BestFitColumns()
            .OptionsView.ShowFooter = True
            .OptionsView.ShowAutoFilterRow = True
            .OptionsView.AllowCellMerge = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
        End With
    End Sub
    Private Sub frmPopUpArea_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmbKeteranganBase.Text = "ALL"
        txtCari.Focus()
        txtCari.Select()
        IsiGrid()
    End Sub
    ''' <summary>
    ''' Requeries the database on every edit of the search text.
    ''' </summary>
    Private Sub txtCari_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCari.EditValueChanged
        IsiGrid()
    End Sub
    Private Sub frmPopUpArea_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
    Private Sub GridData_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridData.DoubleClick
        ' Takes the trimmed first-column value of the focused row, then disposes this popup.
        frmTambahDataHotel.cmbLokasi.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Repeats IsiGrid's steps so the keterangan filter applies immediately.
    ''' </summary>
    Private Sub cmbKeteranganBase_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbKeteranganBase.SelectedIndexChanged
        objDataSet = New DataSet
        ObjKoneksiMySQLLOCAL.Close()
        If cmbKeteranganBase.Text = "ALL" Then
            sSql = "select lokasi from sysoffice_extra where lokasi like @cari  order by lokasi asc"
        Else
            sSql = "select lokasi from sysoffice_extra where lokasi like @cari and keterangan=@keterangan order by lokasi asc"
        End If
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQLLOCAL)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@cari", "%" & txtCari.Text & "%")
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@keterangan", cmbKeteranganBase.Text)
        objDataAdapter.Fill(objDataSet, "Data")
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQLLOCAL.Close()
        SetGrid()
    End Sub
End Class
