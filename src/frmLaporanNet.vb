' Loads rows from the v_net view into a banded DevExpress grid, shows them read-only, and lets the
' user save the grid as an Excel file. On load, the form gives two date editors the yyyy-MM-dd
' format and sets both to today, then calls IsiGrid. IsiGrid fills a new DataSet over the MySQL
' connection, binds its table to GridData and hands off to SetGrid. SetGrid styles BandedGridView1
' by column position only: index 0 is the departure date, followed by six blocks of ten columns
' with the same captions. The export button writes the grid out as xlsx or xls, chosen from the
' last character of the file name.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraGrid.Views.BandedGrid
Partial Public Class frmLaporanNet


    ''' <summary>
    ''' Runs once when the form opens. It prepares both date editors before calling IsiGrid, so the
    ''' editors already show formatted values when the grid is first drawn.
    ''' </summary>
    Private Sub frmLaporanNet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The display format, the edit format and the input mask all use the same yyyy-MM-dd
        ' pattern. The text shown, the text offered for editing and the text the mask accepts
        ' therefore always have one layout, and a value typed in one mode reads the same in the
        ' other.
        dtDateDepartFilter.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilter.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepartFilter.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilter.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepartFilter.Properties.Mask.EditMask = "yyyy-MM-dd"
        ' Format(Now, "yyyy-MM-dd") builds a string in the exact layout the mask expects, so
        ' assigning it to Text is accepted by the mask. The editor starts on the current date,
        ' with no time part shown.
        dtDateDepartFilter.Text = Format(Now, "yyyy-MM-dd")

        ' The second editor gets the same three-part setup as the first. Both therefore show and
        ' accept dates in one identical layout.
        dtDateDepartFilterAkhir.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilterAkhir.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepartFilterAkhir.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilterAkhir.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepartFilterAkhir.Properties.Mask.EditMask = "yyyy-MM-dd"
        ' Both editors start on the same date: today, as read from the system clock when the form
        ' loads.
        dtDateDepartFilterAkhir.Text = Format(Now, "yyyy-MM-dd")

        ' The grid is filled only after both editors are ready. Opening the form therefore shows
        ' data at once, without waiting for any user action.
        IsiGrid()
    End Sub


    ''' <summary>
    ''' Reloads the grid from the database and then restyles it. The method uses objDataSet,
    ''' ObjKoneksiMySQL, sSql and objDataAdapter, which are not declared locally. Any other code
    ''' that reads these after a call sees the new dataset, adapter and query text left here. Each
    ''' call replaces the grid's data source, and SetGrid then applies the column layout again to
    ''' the newly bound columns.
    ''' </summary>
    Sub IsiGrid()
        ' A new DataSet is made on every call. Filling an existing "Data" table again would merge
        ' rows into the old ones, so a repeated call could show stale or duplicated rows.
        objDataSet = New DataSet
        ' Closing first makes sure the connection is closed before Fill. A DataAdapter opens a
        ' closed connection itself and closes it again when done, but it leaves an already open
        ' connection open. Closing a connection that is already closed has no effect in ADO.NET.
        ObjKoneksiMySQL.Close()
        ' The column order here is the contract that SetGrid relies on. depart_date is index 0,
        ' and each suffix k from 1 to 6 adds ten columns starting at index 10*(k-1)+1. Nett_1 is
        ' 1, Nett_2 is 11 and Nett_6 is 51, and total_6 ends at 60. For example, WNI_child_3 lands
        ' at 21+4 = 25, which SetGrid captions "WNI Child". Adding, removing or reordering a
        ' column here shifts every caption, width and format after it. The query has no WHERE
        ' clause, so every row of v_net is read.
        sSql = " Select depart_date,Nett_1, WNA_Adult_1, WNA_Child_1, WNI_adult_1, WNI_child_1, foc_1, guide_1, infant_1, cargo_1, total_1, " & _
        " Nett_2, WNA_Adult_2, WNA_Child_2, WNI_adult_2, WNI_child_2, foc_2, guide_2, infant_2, cargo_2, total_2, " & _
        " Nett_3, WNA_Adult_3, WNA_Child_3, WNI_adult_3, WNI_child_3, foc_3, guide_3, infant_3, cargo_3, total_3, " & _
        " Nett_4, WNA_Adult_4, WNA_Child_4, WNI_adult_4, WNI_child_4, foc_4, guide_4, infant_4, cargo_4, total_4, " & _
        " Nett_5, WNA_Adult_5, WNA_Child_5, WNI_adult_5, WNI_child_5, foc_5, guide_5, infant_5, cargo_5, total_5, " & _
        " Nett_6, WNA_Adult_6, WNA_Child_6, WNI_adult_6, WNI_child_6, foc_6, guide_6, infant_6, cargo_6, total_6 from v_net"
        ' The adapter is built from the query text and the shared connection object. It holds no
        ' rows itself; it only runs the SELECT when Fill is called.
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        ' Fill runs the query and loads the result into a table named "Data" inside the new
        ' dataset. If the query fails, for example because the connection cannot be opened, Fill
        ' throws here. Nothing in this method catches the error, so the grid keeps its previous
        ' source and SetGrid is not reached.
        objDataAdapter.Fill(objDataSet, "Data")
        ' The dataset was just created and holds only the table that Fill made, so Tables(0) is
        ' that "Data" table. Binding it lets the grid view create its columns in the SELECT order.
        GridData.DataSource = objDataSet.Tables(0)


        ' After Fill the connection is already back in the closed state it had on entry. This
        ' second Close simply guarantees that it stays closed once the method ends.
        ObjKoneksiMySQL.Close()

        ' SetGrid must run after the data source is bound, because it addresses
        ' BandedGridView1.Columns by index. Those columns come from the bound table, so calling
        ' SetGrid earlier would look for columns that are not there yet.
        SetGrid()
    End Sub

    ''' <summary>
    ''' Styles every bound column of BandedGridView1 by its index. All 61 columns are made
    ''' read-only, filtered by "contains", and given centred headers and a sum in the footer. Index
    ''' 0 is the date column. The six Net columns (1, 11, 21, 31, 41, 51) get currency-style
    ''' formatting and a minimum width. Count columns get a maximum width of 75, 50 or 60. View-wide
    ''' options are set at the end, after the per-column settings, and BestFitColumns runs once
    ''' after all the width limits are in place.
    ''' </summary>
    Sub SetGrid()


        Dim GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Dim GridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
        GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        GridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Dim GridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand

        GridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        ' Every member access in this block goes to BandedGridView1. All column settings below
        ' apply to that view, not to the GridData control itself.
        With BandedGridView1
            ' Index 0 is depart_date. It is the only column whose AllowMerge stays True. With cell
            ' merging switched on for the view near the end of this method, consecutive rows with
            ' the same departure date are drawn as one tall cell in this column.
            .Columns(0).Caption = "Depart Date"
            .Columns(0).OptionsColumn.AllowEdit = False
            ' In the auto-filter row, this column matches rows whose value contains the typed text
            ' anywhere, not only at the start. Every column below uses the same condition, so all
            ' filter cells behave alike.
            .Columns(0).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            ' Index 1 is Nett_1, the first column of the first block. The same settings are
            ' repeated for Nett_2 through Nett_6 at indexes 11, 21, 31, 41 and 51.
            .Columns(1).Caption = "Net (Rp.)"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            ' AllowMerge is first set to True and then to False. The last assignment is the one
            ' that holds, so this column is never merged, even though the view allows cell
            ' merging.
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            ' SummaryType and the footer format are each assigned twice in this block. Only the
            ' later values count: a Sum shown with "Rp. {0:n2}". For example, rows of 1500000 and
            ' 250000.5 give a footer of 1750000.5, shown as "Rp. 1,750,000.50" in a culture that
            ' groups with commas.
            .Columns(1).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(1).SummaryItem.DisplayFormat = "{0}"
            ' The cells use the custom .NET pattern "#,##". It groups thousands and drops decimals
            ' by rounding, so 1500000 shows as "1,500,000" and 1234.6 as "1,235". Because "#"
            ' never prints insignificant zeros, a value of 0 shows as an empty cell rather than
            ' "0".
            .Columns(1).DisplayFormat.FormatString = "#,##"
            .Columns(1).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(1).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(1).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            ' A minimum of 100 pixels stops BestFitColumns, which runs later, from shrinking a
            ' money column below that width. Large sums stay readable even when most cells in the
            ' column are short.
            .Columns(1).MinWidth = 100

            ' Index 2 is WNA_Adult_1. Its header is captioned by position, not by field name. If
            ' the SELECT order changed, this caption would move to whatever field landed at index
            ' 2.
            .Columns(2).Caption = "WNA Adult"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' The passenger-count columns (WNA/WNI adult and child, and FOC) are capped at 75
            ' pixels. This keeps the ten-column blocks compact when BestFitColumns widens them to
            ' fit their content.
            .Columns(2).MaxWidth = 75
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            ' Count columns sum with the plain "{0}" format. For example, three rows holding 2, 5
            ' and 1 show 8 in the footer. The footer reflects the rows that remain after any
            ' auto-filter is applied.
            .Columns(2).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(2).SummaryItem.DisplayFormat = "{0}"


            ' Index 3 is WNA_Child_1. It gets the same read-only, filter, width and sum settings
            ' as the other count columns. AllowMerge is set only to False here, with no earlier
            ' True.
            .Columns(3).Caption = "WNA Child"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(3).MaxWidth = 75
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(3).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(3).SummaryItem.DisplayFormat = "{0}"


            ' Index 4 is WNI_adult_1. It has the same 75-pixel cap and plain sum footer as the WNA
            ' columns before it.
            .Columns(4).Caption = "WNI Adult"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(4).MaxWidth = 75
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(4).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(4).SummaryItem.DisplayFormat = "{0}"

            ' Index 5 is WNI_child_1, the last of the four adult/child counts in the first block.
            .Columns(5).Caption = "WNI Child"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(5).MaxWidth = 75
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(5).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(5).SummaryItem.DisplayFormat = "{0}"

            ' Index 6 is foc_1. It shares the 75-pixel cap with the four passenger counts before
            ' it, unlike the narrower columns that follow.
            .Columns(6).Caption = "FOC"
            .Columns(6).OptionsColumn.AllowEdit = False
            .Columns(6).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(6).MaxWidth = 75
            .Columns(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(6).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(6).SummaryItem.DisplayFormat = "{0}"

            ' Index 7 is guide_1. Guide, Infant, Cargo and Total in blocks one to five are capped
            ' at 50 pixels, narrower than the 75 used for the passenger counts.
            .Columns(7).Caption = "Guide"
            .Columns(7).OptionsColumn.AllowEdit = False
            .Columns(7).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(7).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(7).MaxWidth = 50
            .Columns(7).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(7).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(7).SummaryItem.DisplayFormat = "{0}"

            ' Index 8 is infant_1. It is capped at 50 pixels like Guide.
            .Columns(8).Caption = "Infant"
            .Columns(8).OptionsColumn.AllowEdit = False
            .Columns(8).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(8).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(8).MaxWidth = 50
            .Columns(8).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(8).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(8).SummaryItem.DisplayFormat = "{0}"

            ' Index 9 is cargo_1. Its footer sum uses the plain format, with no currency prefix.
            .Columns(9).Caption = "Cargo"
            .Columns(9).OptionsColumn.AllowEdit = False
            .Columns(9).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(9).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(9).MaxWidth = 50
            .Columns(9).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(9).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(9).SummaryItem.DisplayFormat = "{0}"

            ' Index 10 is total_1, which closes the first block. The next index, 11, starts the
            ' second block with Nett_2. Every block is offset by exactly ten from the one before
            ' it.
            .Columns(10).Caption = "Total"
            .Columns(10).OptionsColumn.AllowEdit = False
            .Columns(10).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(10).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(10).MaxWidth = 50
            .Columns(10).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(10).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(10).SummaryItem.DisplayFormat = "{0}"

            ' Index 11 is Nett_2. This block repeats the Net settings of index 1, including the
            ' overriding summary format and the 100-pixel minimum width.
            .Columns(11).Caption = "Net (Rp.)"
            .Columns(11).OptionsColumn.AllowEdit = False
            .Columns(11).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(11).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(11).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(11).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(11).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(11).SummaryItem.DisplayFormat = "{0}"
            .Columns(11).DisplayFormat.FormatString = "#,##"
            .Columns(11).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(11).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(11).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(11).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(11).MinWidth = 100

            ' Index 12 is WNA_Adult_2. As at index 2, AllowMerge is set to True and later to
            ' False, so the column does not merge.
            .Columns(12).Caption = "WNA Adult"
            .Columns(12).OptionsColumn.AllowEdit = False
            .Columns(12).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(12).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(12).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(12).MaxWidth = 75
            .Columns(12).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(12).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(12).SummaryItem.DisplayFormat = "{0}"

            ' Index 13 is WNA_Child_2, which is 10 + 3, matching WNA_Child_1 at index 3.
            .Columns(13).Caption = "WNA Child"
            .Columns(13).OptionsColumn.AllowEdit = False
            .Columns(13).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(13).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(13).MaxWidth = 75
            .Columns(13).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(13).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(13).SummaryItem.DisplayFormat = "{0}"

            ' Index 14 is WNI_adult_2. It keeps the 75-pixel cap of the first block's index 4.
            .Columns(14).Caption = "WNI Adult"
            .Columns(14).OptionsColumn.AllowEdit = False
            .Columns(14).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(14).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(14).MaxWidth = 75
            .Columns(14).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(14).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(14).SummaryItem.DisplayFormat = "{0}"

            ' Index 15 is WNI_child_2.
            .Columns(15).Caption = "WNI Child"
            .Columns(15).OptionsColumn.AllowEdit = False
            .Columns(15).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(15).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(15).MaxWidth = 75
            .Columns(15).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(15).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(15).SummaryItem.DisplayFormat = "{0}"

            ' Index 16 is foc_2. It has a 75-pixel cap and a plain sum footer.
            .Columns(16).Caption = "FOC"
            .Columns(16).OptionsColumn.AllowEdit = False
            .Columns(16).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(16).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(16).MaxWidth = 75
            .Columns(16).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(16).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(16).SummaryItem.DisplayFormat = "{0}"

            ' Index 17 is guide_2. The 50-pixel cap matches index 7 in the first block.
            .Columns(17).Caption = "Guide"
            .Columns(17).OptionsColumn.AllowEdit = False
            .Columns(17).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(17).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(17).MaxWidth = 50
            .Columns(17).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(17).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(17).SummaryItem.DisplayFormat = "{0}"

            ' Index 18 is infant_2.
            .Columns(18).Caption = "Infant"
            .Columns(18).OptionsColumn.AllowEdit = False
            .Columns(18).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(18).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(18).MaxWidth = 50
            .Columns(18).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(18).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(18).SummaryItem.DisplayFormat = "{0}"

            ' Index 19 is cargo_2.
            .Columns(19).Caption = "Cargo"
            .Columns(19).OptionsColumn.AllowEdit = False
            .Columns(19).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(19).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(19).MaxWidth = 50
            .Columns(19).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(19).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(19).SummaryItem.DisplayFormat = "{0}"

            ' Index 20 is total_2, the end of the second block. Index 21 begins the third.
            .Columns(20).Caption = "Total"
            .Columns(20).OptionsColumn.AllowEdit = False
            .Columns(20).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(20).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(20).MaxWidth = 50
            .Columns(20).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(20).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(20).SummaryItem.DisplayFormat = "{0}"

            ' Index 21 is Nett_3. It gets the same currency footer "Rp. {0:n2}", the cell pattern
            ' "#,##" and the 100-pixel minimum as the other Net columns.
            .Columns(21).Caption = "Net (Rp.)"
            .Columns(21).OptionsColumn.AllowEdit = False
            .Columns(21).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(21).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(21).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(21).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(21).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(21).SummaryItem.DisplayFormat = "{0}"
            .Columns(21).DisplayFormat.FormatString = "#,##"
            .Columns(21).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(21).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(21).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(21).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(21).MinWidth = 100

            ' Index 22 is WNA_Adult_3. Its final AllowMerge value is False.
            .Columns(22).Caption = "WNA Adult"
            .Columns(22).OptionsColumn.AllowEdit = False
            .Columns(22).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(22).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(22).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(22).MaxWidth = 75
            .Columns(22).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(22).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(22).SummaryItem.DisplayFormat = "{0}"

            ' Index 23 is WNA_Child_3.
            .Columns(23).Caption = "WNA Child"
            .Columns(23).OptionsColumn.AllowEdit = False
            .Columns(23).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(23).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(23).MaxWidth = 75
            .Columns(23).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(23).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(23).SummaryItem.DisplayFormat = "{0}"

            ' Index 24 is WNI_adult_3.
            .Columns(24).Caption = "WNI Adult"
            .Columns(24).OptionsColumn.AllowEdit = False
            .Columns(24).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(24).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(24).MaxWidth = 75
            .Columns(24).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(24).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(24).SummaryItem.DisplayFormat = "{0}"

            ' Index 25 is WNI_child_3, the worked example from the query in IsiGrid: 21 + 4 = 25.
            .Columns(25).Caption = "WNI Child"
            .Columns(25).OptionsColumn.AllowEdit = False
            .Columns(25).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(25).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(25).MaxWidth = 75
            .Columns(25).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(25).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(25).SummaryItem.DisplayFormat = "{0}"

            ' Index 26 is foc_3.
            .Columns(26).Caption = "FOC"
            .Columns(26).OptionsColumn.AllowEdit = False
            .Columns(26).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(26).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(26).MaxWidth = 75
            .Columns(26).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(26).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(26).SummaryItem.DisplayFormat = "{0}"

            ' Index 27 is guide_3, capped at 50 pixels.
            .Columns(27).Caption = "Guide"
            .Columns(27).OptionsColumn.AllowEdit = False
            .Columns(27).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(27).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(27).MaxWidth = 50
            .Columns(27).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(27).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(27).SummaryItem.DisplayFormat = "{0}"

            ' Index 28 is infant_3.
            .Columns(28).Caption = "Infant"
            .Columns(28).OptionsColumn.AllowEdit = False
            .Columns(28).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(28).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(28).MaxWidth = 50
            .Columns(28).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(28).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(28).SummaryItem.DisplayFormat = "{0}"

            ' Index 29 is cargo_3.
            .Columns(29).Caption = "Cargo"
            .Columns(29).OptionsColumn.AllowEdit = False
            .Columns(29).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(29).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(29).MaxWidth = 50
            .Columns(29).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(29).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(29).SummaryItem.DisplayFormat = "{0}"

            ' Index 30 is total_3, the end of the third block.
            .Columns(30).Caption = "Total"
            .Columns(30).OptionsColumn.AllowEdit = False
            .Columns(30).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(30).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(30).MaxWidth = 50
            .Columns(30).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(30).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(30).SummaryItem.DisplayFormat = "{0}"

            ' Index 31 is Nett_4, which opens the fourth block with the same money formatting as
            ' indexes 1, 11 and 21.
            .Columns(31).Caption = "Net (Rp.)"
            .Columns(31).OptionsColumn.AllowEdit = False
            .Columns(31).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(31).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(31).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(31).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(31).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(31).SummaryItem.DisplayFormat = "{0}"
            .Columns(31).DisplayFormat.FormatString = "#,##"
            .Columns(31).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(31).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(31).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(31).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(31).MinWidth = 100

            ' Index 32 is WNA_Adult_4.
            .Columns(32).Caption = "WNA Adult"
            .Columns(32).OptionsColumn.AllowEdit = False
            .Columns(32).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(32).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(32).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(32).MaxWidth = 75
            .Columns(32).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(32).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(32).SummaryItem.DisplayFormat = "{0}"

            ' Index 33 is WNA_Child_4.
            .Columns(33).Caption = "WNA Child"
            .Columns(33).OptionsColumn.AllowEdit = False
            .Columns(33).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(33).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(33).MaxWidth = 75
            .Columns(33).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(33).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(33).SummaryItem.DisplayFormat = "{0}"

            ' Index 34 is WNI_adult_4.
            .Columns(34).Caption = "WNI Adult"
            .Columns(34).OptionsColumn.AllowEdit = False
            .Columns(34).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(34).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(34).MaxWidth = 75
            .Columns(34).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(34).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(34).SummaryItem.DisplayFormat = "{0}"

            ' Index 35 is WNI_child_4.
            .Columns(35).Caption = "WNI Child"
            .Columns(35).OptionsColumn.AllowEdit = False
            .Columns(35).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(35).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(35).MaxWidth = 75
            .Columns(35).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(35).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(35).SummaryItem.DisplayFormat = "{0}"

            ' Index 36 is foc_4.
            .Columns(36).Caption = "FOC"
            .Columns(36).OptionsColumn.AllowEdit = False
            .Columns(36).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(36).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(36).MaxWidth = 75
            .Columns(36).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(36).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(36).SummaryItem.DisplayFormat = "{0}"

            ' Index 37 is guide_4, capped at 50 pixels.
            .Columns(37).Caption = "Guide"
            .Columns(37).OptionsColumn.AllowEdit = False
            .Columns(37).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(37).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(37).MaxWidth = 50
            .Columns(37).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(37).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(37).SummaryItem.DisplayFormat = "{0}"

            ' Index 38 is infant_4.
            .Columns(38).Caption = "Infant"
            .Columns(38).OptionsColumn.AllowEdit = False
            .Columns(38).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(38).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(38).MaxWidth = 50
            .Columns(38).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(38).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(38).SummaryItem.DisplayFormat = "{0}"

            ' Index 39 is cargo_4.
            .Columns(39).Caption = "Cargo"
            .Columns(39).OptionsColumn.AllowEdit = False
            .Columns(39).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(39).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(39).MaxWidth = 50
            .Columns(39).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(39).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(39).SummaryItem.DisplayFormat = "{0}"

            ' Index 40 is total_4, the end of the fourth block.
            .Columns(40).Caption = "Total"
            .Columns(40).OptionsColumn.AllowEdit = False
            .Columns(40).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(40).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(40).MaxWidth = 50
            .Columns(40).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(40).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(40).SummaryItem.DisplayFormat = "{0}"

            ' Index 41 is Nett_5, which opens the fifth block with the same Net settings.
            .Columns(41).Caption = "Net (Rp.)"
            .Columns(41).OptionsColumn.AllowEdit = False
            .Columns(41).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(41).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(41).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(41).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(41).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(41).SummaryItem.DisplayFormat = "{0}"
            .Columns(41).DisplayFormat.FormatString = "#,##"
            .Columns(41).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(41).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(41).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(41).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(41).MinWidth = 100

            ' Index 42 is WNA_Adult_5.
            .Columns(42).Caption = "WNA Adult"
            .Columns(42).OptionsColumn.AllowEdit = False
            .Columns(42).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(42).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(42).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(42).MaxWidth = 75
            .Columns(42).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(42).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(42).SummaryItem.DisplayFormat = "{0}"

            ' Index 43 is WNA_Child_5.
            .Columns(43).Caption = "WNA Child"
            .Columns(43).OptionsColumn.AllowEdit = False
            .Columns(43).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(43).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(43).MaxWidth = 75
            .Columns(43).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(43).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(43).SummaryItem.DisplayFormat = "{0}"

            ' Index 44 is WNI_adult_5.
            .Columns(44).Caption = "WNI Adult"
            .Columns(44).OptionsColumn.AllowEdit = False
            .Columns(44).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(44).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(44).MaxWidth = 75
            .Columns(44).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(44).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(44).SummaryItem.DisplayFormat = "{0}"

            ' Index 45 is WNI_child_5.
            .Columns(45).Caption = "WNI Child"
            .Columns(45).OptionsColumn.AllowEdit = False
            .Columns(45).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(45).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(45).MaxWidth = 75
            .Columns(45).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(45).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(45).SummaryItem.DisplayFormat = "{0}"

            ' Index 46 is foc_5.
            .Columns(46).Caption = "FOC"
            .Columns(46).OptionsColumn.AllowEdit = False
            .Columns(46).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(46).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(46).MaxWidth = 75
            .Columns(46).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(46).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(46).SummaryItem.DisplayFormat = "{0}"

            ' Index 47 is guide_5. It is the last Guide column with the 50-pixel cap.
            .Columns(47).Caption = "Guide"
            .Columns(47).OptionsColumn.AllowEdit = False
            .Columns(47).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(47).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(47).MaxWidth = 50
            .Columns(47).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(47).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(47).SummaryItem.DisplayFormat = "{0}"

            ' Index 48 is infant_5.
            .Columns(48).Caption = "Infant"
            .Columns(48).OptionsColumn.AllowEdit = False
            .Columns(48).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(48).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(48).MaxWidth = 50
            .Columns(48).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(48).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(48).SummaryItem.DisplayFormat = "{0}"

            ' Index 49 is cargo_5.
            .Columns(49).Caption = "Cargo"
            .Columns(49).OptionsColumn.AllowEdit = False
            .Columns(49).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(49).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(49).MaxWidth = 50
            .Columns(49).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(49).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(49).SummaryItem.DisplayFormat = "{0}"

            ' Index 50 is total_5, the end of the fifth block.
            .Columns(50).Caption = "Total"
            .Columns(50).OptionsColumn.AllowEdit = False
            .Columns(50).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(50).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(50).MaxWidth = 50
            .Columns(50).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(50).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(50).SummaryItem.DisplayFormat = "{0}"


            ' Index 51 is Nett_6. It is the sixth and last Net column, and its block ends at index
            ' 60, the last column the query returns.
            .Columns(51).Caption = "Net (Rp.)"
            .Columns(51).OptionsColumn.AllowEdit = False
            .Columns(51).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(51).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(51).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(51).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(51).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(51).SummaryItem.DisplayFormat = "{0}"
            .Columns(51).DisplayFormat.FormatString = "#,##"
            .Columns(51).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(51).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(51).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(51).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(51).MinWidth = 100

            ' Index 52 is WNA_Adult_6.
            .Columns(52).Caption = "WNA Adult"
            .Columns(52).OptionsColumn.AllowEdit = False
            .Columns(52).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(52).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(52).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(52).MaxWidth = 75
            .Columns(52).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(52).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(52).SummaryItem.DisplayFormat = "{0}"

            ' Index 53 is WNA_Child_6.
            .Columns(53).Caption = "WNA Child"
            .Columns(53).OptionsColumn.AllowEdit = False
            .Columns(53).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(53).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(53).MaxWidth = 75
            .Columns(53).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(53).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(53).SummaryItem.DisplayFormat = "{0}"

            ' Index 54 is WNI_adult_6.
            .Columns(54).Caption = "WNI Adult"
            .Columns(54).OptionsColumn.AllowEdit = False
            .Columns(54).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(54).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(54).MaxWidth = 75
            .Columns(54).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(54).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(54).SummaryItem.DisplayFormat = "{0}"

            ' Index 55 is WNI_child_6.
            .Columns(55).Caption = "WNI Child"
            .Columns(55).OptionsColumn.AllowEdit = False
            .Columns(55).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(55).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(55).MaxWidth = 75
            .Columns(55).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(55).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(55).SummaryItem.DisplayFormat = "{0}"

            ' Index 56 is foc_6. It keeps the 75-pixel cap.
            .Columns(56).Caption = "FOC"
            .Columns(56).OptionsColumn.AllowEdit = False
            .Columns(56).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(56).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(56).MaxWidth = 75
            .Columns(56).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(56).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(56).SummaryItem.DisplayFormat = "{0}"

            ' Index 57 is guide_6. In this last block, Guide, Infant, Cargo and Total are capped
            ' at 60 pixels instead of the 50 used in blocks one to five.
            .Columns(57).Caption = "Guide"
            .Columns(57).OptionsColumn.AllowEdit = False
            .Columns(57).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(57).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(57).MaxWidth = 60
            .Columns(57).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(57).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(57).SummaryItem.DisplayFormat = "{0}"

            ' Index 58 is infant_6, capped at 60 pixels.
            .Columns(58).Caption = "Infant"
            .Columns(58).OptionsColumn.AllowEdit = False
            .Columns(58).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(58).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(58).MaxWidth = 60
            .Columns(58).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(58).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(58).SummaryItem.DisplayFormat = "{0}"

            ' Index 59 is cargo_6, capped at 60 pixels.
            .Columns(59).Caption = "Cargo"
            .Columns(59).OptionsColumn.AllowEdit = False
            .Columns(59).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(59).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(59).MaxWidth = 60
            .Columns(59).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(59).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(59).SummaryItem.DisplayFormat = "{0}"

            ' Index 60 is total_6, the last column returned by the query.
            .Columns(60).Caption = "Total"
            .Columns(60).OptionsColumn.AllowEdit = False
            .Columns(60).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(60).AppearanceHeader.TextOptions.HAlignment = Windows.Forms.HorizontalAlignment.Center
            .Columns(60).MaxWidth = 60
            .Columns(60).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(60).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(60).SummaryItem.DisplayFormat = "{0}"

            ' Best fit sizes each column to its header and cell content, but always within the
            ' MinWidth and MaxWidth set above. A Net column never goes below 100, and a Guide
            ' column in blocks one to five never exceeds 50. It runs after all the limits are set,
            ' so every limit applies.
            .BestFitColumns()
            ' The footer must be visible for the SummaryItem sums set on every column to be shown
            ' at all.
            .OptionsView.ShowFooter = True
            ' The auto-filter row is what makes the "contains" conditions above reachable. It
            ' shows one filter cell per column above the data rows.
            .OptionsView.ShowAutoFilterRow = True
            ' Cell merging is enabled for the whole view, but each column keeps its own AllowMerge
            ' value. After the overrides above, only index 0, the departure date, ends with True,
            ' so it is the only column that merges.
            .OptionsView.AllowCellMerge = True
            ' Replaces the default group panel prompt with text telling the user to drag a column
            ' there to group the rows by that column.
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."

            ' With automatic column width off, columns keep their own widths instead of being
            ' stretched or squeezed to fit the grid. With 61 columns, the grid then scrolls
            ' sideways rather than shrinking every column.
            .OptionsView.ColumnAutoWidth = False
            ' Users cannot drag a column from one band into another. This keeps the per-block
            ' layout that the index-based settings above assume.
            .OptionsCustomization.AllowChangeColumnParent = False

        End With

    End Sub

    ''' <summary>
    ''' Saves the grid to an Excel file at a path the user chooses. Nothing is written if the dialog
    ''' is cancelled.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click

        ' A new dialog is created on each click, so the filter and directory settings below are
        ' applied fresh every time.
        Dim Browser As New SaveFileDialog
        With Browser
            ' There are two filter entries, xlsx and then xls. The SaveFileDialog adds the chosen
            ' entry's extension when the user types a name without one. For example, typing "net"
            ' with the first entry selected yields "net.xlsx", which ends in "x" and is picked up
            ' by the check below.
            .Filter = "Excell Workbook (*.xlsx)|*.xlsx|Excell Workbook 97-2003 (*.xls)|*.xls"
            .FilterIndex = 0
            ' The process's current directory is put back after the dialog closes, so browsing to
            ' another folder does not change where later relative paths resolve.
            .RestoreDirectory = True
        End With

        ' Only an OK result leads to an export. Cancelling or closing the dialog skips both export
        ' calls.
        If Browser.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The format is chosen by the last character of the name only, in either case: "x"
            ' means xlsx ("net.xlsx", "NET.XLSX") and "s" means xls ("net.xls"). A name ending in
            ' anything else, such as "net.csv", matches neither branch, and nothing is written.
            If Browser.FileName.Substring(Browser.FileName.Length - 1, 1).ToLower() = "x" Then
                ' Writes the grid's content to the chosen path in the xlsx format. Any existing
                ' file at that path is the one the user confirmed in the dialog.
                GridData.ExportToXlsx(Browser.FileName)
            ElseIf Browser.FileName.Substring(Browser.FileName.Length - 1, 1).ToLower() = "s" Then
                ' Uses the older binary Excel format, which is reached only when the name ends in
                ' "s" or "S".
                GridData.ExportToXls(Browser.FileName)
            End If

        End If
    End Sub
End Class
