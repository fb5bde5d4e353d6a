Public Class frmProsesUlangAcc

    ''' <summary>
    ''' Sets up the start and end editors the same way so each editor's Text is a yyyy-MM-dd string.
    ''' Every query in this form passes that Text unchanged as a parameter, so the pattern set here
    ''' is the form the database receives.
    ''' </summary>
    Private Sub frmProsesUlangAcc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'TglMulai
        dtDateDepartFilter.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilter.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepartFilter.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilter.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        ' The mask limits typed input to the year-month-day layout, so a partial or differently
        ' ordered date cannot reach the queries as the start bound.
        dtDateDepartFilter.Properties.Mask.EditMask = "yyyy-MM-dd"
        ' Defaults the start bound to today, written in the same pattern the mask expects.
        dtDateDepartFilter.Text = Format(Now, "yyyy-MM-dd")

        'Akhir
        dtDateDepartFilterAkhir.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilterAkhir.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepartFilterAkhir.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilterAkhir.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepartFilterAkhir.Properties.Mask.EditMask = "yyyy-MM-dd"
        ' With both bounds on today, the first load or reprocess covers a single day, because
        ' BETWEEN includes both ends.
        dtDateDepartFilterAkhir.Text = Format(Now, "yyyy-MM-dd")

    End Sub
    ''' <summary>
    ''' Reloads the grid for the current range. It is called from the refresh button and again at
    ''' the end of a successful reprocess run, so the grid always shows what the table holds after
    ''' that run.
    ''' </summary>
    Public Sub IsiGrid()
        ' A new DataSet on each call means the earlier result is dropped rather than merged, so
        ' repeated refreshes never stack rows.
        objDataSet = New DataSet
        ' Fill opens a closed connection itself and closes it again afterwards, so closing first
        ' leaves the adapter to manage the connection for this load.
        ObjKoneksiMySQL.Close()

        ' Select * makes column order follow the table definition, and SetGrid styles columns by
        ' position 0 to 49. Adding or reordering table columns therefore shifts every caption and
        ' format after the change.
        sSql = "Select * from sysoffice_pendapatan"
        ' BETWEEN is inclusive on both sides, so departures on the start date and on the end date
        ' are both listed. If the start is later than the end, no rows match and the grid is
        ' empty.
        sSql = sSql & "  where depart_date between @tglAwal and @tglAkhir"

        ' Sorting by date and then time keeps rows for the same departure date next to each other.
        ' That lets the merge-enabled leading columns line up repeated values.
        sSql = sSql & " order by depart_date, depart_time"

        objDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        ' The editor's Text string is passed as the parameter value, so the comparison with
        ' depart_date uses the yyyy-MM-dd text set up in the Load handler.
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@tglAwal", dtDateDepartFilter.Text)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@tglAkhir", dtDateDepartFilterAkhir.Text)
        ' The DataSet was created empty just above, so the "Data" table that Fill adds is the only
        ' table and is Tables(0) on the next line.
        objDataAdapter.Fill(objDataSet, "Data")
        ' Binding is what makes GridView1 create its columns from the table; before this point
        ' SetGrid would have no columns to index.
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()

        ' SetGrid has to run after every rebind, because the grid builds its columns again from
        ' the new table.
        SetGrid()
    End Sub

    ''' <summary>
    ''' Styles the bound columns by index. It relies on the table supplying at least 50 columns in
    ''' this fixed order: an id, descriptive columns, passenger counts, money columns, invoice and
    ''' payment details, and three trailing hidden columns. Every column is read-only and filters
    ''' with Contains in the auto-filter row. Count and money columns add a Sum footer.
    ''' </summary>
    Public Sub SetGrid()
        With GridView1
            ' Column 0 is the row id; it stays bound but hidden so it takes no room in the view.
            .Columns(0).Caption = "ID"
            .Columns(0).Visible = False


            ' Descriptive columns allow cell merging, so adjacent rows with the same value can be
            ' shown as one cell.
            .Columns(1).Caption = "Depart Date"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' MinWidth keeps the date at least 75 pixels wide even when BestFitColumns would size
            ' it narrower.
            .Columns(1).MinWidth = 75

            ' Same read-only, Contains-filter and merge setup as the date column, with the same
            ' 75-pixel floor.
            .Columns(2).Caption = "Depart From"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(2).MinWidth = 75


            ' Time has no width limit, so BestFitColumns sizes it from its content alone.
            .Columns(3).Caption = "Time"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            ' The ticket number column is listed and filtered here; this value is the key the
            ' reprocess pass deletes by in sysoffice_pendapatan.
            .Columns(4).Caption = "Ticket Number"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            ' MaxWidth caps long guest names at 200 pixels, so best-fit sizing cannot let one long
            ' name widen the grid.
            .Columns(5).Caption = "Guest Name"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(5).MaxWidth = 200

            ' Passenger-count columns from here to Cargo are summed in the footer. Merge is turned
            ' on and then off a few lines later; the later assignment wins, so counts never merge.
            ' The "{0}" format shows the plain total, so three rows of 2, 1 and 4 give a footer of
            ' 7.
            .Columns(6).Caption = "WNA Adult"
            .Columns(6).OptionsColumn.AllowEdit = False
            .Columns(6).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(6).MaxWidth = 75
            .Columns(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(6).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(6).SummaryItem.DisplayFormat = "{0}"

            ' Same count setup as WNA Adult, with the 75-pixel cap and a Sum footer. It is only
            ' given AllowMerge False, so there is no earlier True to override here.
            .Columns(7).Caption = "WNA Child"
            .Columns(7).OptionsColumn.AllowEdit = False
            .Columns(7).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(7).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(7).MaxWidth = 75
            .Columns(7).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(7).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(7).SummaryItem.DisplayFormat = "{0}"

            ' Count column with the same cap and footer sum as the two before it.
            .Columns(8).Caption = "WNI Adult"
            .Columns(8).OptionsColumn.AllowEdit = False
            .Columns(8).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(8).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(8).MaxWidth = 75
            .Columns(8).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(8).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(8).SummaryItem.DisplayFormat = "{0}"

            ' Count column with the same cap and footer sum.
            .Columns(9).Caption = "WNI Child"
            .Columns(9).OptionsColumn.AllowEdit = False
            .Columns(9).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(9).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(9).MaxWidth = 75
            .Columns(9).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(9).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(9).SummaryItem.DisplayFormat = "{0}"

            ' Count column with the same 75-pixel cap and footer sum.
            .Columns(10).Caption = "FOC"
            .Columns(10).OptionsColumn.AllowEdit = False
            .Columns(10).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(10).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(10).MaxWidth = 75
            .Columns(10).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(10).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(10).SummaryItem.DisplayFormat = "{0}"

            ' From Guide through Cargo the cap narrows to 50 pixels; the footer still sums the
            ' column.
            .Columns(11).Caption = "Guide"
            .Columns(11).OptionsColumn.AllowEdit = False
            .Columns(11).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(11).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(11).MaxWidth = 50
            .Columns(11).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(11).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(11).SummaryItem.DisplayFormat = "{0}"

            ' Count column capped at 50 pixels, summed in the footer.
            .Columns(12).Caption = "Infant"
            .Columns(12).OptionsColumn.AllowEdit = False
            .Columns(12).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(12).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(12).MaxWidth = 50
            .Columns(12).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(12).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(12).SummaryItem.DisplayFormat = "{0}"


            ' Last count column; like the others it is visible and summed.
            .Columns(13).Caption = "Cargo"
            .Columns(13).OptionsColumn.AllowEdit = False
            .Columns(13).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(13).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(13).MaxWidth = 50
            .Columns(13).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(13).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(13).SummaryItem.DisplayFormat = "{0}"

            ' Text columns through Agent keep merging on and stay visible, with no footer summary.
            .Columns(14).Caption = "Tipe Trip"
            .Columns(14).OptionsColumn.AllowEdit = False
            .Columns(14).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(14).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(14).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(15).Caption = "Nationality"
            .Columns(15).OptionsColumn.AllowEdit = False
            .Columns(15).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(15).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(15).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(16).Caption = "Agent"
            .Columns(16).OptionsColumn.AllowEdit = False
            .Columns(16).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(16).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(16).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            ' Money columns such as this one use the custom "#,##" cell format. A cell value of
            ' 1500000 shows as 1,500,000, and a value of 0 shows as empty text because both digit
            ' places are optional. The footer sums with "Rp. {0:n2}", so cells of 1000000 and
            ' 500000 give Rp. 1,500,000.00, with separators that follow the current culture. The
            ' column is hidden from the default view.
            .Columns(17).Caption = "Boat (Rp.)"
            .Columns(17).OptionsColumn.AllowEdit = False
            .Columns(17).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(17).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(17).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(17).DisplayFormat.FormatString = "#,##"
            .Columns(17).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(17).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(17).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(17).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(17).Visible = False


            ' Same money setup as the column above: thousands-grouped cells, merge finally off,
            ' Rp. footer sum, hidden.
            .Columns(18).Caption = "Activity (Rp.)"
            .Columns(18).OptionsColumn.AllowEdit = False
            .Columns(18).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(18).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(18).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(18).DisplayFormat.FormatString = "#,##"
            .Columns(18).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(18).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(18).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(18).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(18).Visible = False

            ' Money column, same format, footer sum and hidden state.
            .Columns(19).Caption = "Hotel (Rp.)"
            .Columns(19).OptionsColumn.AllowEdit = False
            .Columns(19).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(19).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(19).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(19).DisplayFormat.FormatString = "#,##"
            .Columns(19).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(19).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(19).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(19).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(19).Visible = False

            ' Money column, same format and hidden state; it is separate from the visible Cargo
            ' count column above.
            .Columns(20).Caption = "Cargo (Rp.)"
            .Columns(20).OptionsColumn.AllowEdit = False
            .Columns(20).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(20).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(20).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(20).DisplayFormat.FormatString = "#,##"
            .Columns(20).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(20).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(20).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(20).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(20).Visible = False

            ' Money column with the shared format, footer sum and hidden state.
            .Columns(21).Caption = "Extra Charge (Rp.)"
            .Columns(21).OptionsColumn.AllowEdit = False
            .Columns(21).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(21).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(21).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(21).DisplayFormat.FormatString = "#,##"
            .Columns(21).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(21).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(21).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(21).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(21).Visible = False

            ' Money column with the shared format, footer sum and hidden state.
            .Columns(22).Caption = "Additional (Rp.)"
            .Columns(22).OptionsColumn.AllowEdit = False
            .Columns(22).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(22).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(22).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(22).DisplayFormat.FormatString = "#,##"
            .Columns(22).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(22).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(22).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(22).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(22).Visible = False


            ' Money column with the shared format, footer sum and hidden state.
            .Columns(23).Caption = "Cancellation Fee (Rp.)"
            .Columns(23).OptionsColumn.AllowEdit = False
            .Columns(23).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(23).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(23).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(23).DisplayFormat.FormatString = "#,##"
            .Columns(23).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(23).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(23).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(23).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(23).Visible = False


            ' Money column with the shared format, footer sum and hidden state.
            .Columns(24).Caption = "Total Price ~ Estimasi (Rp.)"
            .Columns(24).OptionsColumn.AllowEdit = False
            .Columns(24).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(24).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(24).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(24).DisplayFormat.FormatString = "#,##"
            .Columns(24).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(24).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(24).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(24).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(24).Visible = False


            ' The deposit columns for cash, BCA and BRI each carry their own hidden sum.
            .Columns(25).Caption = "Deposit Cash (Rp.)"
            .Columns(25).OptionsColumn.AllowEdit = False
            .Columns(25).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(25).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(25).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(25).DisplayFormat.FormatString = "#,##"
            .Columns(25).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(25).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(25).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(25).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(25).Visible = False

            ' Same money setup as the cash deposit column.
            .Columns(26).Caption = "Deposit BCA (Rp.)"
            .Columns(26).OptionsColumn.AllowEdit = False
            .Columns(26).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(26).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(26).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(26).DisplayFormat.FormatString = "#,##"
            .Columns(26).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(26).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(26).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(26).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(26).Visible = False

            ' Same money setup as the other two deposit columns.
            .Columns(27).Caption = "Deposit BRI (Rp.)"
            .Columns(27).OptionsColumn.AllowEdit = False
            .Columns(27).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(27).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(27).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(27).DisplayFormat.FormatString = "#,##"
            .Columns(27).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(27).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(27).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(27).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(27).Visible = False


            ' The collect columns repeat the deposit pattern: one money column per payment
            ' channel, each hidden and summed on its own.
            .Columns(28).Caption = "Collect Cash (Rp.)"
            .Columns(28).OptionsColumn.AllowEdit = False
            .Columns(28).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(28).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(28).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(28).DisplayFormat.FormatString = "#,##"
            .Columns(28).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(28).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(28).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(28).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(28).Visible = False


            ' Same money setup as the cash collect column.
            .Columns(29).Caption = "Collect BCA (Rp.)"
            .Columns(29).OptionsColumn.AllowEdit = False
            .Columns(29).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(29).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(29).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(29).DisplayFormat.FormatString = "#,##"
            .Columns(29).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(29).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(29).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(29).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(29).Visible = False


            ' Same money setup as the other two collect columns.
            .Columns(30).Caption = "Collect BRI (Rp.)"
            .Columns(30).OptionsColumn.AllowEdit = False
            .Columns(30).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(30).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(30).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(30).DisplayFormat.FormatString = "#,##"
            .Columns(30).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(30).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(30).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(30).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(30).Visible = False


            ' Money column with the shared format, footer sum and hidden state.
            .Columns(31).Caption = "Jumlah Account (Rp.)"
            .Columns(31).OptionsColumn.AllowEdit = False
            .Columns(31).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(31).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(31).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(31).DisplayFormat.FormatString = "#,##"
            .Columns(31).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(31).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(31).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(31).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(31).Visible = False


            ' Money column with the shared format, footer sum and hidden state.
            .Columns(32).Caption = "Jumlah Fee (Rp.)"
            .Columns(32).OptionsColumn.AllowEdit = False
            .Columns(32).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(32).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(32).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(32).DisplayFormat.FormatString = "#,##"
            .Columns(32).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(32).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(32).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(32).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(32).Visible = False


            ' Invoice date, issuer and number are plain hidden columns with no number format and
            ' no summary.
            .Columns(33).Caption = "Invoice Print Date"
            .Columns(33).OptionsColumn.AllowEdit = False
            .Columns(33).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(33).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(33).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(33).Visible = False

            ' Plain hidden column; merge stays on because no later line turns it off.
            .Columns(34).Caption = "Invoice Print By"
            .Columns(34).OptionsColumn.AllowEdit = False
            .Columns(34).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(34).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(34).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(34).Visible = False

            ' Plain hidden column, filterable with Contains like the rest.
            .Columns(35).Caption = "Invoice No."
            .Columns(35).OptionsColumn.AllowEdit = False
            .Columns(35).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(35).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(35).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(35).Visible = False

            ' The invoice payment columns for cash, BCA and BRI use the same money format and
            ' hidden footer sum as the deposit group.
            .Columns(36).Caption = "Invoice Payment Cash (Rp.)"
            .Columns(36).OptionsColumn.AllowEdit = False
            .Columns(36).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(36).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(36).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(36).DisplayFormat.FormatString = "#,##"
            .Columns(36).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(36).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(36).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(36).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(36).Visible = False

            ' Same money setup as the cash invoice payment column.
            .Columns(37).Caption = "Invoice Payment BCA (Rp.)"
            .Columns(37).OptionsColumn.AllowEdit = False
            .Columns(37).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(37).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(37).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(37).DisplayFormat.FormatString = "#,##"
            .Columns(37).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(37).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(37).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(37).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(37).Visible = False

            ' Same money setup as the other two invoice payment columns.
            .Columns(38).Caption = "Invoice Payment BRI (Rp.)"
            .Columns(38).OptionsColumn.AllowEdit = False
            .Columns(38).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(38).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(38).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(38).DisplayFormat.FormatString = "#,##"
            .Columns(38).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(38).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(38).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(38).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(38).Visible = False

            ' Plain hidden text column with merge left on.
            .Columns(39).Caption = "Paid By"
            .Columns(39).OptionsColumn.AllowEdit = False
            .Columns(39).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(39).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(39).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(39).Visible = False

            ' Plain hidden column with no date format applied here, so it shows whatever the bound
            ' value formats to by default.
            .Columns(40).Caption = "Paid Date"
            .Columns(40).OptionsColumn.AllowEdit = False
            .Columns(40).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(40).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(40).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(40).Visible = False

            ' The fee and balance columns through Fee Paid Out use the shared money format and
            ' footer sum, and are hidden.
            .Columns(41).Caption = "Account Balance Fee (Rp.)"
            .Columns(41).OptionsColumn.AllowEdit = False
            .Columns(41).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(41).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(41).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(41).DisplayFormat.FormatString = "#,##"
            .Columns(41).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(41).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(41).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(41).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(41).Visible = False

            ' Same money setup as the balance fee column.
            .Columns(42).Caption = "Account Paid By Saldo (Rp.)"
            .Columns(42).OptionsColumn.AllowEdit = False
            .Columns(42).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(42).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(42).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(42).DisplayFormat.FormatString = "#,##"
            .Columns(42).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(42).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(42).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(42).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(42).Visible = False

            ' Same money setup as the two columns before it.
            .Columns(43).Caption = "Fee Paid Out (Rp.)"
            .Columns(43).OptionsColumn.AllowEdit = False
            .Columns(43).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(43).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(43).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(43).DisplayFormat.FormatString = "#,##"
            .Columns(43).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(43).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(43).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(43).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(43).Visible = False

            ' Plain hidden column with no format or summary.
            .Columns(44).Caption = "Fee Paid Date"
            .Columns(44).OptionsColumn.AllowEdit = False
            .Columns(44).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(44).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(44).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(44).Visible = False


            ' Totals use the same money format and footer sum, and are hidden like the other money
            ' columns.
            .Columns(45).Caption = "Total Invoice (Rp.)"
            .Columns(45).OptionsColumn.AllowEdit = False
            .Columns(45).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(45).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(45).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(45).DisplayFormat.FormatString = "#,##"
            .Columns(45).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(45).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(45).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(45).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(45).Visible = False

            ' Same money setup as the invoice total.
            .Columns(46).Caption = "Total Fee (Rp.)"
            .Columns(46).OptionsColumn.AllowEdit = False
            .Columns(46).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(46).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(46).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(46).DisplayFormat.FormatString = "#,##"
            .Columns(46).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(46).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(46).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(46).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(46).Visible = False

            ' The last three columns are only hidden, so they keep their field-name captions and
            ' default settings.
            .Columns(47).Visible = False
            .Columns(48).Visible = False
            .Columns(49).Visible = False


            ' Runs after every Visible flag is set, so content-based sizing works on the final
            ' column set within the MinWidth and MaxWidth limits above.
            .BestFitColumns()
            ' The footer is where every Sum summary configured above is drawn; with it off, none
            ' of those totals would appear.
            .OptionsView.ShowFooter = True
            ' Shows the filter row, where typing into a cell filters with the Contains condition
            ' set on each column.
            .OptionsView.ShowAutoFilterRow = True
            ' Hint shown in the empty group panel, in the form's own language.
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
            ' With automatic width off, columns keep the widths just computed, and the grid
            ' scrolls sideways instead of squeezing every column into the visible area.
            .OptionsView.ColumnAutoWidth = False
        End With
    End Sub
    ''' <summary>
    ''' Refreshes the grid for the current date range without changing any stored data.
    ''' </summary>
    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click

        IsiGrid()

    End Sub

    ''' <summary>
    ''' Rebuilds the sysoffice_pendapatan rows for every ticket departing in the chosen range. It
    ''' first counts the tickets to size the progress bar, then runs a check-in pass and a
    ''' cargo-only pass, each one delete-then-generate per ticket. When both passes finish, it
    ''' reloads the grid and reports success.
    ''' </summary>
    Private Sub SimpleButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton4.Click

        ' Any error from here on stops the run and jumps to ProsesGagal, which closes the
        ' connection and shows the error. The success message is shown only when nothing failed.
        On Error GoTo ProsesGagal

        ' Resetting the bar here means a second run starts from zero instead of continuing from
        ' the previous run's value.
        pgLoading.Minimum = 0
        pgLoading.Value = 0
        ' Maximum is the number of tickets both passes are about to process, since both loops add
        ' one per ticket.
        Dim objCmdJumlah As New MySql.Data.MySqlClient.MySqlCommand("select (select count(distinct TicketNumber) from sysoffice_checkin where DateDeparture between @tglAwal and @tglAkhir) + " & _
        "(select count(distinct TicketNumber) from sysoffice_cargoonly where DateDeparture between @tglAwal and @tglAkhir)", ObjKoneksiMySQLSub)
        ' The count uses the same inclusive range and the same editor text as the two passes
        ' below, so the total matches what those loops will read.
        objCmdJumlah.Parameters.AddWithValue("@tglAwal", dtDateDepartFilter.Text)
        objCmdJumlah.Parameters.AddWithValue("@tglAkhir", dtDateDepartFilterAkhir.Text)
        ' Opening a connection that is already open throws, so closing first lets Open succeed
        ' whatever state earlier code left it in.
        ObjKoneksiMySQLSub.Close()
        ObjKoneksiMySQLSub.Open()
        ' The scalar is the sum of both distinct counts: 12 check-in tickets plus 3 cargo-only
        ' tickets give a Maximum of 15. A ticket present in both tables is counted twice, matching
        ' the two loops that each visit it once.
        pgLoading.Maximum = Convert.ToInt32(objCmdJumlah.ExecuteScalar())
        ObjKoneksiMySQLSub.Close()

        ' Distinct yields each ticket number once, even if several check-in rows share it, so each
        ' ticket is deleted and generated once in this pass.
        sSql = "select distinct TicketNumber from sysoffice_checkin where  " & _
        " DateDeparture between @tglAwal and @tglAkhir"
        ObjKoneksiMySQLSub.Close()
        Dim objCmd As New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQLSub)
        objCmd.Parameters.AddWithValue("@tglAwal", dtDateDepartFilter.Text)
        objCmd.Parameters.AddWithValue("@tglAkhir", dtDateDepartFilterAkhir.Text)
        ' The reader keeps this connection busy until it is closed after the loop, and MySQL
        ' allows only one open reader per connection. Any command sent on this same connection
        ' inside the loop would fail while the reader is open.
        ObjKoneksiMySQLSub.Open()
        Dim readerDetail As MySql.Data.MySqlClient.MySqlDataReader
        readerDetail = objCmd.ExecuteReader()
        Do While readerDetail.Read()

            ' Removing the ticket's existing rows before generating again keeps a rerun over the
            ' same range from adding a second set. EscapeString escapes quote characters in the
            ' ticket number so they cannot end the quoted literal early.
            sSql = "delete from sysoffice_pendapatan where ticket_number='" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(readerDetail("TicketNumber").ToString()) & "'"
            EksekusiQuery(sSql)
            ' Column 0 is TicketNumber, the only selected column, so the generator receives the
            ' same ticket that was just deleted.
            GeneratePendapatanNew(readerDetail(0))
            ' One step per ticket; together with the cargo loop, the bar reaches Maximum when both
            ' passes finish.
            pgLoading.Value = pgLoading.Value + 1
            ' The loop runs on the UI thread without yielding, so Update forces the bar to repaint
            ' at each step instead of only at the end.
            pgLoading.Update()
        Loop
        ' The reader must be closed before the cargo pass reuses ObjKoneksiMySQLSub for its own
        ' reader.
        readerDetail.Close()
        ObjKoneksiMySQLSub.Close()


        ' Second pass over cargo-only tickets with the same range and the same
        ' delete-then-generate steps, handing each ticket to the cargo generator.
        sSql = "select distinct TicketNumber from sysoffice_cargoonly where  " & _
        "DateDeparture between @tglAwal and @tglAkhir"
        ObjKoneksiMySQLSub.Close()
        Dim objCmdsub As New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQLSub)
        objCmdsub.Parameters.AddWithValue("@tglAwal", dtDateDepartFilter.Text)
        objCmdsub.Parameters.AddWithValue("@tglAkhir", dtDateDepartFilterAkhir.Text)
        ObjKoneksiMySQLSub.Open()
        Dim readerDetailSub As MySql.Data.MySqlClient.MySqlDataReader
        readerDetailSub = objCmdsub.ExecuteReader()
        Do While readerDetailSub.Read()

            ' This delete matches every row with the ticket number, so a ticket that also appeared
            ' in the check-in pass has all of its rows in sysoffice_pendapatan removed again
            ' before cargo generation.
            sSql = "delete from sysoffice_pendapatan where ticket_number='" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(readerDetailSub("TicketNumber").ToString()) & "'"
            EksekusiQuery(sSql)
            ' Column 0 is TicketNumber, as in the first pass.
            GeneratePendapatanCargo(readerDetailSub(0))
            ' Continues the count from where the check-in pass stopped.
            pgLoading.Value = pgLoading.Value + 1
            pgLoading.Update()
        Loop
        readerDetailSub.Close()
        ObjKoneksiMySQLSub.Close()

        ' Reloads the grid for the same range, so the rows just regenerated are what the user
        ' sees.
        IsiGrid()
        PesanProses("Proses update data pendapatan sukses")
        ' Exit Sub keeps a successful run from falling through into the error block below.
        Exit Sub
' Nothing here is wrapped in a transaction. Tickets finished before an error keep their
' regenerated rows, later tickets are untouched, and the ticket being worked on may already have
' been deleted.
ProsesGagal:
        ObjKoneksiMySQLSub.Close()
        ' Err.Description carries the message of the error that triggered the jump, and the
        ' critical style marks the run as failed.
        MsgBox(Err.Description, MsgBoxStyle.Critical)
    End Sub


End Class
