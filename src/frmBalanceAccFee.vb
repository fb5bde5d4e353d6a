''' <summary>
''' Lists each agent whose account and fee balances are both above zero, and lets the user open a
''' detail dialog for one of them. Loading the form runs IsiGrid, which fills the grid from the
''' database and then calls SetGrid. SetGrid styles the columns by position, so the query must
''' return the agent, the account and the fee in that order. Double-clicking a data row stores the
''' agent name in AgentBalanceFeePiutang and then opens the detail dialog modally.
''' </summary>
Public Class frmBalanceAccFee

    Public Sub IsiGrid()
        objDataSet = New DataSet
        ObjKoneksiMySQL.Close()
        sSql = "select * from view_balance_acc where acc >0 and fee >0 "
        ' Fill opens the closed connection by itself and closes it again afterwards, so no
        ' explicit Open is needed.
        objDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.Fill(objDataSet, "Data")
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        SetGrid()
    End Sub

    ''' <summary>
    ''' Must run after DataSource is set, because the columns indexed here are the ones generated
    ''' from the result table.
    ''' </summary>
    Sub SetGrid()
        With GridView1

            .Columns(0).Caption = "Nama Agent"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(1).Caption = "Nominal Account"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' With "#,##", 1500000 shows as 1,500,000 using the current culture's group separator.
            ' A zero would show as blank, but the query's > 0 filter keeps zeros out.
            .Columns(1).DisplayFormat.FormatString = "#,##"
            .Columns(1).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(2).Caption = "Nominal Fee"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(2).DisplayFormat.FormatString = "#,##"
            .Columns(2).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False


            .BestFitColumns()
            .OptionsView.ShowFooter = False
            .OptionsView.ShowAutoFilterRow = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."

        End With
    End Sub

    Private Sub frmBalanceAccFee_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        IsiGrid()
    End Sub

    Private Sub GridData_DoubleClick(sender As Object, e As System.EventArgs) Handles GridData.DoubleClick
        ' Skips the auto-filter row and group rows, whose handles are not data rows, so only a
        ' real agent can open the dialog.
        If Not GridView1.IsDataRow(GridView1.FocusedRowHandle) Then Exit Sub
        ' Set before ShowDialog so that the value is already in place while the dialog runs.
        AgentBalanceFeePiutang = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0))
        frmDetailAccFee.ShowDialog()
    End Sub

    Private Sub SimpleButton3_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton3.Click

    End Sub

End Class
