''' <summary>
''' Shows the top-up history of agents for a chosen month and year, with an optional single-agent
''' filter. On load the form preselects the current month and year and fills the agent filter. The
''' search button runs IsiGrid, which queries sysoffice_history_topup with parameters, binds the
''' result and calls SetGrid to style columns by position, then shows the total balance of all
''' agents from GetSisaSaldoAgent. That text box reformats itself on change. Every query shares
''' ObjKoneksiMySQL and the sSql string. The export button writes the grid to an Excel file.
''' </summary>
Public Class frmLaporanSaldo

    Private Sub frmLaporanSaldo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim nBln As Integer
        ' nBln is always the month minus one, so March gives "3" and then index 2; this relies on
        ' cmbBulan listing months from January.
        Select Case CStr(Today.Month)
            Case "1"
                nBln = 0
            Case "2"
                nBln = 1
            Case "3"
                nBln = 2
            Case "4"
                nBln = 3
            Case "5"
                nBln = 4
            Case "6"
                nBln = 5
            Case "7"
                nBln = 6
            Case "8"
                nBln = 7
            Case "9"
                nBln = 8
            Case "10"
                nBln = 9
            Case "11"
                nBln = 10
            Case "12"
                nBln = 11
        End Select

        cmbBulan.SelectedIndex = nBln
        ' The query later compares YEAR(tanggal) against this four-digit text.
        cmbTahun.Text = Format(Now(), "yyyy")
        ' A value of "-" in cmbFilterAgent is treated by IsiGrid as "all agents".
        IsiCombobox(cmbFilterAgent, "select distinct nama_agent from sysoffice_history_topup order by nama_agent asc")
    End Sub

    Sub IsiGrid()
        Dim bulan As Integer = 0
        ' With no month selected, SelectedIndex is -1 and bulan becomes 0, which MONTH() never
        ' returns, so the grid comes back empty.
        bulan = cmbBulan.SelectedIndex + 1
        Dim nBulan As String = ""
        ' nBulan holds the zero-padded month, for example 3 becomes "03"; the query itself binds
        ' bulan.
        If bulan = 1 Then
            nBulan = "01"
        ElseIf bulan = 2 Then
            nBulan = "02"
        ElseIf bulan = 3 Then
            nBulan = "03"
        ElseIf bulan = 4 Then
            nBulan = "04"
        ElseIf bulan = 5 Then
            nBulan = "05"
        ElseIf bulan = 6 Then
            nBulan = "06"
        ElseIf bulan = 7 Then
            nBulan = "07"
        ElseIf bulan = 8 Then
            nBulan = "08"
        ElseIf bulan = 9 Then
            nBulan = "09"
        ElseIf bulan = 10 Then
            nBulan = "10"
        ElseIf bulan = 11 Then
            nBulan = "11"
        ElseIf bulan = 12 Then
            nBulan = "12"
        End If

        objDataSet = New DataSet
        ' Fill opens a closed connection itself and closes it again afterwards, so closing first
        ' means the connection is left closed once Fill returns.
        ObjKoneksiMySQL.Close()
        sSql = "Select nama_agent, tanggal, TicketNumber, topup_cash, topup_bca, topup_bri, SaldoOut, SisaSaldo, note from sysoffice_history_topup where MONTH(tanggal)=@bulan and YEAR(tanggal)=@tahun"
        ' The agent clause and the @agent parameter at the later check use the same condition, so
        ' change both together.
        If Not cmbFilterAgent.Text = "-" Then
            sSql = sSql & " and nama_agent=@agent"
        End If
        ' Sorting by agent and then kode_history keeps each agent's rows together and in history
        ' order, which suits the grouping in SetGrid.
        sSql = sSql & " order by nama_agent, kode_history"
        objDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@bulan", CStr(bulan))
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@tahun", cmbTahun.Text)
        If Not cmbFilterAgent.Text = "-" Then
            objDataAdapter.SelectCommand.Parameters.AddWithValue("@agent", cmbFilterAgent.Text)
        End If
        objDataAdapter.Fill(objDataSet, "Data")

        ' Tables(0) is the "Data" table that Fill just created.
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        ' SetGrid addresses columns by position 0 to 8, matching the SELECT list order; reordering
        ' that list puts captions and formats on the wrong fields.
        SetGrid()
    End Sub

    Sub SetGrid()
        With GridView1
            .Columns(0).Caption = "Nama Agent"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            ' Grouping by agent, together with AutoExpandAllGroups below, shows one expanded group
            ' per agent.
            .Columns(0).Group()

            .Columns(1).Caption = "Tanggal Transaksi"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(2).Caption = "Tiket Nomer / Nama Passenger"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(3).Caption = "Saldo Masuk Cash (Rp.)"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            ' "#,##" has no required digit, so a zero amount shows as an empty cell, and 1500000
            ' shows with thousands separators.
            .Columns(3).DisplayFormat.FormatString = "#,##"
            .Columns(3).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            ' The footer sum is visible only because ShowFooter is set below; Sisa Saldo gets no
            ' summary.
            .Columns(3).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(3).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(4).Caption = "Saldo Masuk BCA (Rp.)"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(4).DisplayFormat.FormatString = "#,##"
            .Columns(4).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(4).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(4).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(5).Caption = "Saldo Masuk BRI (Rp.)"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(5).DisplayFormat.FormatString = "#,##"
            .Columns(5).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(5).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(5).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(6).Caption = "Saldo Out (Rp.)"
            .Columns(6).OptionsColumn.AllowEdit = False
            .Columns(6).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(6).DisplayFormat.FormatString = "#,##"
            .Columns(6).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(6).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(6).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(7).Caption = "Sisa Saldo (Rp.)"
            .Columns(7).OptionsColumn.AllowEdit = False
            .Columns(7).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(7).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(7).DisplayFormat.FormatString = "#,##"
            .Columns(7).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(7).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(8).Caption = "Note"
            .Columns(8).OptionsColumn.AllowEdit = False
            .Columns(8).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(8).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(8).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .BestFitColumns()
            .OptionsView.ShowFooter = True
            .OptionsView.ShowAutoFilterRow = True
            ' Cell merging is on for the view, but only columns whose AllowMerge is True (date,
            ' ticket, note) merge adjacent equal cells.
            .OptionsView.AllowCellMerge = True
            .OptionsBehavior.AutoExpandAllGroups = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
            ' Turning off auto width keeps the BestFitColumns widths and lets the grid scroll
            ' sideways.
            .OptionsView.ColumnAutoWidth = False

        End With
    End Sub

    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        IsiGrid()
        ' The balance is summed over every agent in sysoffice_agent, regardless of the month or
        ' agent filter.
        txtSisaSaldoAgent.Text = GetSisaSaldoAgent()
    End Sub

    Private Sub SimpleButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton6.Click
        Dim saveFileDlg1 As New SaveFileDialog
        saveFileDlg1.Filter = "Excell Workbook (*.xlsx)|*.xlsx|Excell Workbook 97-2003 (*.xls)|*.xls"
        saveFileDlg1.FilterIndex = 0
        saveFileDlg1.RestoreDirectory = True
        If saveFileDlg1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' The last character picks the format: ".xlsx" ends in x and ".xls" in s; a name with
            ' any other ending writes nothing.
            If saveFileDlg1.FileName.Substring(saveFileDlg1.FileName.Length - 1, 1) = "x" Then
                GridData.ExportToXlsx(saveFileDlg1.FileName)
            ElseIf saveFileDlg1.FileName.Substring(saveFileDlg1.FileName.Length - 1, 1) = "s" Then
                GridData.ExportToXls(saveFileDlg1.FileName)
            End If
        End If
    End Sub

    Private Sub GridView1_RowCellStyle(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles GridView1.RowCellStyle
        ' Any error while styling a cell is skipped, so painting goes on for the remaining cells.
        On Error Resume Next
        Dim View As DevExpress.XtraGrid.Views.Grid.GridView
        View = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        Dim note As String
        ' The note text is read from column 8 by position for whichever cell is being styled.
        note = View.GetRowCellDisplayText(e.RowHandle, View.Columns(8))

        ' Only the note cell is colored; the field is "note" in the query, so the comparison
        ' ignores case.
        If String.Equals(e.Column.FieldName, "Note", StringComparison.OrdinalIgnoreCase) Then
            If note = "SALDO AWAL" Then
                e.Appearance.BackColor = Color.Green
                ' BackColor2 is the second gradient color, blending from the status color into
                ' light grey.
                e.Appearance.BackColor2 = Color.FromArgb(230, 229, 229)
            ElseIf note = "SALDO OUT" Then
                e.Appearance.BackColor = Color.Red
                e.Appearance.BackColor2 = Color.FromArgb(230, 229, 229)
            End If
        End If
    End Sub

    Function GetSisaSaldoAgent() As Decimal
        Dim GetData1 As MySql.Data.MySqlClient.MySqlDataReader
        Dim SisaSaldo As Decimal = 0
        Try
            ' With no agent rows the SUM is NULL, CDec on DBNull throws, the message box shows the
            ' error and 0 is returned.
            sSql = "select sum(saldo) as 'saldo' from sysoffice_agent"
            Dim cmd1 As New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL)
            ' Unlike the adapter, a command reader needs an open connection; the Finally block
            ' closes it even when the read fails.
            ObjKoneksiMySQL.Open()
            GetData1 = cmd1.ExecuteReader

            If GetData1.Read Then
                SisaSaldo = CDec(GetData1.Item(0))
            End If

            GetData1.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        Return SisaSaldo
    End Function

    Private Sub txtSisaSaldoAgent_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSisaSaldoAgent.EditValueChanged
        Dim s As Long

        ' Empty or non-numeric text is left as typed.
        If txtSisaSaldoAgent.Text = "" Or Not IsNumeric(txtSisaSaldoAgent.Text) = True Then
            Exit Sub
        Else
            s = CLng(txtSisaSaldoAgent.Text)
            ' CLng rounds a fractional balance to the nearest even on ties, so 1234567.5 becomes
            ' 1234568 and shows as "1,234,568".
            txtSisaSaldoAgent.Text = Format(s, "##,##0")
            ' Assigning Text moves the caret to the start, so it is put back at the end for
            ' further typing.
            txtSisaSaldoAgent.SelectionStart = Len(txtSisaSaldoAgent.Text)
        End If
    End Sub
End Class
