' Sets up the grid for the agent receivables and commission report by reaching GridView1's columns
' by position, 0 through 45. The column order the data source produces must therefore match the
' captions set here. SetGrid keeps no state of its own. It must run after GridView1 already has
' its columns, because each index it touches has to exist. Columns 2 through 42 share one setup:
' read-only, filtered with a contains condition, thousands-grouped cell text, no cell merging, and
' a summed footer shown as Rp. with two decimals. The text columns merge equal neighbours, and the
' view-wide switches at the end turn on the footer, filter row and merging that the column
' settings rely on.
Imports DevExpress.XtraEditors
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.Data
Imports DevExpress.Data.Filtering

Partial Public Class frmGenerateLaporanPiutang
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Sets captions and behaviour one column at a time, then applies the view-wide options.
    ''' Calling it again just sets the same values again, as long as the data keeps the same column
    ''' count and order. With fewer than 46 columns, the first index that does not exist raises an
    ''' exception. The statements after it, including the footer and filter row switches at the end,
    ''' then never run.
    ''' </summary>
    Sub SetGrid()
        ' Every .Columns(n) lookup below is by zero-based position in GridView1's column
        ' collection, not by field name. Position 0 is simply the first column the bound data
        ' supplied, whatever its field is called.
        With GridView1
            ' Position 0 gets a number caption and is set up differently from the rest: it is
            ' centred, pinned, and kept out of merging.
            .Columns(0).Caption = "No. "
            .Columns(0).OptionsColumn.AllowEdit = False
            ' Text typed into the auto filter row under this header uses a contains condition
            ' rather than a starts-with or equals condition. The filter row itself only appears
            ' because ShowAutoFilterRow is switched on at the end.
            .Columns(0).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            ' Only column 0 centres its cell text as well as its header. Every other column
            ' centres its header only and leaves cell text at the grid's default alignment.
            .Columns(0).AppearanceCell.TextOptions.HAlignment = HorzAlignment.Center
            ' Kept out of merging so that, with AllowCellMerge on, each row keeps its own number
            ' cell even where neighbouring rows share an agent name in column 1.
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            ' Pinned to the left edge together with column 1, so the number and agent name stay in
            ' view while the money columns scroll sideways. The grid only scrolls sideways because
            ' ColumnAutoWidth is turned off at the end.
            .Columns(0).Fixed = FixedStyle.Left

            ' Column 1 holds the agent name. Column 45, at the far end, gets the same caption, so
            ' two headers read alike.
            .Columns(1).Caption = "Nama Agent"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            ' With AllowCellMerge on, consecutive rows with the same agent name collapse into one
            ' tall cell here. Merging compares adjacent rows only. The same name separated by
            ' another agent stays as two cells, and sorting or grouping changes what merges.
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(1).Fixed = FixedStyle.Left

            ' Column 2 opens the money columns, which run through column 42. By caption they fall
            ' into blocks: 2 to 7 cover three and two months back, 8 to 14 the two-months-back
            ' breakdown, 15 to 24 one month back, 25 to 34 the current period, and 35 to 42 the
            ' grand totals.
            .Columns(2).Caption = "Piutang 3 Bulan Sebelum"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' The custom pattern #,## groups thousands and drops decimals. For example, 1234567
            ' shows as 1,234,567 and 1234.56 rounds to 1,235, with separators following the
            ' current culture. A zero shows as empty text, because # never forces a digit.
            .Columns(2).DisplayFormat.FormatString = "#,##"
            ' FormatType.Custom makes the grid apply FormatString as a .NET format pattern to the
            ' cell value. The pattern affects numeric values; string values ignore it and show as
            ' they are.
            .Columns(2).DisplayFormat.FormatType = FormatType.Custom
            ' This False overrides the True set two lines above, so the money column does not
            ' merge. Without it, two adjacent agents with the same amount, such as 500,000, would
            ' fuse into one cell and look like a single value.
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            ' SummaryType Sum puts the total of this column's values in the footer cell beneath
            ' it. The total covers the rows that currently pass the filter, so filtering to one
            ' agent narrows the footer to that agent.
            .Columns(2).SummaryItem.SummaryType = SummaryItemType.Sum
            ' The {0} pattern is replaced straight away by the Rp. pattern, and only the last
            ' assignment counts. With n2, a footer sum of 1234567 reads Rp. 1,234,567.00 under a
            ' culture with comma grouping and a dot decimal. The footer therefore shows two
            ' decimals while the cells above show none.
            .Columns(2).SummaryItem.DisplayFormat = "{0}"
            'Ini buat nego
            .Columns(2).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' The caption names the period relative to the report month, but the grid has no date
            ' logic. Which month this column actually holds depends entirely on what the data
            ' source puts at position 3.
            .Columns(3).Caption = "Piutang 2 Bulan Sebelum"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(3).DisplayFormat.FormatString = "#,##"
            .Columns(3).DisplayFormat.FormatType = FormatType.Custom
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(3).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(3).SummaryItem.DisplayFormat = "{0}"
            'Ini buat nego
            .Columns(3).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' The grid does not compute this total from columns 2 and 3. Its values and its footer
            ' sum come straight from the bound data at position 4, so the three can disagree if
            ' the source does.
            .Columns(4).Caption = "Total Piutang"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(4).DisplayFormat.FormatString = "#,##"
            .Columns(4).DisplayFormat.FormatType = FormatType.Custom
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(4).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(4).SummaryItem.DisplayFormat = "{0}"
            'Ini buat nego
            .Columns(4).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Columns 5 to 7 repeat the receivable trio 2 to 4 for commission, in the same order:
            ' three months back, two months back, total. Moving one of them in the data source
            ' means changing the captions here as well.
            .Columns(5).Caption = "Komisi 3 Bulan Sebelum"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(5).DisplayFormat.FormatString = "#,##"
            .Columns(5).DisplayFormat.FormatType = FormatType.Custom
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(5).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(5).SummaryItem.DisplayFormat = "{0}"
            'Ini buat nego
            .Columns(5).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' A negative commission such as -1500 shows as -1,500 in the cell. In the footer it
            ' shows as Rp. -1,500.00 under a culture using a leading minus. The sign comes from
            ' the number formats, not from any code here.
            .Columns(6).Caption = "Komisi 2 Bulan Sebelum"
            .Columns(6).OptionsColumn.AllowEdit = False
            .Columns(6).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(6).DisplayFormat.FormatString = "#,##"
            .Columns(6).DisplayFormat.FormatType = FormatType.Custom
            .Columns(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(6).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(6).SummaryItem.DisplayFormat = "{0}"
            'Ini buat nego
            .Columns(6).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Clicking this header sorts rows by the amount. Sorting also changes which agent-name
            ' cells in column 1 merge, since merging only joins rows that end up next to each
            ' other.
            .Columns(7).Caption = "Total Komisi"
            .Columns(7).OptionsColumn.AllowEdit = False
            .Columns(7).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(7).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(7).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(7).DisplayFormat.FormatString = "#,##"
            .Columns(7).DisplayFormat.FormatType = FormatType.Custom
            .Columns(7).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(7).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(7).SummaryItem.DisplayFormat = "{0}"
            'Ini buat nego
            .Columns(7).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            '=====================================================================
            .Columns(8).Caption = "BCA 2 Bulan Sebelum"
            ' Columns 8 to 10 split two-months-back amounts by channel, captioned BCA, BRI and
            ' Cash. The same three-way split recurs at 18 to 20 and 28 to 30, so each trio has to
            ' stay in step with the data source for its period.
            .Columns(8).OptionsColumn.AllowEdit = False
            .Columns(8).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(8).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(8).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(8).DisplayFormat.FormatString = "#,##"
            .Columns(8).DisplayFormat.FormatType = FormatType.Custom
            .Columns(8).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(8).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(8).SummaryItem.DisplayFormat = "{0}"
            'Ini buat nego
            .Columns(8).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' n2 always prints exactly two decimals. A footer sum of 2500000.5 reads Rp.
            ' 2,500,000.50, while each cell above is rounded to a whole number by #,##.
            .Columns(9).Caption = "BRI 2 Bulan Sebelum"
            .Columns(9).OptionsColumn.AllowEdit = False
            .Columns(9).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(9).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(9).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(9).DisplayFormat.FormatString = "#,##"
            .Columns(9).DisplayFormat.FormatType = FormatType.Custom
            .Columns(9).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(9).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(9).SummaryItem.DisplayFormat = "{0}"
            'Ini buat nego
            .Columns(9).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Summing uses the bound values, not the rounded cell text. Cells showing 1 and 2 for
            ' values 0.6 and 1.6 still give a footer of Rp. 2.20.
            .Columns(10).Caption = "Cash 2 Bulan Sebelum"
            .Columns(10).OptionsColumn.AllowEdit = False
            .Columns(10).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(10).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(10).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(10).DisplayFormat.FormatString = "#,##"
            .Columns(10).DisplayFormat.FormatType = FormatType.Custom
            .Columns(10).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(10).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(10).SummaryItem.DisplayFormat = "{0}"
            'Ini buat nego
            .Columns(10).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            '==================================================
            .Columns(11).Caption = "Sisa Piurtang 2 Bulan Sebelum"
            ' The caption is shown exactly as written. Editing this text changes only the header;
            ' the data bound to position 11 stays the same.
            .Columns(11).OptionsColumn.AllowEdit = False
            .Columns(11).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(11).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(11).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(11).DisplayFormat.FormatString = "#,##"
            .Columns(11).DisplayFormat.FormatType = FormatType.Custom
            .Columns(11).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(11).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(11).SummaryItem.DisplayFormat = "{0}"
            'Ini buat nego
            .Columns(11).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            '=================================================
            .Columns(12).Caption = "Pembayaran 2 Bulan Sebelum"
            ' With AllowEdit False on every column, no cell opens an editor. Values in the report
            ' only change when the bound data is reloaded.
            .Columns(12).OptionsColumn.AllowEdit = False
            .Columns(12).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(12).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(12).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(12).DisplayFormat.FormatString = "#,##"
            .Columns(12).DisplayFormat.FormatType = FormatType.Custom
            .Columns(12).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(12).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(12).SummaryItem.DisplayFormat = "{0}"
            'Ini buat nego
            .Columns(12).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            '=================================================
            .Columns(13).Caption = "Sisa Komisi 2 Bulan Sebelum"
            ' Remaining commission for two months back sits at 13, between payment at 12 and total
            ' payment at 14. The one-month-back block orders its equivalent columns differently.
            .Columns(13).OptionsColumn.AllowEdit = False
            .Columns(13).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(13).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(13).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(13).DisplayFormat.FormatString = "#,##"
            .Columns(13).DisplayFormat.FormatType = FormatType.Custom
            .Columns(13).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(13).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(13).SummaryItem.DisplayFormat = "{0}"
            'Ini buat nego
            .Columns(13).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            '=================================================
            .Columns(14).Caption = "Total Payment 2 Bulan Sebelum"
            ' Like every money column, only the header is centred here. The amounts keep the
            ' grid's default alignment, unlike the centred number column 0.
            .Columns(14).OptionsColumn.AllowEdit = False
            .Columns(14).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(14).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(14).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(14).DisplayFormat.FormatString = "#,##"
            .Columns(14).DisplayFormat.FormatType = FormatType.Custom
            .Columns(14).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(14).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(14).SummaryItem.DisplayFormat = "{0}"
            'Ini buat nego
            .Columns(14).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            '==================================================
            .Columns(15).Caption = "Piutang 1 Bulan Sebelum"
            ' Columns 15 to 24 hold one month back and add an EDC receivable column that the
            ' two-months-back block lacks. As a result, the one-month and current blocks have ten
            ' columns each while the two-months block has seven.
            .Columns(15).OptionsColumn.AllowEdit = False
            .Columns(15).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(15).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(15).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(15).DisplayFormat.FormatString = "#,##"
            .Columns(15).DisplayFormat.FormatType = FormatType.Custom
            .Columns(15).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(15).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(15).SummaryItem.DisplayFormat = "{0}"
            'Ini buat nego
            .Columns(15).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            '==================================================
            .Columns(16).Caption = "Piutang EDC 1 Bulan Sebelum"
            ' Piutang EDC appears only at 16 and at 26 for the current period. Adding an EDC
            ' column for an earlier period would shift every later index by one.
            .Columns(16).OptionsColumn.AllowEdit = False
            .Columns(16).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(16).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(16).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(16).DisplayFormat.FormatString = "#,##"
            .Columns(16).DisplayFormat.FormatType = FormatType.Custom
            .Columns(16).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(16).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(16).SummaryItem.DisplayFormat = "{0}"
            'Ini buat nego
            .Columns(16).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            '==================================================
            .Columns(17).Caption = "Komisi 1 Bulan Sebelum"
            ' Inserting a column anywhere in the data source shifts every later position by one.
            ' For example, a new column at 17 would put the BCA amounts under the Komisi caption,
            ' so the indexes here would have to be renumbered to match.
            .Columns(17).OptionsColumn.AllowEdit = False
            .Columns(17).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(17).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(17).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(17).DisplayFormat.FormatString = "#,##"
            .Columns(17).DisplayFormat.FormatType = FormatType.Custom
            .Columns(17).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(17).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(17).SummaryItem.DisplayFormat = "{0}"
            'Ini buat nego
            .Columns(17).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            '==================================
            .Columns(18).Caption = "BCA 1 Bulan Sebelum"
            ' This one-month-back channel trio sits ten positions after its two-months-back
            ' counterpart: BCA at 8 becomes 18, BRI at 9 becomes 19, and Cash at 10 becomes 20.
            .Columns(18).OptionsColumn.AllowEdit = False
            .Columns(18).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(18).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(18).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(18).DisplayFormat.FormatString = "#,##"
            .Columns(18).DisplayFormat.FormatType = FormatType.Custom
            .Columns(18).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(18).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(18).SummaryItem.DisplayFormat = "{0}"
            'Ini buat nego
            .Columns(18).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(19).Caption = "BRI 1 Bulan Sebelum"
            .Columns(19).OptionsColumn.AllowEdit = False
            .Columns(19).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(19).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(19).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(19).DisplayFormat.FormatString = "#,##"
            .Columns(19).DisplayFormat.FormatType = FormatType.Custom
            .Columns(19).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(19).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(19).SummaryItem.DisplayFormat = "{0}"
            'Ini buat nego
            .Columns(19).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(20).Caption = "Cash 1 Bulan Sebelum"
            .Columns(20).OptionsColumn.AllowEdit = False
            .Columns(20).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(20).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(20).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(20).DisplayFormat.FormatString = "#,##"
            .Columns(20).DisplayFormat.FormatType = FormatType.Custom
            .Columns(20).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(20).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(20).SummaryItem.DisplayFormat = "{0}"
            'Ini buat nego
            .Columns(20).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            '=================================
            .Columns(21).Caption = "Sisa Piutang 1 Bulan Sebelum"
            .Columns(21).OptionsColumn.AllowEdit = False
            .Columns(21).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(21).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(21).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(21).DisplayFormat.FormatString = "#,##"
            .Columns(21).DisplayFormat.FormatType = FormatType.Custom
            .Columns(21).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(21).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(21).SummaryItem.DisplayFormat = "{0}"
            'Ini buat nego
            .Columns(21).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Position 22 is Total Komisi, while the matching slot 12 in the two-months block is
            ' Pembayaran. The blocks are not interchangeable, so copying one block's captions onto
            ' another would mislabel this column.
            .Columns(22).Caption = "Total Komisi 1 Bulan Sebelum"
            .Columns(22).OptionsColumn.AllowEdit = False
            .Columns(22).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(22).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(22).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(22).DisplayFormat.FormatString = "#,##"
            .Columns(22).DisplayFormat.FormatType = FormatType.Custom
            .Columns(22).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(22).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(22).SummaryItem.DisplayFormat = "{0}"
            'Ini buat nego
            .Columns(22).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(23).Caption = "Sisa Komisi 1 Bulan Sebelum"
            .Columns(23).OptionsColumn.AllowEdit = False
            .Columns(23).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(23).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(23).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(23).DisplayFormat.FormatString = "#,##"
            .Columns(23).DisplayFormat.FormatType = FormatType.Custom
            .Columns(23).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(23).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(23).SummaryItem.DisplayFormat = "{0}"
            'Ini buat nego
            .Columns(23).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Total Payment closes the one-month-back block. The next position starts the
            ' current-period block, so a new one-month column would go before 25, and every later
            ' index would rise by one.
            .Columns(24).Caption = "Total Payment 1 Bulan Sebelum"
            .Columns(24).OptionsColumn.AllowEdit = False
            .Columns(24).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(24).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(24).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(24).DisplayFormat.FormatString = "#,##"
            .Columns(24).DisplayFormat.FormatType = FormatType.Custom
            .Columns(24).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(24).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(24).SummaryItem.DisplayFormat = "{0}"
            'Ini buat nego
            .Columns(24).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Columns 25 to 34 follow the layout of 15 to 24 caption for caption, with Sekarang in
            ' place of 1 Bulan Sebelum. Each current column sits ten positions after its
            ' one-month-back counterpart, for example BCA at 18 and 28.
            .Columns(25).Caption = "Piutang Sekarang"
            .Columns(25).OptionsColumn.AllowEdit = False
            .Columns(25).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(25).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(25).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(25).DisplayFormat.FormatString = "#,##"
            .Columns(25).DisplayFormat.FormatType = FormatType.Custom
            .Columns(25).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(25).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(25).SummaryItem.DisplayFormat = "{0}"
            'Ini buat nego
            .Columns(25).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(26).Caption = "Piutang EDC Sekarang"
            .Columns(26).OptionsColumn.AllowEdit = False
            .Columns(26).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(26).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(26).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(26).DisplayFormat.FormatString = "#,##"
            .Columns(26).DisplayFormat.FormatType = FormatType.Custom
            .Columns(26).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(26).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(26).SummaryItem.DisplayFormat = "{0}"
            'Ini buat nego
            .Columns(26).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(27).Caption = "Komisi Sekarang"
            .Columns(27).OptionsColumn.AllowEdit = False
            .Columns(27).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(27).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(27).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(27).DisplayFormat.FormatString = "#,##"
            .Columns(27).DisplayFormat.FormatType = FormatType.Custom
            .Columns(27).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(27).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(27).SummaryItem.DisplayFormat = "{0}"
            'Ini buat nego
            .Columns(27).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' The current-period channel trio runs from 28 to 30, again ten positions after the
            ' one-month-back trio at 18 to 20.
            .Columns(28).Caption = "BCA Sekarang"
            .Columns(28).OptionsColumn.AllowEdit = False
            .Columns(28).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(28).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(28).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(28).DisplayFormat.FormatString = "#,##"
            .Columns(28).DisplayFormat.FormatType = FormatType.Custom
            .Columns(28).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(28).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(28).SummaryItem.DisplayFormat = "{0}"
            'Ini buat nego
            .Columns(28).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(29).Caption = "BRI Sekarang"
            .Columns(29).OptionsColumn.AllowEdit = False
            .Columns(29).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(29).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(29).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(29).DisplayFormat.FormatString = "#,##"
            .Columns(29).DisplayFormat.FormatType = FormatType.Custom
            .Columns(29).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(29).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(29).SummaryItem.DisplayFormat = "{0}"
            'Ini buat nego
            .Columns(29).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(30).Caption = "Cash Sekarang"
            .Columns(30).OptionsColumn.AllowEdit = False
            .Columns(30).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(30).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(30).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(30).DisplayFormat.FormatString = "#,##"
            .Columns(30).DisplayFormat.FormatType = FormatType.Custom
            .Columns(30).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(30).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(30).SummaryItem.DisplayFormat = "{0}"
            'Ini buat nego
            .Columns(30).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Its footer adds up the remaining receivable across the rows shown. Because the cells
            ' round to whole numbers, the footer's two decimals can reveal cents that no single
            ' cell displays.
            .Columns(31).Caption = "Sisa Piutang Sekarang"
            .Columns(31).OptionsColumn.AllowEdit = False
            .Columns(31).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(31).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(31).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(31).DisplayFormat.FormatString = "#,##"
            .Columns(31).DisplayFormat.FormatType = FormatType.Custom
            .Columns(31).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(31).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(31).SummaryItem.DisplayFormat = "{0}"
            'Ini buat nego
            .Columns(31).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(32).Caption = "Total Komisi Sekarang"
            .Columns(32).OptionsColumn.AllowEdit = False
            .Columns(32).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(32).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(32).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(32).DisplayFormat.FormatString = "#,##"
            .Columns(32).DisplayFormat.FormatType = FormatType.Custom
            .Columns(32).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(32).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(32).SummaryItem.DisplayFormat = "{0}"
            'Ini buat nego
            .Columns(32).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(33).Caption = "Sisa Komisi Sekarang"
            .Columns(33).OptionsColumn.AllowEdit = False
            .Columns(33).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(33).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(33).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(33).DisplayFormat.FormatString = "#,##"
            .Columns(33).DisplayFormat.FormatType = FormatType.Custom
            .Columns(33).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(33).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(33).SummaryItem.DisplayFormat = "{0}"
            'Ini buat nego
            .Columns(33).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Total Payment Sekarang ends the current block. A new current-period column would
            ' have to go before 35, and every grand-total index would rise by one.
            .Columns(34).Caption = "Total Payment Sekarang"
            .Columns(34).OptionsColumn.AllowEdit = False
            .Columns(34).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(34).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(34).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(34).DisplayFormat.FormatString = "#,##"
            .Columns(34).DisplayFormat.FormatType = FormatType.Custom
            .Columns(34).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(34).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(34).SummaryItem.DisplayFormat = "{0}"
            'Ini buat nego
            .Columns(34).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Columns 35 to 42 are captioned as grand totals. Like every other column, they are
            ' bound values rather than sums the grid builds from earlier columns, and their
            ' footers add them down the rows.
            .Columns(35).Caption = "Grand Total Sisa Komisi"
            .Columns(35).OptionsColumn.AllowEdit = False
            .Columns(35).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(35).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(35).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(35).DisplayFormat.FormatString = "#,##"
            .Columns(35).DisplayFormat.FormatType = FormatType.Custom
            .Columns(35).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(35).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(35).SummaryItem.DisplayFormat = "{0}"
            'Ini buat nego
            .Columns(35).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(36).Caption = "Grand Total Payment"
            .Columns(36).OptionsColumn.AllowEdit = False
            .Columns(36).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(36).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(36).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(36).DisplayFormat.FormatString = "#,##"
            .Columns(36).DisplayFormat.FormatType = FormatType.Custom
            .Columns(36).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(36).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(36).SummaryItem.DisplayFormat = "{0}"
            'Ini buat nego
            .Columns(36).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Column 42 has nearly the same caption as this one, differing only by a trailing
            ' space, so the two headers look alike on screen. They remain separate columns bound
            ' to positions 37 and 42.
            .Columns(37).Caption = "Grand Total Sisa Piutang"
            .Columns(37).OptionsColumn.AllowEdit = False
            .Columns(37).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(37).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(37).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(37).DisplayFormat.FormatString = "#,##"
            .Columns(37).DisplayFormat.FormatType = FormatType.Custom
            .Columns(37).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(37).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(37).SummaryItem.DisplayFormat = "{0}"
            'Ini buat nego
            .Columns(37).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(38).Caption = "Grand Total Pembayaran Komisi"
            .Columns(38).OptionsColumn.AllowEdit = False
            .Columns(38).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(38).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(38).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(38).DisplayFormat.FormatString = "#,##"
            .Columns(38).DisplayFormat.FormatType = FormatType.Custom
            .Columns(38).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(38).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(38).SummaryItem.DisplayFormat = "{0}"
            'Ini buat nego
            .Columns(38).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Fee columns 39 and 40 exist only among the grand totals; none of the period blocks
            ' has a fee column.
            .Columns(39).Caption = "Grand Total Sisa Fee "
            .Columns(39).OptionsColumn.AllowEdit = False
            .Columns(39).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(39).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(39).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(39).DisplayFormat.FormatString = "#,##"
            .Columns(39).DisplayFormat.FormatType = FormatType.Custom
            .Columns(39).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(39).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(39).SummaryItem.DisplayFormat = "{0}"
            'Ini buat nego
            .Columns(39).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(40).Caption = "Grand Total Pembayaran Fee "
            .Columns(40).OptionsColumn.AllowEdit = False
            .Columns(40).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(40).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(40).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(40).DisplayFormat.FormatString = "#,##"
            .Columns(40).DisplayFormat.FormatType = FormatType.Custom
            .Columns(40).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(40).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(40).SummaryItem.DisplayFormat = "{0}"
            'Ini buat nego
            .Columns(40).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Grand total receivable payment at 41 sits just before the remaining receivable at
            ' 42, the last money column with a number format and footer sum.
            .Columns(41).Caption = "Grand Total Pembayaran Piutang "
            .Columns(41).OptionsColumn.AllowEdit = False
            .Columns(41).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(41).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(41).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(41).DisplayFormat.FormatString = "#,##"
            .Columns(41).DisplayFormat.FormatType = FormatType.Custom
            .Columns(41).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(41).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(41).SummaryItem.DisplayFormat = "{0}"
            'Ini buat nego
            .Columns(41).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(42).Caption = "Grand Total Sisa Piutang "
            .Columns(42).OptionsColumn.AllowEdit = False
            .Columns(42).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(42).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(42).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(42).DisplayFormat.FormatString = "#,##"
            .Columns(42).DisplayFormat.FormatType = FormatType.Custom
            .Columns(42).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(42).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(42).SummaryItem.DisplayFormat = "{0}"
            'Ini buat nego
            .Columns(42).SummaryItem.DisplayFormat = "Rp. {0:n2}"



            ' Columns 43 to 45 are descriptive rather than monetary. They get no number format and
            ' no footer sum, and they keep merging on because no later False follows.
            .Columns(43).Caption = "Periode Bulan"
            .Columns(43).OptionsColumn.AllowEdit = False
            .Columns(43).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(43).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(43).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' Hiding the month column only removes it from view. It stays in GridView1's column
            ' collection, so its index stays valid and positions 44 and 45 do not shift.
            .Columns(43).Visible = False

            ' The year column stays visible. With merging on, consecutive rows with the same year
            ' show as one merged cell.
            .Columns(44).Caption = "Periode Tahun"
            .Columns(44).OptionsColumn.AllowEdit = False
            .Columns(44).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(44).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(44).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            ' A second agent-name column at the far right. It is not pinned, so unlike column 1 it
            ' scrolls out of view, but it merges equal neighbours the same way.
            .Columns(45).Caption = "Nama Agent"
            .Columns(45).OptionsColumn.AllowEdit = False
            .Columns(45).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(45).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(45).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True


            ' BestFitColumns sizes each column to its current header and cell text, so only rows
            ' already loaded count. Rows loaded later keep these widths until it is called again.
            .BestFitColumns()
            ' The footer must be on for the Sum summaries on columns 2 to 42 to appear. Without it
            ' the summaries are still defined, but nothing shows them.
            .OptionsView.ShowFooter = True
            ' Shows the row of filter editors beneath the headers, which the per-column Contains
            ' conditions apply to.
            .OptionsView.ShowAutoFilterRow = True
            ' This view-level switch lets the per-column AllowMerge values take effect. With it
            ' on, columns 1, 43, 44 and 45 merge and the columns set to False do not. With it off,
            ' no column merges, whatever its own setting.
            .OptionsView.AllowCellMerge = True
            ' Indonesian prompt shown in the group panel above the headers, telling the user to
            ' drag a column there to group rows by it. Grouping changes the row order and
            ' therefore which cells merge.
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
            ' Turning ColumnAutoWidth off keeps each column at its best-fit width instead of
            ' squeezing every visible column into the grid's width. The grid then scrolls sideways
            ' while pinned columns 0 and 1 stay in place.
            .OptionsView.ColumnAutoWidth = False
        End With
    End Sub

End Class
