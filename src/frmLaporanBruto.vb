Imports MySql.Data.MySqlClient
''' <summary>
''' Accounting screen listing gross takings per departure date from view_bruto. It shows either
''' every date or the range between the two date editors, with footer sums, an auto-filter row,
''' grouping and Excel export.
''' </summary>
Public Class frmLaporanBruto

    ''' <summary>
    ''' Both date editors get the yyyy-MM-dd format and today's date before the first query runs.
    ''' </summary>
    Private Sub frmLaporanBruto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' DisplayFormat is the pattern the editor uses while it does not have focus. Setting
        ' FormatType to DateTime on the next line makes the editor read "yyyy-MM-dd" as a date
        ' pattern applied to its value, not as literal text.
        dtDateDepartFilter.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilter.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        ' EditFormat applies while the editor has focus. Keeping it equal to the display pattern
        ' means the text keeps the same shape when focus enters or leaves the editor.
        dtDateDepartFilter.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilter.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        ' The mask limits typing to the same layout: four-digit year, two-digit month, two-digit
        ' day. MySQL reads a string of that shape as a date when it compares it with depart_date.
        dtDateDepartFilter.Properties.Mask.EditMask = "yyyy-MM-dd"
        ' IsiGrid sends the editor text, not its date value, as the SQL parameter, so this must
        ' stay yyyy-MM-dd. Changing the display or edit format here would change the string MySQL
        ' receives.
        dtDateDepartFilter.Text = Format(Now(), "yyyy-MM-dd")

        ' The end editor gets the same display pattern as the start editor, so both ends of the
        ' BETWEEN range look alike on screen.
        dtDateDepartFilterAkhir.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilterAkhir.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        ' Its edit format matches too. Focusing this editor to change the end date shows the same
        ' yyyy-MM-dd text that IsiGrid will read.
        dtDateDepartFilterAkhir.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilterAkhir.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        ' Typed end dates are held to the same layout as the start date, so the two strings sent
        ' to MySQL always share one shape.
        dtDateDepartFilterAkhir.Properties.Mask.EditMask = "yyyy-MM-dd"
        ' Same format as the start date for the same reason: this text becomes @tglAkhir
        ' unchanged.
        dtDateDepartFilterAkhir.Text = Format(Now(), "yyyy-MM-dd")
        ' CKAll starts checked in the designer, so this first load shows every date. The two date
        ' editors only take effect after the box is cleared and Refresh is pressed.
        IsiGrid()
    End Sub
    ''' <summary>
    ''' IsiGrid loads view_bruto into the grid: all rows when CKAll is checked, otherwise those
    ''' whose depart_date falls between the two editor texts.
    ''' </summary>
    Sub IsiGrid()
        ' A new DataSet on each call keeps the previous query's rows out of this one, since Fill
        ' into an existing table adds rows to it.
        objDataSet = New DataSet
        ' With the connection closed, Fill opens it itself and closes it again when done, so
        ' nothing here has to open it.
        ObjKoneksiMySQL.Close()
        ' Checked means no date condition at all; the date editors are ignored in this branch.
        If CKAll.Checked = True Then
            ' Select * returns view_bruto's own columns first, then three computed sums. Each sum
            ' adds the six per-time figures of one collection kind in the same row. For example,
            ' coll_cash values of 100000, 0, 250000, 0, 0 and 50000 give TotalCash 400000. In
            ' MySQL a NULL in any of the six makes that row's sum NULL, and the grid then shows
            ' that cell empty.
            sSql = " Select *, (coll_cash_0830+coll_cash_0930+coll_cash_1230+coll_cash_1330+coll_cash_1600+coll_cash_1700) as 'TotalCash', " & _
                        " (coll_bca_0830+coll_bca_0930+coll_bca_1230+coll_bca_1330+coll_bca_1600+coll_bca_1700) as 'TotalCollBCA', " & _
                        " (coll_bri_0830+coll_bri_0930+coll_bri_1230+coll_bri_1330+coll_bri_1600+coll_bri_1700) as 'TotalCollBCA'" & _
                        " from view_bruto"
        Else
            ' BETWEEN includes both ends, so choosing the same day in both editors returns that
            ' one day's rows.
            sSql = " Select *, (coll_cash_0830+coll_cash_0930+coll_cash_1230+coll_cash_1330+coll_cash_1600+coll_cash_1700) as 'TotalCash', " & _
                        " (coll_bca_0830+coll_bca_0930+coll_bca_1230+coll_bca_1330+coll_bca_1600+coll_bca_1700) as 'TotalCollBCA', " & _
                        " (coll_bri_0830+coll_bri_0930+coll_bri_1230+coll_bri_1330+coll_bri_1600+coll_bri_1700) as 'TotalCollBCA'" & _
                        " from view_bruto where depart_date between @tglAwal and @tglAkhir"
        End If

        ' A new adapter per call gives a fresh SelectCommand with an empty parameter list. The two
        ' AddWithValue calls below therefore never meet the same names left over from an earlier
        ' refresh.
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        ' Both parameters are added whatever the branch. The all-dates query has no placeholders,
        ' so there they have no effect.
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@tglAwal", dtDateDepartFilter.Text)
        ' AddWithValue sends the editor text as a string, which MySQL compares with depart_date as
        ' a date. If the end text is earlier than the start text, BETWEEN matches no row. The grid
        ' then binds an empty table and every footer sum shows Rp. 0.00.
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@tglAkhir", dtDateDepartFilterAkhir.Text)
        ' Fill creates the "Data" table with one column per select-list item, in select-list
        ' order, and SetGrid depends on that order. If the query fails, for example on a lost
        ' connection, the exception leaves IsiGrid here, before the grid is rebound, so the grid
        ' keeps showing the previous rows.
        objDataAdapter.Fill(objDataSet, "Data")
        ' Tables(0) is the "Data" table just filled, because the DataSet was created empty at the
        ' start of this call.
        GridData.DataSource = objDataSet.Tables(0)
        ' Close on a connection that is already closed does nothing. This line leaves
        ' ObjKoneksiMySQL closed whether Fill opened it or found it closed.
        ObjKoneksiMySQL.Close()
        ' SetGrid runs after every bind, so captions, formats and summaries are applied again on
        ' each refresh.
        SetGrid()
    End Sub

    ''' <summary>
    ''' SetGrid addresses every column by position, not by name, so it depends on the column order
    ''' of the bound table. Column 0 is the depart date, columns 1 to 48 hold eight figures for each
    ''' of six sailing times, and 49 to 51 carry totals. Within one sailing time the order is Coll
    ''' Cash, Coll BCA, Coll BRI, DP Cash, DP BCA, DP BRI, Account, Fee, so a figure sits at 1 + 8 ×
    ''' slot + kind. For example, Fee at the third time (slot 2, kind 7) is 1 + 16 + 7 = 24. Adding
    ''' or reordering a column in view_bruto shifts every caption after it.
    ''' </summary>
    Sub SetGrid()
        Dim GB1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Dim GB2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Dim GB3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()

        ' Columns(n) indexes the columns the grid built from the bound table, so each index below
        ' is the nth select-list item: view_bruto's own columns first, then the three sums the
        ' query appends.
        With BandedGridView1

            ' Only this column keeps AllowMerge on. With AllowCellMerge set below, adjacent rows
            ' that share a depart date show it in one merged cell.
            .Columns(0).Caption = "Depart Date"
            ' AllowEdit False makes this column's cells read-only, so what is shown is what the
            ' query returned.
            .Columns(0).OptionsColumn.AllowEdit = False
            ' Contains lets a partial entry in the auto-filter row match, rather than requiring
            ' the whole value.
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            ' Centering is set on the header appearance only. The cell values keep their own
            ' alignment.
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            ' First figure of the first block: Coll Cash at 08:30 is slot 0, kind 0, so 1 + 8 × 0
            ' + 0 = 1. The caption is only a label. The value shown is whatever view_bruto returns
            ' as its second column.
            .Columns(1).Caption = "Coll Cash 08:30"
            ' Every numeric column repeats these same fourteen settings, and only the index and
            ' caption differ. A change meant for all figures has to be made in each of the 51
            ' numeric blocks.
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            ' Each numeric column sets AllowMerge, SummaryType and the footer format twice. The
            ' later assignment wins, so merge ends up off and the footer shows "Rp. {0:n2}", not
            ' "{0}". Any edit has to go on the later lines to take effect.
            .Columns(1).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(1).SummaryItem.DisplayFormat = "{0}"
            ' "#,##" groups thousands and drops decimals, so 1500000 shows as 1,500,000 with the
            ' current culture's separator. A zero cell shows empty, because "#" prints no digit
            ' for zero.
            .Columns(1).DisplayFormat.FormatString = "#,##"
            ' Custom makes the grid apply "#,##" as a .NET custom numeric pattern to the cell
            ' value. It rounds to whole units, so 1234.6 shows as 1,235 and 999 as 999.
            .Columns(1).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(1).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            ' The footer sum uses n2, so a 1500000 total reads "Rp. 1,500,000.00" under an English
            ' culture. Cells and footers therefore differ in decimals.
            .Columns(1).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Coll BCA at 08:30 is kind 1 of slot 0: 1 + 0 + 1 = 2. Its footer sums column 2 over
            ' the rows that currently pass the auto-filter row, not over every row the query
            ' returned.
            .Columns(2).Caption = "Coll BCA 08:30"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(2).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(2).SummaryItem.DisplayFormat = "{0}"
            .Columns(2).DisplayFormat.FormatString = "#,##"
            .Columns(2).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(2).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(2).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Coll BRI 08:30, kind 2: 1 + 0 + 2 = 3. With Contains as the filter condition, typing
            ' 50 in this column's filter cell keeps rows whose value contains those digits, such
            ' as 50000 or 150000.
            .Columns(3).Caption = "Coll BRI 08:30"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(3).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(3).SummaryItem.DisplayFormat = "{0}"
            .Columns(3).DisplayFormat.FormatString = "#,##"
            .Columns(3).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(3).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(3).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' DP Cash opens the second half of the block: kind 3 gives 1 + 0 + 3 = 4. The query
            ' computes no total for DP figures; only the Coll figures are summed across times.
            .Columns(4).Caption = "DP Cash 08:30"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(4).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(4).SummaryItem.DisplayFormat = "{0}"
            .Columns(4).DisplayFormat.FormatString = "#,##"
            .Columns(4).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(4).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(4).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' DP BCA 08:30, kind 4: 1 + 0 + 4 = 5. Like every numeric column, its footer is a sum
            ' the grid computes itself, not a value from MySQL, so it changes as soon as the
            ' filter row changes the rows it covers.
            .Columns(5).Caption = "DP BCA 08:30"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(5).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(5).SummaryItem.DisplayFormat = "{0}"
            .Columns(5).DisplayFormat.FormatString = "#,##"
            .Columns(5).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(5).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(5).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' DP BRI 08:30, kind 5: 1 + 0 + 5 = 6. The two BRI figures of a block are always three
            ' columns apart, at 3 + 8 × slot and 6 + 8 × slot.
            .Columns(6).Caption = "DP BRI 08:30"
            .Columns(6).OptionsColumn.AllowEdit = False
            .Columns(6).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(6).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(6).SummaryItem.DisplayFormat = "{0}"
            .Columns(6).DisplayFormat.FormatString = "#,##"
            .Columns(6).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(6).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(6).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Account at 08:30 is kind 6: 1 + 0 + 6 = 7. Account and Fee close each block, and
            ' neither gets a total column from the query.
            .Columns(7).Caption = "Account 08:30"
            .Columns(7).OptionsColumn.AllowEdit = False
            .Columns(7).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(7).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(7).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(7).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(7).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(7).SummaryItem.DisplayFormat = "{0}"
            .Columns(7).DisplayFormat.FormatString = "#,##"
            .Columns(7).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(7).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(7).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(7).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Fee 08:30 is kind 7: 1 + 0 + 7 = 8, the last figure of slot 0. The next block starts
            ' at 1 + 8 × 1 = 9, so the six blocks begin at 1, 9, 17, 25, 33 and 41.
            .Columns(8).Caption = "Fee 08:30"
            .Columns(8).OptionsColumn.AllowEdit = False
            .Columns(8).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(8).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(8).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(8).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(8).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(8).SummaryItem.DisplayFormat = "{0}"
            .Columns(8).DisplayFormat.FormatString = "#,##"
            .Columns(8).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(8).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(8).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(8).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Second block, 09:30, slot 1: Coll Cash is at 1 + 8 + 0 = 9. If view_bruto keeps the
            ' order the captions assume, this value feeds TotalCash together with columns 1, 17,
            ' 25, 33 and 41.
            .Columns(9).Caption = "Coll Cash 09:30"
            .Columns(9).OptionsColumn.AllowEdit = False
            .Columns(9).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(9).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(9).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(9).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(9).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(9).SummaryItem.DisplayFormat = "{0}"
            .Columns(9).DisplayFormat.FormatString = "#,##"
            .Columns(9).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(9).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(9).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(9).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Coll BCA 09:30: 1 + 8 + 1 = 10. Because merging ends up off, two consecutive rows
            ' holding the same amount here still show two separate cells, unlike Depart Date.
            .Columns(10).Caption = "Coll BCA 09:30"
            .Columns(10).OptionsColumn.AllowEdit = False
            .Columns(10).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(10).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(10).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(10).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(10).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(10).SummaryItem.DisplayFormat = "{0}"
            .Columns(10).DisplayFormat.FormatString = "#,##"
            .Columns(10).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(10).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(10).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(10).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Coll BRI 09:30: 1 + 8 + 2 = 11. Columns 1 to 3 and 9 to 11 hold the Coll figures of
            ' the first two times; the DP, Account and Fee figures between them belong to no
            ' computed total.
            .Columns(11).Caption = "Coll BRI 09:30"
            .Columns(11).OptionsColumn.AllowEdit = False
            .Columns(11).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(11).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(11).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(11).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(11).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(11).SummaryItem.DisplayFormat = "{0}"
            .Columns(11).DisplayFormat.FormatString = "#,##"
            .Columns(11).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(11).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(11).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(11).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' DP Cash 09:30: 1 + 8 + 3 = 12. Its footer uses the same n2 pattern as every other
            ' numeric column, so all 51 footers show two decimals.
            .Columns(12).Caption = "DP Cash 09:30"
            .Columns(12).OptionsColumn.AllowEdit = False
            .Columns(12).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(12).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(12).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(12).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(12).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(12).SummaryItem.DisplayFormat = "{0}"
            .Columns(12).DisplayFormat.FormatString = "#,##"
            .Columns(12).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(12).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(12).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(12).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' DP BCA 09:30: 1 + 8 + 4 = 13.
            .Columns(13).Caption = "DP BCA 09:30"
            .Columns(13).OptionsColumn.AllowEdit = False
            .Columns(13).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(13).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(13).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(13).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(13).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(13).SummaryItem.DisplayFormat = "{0}"
            .Columns(13).DisplayFormat.FormatString = "#,##"
            .Columns(13).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(13).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(13).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(13).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' DP BRI 09:30: 1 + 8 + 5 = 14, three columns after Coll BRI 09:30 at 11.
            .Columns(14).Caption = "DP BRI 09:30"
            .Columns(14).OptionsColumn.AllowEdit = False
            .Columns(14).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(14).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(14).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(14).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(14).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(14).SummaryItem.DisplayFormat = "{0}"
            .Columns(14).DisplayFormat.FormatString = "#,##"
            .Columns(14).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(14).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(14).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(14).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Account 09:30: 1 + 8 + 6 = 15.
            .Columns(15).Caption = "Account 09:30"
            .Columns(15).OptionsColumn.AllowEdit = False
            .Columns(15).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(15).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(15).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(15).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(15).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(15).SummaryItem.DisplayFormat = "{0}"
            .Columns(15).DisplayFormat.FormatString = "#,##"
            .Columns(15).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(15).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(15).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(15).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Fee 09:30 ends slot 1 at 1 + 8 + 7 = 16.
            .Columns(16).Caption = "Fee 09:30"
            .Columns(16).OptionsColumn.AllowEdit = False
            .Columns(16).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(16).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(16).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(16).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(16).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(16).SummaryItem.DisplayFormat = "{0}"
            .Columns(16).DisplayFormat.FormatString = "#,##"
            .Columns(16).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(16).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(16).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(16).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Third block, 12:30, slot 2: Coll Cash is at 1 + 16 + 0 = 17. A view_bruto column
            ' added before 16 would shift values one place right and put the Fee 09:30 value under
            ' this caption.
            .Columns(17).Caption = "Coll Cash 12:30"
            .Columns(17).OptionsColumn.AllowEdit = False
            .Columns(17).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(17).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(17).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(17).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(17).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(17).SummaryItem.DisplayFormat = "{0}"
            .Columns(17).DisplayFormat.FormatString = "#,##"
            .Columns(17).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(17).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(17).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(17).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Coll BCA 12:30: 1 + 16 + 1 = 18. Under an Indonesian culture, "#,##" uses a dot for
            ' thousands, so 1500000 shows as 1.500.000.
            .Columns(18).Caption = "Coll BCA 12:30"
            .Columns(18).OptionsColumn.AllowEdit = False
            .Columns(18).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(18).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(18).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(18).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(18).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(18).SummaryItem.DisplayFormat = "{0}"
            .Columns(18).DisplayFormat.FormatString = "#,##"
            .Columns(18).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(18).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(18).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(18).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Coll BRI 12:30: 1 + 16 + 2 = 19. Under an Indonesian culture its footer reads "Rp.
            ' 1.500.000,00" for a 1500000 total, since n2 follows that culture's separators.
            .Columns(19).Caption = "Coll BRI 12:30"
            .Columns(19).OptionsColumn.AllowEdit = False
            .Columns(19).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(19).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(19).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(19).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(19).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(19).SummaryItem.DisplayFormat = "{0}"
            .Columns(19).DisplayFormat.FormatString = "#,##"
            .Columns(19).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(19).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(19).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(19).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' DP Cash 12:30: 1 + 16 + 3 = 20. If every row holds zero here, each cell is blank
            ' while the footer reads Rp. 0.00, because n2 prints a zero and "#,##" does not.
            .Columns(20).Caption = "DP Cash 12:30"
            .Columns(20).OptionsColumn.AllowEdit = False
            .Columns(20).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(20).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(20).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(20).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(20).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(20).SummaryItem.DisplayFormat = "{0}"
            .Columns(20).DisplayFormat.FormatString = "#,##"
            .Columns(20).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(20).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(20).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(20).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' DP BCA 12:30: 1 + 16 + 4 = 21. Negative values keep their sign in both formats, so
            ' -2500 shows as -2,500 in the cell.
            .Columns(21).Caption = "DP BCA 12:30"
            .Columns(21).OptionsColumn.AllowEdit = False
            .Columns(21).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(21).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(21).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(21).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(21).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(21).SummaryItem.DisplayFormat = "{0}"
            .Columns(21).DisplayFormat.FormatString = "#,##"
            .Columns(21).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(21).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(21).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(21).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' DP BRI 12:30: 1 + 16 + 5 = 22. The rounding in "#,##" only affects display; the
            ' footer adds the unrounded values. Two cells of 0.6 each show 1 and 1, while the
            ' footer shows Rp. 1.20.
            .Columns(22).Caption = "DP BRI 12:30"
            .Columns(22).OptionsColumn.AllowEdit = False
            .Columns(22).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(22).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(22).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(22).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(22).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(22).SummaryItem.DisplayFormat = "{0}"
            .Columns(22).DisplayFormat.FormatString = "#,##"
            .Columns(22).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(22).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(22).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(22).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Account 12:30: 1 + 16 + 6 = 23. Typing in its filter cell narrows every footer on
            ' the grid at once, because all footers sum the same filtered set of rows.
            .Columns(23).Caption = "Account 12:30"
            .Columns(23).OptionsColumn.AllowEdit = False
            .Columns(23).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(23).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(23).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(23).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(23).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(23).SummaryItem.DisplayFormat = "{0}"
            .Columns(23).DisplayFormat.FormatString = "#,##"
            .Columns(23).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(23).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(23).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(23).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Fee 12:30: 1 + 16 + 7 = 24, the last column of slot 2, so slot 3 starts at 25.
            .Columns(24).Caption = "Fee 12:30"
            .Columns(24).OptionsColumn.AllowEdit = False
            .Columns(24).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(24).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(24).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(24).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(24).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(24).SummaryItem.DisplayFormat = "{0}"
            .Columns(24).DisplayFormat.FormatString = "#,##"
            .Columns(24).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(24).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(24).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(24).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Fourth block, 13:30, slot 3: Coll Cash is at 1 + 24 + 0 = 25. The time in a caption
            ' comes only from this string; the 13:30 label stays here even if the column at 25
            ' holds another time's data.
            .Columns(25).Caption = "Coll Cash 13:30"
            .Columns(25).OptionsColumn.AllowEdit = False
            .Columns(25).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(25).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(25).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(25).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(25).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(25).SummaryItem.DisplayFormat = "{0}"
            .Columns(25).DisplayFormat.FormatString = "#,##"
            .Columns(25).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(25).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(25).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(25).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Coll BCA 13:30: 1 + 24 + 1 = 26. If the view keeps the order the captions assume, it
            ' is one of the six figures whose row values make up the total at index 50.
            .Columns(26).Caption = "Coll BCA 13:30"
            .Columns(26).OptionsColumn.AllowEdit = False
            .Columns(26).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(26).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(26).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(26).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(26).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(26).SummaryItem.DisplayFormat = "{0}"
            .Columns(26).DisplayFormat.FormatString = "#,##"
            .Columns(26).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(26).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(26).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(26).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Coll BRI 13:30: 1 + 24 + 2 = 27. Sorting by clicking this header reorders the rows
            ' but leaves the footer unchanged, since a sum does not depend on row order.
            .Columns(27).Caption = "Coll BRI 13:30"
            .Columns(27).OptionsColumn.AllowEdit = False
            .Columns(27).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(27).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(27).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(27).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(27).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(27).SummaryItem.DisplayFormat = "{0}"
            .Columns(27).DisplayFormat.FormatString = "#,##"
            .Columns(27).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(27).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(27).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(27).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' DP Cash 13:30: 1 + 24 + 3 = 28. The data cells are read-only, but the auto-filter
            ' row still accepts typing, because that row is a filter editor rather than a data
            ' cell.
            .Columns(28).Caption = "DP Cash 13:30"
            .Columns(28).OptionsColumn.AllowEdit = False
            .Columns(28).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(28).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(28).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(28).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(28).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(28).SummaryItem.DisplayFormat = "{0}"
            .Columns(28).DisplayFormat.FormatString = "#,##"
            .Columns(28).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(28).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(28).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(28).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' DP BCA 13:30: 1 + 24 + 4 = 29.
            .Columns(29).Caption = "DP BCA 13:30"
            .Columns(29).OptionsColumn.AllowEdit = False
            .Columns(29).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(29).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(29).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(29).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(29).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(29).SummaryItem.DisplayFormat = "{0}"
            .Columns(29).DisplayFormat.FormatString = "#,##"
            .Columns(29).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(29).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(29).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(29).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' DP BRI 13:30: 1 + 24 + 5 = 30.
            .Columns(30).Caption = "DP BRI 13:30"
            .Columns(30).OptionsColumn.AllowEdit = False
            .Columns(30).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(30).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(30).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(30).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(30).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(30).SummaryItem.DisplayFormat = "{0}"
            .Columns(30).DisplayFormat.FormatString = "#,##"
            .Columns(30).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(30).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(30).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(30).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Account 13:30: 1 + 24 + 6 = 31.
            .Columns(31).Caption = "Account 13:30"
            .Columns(31).OptionsColumn.AllowEdit = False
            .Columns(31).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(31).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(31).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(31).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(31).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(31).SummaryItem.DisplayFormat = "{0}"
            .Columns(31).DisplayFormat.FormatString = "#,##"
            .Columns(31).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(31).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(31).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(31).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Fee 13:30 closes slot 3 at 1 + 24 + 7 = 32, which is 8 × 4, the end of four full
            ' blocks.
            .Columns(32).Caption = "Fee 13:30"
            .Columns(32).OptionsColumn.AllowEdit = False
            .Columns(32).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(32).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(32).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(32).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(32).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(32).SummaryItem.DisplayFormat = "{0}"
            .Columns(32).DisplayFormat.FormatString = "#,##"
            .Columns(32).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(32).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(32).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(32).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Fifth block, 16:00, slot 4: Coll Cash is at 1 + 32 + 0 = 33. The caption's time
            ' jumps from 13:30 to 16:00 here, matching the 1600 suffix of coll_cash_1600 in the
            ' query.
            .Columns(33).Caption = "Coll Cash 16:00"
            .Columns(33).OptionsColumn.AllowEdit = False
            .Columns(33).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(33).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(33).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(33).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(33).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(33).SummaryItem.DisplayFormat = "{0}"
            .Columns(33).DisplayFormat.FormatString = "#,##"
            .Columns(33).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(33).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(33).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(33).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Coll BCA 16:00: 1 + 32 + 1 = 34. If the view keeps this order, column 50's row value
            ' is this figure plus the Coll BCA figures at 2, 10, 18, 26 and 42.
            .Columns(34).Caption = "Coll BCA 16:00"
            .Columns(34).OptionsColumn.AllowEdit = False
            .Columns(34).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(34).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(34).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(34).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(34).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(34).SummaryItem.DisplayFormat = "{0}"
            .Columns(34).DisplayFormat.FormatString = "#,##"
            .Columns(34).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(34).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(34).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(34).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Coll BRI 16:00: 1 + 32 + 2 = 35. It is one of the six figures the third computed sum
            ' adds, along with 3, 11, 19, 27 and 43.
            .Columns(35).Caption = "Coll BRI 16:00"
            .Columns(35).OptionsColumn.AllowEdit = False
            .Columns(35).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(35).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(35).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(35).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(35).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(35).SummaryItem.DisplayFormat = "{0}"
            .Columns(35).DisplayFormat.FormatString = "#,##"
            .Columns(35).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(35).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(35).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(35).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' DP Cash 16:00: 1 + 32 + 3 = 36. The DP Cash columns are 4, 12, 20, 28, 36 and 44,
            ' each eight apart.
            .Columns(36).Caption = "DP Cash 16:00"
            .Columns(36).OptionsColumn.AllowEdit = False
            .Columns(36).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(36).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(36).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(36).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(36).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(36).SummaryItem.DisplayFormat = "{0}"
            .Columns(36).DisplayFormat.FormatString = "#,##"
            .Columns(36).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(36).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(36).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(36).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' DP BCA 16:00: 1 + 32 + 4 = 37. With two rows of 250000 and 0, the footer shows Rp.
            ' 250,000.00 under an English culture, while the second cell is blank.
            .Columns(37).Caption = "DP BCA 16:00"
            .Columns(37).OptionsColumn.AllowEdit = False
            .Columns(37).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(37).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(37).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(37).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(37).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(37).SummaryItem.DisplayFormat = "{0}"
            .Columns(37).DisplayFormat.FormatString = "#,##"
            .Columns(37).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(37).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(37).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(37).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' DP BRI 16:00: 1 + 32 + 5 = 38.
            .Columns(38).Caption = "DP BRI 16:00"
            .Columns(38).OptionsColumn.AllowEdit = False
            .Columns(38).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(38).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(38).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(38).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(38).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(38).SummaryItem.DisplayFormat = "{0}"
            .Columns(38).DisplayFormat.FormatString = "#,##"
            .Columns(38).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(38).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(38).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(38).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Account 16:00: 1 + 32 + 6 = 39. The Account columns are 7, 15, 23, 31, 39 and 47.
            .Columns(39).Caption = "Account 16:00"
            .Columns(39).OptionsColumn.AllowEdit = False
            .Columns(39).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(39).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(39).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(39).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(39).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(39).SummaryItem.DisplayFormat = "{0}"
            .Columns(39).DisplayFormat.FormatString = "#,##"
            .Columns(39).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(39).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(39).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(39).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Fee 16:00: 1 + 32 + 7 = 40. The Fee columns are 8, 16, 24, 32, 40 and 48, always the
            ' last of each block.
            .Columns(40).Caption = "Fee 16:00"
            .Columns(40).OptionsColumn.AllowEdit = False
            .Columns(40).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(40).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(40).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(40).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(40).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(40).SummaryItem.DisplayFormat = "{0}"
            .Columns(40).DisplayFormat.FormatString = "#,##"
            .Columns(40).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(40).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(40).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(40).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Last block, 17:00, slot 5: Coll Cash is at 1 + 40 + 0 = 41. This is the sixth Coll
            ' Cash index, so with the assumed order a row's TotalCash equals columns 1, 9, 17, 25,
            ' 33 and 41 added together.
            .Columns(41).Caption = "Coll Cash 17:00"
            .Columns(41).OptionsColumn.AllowEdit = False
            .Columns(41).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(41).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(41).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(41).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(41).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(41).SummaryItem.DisplayFormat = "{0}"
            .Columns(41).DisplayFormat.FormatString = "#,##"
            .Columns(41).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(41).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(41).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(41).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Coll BCA 17:00: 1 + 40 + 1 = 42, the last of the six Coll BCA indexes listed for
            ' column 50.
            .Columns(42).Caption = "Coll BCA 17:00"
            .Columns(42).OptionsColumn.AllowEdit = False
            .Columns(42).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(42).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(42).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(42).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(42).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(42).SummaryItem.DisplayFormat = "{0}"
            .Columns(42).DisplayFormat.FormatString = "#,##"
            .Columns(42).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(42).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(42).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(42).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Coll BRI 17:00: 1 + 40 + 2 = 43, the last Coll BRI index feeding the sum at 51.
            .Columns(43).Caption = "Coll BRI 17:00"
            .Columns(43).OptionsColumn.AllowEdit = False
            .Columns(43).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(43).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(43).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(43).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(43).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(43).SummaryItem.DisplayFormat = "{0}"
            .Columns(43).DisplayFormat.FormatString = "#,##"
            .Columns(43).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(43).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(43).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(43).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' DP Cash 17:00: 1 + 40 + 3 = 44. Changing this caption changes only the header text,
            ' not the query or the value shown.
            .Columns(44).Caption = "DP Cash 17:00"
            .Columns(44).OptionsColumn.AllowEdit = False
            .Columns(44).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(44).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(44).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(44).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(44).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(44).SummaryItem.DisplayFormat = "{0}"
            .Columns(44).DisplayFormat.FormatString = "#,##"
            .Columns(44).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(44).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(44).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(44).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' DP BCA 17:00: 1 + 40 + 4 = 45.
            .Columns(45).Caption = "DP BCA 17:00"
            .Columns(45).OptionsColumn.AllowEdit = False
            .Columns(45).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(45).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(45).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(45).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(45).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(45).SummaryItem.DisplayFormat = "{0}"
            .Columns(45).DisplayFormat.FormatString = "#,##"
            .Columns(45).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(45).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(45).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(45).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' DP BRI 17:00: 1 + 40 + 5 = 46.
            .Columns(46).Caption = "DP BRI 17:00"
            .Columns(46).OptionsColumn.AllowEdit = False
            .Columns(46).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(46).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(46).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(46).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(46).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(46).SummaryItem.DisplayFormat = "{0}"
            .Columns(46).DisplayFormat.FormatString = "#,##"
            .Columns(46).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(46).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(46).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(46).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Account 17:00: 1 + 40 + 6 = 47.
            .Columns(47).Caption = "Account 17:00"
            .Columns(47).OptionsColumn.AllowEdit = False
            .Columns(47).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(47).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(47).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(47).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(47).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(47).SummaryItem.DisplayFormat = "{0}"
            .Columns(47).DisplayFormat.FormatString = "#,##"
            .Columns(47).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(47).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(47).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(47).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Fee 17:00: 1 + 40 + 7 = 48, the last of view_bruto's own columns. These 48 figures
            ' plus Depart Date make the 49 columns that the total captions below rely on.
            .Columns(48).Caption = "Fee 17:00"
            .Columns(48).OptionsColumn.AllowEdit = False
            .Columns(48).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(48).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(48).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(48).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(48).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(48).SummaryItem.DisplayFormat = "{0}"
            .Columns(48).DisplayFormat.FormatString = "#,##"
            .Columns(48).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(48).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(48).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(48).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' These three captions cover the total columns the query adds after view_bruto's own,
            ' so view_bruto must supply exactly 49 columns for them to land here.
            .Columns(49).Caption = "Total Cash (Rp.)"
            ' TotalCash is computed per row by MySQL, while its footer is the grid's sum of those
            ' row values. When no figure is NULL and the view order matches, the footer equals the
            ' sum of the six Coll Cash footers. For example, rows with TotalCash 400000 and 100000
            ' give Rp. 500,000.00.
            .Columns(49).OptionsColumn.AllowEdit = False
            .Columns(49).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(49).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(49).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(49).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(49).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(49).SummaryItem.DisplayFormat = "{0}"
            .Columns(49).DisplayFormat.FormatString = "#,##"
            .Columns(49).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(49).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(49).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(49).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Total Coll BCA at 50 holds the second computed sum. Its cells use "#,##", so a row
            ' total of 1234567 reads 1,234,567 under an English culture.
            .Columns(50).Caption = "Total Coll BCA (Rp.)"
            .Columns(50).OptionsColumn.AllowEdit = False
            .Columns(50).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(50).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(50).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(50).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(50).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(50).SummaryItem.DisplayFormat = "{0}"
            .Columns(50).DisplayFormat.FormatString = "#,##"
            .Columns(50).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(50).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(50).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(50).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Index 51 gets the third computed expression, the six coll_bri figures added per row.
            ' The caption is placed by position alone, whatever name that column carries in the
            ' data table.
            .Columns(51).Caption = "Total Coll BRI (Rp.)"
            .Columns(51).OptionsColumn.AllowEdit = False
            .Columns(51).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(51).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(51).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(51).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(51).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(51).SummaryItem.DisplayFormat = "{0}"
            .Columns(51).DisplayFormat.FormatString = "#,##"
            .Columns(51).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(51).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(51).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            ' This is the last column configured. BestFitColumns, run right after the With block,
            ' sizes each column to its caption or its widest formatted cell among the loaded rows,
            ' which is why captions and formats are set first.
            .Columns(51).SummaryItem.DisplayFormat = "Rp. {0:n2}"

        End With

        'autofit semua ukuran kolom
        BandedGridView1.BestFitColumns()

        '------------------------ grid option-------------------- 
        'Menampilkan Footer summary
        BandedGridView1.OptionsView.ShowFooter = True

        'Menampilkan AutoFilterRow
        BandedGridView1.OptionsView.ShowAutoFilterRow = True

        ' Merging applies only to columns whose AllowMerge is True, which after the settings above
        ' is only Depart Date.
        BandedGridView1.OptionsView.AllowCellMerge = True
        ' The group panel shows this Indonesian prompt, asking the user to drag a column header
        ' there to group by it. The prompt shows while no column is grouped. Dragging Depart Date
        ' there gathers the rows into one group per date.
        BandedGridView1.GroupPanelText = ("Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut.")

        'Menonaktifkan resize kolom secara otomatis
        BandedGridView1.OptionsView.ColumnAutoWidth = False

        'Menonaktifkan Ganti Parent Kolom dan ganti posisi
        BandedGridView1.OptionsCustomization.AllowChangeColumnParent = False
        '----------------------------------------------

    End Sub

    ''' <summary>
    ''' Exports the grid to an Excel file in the format that matches the chosen file name.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        ' A new dialog on each click starts without the previous click's file name, so the user
        ' picks a target every time.
        Dim saveDialog As New SaveFileDialog()
        ' Each filter entry is a description and a pattern separated by a bar, giving two entries:
        ' the first for .xlsx and the second for .xls.
        saveDialog.Filter = "Excell Workbook (*.xlsx)|*.xlsx|Excell Workbook 97-2003 (*.xls)|*.xls"
        saveDialog.FilterIndex = 0
        ' RestoreDirectory puts the process's current directory back after the dialog closes, so
        ' browsing to another folder does not move relative paths used later.
        saveDialog.RestoreDirectory = True
        ' ShowDialog waits until the dialog closes. Cancel, or closing the dialog, returns
        ' something other than OK, and nothing is exported.
        If saveDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The export format is picked from the last character of the chosen name: ".xlsx" ends
            ' in "x", ".xls" ends in "s". The dialog appends the selected filter's extension when
            ' the name has none. A name typed with any other ending matches neither branch and
            ' writes no file.
            If saveDialog.FileName.Substring(saveDialog.FileName.Length - 1, 1) = "x" Then
                ' The dialog asks before an existing file is chosen as the target, since
                ' OverwritePrompt defaults to true. The export then writes the grid view, with its
                ' captions as column headings.
                GridData.ExportToXlsx(saveDialog.FileName)
            ElseIf saveDialog.FileName.Substring(saveDialog.FileName.Length - 1, 1) = "s" Then
                ' The 97-2003 format holds at most 65,536 rows per sheet, a limit the .xlsx branch
                ' does not share at that size.
                GridData.ExportToXls(saveDialog.FileName)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Refresh reruns the query with the current checkbox state and editor dates, then reapplies
    ''' the grid settings.
    ''' </summary>
    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        ' Each click runs a fresh query, so rows changed in view_bruto since the last load appear
        ' without reopening the form.
        IsiGrid()

    End Sub
End Class
