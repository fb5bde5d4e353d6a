' Sets up the on-screen layout of the grid in this partial form class; no data is loaded or
' changed here. A single routine walks the columns of GridView1 by position, from 0 through 52,
' and gives each one a header caption, read-only status, a "contains" filter and centred header
' text. Depending on what the column holds, it then adds width limits, cell merging, number
' formatting and footer sums. The view-wide options are set last: best-fit sizing, the footer, the
' filter row, the group panel prompt and fixed column widths. Because every setting is tied to a
' column index, the routine only works when the grid's data source produces its fields in exactly
' this order.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository

Partial Public Class frmPendapatanKolektor2021
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Configures GridView1 by column index, not by field name. Every index from 0 to 52 must
    ''' already exist, so this has to run after the grid has been bound and has generated at least
    ''' 53 columns. If the query feeding the grid adds, removes or reorders a field, each caption
    ''' and format from that point on lands on the wrong column. Nothing is returned. Calling it
    ''' again simply reapplies the same settings to the columns present at that time.
    ''' </summary>
    Sub SetGrid()
        ' Every setting in this block touches only how GridView1 shows and filters its rows. None
        ' of them change the bound values, so the sums and filters always work on the data as
        ' loaded.
        With GridView1
            ' The ID column stays in the row data but is hidden. It has a caption so that it reads
            ' sensibly if a user brings it back through the column chooser.
            .Columns(0).Caption = "ID"
            .Columns(0).Visible = False

            ' Every visible column below follows the same base pattern: a caption, AllowEdit False
            ' so cells cannot be typed into, a Contains condition for the auto filter row, and a
            ' centred header. With Contains, typing "12" in the filter cell keeps any row whose
            ' displayed text holds "12" anywhere, not only rows that start with it.
            .Columns(1).Caption = "Depart Date"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            ' AllowMerge True lets neighbouring rows that hold the same value be drawn as one tall
            ' cell. This only shows once cell merging is switched on for the whole view, and this
            ' method does not switch it on. Descriptive columns such as dates, places and names
            ' keep True, while the count and money columns are set to False further down.
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' The 75-pixel minimum keeps the date readable. It also limits the BestFitColumns call
            ' at the end, which cannot shrink this column below it.
            .Columns(1).MinWidth() = 75

            .Columns(2).Caption = "Depart From"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' The origin column gets the same 75-pixel floor as the date column beside it.
            .Columns(2).MinWidth() = 75

            ' Time has no width limits, so its width comes entirely from the best-fit pass at the
            ' end of the method.
            .Columns(3).Caption = "Time"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True


            ' Ticket Number also has no width limits, so best fit sizes it to its longest visible
            ' value.
            .Columns(4).Caption = "Ticket Number"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(5).Caption = "Guest Name"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' The 200-pixel ceiling stops one long guest name from making this column very wide
            ' during best fit. Longer names are cut off in the cell.
            .Columns(5).MaxWidth() = 200

            ' Columns 6 to 13 hold passenger and item counts. Each one is capped at a narrow
            ' width, never merges, and shows a plain sum in the footer.
            .Columns(6).Caption = "WNA Adult"
            .Columns(6).OptionsColumn.AllowEdit = False
            .Columns(6).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(6).MaxWidth() = 75
            ' This second AllowMerge assignment replaces the True set just above, so the WNA Adult
            ' column ends up not merging, like the other count columns.
            .Columns(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            ' A Sum summary with the format "{0}" prints the bare total. For example, rows holding
            ' 2, 3 and 0 show 5 in this column's footer. The footer appears only because
            ' ShowFooter is turned on at the end of the method.
            .Columns(6).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(6).SummaryItem.DisplayFormat = "{0}"

            ' From WNA Child onwards the count columns skip the True step and set AllowMerge to
            ' False directly, with the same 75-pixel cap and plain sum.
            .Columns(7).Caption = "WNA Child"
            .Columns(7).OptionsColumn.AllowEdit = False
            .Columns(7).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(7).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(7).MaxWidth() = 75
            .Columns(7).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(7).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(7).SummaryItem.DisplayFormat = "{0}"

            .Columns(8).Caption = "WNI Adult"
            .Columns(8).OptionsColumn.AllowEdit = False
            .Columns(8).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(8).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(8).MaxWidth() = 75
            .Columns(8).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(8).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(8).SummaryItem.DisplayFormat = "{0}"

            .Columns(9).Caption = "WNI Child"
            .Columns(9).OptionsColumn.AllowEdit = False
            .Columns(9).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(9).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(9).MaxWidth() = 75
            .Columns(9).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(9).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(9).SummaryItem.DisplayFormat = "{0}"


            ' FOC is set up the same way as the nationality count columns: capped at 75 pixels, no
            ' merging, and a plain total in the footer.
            .Columns(10).Caption = "FOC"
            .Columns(10).OptionsColumn.AllowEdit = False
            .Columns(10).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(10).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(10).MaxWidth() = 75
            .Columns(10).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(10).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(10).SummaryItem.DisplayFormat = "{0}"

            ' Guide, Infant and Cargo use a tighter 50-pixel cap but otherwise match the other
            ' count columns, including the plain "{0}" footer sum.
            .Columns(11).Caption = "Guide"
            .Columns(11).OptionsColumn.AllowEdit = False
            .Columns(11).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(11).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(11).MaxWidth() = 50
            .Columns(11).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(11).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(11).SummaryItem.DisplayFormat = "{0}"

            .Columns(12).Caption = "Infant"
            .Columns(12).OptionsColumn.AllowEdit = False
            .Columns(12).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(12).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(12).MaxWidth() = 50
            .Columns(12).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(12).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(12).SummaryItem.DisplayFormat = "{0}"

            .Columns(13).Caption = "Cargo"
            .Columns(13).OptionsColumn.AllowEdit = False
            .Columns(13).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(13).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(13).MaxWidth() = 50
            .Columns(13).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(13).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(13).SummaryItem.DisplayFormat = "{0}"

            ' Tipe Trip, Nationality and Agent are text columns. They keep merging enabled, have
            ' no width limits and have no footer summary.
            .Columns(14).Caption = "Tipe Trip"
            .Columns(14).OptionsColumn.AllowEdit = False
            .Columns(14).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(14).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(14).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(15).Caption = "Nationality"
            .Columns(15).OptionsColumn.AllowEdit = False
            .Columns(15).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(15).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(15).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True


            .Columns(16).Caption = "Agent"
            .Columns(16).OptionsColumn.AllowEdit = False
            .Columns(16).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(16).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(16).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            ' This starts the money columns. Indexes 17 to 32, 36 to 38, 41 to 45, 47 and 48 all
            ' use the same setup: a "#,##" cell format, merging turned off, and a footer sum shown
            ' with an "Rp." prefix.
            .Columns(17).Caption = "Boat (Rp.)"
            .Columns(17).OptionsColumn.AllowEdit = False
            .Columns(17).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(17).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(17).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' With the custom format "#,##", cells show grouped whole numbers. For example,
            ' 1250000 appears as 1,250,000, and 1250.6 rounds to 1,251. A value of exactly 0
            ' appears as an empty cell, because both digit placeholders are optional. The group
            ' separator follows the current culture.
            .Columns(17).DisplayFormat.FormatString = "#,##"
            .Columns(17).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            ' This assignment replaces the True set above it. Money cells therefore never merge,
            ' so each row shows its own amount even when the next row holds the same figure.
            .Columns(17).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(17).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            ' The footer uses "n2", so it shows two decimals while the cells show none. For
            ' example, a column holding 1,250,000 and 750,000 shows "Rp. 2,000,000.00" in its
            ' footer. Only rows that pass the current filter are added up.
            .Columns(17).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Activity uses the same money layout. It is summed separately from Boat, so the
            ' footers give one total per cost type.
            .Columns(18).Caption = "Activity (Rp.)"
            .Columns(18).OptionsColumn.AllowEdit = False
            .Columns(18).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(18).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(18).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(18).DisplayFormat.FormatString = "#,##"
            .Columns(18).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(18).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(18).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(18).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Hotel follows the money pattern: whole numbers with grouping in the cells and an
            ' "Rp." sum with two decimals in the footer.
            .Columns(19).Caption = "Hotel (Rp.)"
            .Columns(19).OptionsColumn.AllowEdit = False
            .Columns(19).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(19).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(19).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(19).DisplayFormat.FormatString = "#,##"
            .Columns(19).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(19).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(19).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(19).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' This Cargo column holds an amount in Rupiah and is separate from the Cargo count at
            ' index 13, so the two are easy to mix up when indexes change.
            .Columns(20).Caption = "Cargo (Rp.)"
            .Columns(20).OptionsColumn.AllowEdit = False
            .Columns(20).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(20).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(20).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(20).DisplayFormat.FormatString = "#,##"
            .Columns(20).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(20).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(20).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(20).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Extra Charge uses the same money setup as the columns around it.
            .Columns(21).Caption = "Extra Charge (Rp.)"
            .Columns(21).OptionsColumn.AllowEdit = False
            .Columns(21).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(21).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(21).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(21).DisplayFormat.FormatString = "#,##"
            .Columns(21).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(21).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(21).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(21).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Additional follows the identical money pattern, with no merging and a formatted
            ' footer sum.
            .Columns(22).Caption = "Additional (Rp.)"
            .Columns(22).OptionsColumn.AllowEdit = False
            .Columns(22).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(22).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(22).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(22).DisplayFormat.FormatString = "#,##"
            .Columns(22).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(22).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(22).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(22).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Cancellation Fee is summed in the footer like the other amounts, so filtered rows
            ' are left out of its total.
            .Columns(23).Caption = "Cancellation Fee (Rp.)"
            .Columns(23).OptionsColumn.AllowEdit = False
            .Columns(23).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(23).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(23).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(23).DisplayFormat.FormatString = "#,##"
            .Columns(23).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(23).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(23).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(23).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Total Nett is read from the data as its own column. This method does not derive it
            ' from the columns to its left, so its footer is a plain sum of the loaded values.
            .Columns(24).Caption = "Total Nett (Rp.)"
            .Columns(24).OptionsColumn.AllowEdit = False
            .Columns(24).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(24).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(24).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(24).DisplayFormat.FormatString = "#,##"
            .Columns(24).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(24).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(24).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(24).SummaryItem.DisplayFormat = "Rp. {0:n2}"


            ' The three Deposit columns (cash, BCA, BRI) each keep their own formatted footer
            ' total.
            .Columns(25).Caption = "Deposit Cash (Rp.)"
            .Columns(25).OptionsColumn.AllowEdit = False
            .Columns(25).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(25).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(25).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(25).DisplayFormat.FormatString = "#,##"
            .Columns(25).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(25).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(25).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(25).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Deposit BCA follows the same money pattern as the cash deposit column before it.
            .Columns(26).Caption = "Deposit BCA (Rp.)"
            .Columns(26).OptionsColumn.AllowEdit = False
            .Columns(26).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(26).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(26).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(26).DisplayFormat.FormatString = "#,##"
            .Columns(26).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(26).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(26).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(26).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Deposit BRI completes the deposit group with identical formatting.
            .Columns(27).Caption = "Deposit BRI (Rp.)"
            .Columns(27).OptionsColumn.AllowEdit = False
            .Columns(27).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(27).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(27).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(27).DisplayFormat.FormatString = "#,##"
            .Columns(27).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(27).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(27).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(27).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' The three Collect columns repeat the deposit layout for collected amounts, split by
            ' cash, BCA and BRI.
            .Columns(28).Caption = "Collect Cash (Rp.)"
            .Columns(28).OptionsColumn.AllowEdit = False
            .Columns(28).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(28).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(28).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(28).DisplayFormat.FormatString = "#,##"
            .Columns(28).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(28).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(28).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(28).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Collect BCA uses the same number format, no merging and an "Rp." footer sum.
            .Columns(29).Caption = "Collect BCA (Rp.)"
            .Columns(29).OptionsColumn.AllowEdit = False
            .Columns(29).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(29).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(29).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(29).DisplayFormat.FormatString = "#,##"
            .Columns(29).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(29).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(29).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(29).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Collect BRI completes the collect group with identical settings.
            .Columns(30).Caption = "Collect BRI (Rp.)"
            .Columns(30).OptionsColumn.AllowEdit = False
            .Columns(30).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(30).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(30).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(30).DisplayFormat.FormatString = "#,##"
            .Columns(30).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(30).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(30).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(30).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Sisa Piutang is a money column like the others. A zero balance appears as an empty
            ' cell because of the "#,##" format.
            .Columns(31).Caption = "Sisa Piutang (Rp.)"
            .Columns(31).OptionsColumn.AllowEdit = False
            .Columns(31).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(31).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(31).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(31).DisplayFormat.FormatString = "#,##"
            .Columns(31).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(31).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(31).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(31).SummaryItem.DisplayFormat = "Rp. {0:n2}"


            ' Sisa Fee uses the same money layout, so rows with no remaining fee also show blank
            ' rather than 0.
            .Columns(32).Caption = "Sisa Fee (Rp.)"
            .Columns(32).OptionsColumn.AllowEdit = False
            .Columns(32).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(32).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(32).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(32).DisplayFormat.FormatString = "#,##"
            .Columns(32).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(32).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(32).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(32).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Invoice Print Date has no display format set here, so its values appear in the
            ' column's default form. It keeps merging enabled.
            .Columns(33).Caption = "Invoice Print Date"
            .Columns(33).OptionsColumn.AllowEdit = False
            .Columns(33).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(33).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(33).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True


            ' Invoice Print By is a descriptive column: merging is enabled, there is no width
            ' limit and there is no summary.
            .Columns(34).Caption = "Invoice Print By"
            .Columns(34).OptionsColumn.AllowEdit = False
            .Columns(34).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(34).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(34).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True


            ' Invoice No. is treated as text. The Contains filter lets users find an invoice by
            ' typing any part of its number.
            .Columns(35).Caption = "Invoice No."
            .Columns(35).OptionsColumn.AllowEdit = False
            .Columns(35).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(35).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(35).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True


            ' The three Invoice Payment columns (cash, BCA, BRI) return to the money pattern with
            ' formatted footer sums.
            .Columns(36).Caption = "Invoice Payment Cash (Rp.)"
            .Columns(36).OptionsColumn.AllowEdit = False
            .Columns(36).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(36).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(36).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(36).DisplayFormat.FormatString = "#,##"
            .Columns(36).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(36).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(36).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(36).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Invoice Payment BCA has the same number format and footer as the cash column before
            ' it.
            .Columns(37).Caption = "Invoice Payment BCA (Rp.)"
            .Columns(37).OptionsColumn.AllowEdit = False
            .Columns(37).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(37).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(37).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(37).DisplayFormat.FormatString = "#,##"
            .Columns(37).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(37).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(37).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(37).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Invoice Payment BRI completes the invoice payment group.
            .Columns(38).Caption = "Invoice Payment BRI (Rp.)"
            .Columns(38).OptionsColumn.AllowEdit = False
            .Columns(38).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(38).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(38).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(38).DisplayFormat.FormatString = "#,##"
            .Columns(38).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(38).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(38).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(38).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Paid By and Paid Date are descriptive columns. They keep merging enabled and have
            ' neither a number format nor a summary.
            .Columns(39).Caption = "Paid By"
            .Columns(39).OptionsColumn.AllowEdit = False
            .Columns(39).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(39).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(39).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(40).Caption = "Paid Date"
            .Columns(40).OptionsColumn.AllowEdit = False
            .Columns(40).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(40).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(40).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            ' Account Balance Fee and Account Paid By Saldo are money columns with an "Rp." footer
            ' sum.
            .Columns(41).Caption = "Account Balance Fee (Rp.)"
            .Columns(41).OptionsColumn.AllowEdit = False
            .Columns(41).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(41).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(41).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(41).DisplayFormat.FormatString = "#,##"
            .Columns(41).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(41).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(41).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(41).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Account Paid By Saldo shares the grouped whole-number cell format and the
            ' two-decimal footer.
            .Columns(42).Caption = "Account Paid By Saldo (Rp.)"
            .Columns(42).OptionsColumn.AllowEdit = False
            .Columns(42).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(42).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(42).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(42).DisplayFormat.FormatString = "#,##"
            .Columns(42).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(42).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(42).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(42).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Fee Paid Out and its two bank-specific columns follow the money pattern. Each has
            ' its own footer total.
            .Columns(43).Caption = "Fee Paid Out (Rp.)"
            .Columns(43).OptionsColumn.AllowEdit = False
            .Columns(43).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(43).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(43).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(43).DisplayFormat.FormatString = "#,##"
            .Columns(43).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(43).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(43).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(43).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Fee Paid Out BCA uses the same formatting as the general fee paid out column.
            .Columns(44).Caption = "Fee Paid Out BCA (Rp.)"
            .Columns(44).OptionsColumn.AllowEdit = False
            .Columns(44).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(44).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(44).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(44).DisplayFormat.FormatString = "#,##"
            .Columns(44).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(44).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(44).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(44).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Fee Paid Out BCI is formatted exactly like the BCA variant before it.
            .Columns(45).Caption = "Fee Paid Out BCI (Rp.)"
            .Columns(45).OptionsColumn.AllowEdit = False
            .Columns(45).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(45).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(45).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(45).DisplayFormat.FormatString = "#,##"
            .Columns(45).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(45).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(45).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(45).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Fee Paid Date is a descriptive column with merging enabled and no summary.
            .Columns(46).Caption = "Fee Paid Date"
            .Columns(46).OptionsColumn.AllowEdit = False
            .Columns(46).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(46).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(46).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            ' Piutang Awal and Fee Awal are the last two money columns, set up like the rest with
            ' no merging and an "Rp." footer sum.
            .Columns(47).Caption = "Piutang Awal (Rp.)"
            .Columns(47).OptionsColumn.AllowEdit = False
            .Columns(47).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(47).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(47).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(47).DisplayFormat.FormatString = "#,##"
            .Columns(47).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(47).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(47).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(47).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Fee Awal is the final column that gets a caption. Everything after it is hidden.
            .Columns(48).Caption = "Fee Awal (Rp.)"
            .Columns(48).OptionsColumn.AllowEdit = False
            .Columns(48).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(48).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(48).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(48).DisplayFormat.FormatString = "#,##"
            .Columns(48).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(48).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(48).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(48).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Columns 49 to 52 get no caption and are hidden, so they stay in the row data but
            ' never show on screen. Their positions still count, so the indexes above depend on
            ' them coming last.
            .Columns(49).Visible = False
            .Columns(50).Visible = False
            .Columns(51).Visible = False
            .Columns(52).Visible = False


            ' Best fit runs after all the captions and Min/Max widths are set, so each column is
            ' sized to its header and contents within those limits. For example, Guest Name can
            ' never grow past 200 pixels, however long a name is.
            .BestFitColumns()
            ' Turning on the footer is what makes the Sum summaries set on the count and money
            ' columns visible under the grid.
            .OptionsView.ShowFooter = True
            ' The auto filter row appears under the headers, and this is where the Contains
            ' conditions set on each column take effect.
            .OptionsView.ShowAutoFilterRow = True
            ' The group panel shows an Indonesian prompt telling the user to drag a column header
            ' there to group the rows by that column.
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
            ' With auto width off, columns keep their best-fit widths instead of being squeezed to
            ' fit the control. The 48 visible columns can then be wider than the grid, which gives
            ' a horizontal scroll bar.
            .OptionsView.ColumnAutoWidth = False

        End With
    End Sub


End Class
