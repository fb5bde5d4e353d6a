Imports MySql.Data.MySqlClient

''' <summary>
''' The revenue rows behind one agent's balance in frmBalanceAccFee: every sysoffice_pendapatan
''' row of AgentBalanceFeePiutang that still has an account or a fee open.
''' </summary>
Public Class frmDetailAccFee

    ''' <summary>
    ''' The default instance is shown again for each double-click, so the rows are read each time
    ''' the form becomes visible rather than only on its first Load.
    ''' </summary>
    Private Sub frmDetailAccFee_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            lblAgent.Text = AgentBalanceFeePiutang
            IsiGrid()
        End If
    End Sub

    Sub IsiGrid()
        objDataSet = New DataSet
        ObjKoneksiMySQL.Close()
        sSql = "select depart_date, depart_time, ticket_number, guest_name, type_trip, nominal_total_price, nominal_account, nominal_fee " & _
               " from sysoffice_pendapatan where agent=@agent and (nominal_account>0 or nominal_fee>0) order by depart_date, ticket_number"
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@agent", If(AgentBalanceFeePiutang, ""))
        objDataAdapter.Fill(objDataSet, "Data")
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        SetGrid()
    End Sub

    Sub SetGrid()
        Dim Judul() As String = {"Tanggal Berangkat", "Jam", "Nomer Tiket", "Nama Tamu", "Tipe Trip", "Total Harga", "Nominal Account", "Nominal Fee"}
        With GridView1
            For i As Integer = 0 To Judul.Length - 1
                .Columns(i).Caption = Judul(i)
                .Columns(i).OptionsColumn.AllowEdit = False
                .Columns(i).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
                .Columns(i).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                .Columns(i).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
                If i >= 5 Then
                    .Columns(i).DisplayFormat.FormatString = "#,##"
                    .Columns(i).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
                    .Columns(i).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                    .Columns(i).SummaryItem.DisplayFormat = "Rp. {0:n2}"
                End If
            Next
            .BestFitColumns()
            .OptionsView.ShowAutoFilterRow = True
            .OptionsView.ShowFooter = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
        End With
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Me.Close()
    End Sub
End Class
