' Builds a report of passenger counts and net boat and activity amounts, per agent and trip type,
' for a chosen range of departure dates, and can export it to Excel. On load, the sales combo box
' is filled and both date editors are set to today in yyyy-MM-dd form. The print button calls
' IsiGrid, which runs one grouped MySQL query and binds the result. IsiGrid then calls SetGrid,
' which styles the columns by position. The export button writes whatever the grid shows at that
' moment, so IsiGrid must run first to get data.
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraGrid.Columns

Public Class frmlaporanPaxSales

    Private Sub frmlaporanPaxSales_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The combo box lists each distinct non-empty sales name. IsiGrid treats the text "All" as
        ' no sales filter.
        IsiCombobox(cmbSales, "select DISTINCT nama_sales from sysoffice_agent where nama_sales<>''")

        ' Both editors use yyyy-MM-dd because their Text is later passed straight to the query as
        ' the date bounds.
        dtDateDepartFilter.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilter.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepartFilter.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilter.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepartFilter.Properties.Mask.EditMask = "yyyy-MM-dd"
        dtDateDepartFilter.Text = Format(Now(), "yyyy-MM-dd")

        dtDateDepartAkhir.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartAkhir.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepartAkhir.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartAkhir.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepartAkhir.Properties.Mask.EditMask = "yyyy-MM-dd"
        dtDateDepartAkhir.Text = Format(Now(), "yyyy-MM-dd")
    End Sub

    ''' <summary>
    ''' Rebuilds the data set on each call, so running the report again replaces the earlier result.
    ''' </summary>
    Sub IsiGrid()
        objDataSet = New DataSet

        ' Leaves the connection closed so that Fill opens it and closes it again for this one
        ' query.
        ObjKoneksiMySQL.Close()

        ' Excludes rows whose Nationality is 'Bali' or 'Lembongan' and CARGO trips. Each result
        ' row is one agent and trip-type pair with its summed counts and amounts. BETWEEN includes
        ' both the start and end bounds.
        sSql = "SELECT agent, type_trip, SUM(wna_adult) AS 'WNAAdult', SUM(wna_child) AS 'WNAChild', SUM(wni_adult) AS 'WNIAdult', SUM(wni_child) AS 'WNIChild', SUM(nominal_boat) AS 'nominal_boat', SUM(nominal_activity) AS 'nominal_activity' " & _
               "FROM sysoffice_pendapatan " & _
               "WHERE depart_date BETWEEN @tglAwal and @tglAkhir and Nationality not in ('Bali', 'Lembongan') and type_trip <> 'CARGO'"

        If (cmbSales.Text <> "All") Then
            ' Matches the part of agent before the first " - " against that sales person's agents.
            ' For example, "Agent A - Branch 2" is compared as "Agent A".
            sSql = sSql & " and TRIM(SUBSTRING_INDEX(agent,' - ',1)) in (select nama_agent from sysoffice_agent where nama_sales = @namaSales)"
        End If

        ' Sorting by agent and then trip type keeps each agent's rows together in the grid.
        sSql = sSql & " group by agent, type_trip order by agent, type_trip"

        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@tglAwal", dtDateDepartFilter.Text)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@tglAkhir", dtDateDepartAkhir.Text)
        ' The parameter is added only when the SQL text refers to it, so the two "All" checks must
        ' stay in step.
        If (cmbSales.Text <> "All") Then
            objDataAdapter.SelectCommand.Parameters.AddWithValue("@namaSales", cmbSales.Text)
        End If
        objDataAdapter.Fill(objDataSet, "Data")

        ' Binds the first table, which is the only one this Fill creates in the new data set.
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()

        ' SetGrid addresses columns by index 0 to 7, in the same order as the SELECT list.
        ' Reordering the query's columns would give them the wrong captions and formats.
        SetGrid()
    End Sub

    ''' <summary>
    ''' Makes every column read-only and filterable by substring from the auto-filter row. The four
    ''' count columns and the two amount columns get footer sums.
    ''' </summary>
    Sub SetGrid()
        With GridView1
            .Columns(0).Caption = "Agent"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(1).Caption = "Tipe Trip"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(2).Caption = "WNA Adult"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(2).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            ' The footer shows the plain total, such as 42 for the summed WNA adults.
            .Columns(2).SummaryItem.DisplayFormat = "{0}"

            .Columns(3).Caption = "WNA Child"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(3).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(3).SummaryItem.DisplayFormat = "{0}"

            .Columns(4).Caption = "WNI Adult"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(4).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(4).SummaryItem.DisplayFormat = "{0}"

            .Columns(5).Caption = "WNI Child"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(5).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(5).SummaryItem.DisplayFormat = "{0}"

            .Columns(6).Caption = "Net Boat (Rp.)"
            .Columns(6).OptionsColumn.AllowEdit = False
            .Columns(6).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' The custom "#,##" format groups digits, so 1500000 shows as 1,500,000. A value of 0
            ' shows as an empty cell.
            .Columns(6).DisplayFormat.FormatString = "#,##"
            .Columns(6).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(6).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            ' The footer total keeps two decimals, for example "Rp. 1,500,000.00", with separators
            ' taken from the current culture.
            .Columns(6).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(7).Caption = "Net Activity (Rp.)"
            .Columns(7).OptionsColumn.AllowEdit = False
            .Columns(7).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(7).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(7).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(7).DisplayFormat.FormatString = "#,##"
            .Columns(7).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(7).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(7).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(7).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' BestFitColumns sizes columns to their content. Turning off ColumnAutoWidth then
            ' keeps those widths instead of stretching columns to fit the view.
            .BestFitColumns()
            .OptionsView.ShowFooter = True
            .OptionsView.ShowAutoFilterRow = True
            .OptionsView.AllowCellMerge = False
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
            .OptionsView.ColumnAutoWidth = False
        End With
    End Sub

    Private Sub btnCetakForm_Click(sender As Object, e As EventArgs) Handles btnCetakForm.Click
        IsiGrid()
    End Sub

    ''' <summary>
    ''' Exports the grid's current contents to an Excel file at a path the user picks.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim saveFileDialog1 As New SaveFileDialog()

        saveFileDialog1.Filter = "Excell Workbook (*.xlsx)|*.xlsx|Excell Workbook 97-2003 (*.xls)|*.xls"
        saveFileDialog1.FilterIndex = 0
        saveFileDialog1.RestoreDirectory = True

        If saveFileDialog1.ShowDialog() = DialogResult.OK Then
            ' The format is chosen by the last character of the file name. ".xlsx" ends in "x" and
            ' ".xls" ends in "s". A name ending in any other character exports nothing.
            If saveFileDialog1.FileName.Substring(saveFileDialog1.FileName.Length - 1, 1) = "x" Then
                GridData.ExportToXlsx(saveFileDialog1.FileName)
            ElseIf saveFileDialog1.FileName.Substring(saveFileDialog1.FileName.Length - 1, 1) = "s" Then
                GridData.ExportToXls(saveFileDialog1.FileName)
            End If
        End If
    End Sub

End Class
