''' <summary>
''' Lets the user rename an agent and carries the new name into each table that stores agents by
''' name. On load, the grid is filled from sysoffice_agent. Double-clicking a row copies its name
''' into the text box and stores it as the old name. Saving runs five updates, each replacing that
''' old name with the text box value, then reloads the grid and clears the box. The connection, sSql
''' and the data objects are shared globals, and NamaAgentLama links the double-click to the save.
''' </summary>
Public Class frmEditNamaAgent
    ''' <summary>
    ''' Set only by a double-click; while it is still Nothing, a save matches rows whose name is an
    ''' empty string.
    ''' </summary>
    Dim NamaAgentLama As String
    Sub IsiGrid()
        objDataSet = New DataSet
        ' Fill opens a closed connection itself and closes it again afterwards.
        ObjKoneksiMySQL.Close()
        sSql = "select kode_agent, nama_agent, alamat,telp from sysoffice_agent"
        objDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.Fill(objDataSet, "Data")
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        'REFRESH DATAGRID KEMUDIAN PANGGIL PROSEDUR 
        'PENGATURAN GRID
        SetGrid()
    End Sub

    ''' <summary>
    ''' Columns are addressed by position, so indexes 0 to 3 must follow the column order of the
    ''' select in IsiGrid.
    ''' </summary>
    Sub SetGrid()
        With GridView1
            .Columns(0).Caption = "Kode Agent"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(1).Caption = "Nama Agent"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(2).Caption = "Alamat"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(3).Caption = "Telp"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .BestFitColumns()
            .OptionsView.ShowFooter = True
            .OptionsView.ShowAutoFilterRow = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
        End With
    End Sub

    Private Sub frmEditNamaAgent_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        IsiGrid()
    End Sub

    Private Sub GridData_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridData.DoubleClick
        ' Column 1 is nama_agent, so the box and the old name hold the same trimmed value until
        ' the user edits the box.
        txtNamaAgent.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, _
                                                       GridView1.Columns(1)))
        NamaAgentLama = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, _
                                                       GridView1.Columns(1)))
    End Sub

    Private Sub btnSimpan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSimpan.Click
        ' The five updates run one after another with no transaction, so a failure partway leaves
        ' the earlier tables already renamed.
        sSql = "update sysoffice_agent set nama_agent=@baru where nama_agent=@lama"
        ' For example, with old name "Alpha" and box text "Beta", every row whose name is "Alpha"
        ' becomes "Beta".
        EksekusiQueryAgent(sSql)
        sSql = "update sysoffice_prebooking set Agent=@baru where Agent=@lama"
        EksekusiQueryAgent(sSql)
        sSql = "update sysoffice_checkin set Agent=@baru where Agent=@lama"
        EksekusiQueryAgent(sSql)
        sSql = "update sysoffice_cargo set Agent=@baru where Agent=@lama"
        EksekusiQueryAgent(sSql)
        sSql = "update sysoffice_pendapatan set agent=@baru where agent=@lama"
        EksekusiQueryAgent(sSql)
        PesanProses("Update Nama Agent Sukses")
        ' Reloading makes the grid show the new name.
        IsiGrid()
        txtNamaAgent.Text = ""
    End Sub

    Private Sub EksekusiQueryAgent(ByVal query As String)
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand(query, ObjKoneksiMySQL)
        cmd.Parameters.AddWithValue("@baru", txtNamaAgent.Text)
        ' If() substitutes an empty string when no row has been double-clicked.
        cmd.Parameters.AddWithValue("@lama", If(NamaAgentLama, ""))
        ' The connection is opened only when needed and closed after each statement.
        If ObjKoneksiMySQL.State <> ConnectionState.Open Then ObjKoneksiMySQL.Open()
        cmd.ExecuteNonQuery()
        ObjKoneksiMySQL.Close()
    End Sub


End Class
