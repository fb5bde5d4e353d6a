''' <summary>
''' Lists travel agents and their balances in a DevExpress grid, read from the sysoffice_agent table
''' over the shared MySQL connection. IsiGrid loads only agents whose saldo is above zero, and
''' IsiGridSemua loads every agent; the form load and SimpleButton3 use the first, and btnSemuaAgent
''' uses the second. Both fill the shared DataSet, bind its first table to GridData, and then call
''' SetGrid to style the columns. Double-clicking a row copies that agent's name, address and phone
''' into frmAddSaldoAgent and opens it as a modal dialog.
''' </summary>
Public Class frmSaldoAgent

    Sub IsiGrid()
        objDataSet = New DataSet
        ' The adapter's Fill opens a closed connection itself and closes it again, so the
        ' connection is closed first to let Fill manage it.
        ObjKoneksiMySQL.Close()
        sSql = "SELECT kode_agent, nama_agent, alamat, telp, saldo FROM sysoffice_agent where saldo>0 order by nama_agent"
        objDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.Fill(objDataSet, "Data")
        ' Each call builds a new DataSet, so the grid is rebound to fresh rows rather than
        ' appended to.
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()

        SetGrid()
    End Sub
    Sub IsiGridSemua()
        objDataSet = New DataSet
        ObjKoneksiMySQL.Close()
        ' Agents with a zero or negative saldo appear here, unlike in IsiGrid.
        sSql = "SELECT kode_agent, nama_agent, alamat, telp, saldo FROM sysoffice_agent order by nama_agent"
        objDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.Fill(objDataSet, "Data")
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()

        SetGrid()
    End Sub
    ''' <summary>
    ''' The columns are addressed by position, so they must match the SELECT order: kode_agent,
    ''' nama_agent, alamat, telp, saldo. Changing the query's column order would put the wrong
    ''' captions and formats on the columns.
    ''' </summary>
    Sub SetGrid()
        With GridView1

            .Columns(0).Caption = "ID"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            ' The agent code is hidden, and the double-click handler reads only columns 1 to 3.
            .Columns(0).Visible = False
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(1).Caption = "Nama Agent"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(2).Caption = "Alamat"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(3).Caption = "Telp."
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(4).Caption = "Saldo (Rp.)"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' With this pattern, 1500000 shows as 1,500,000, and a zero saldo shows as an empty
            ' cell.
            .Columns(4).DisplayFormat.FormatString = "#,##"
            .Columns(4).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            ' The footer sums the rows currently visible, so the total follows the auto-filter
            ' row. For example, 1500000 plus 250000 shows as Rp. 1,750,000.00.
            .Columns(4).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(4).SummaryItem.DisplayFormat = "Rp. {0:n2}"


            .BestFitColumns()

            .OptionsView.ShowFooter = True
            .OptionsView.ShowAutoFilterRow = True
            .OptionsView.AllowCellMerge = True

            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
            .OptionsView.ColumnAutoWidth = True

        End With
    End Sub

    Private Sub frmSaldoAgent_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        IsiGrid()
    End Sub

    Private Sub GridData_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridData.DoubleClick
        With frmAddSaldoAgent
            ' The values come from the focused row, which is the one just double-clicked.
            .txtAgent.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
            .txtAlamat.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
            .txtTelp.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(3))

            ' The dialog is modal, and this grid is not reloaded after it closes.
            .ShowDialog()
        End With
    End Sub

    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        IsiGrid()
    End Sub

    Private Sub btnSemuaAgent_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSemuaAgent.Click
        IsiGridSemua()
    End Sub
End Class
