' Searches agents by name into a grid and, after a confirmed double-click, stores the chosen agent
' with its looked-up group code in sysoffice_GroupAgent. Loading the form and each edit of txtCari
' call IsiGrid, which requeries and then lets SetGrid restyle the new columns. After the insert,
' frmGroupAgent's grid is refreshed and this popup disposes itself.
Imports DevExpress.XtraEditors

Public Class frmPopupAgentGroup

    Sub IsiGrid()
        objDataSet = New DataSet
        ObjKoneksiMySQL.Close()

        sSql = "select nama_agent , nama_sales from sysoffice_agent where nama_agent like @cari order by nama_agent asc"

        objDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        ' Wrapping the search text in % makes LIKE a substring match, so typing "ab" gives "%ab%";
        ' an empty box matches every non-null name.
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@cari", "%" & txtCari.Text & "%")
        objDataAdapter.Fill(objDataSet, "Data")
        ' A new DataSet is made on each call, so table 0 is always the one just filled and old
        ' results are replaced rather than appended.
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        SetGrid()
    End Sub

    Sub SetGrid()

        With GridView1
            ' Columns are addressed by position, so this depends on the select listing nama_agent
            ' first and nama_sales second.
            .Columns(0).Caption = "Nama Agent"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(1).Caption = "Nama Sales"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True


            .BestFitColumns()
            .OptionsView.ShowFooter = True
            .OptionsView.ShowAutoFilterRow = True
            .OptionsView.AllowCellMerge = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
        End With
    End Sub

    Private Sub frmPopupAgentGroup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtCari.Focus()
        txtCari.Select()
        IsiGrid()
    End Sub

    Private Sub txtCari_EditValueChanged(sender As Object, e As EventArgs) Handles txtCari.EditValueChanged
        IsiGrid()
    End Sub

    Private Sub GridData_DoubleClick(sender As Object, e As EventArgs) Handles GridData.DoubleClick
        ' Group rows and the auto-filter row are not data rows, so double-clicking them does
        ' nothing.
        If Not GridView1.IsDataRow(GridView1.FocusedRowHandle) Then Exit Sub
        If XtraMessageBox.Show("Input data Agent ini ke Group promo?", "Konfirmasi", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Dim KodeAgentGroup As String = ""
            Dim NamaAgent As String = ""
            NamaAgent = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))

            KodeAgentGroup = GetKodeAgentGroup(NamaAgent)

            EksekusiQuery("insert into sysoffice_GroupAgent value ('','" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(KodeAgentGroup) & "','" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(NamaAgent) & "')")
            ' Refreshing frmGroupAgent before disposing lets the new member appear there at once.
            frmGroupAgent.IsiGrid()
            Me.Dispose()
        End If
    End Sub
End Class
