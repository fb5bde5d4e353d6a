Imports System.Drawing.Printing
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Columns
Partial Public Class frmPendapatan
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Configures the view by column position, not by field name, so it must run after the data
    ''' source has bound at least 54 columns (0 to 53) in exactly this order. A query that adds,
    ''' drops or reorders a field shifts every caption, format and total after it onto the wrong
    ''' data, and an index past the last column fails.
    ''' </summary>
    Public Sub SetGrid()
        ' Every member access in this block goes to GridView1, so each .Columns(n) below is a
        ' position in that view's column collection as it was built from the bound data. The
        ' settings attach to whatever field sits at that position when this runs, whatever that
        ' field holds.
        With GridView1
            ' The caption is set even though the column is hidden on the next line. If the column
            ' is ever made visible again, its header reads "ID" instead of the raw field name.
            .Columns(0).Caption = "ID"
            ' The ID column is hidden but remains part of each row's data, so it needs no caption
            ' or filter settings.
            .Columns(0).Visible = False

            ' Column 1 is the leftmost visible column because column 0 is hidden. Users can drag
            ' headers to new screen positions at run time, but that changes only the display
            ' order. The collection indexes used throughout this method stay the same.
            .Columns(1).Caption = "Depart Date"
            ' With editing off, the cell opens no editor, so nothing typed in the grid can change
            ' this value.
            .Columns(1).OptionsColumn.AllowEdit = False
            ' Typing in the auto-filter row matches the entered text anywhere in the value, not
            ' only at its start. Every visible column uses this same condition.
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            ' Only the header text is centred. Cell values keep the view's default alignment,
            ' because this method sets no AppearanceCell option on any column.
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            ' Merging joins adjacent equal cells only when cell merging is turned on for the view
            ' itself. This setting alone does not merge anything.
            .Columns(1).OptionsColumn.AllowMerge = DefaultBoolean.True
            ' MinWidth stops BestFitColumns, or the user, from narrowing the date below 75 pixels,
            ' even when the content is shorter.
            .Columns(1).MinWidth = 75

            ' Column 2 repeats column 1's settings exactly, including the 75 pixel floor. So the
            ' first two visible columns keep at least that width after best fit, however short
            ' their values are.
            .Columns(2).Caption = "Depart From"
            .Columns(2).OptionsColumn.AllowEdit = False
            ' With Contains, typing a fragment of a place name in the filter row keeps every row
            ' whose value includes that fragment anywhere, not just the rows whose value starts
            ' with it.
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(2).MinWidth = 75

            ' Time has neither MinWidth nor MaxWidth. BestFitColumns alone decides its width, from
            ' the header text and the values loaded when it runs.
            .Columns(3).Caption = "Time"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            ' Like the other text columns, Time stays mergeable. Once merging is enabled for the
            ' view, consecutive rows with the same time would share one tall cell.
            .Columns(3).OptionsColumn.AllowMerge = DefaultBoolean.True

            .Columns(4).Caption = "TicketNumber"
            ' This is one of only two columns left editable, together with column 36; every other
            ' column is read-only.
            .Columns(4).OptionsColumn.AllowEdit = True
            ' The editable ticket column still gets the Contains filter. Typing "123" in its
            ' filter cell keeps rows whose ticket text holds "123" at the start, middle or end.
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DefaultBoolean.True

            ' Guest Name has a width cap but no floor, the reverse of columns 1 and 2. If every
            ' loaded name is short, best fit can make this column narrower than 75 pixels.
            .Columns(5).Caption = "Guest Name"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = DefaultBoolean.True
            ' MaxWidth caps best fit at 200 pixels, so longer guest names are clipped rather than
            ' widening the grid.
            .Columns(5).MaxWidth = 200

            ' Columns 6 to 13 hold counts. Each one is read-only, narrow, never merged and
            ' totalled in the footer. Across the eight columns only the caption and the width cap
            ' differ.
            .Columns(6).Caption = "WNA Adult"
            .Columns(6).OptionsColumn.AllowEdit = False
            .Columns(6).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(6).OptionsColumn.AllowMerge = DefaultBoolean.True
            ' The passenger count columns are capped narrow because their values are small
            ' numbers. Best fit will not exceed this even if the caption is longer.
            .Columns(6).MaxWidth = 75
            ' Only the last AllowMerge assignment takes effect, so this column never merges. The
            ' same True-then-False pair repeats on every count and money column below, and all of
            ' them end up False.
            .Columns(6).OptionsColumn.AllowMerge = DefaultBoolean.False
            ' Totals are computed over the rows that pass the current auto-filter, so narrowing
            ' the filter changes the footer. "{0}" applies no grouping, so a total of 1234
            ' passengers shows as "1234".
            .Columns(6).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(6).SummaryItem.DisplayFormat = "{0}"

            ' Column 7 sets AllowMerge only once, straight to False, where column 6 sets it twice.
            ' Both end in the same state, and columns 8 to 13 follow this shorter form.
            .Columns(7).Caption = "WNA Child"
            .Columns(7).OptionsColumn.AllowEdit = False
            .Columns(7).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(7).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(7).MaxWidth = 75
            .Columns(7).OptionsColumn.AllowMerge = DefaultBoolean.False
            ' Each count column carries its own Sum item, so the footer shows one total per
            ' column. For three visible rows holding 2, 3 and 0 here, the footer reads "5".
            .Columns(7).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(7).SummaryItem.DisplayFormat = "{0}"

            ' Columns 8 and 9 follow the same pattern as 6 and 7. The footer therefore shows four
            ' separate passenger totals, and nothing in this method combines them into one figure.
            .Columns(8).Caption = "WNI Adult"
            .Columns(8).OptionsColumn.AllowEdit = False
            .Columns(8).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(8).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(8).MaxWidth = 75
            .Columns(8).OptionsColumn.AllowMerge = DefaultBoolean.False
            ' Because the count totals use "{0}", a column whose values are all zero shows "0" in
            ' its footer. The money columns below behave differently: their zero cells render
            ' blank.
            .Columns(8).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(8).SummaryItem.DisplayFormat = "{0}"

            .Columns(9).Caption = "WNI Child"
            .Columns(9).OptionsColumn.AllowEdit = False
            .Columns(9).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(9).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(9).MaxWidth = 75
            .Columns(9).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(9).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(9).SummaryItem.DisplayFormat = "{0}"

            ' FOC at column 10 is the last count column with the 75 pixel cap. Columns 11 to 13
            ' use the narrower 50 pixel limit.
            .Columns(10).Caption = "FOC"
            .Columns(10).OptionsColumn.AllowEdit = False
            .Columns(10).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(10).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(10).MaxWidth = 75
            .Columns(10).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(10).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(10).SummaryItem.DisplayFormat = "{0}"

            .Columns(11).Caption = "Guide"
            .Columns(11).OptionsColumn.AllowEdit = False
            .Columns(11).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(11).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            ' Guide, Infant and Cargo counts get a tighter 50 pixel cap than the passenger counts.
            .Columns(11).MaxWidth = 50
            .Columns(11).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(11).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(11).SummaryItem.DisplayFormat = "{0}"

            .Columns(12).Caption = "Infant"
            .Columns(12).OptionsColumn.AllowEdit = False
            .Columns(12).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(12).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(12).MaxWidth = 50
            .Columns(12).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(12).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(12).SummaryItem.DisplayFormat = "{0}"

            ' This Cargo at column 13 is a count totalled with "{0}". It is a separate column from
            ' "Cargo (Rp.)" at index 20, which uses the money format. A change to one of them does
            ' not affect the other.
            .Columns(13).Caption = "Cargo"
            .Columns(13).OptionsColumn.AllowEdit = False
            .Columns(13).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(13).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(13).MaxWidth = 50
            .Columns(13).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(13).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(13).SummaryItem.DisplayFormat = "{0}"

            ' Columns 14 to 16 are text columns. They stay mergeable, have no width limits and get
            ' no summary item, so the footer is blank beneath them.
            .Columns(14).Caption = "Tipe Trip"
            .Columns(14).OptionsColumn.AllowEdit = False
            .Columns(14).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(14).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(14).OptionsColumn.AllowMerge = DefaultBoolean.True

            .Columns(15).Caption = "Nationality"
            .Columns(15).OptionsColumn.AllowEdit = False
            .Columns(15).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(15).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(15).OptionsColumn.AllowMerge = DefaultBoolean.True

            ' Agent is the last text column before the money run begins. Inserting a field between
            ' it and column 17 would push every money format one column to the right.
            .Columns(16).Caption = "Agent"
            .Columns(16).OptionsColumn.AllowEdit = False
            .Columns(16).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(16).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(16).OptionsColumn.AllowMerge = DefaultBoolean.True

            ' Columns 17 to 33 are the first run of money columns. Every one uses the same setup:
            ' read-only, the "#,##" cell format, merging switched off, and a two-decimal "Rp."
            ' footer sum.
            .Columns(17).Caption = "Boat (Rp.)"
            .Columns(17).OptionsColumn.AllowEdit = False
            .Columns(17).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(17).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(17).OptionsColumn.AllowMerge = DefaultBoolean.True
            ' The custom format "#,##" groups thousands using the current culture and shows no
            ' decimals. For example, 1500000 appears as "1,500,000" under en-US and "1.500.000"
            ' under id-ID. 1234.56 is rounded to "1,235". A zero value renders as an empty cell,
            ' because "#,##" has no required digit.
            .Columns(17).DisplayFormat.FormatString = "#,##"
            ' FormatType.Custom makes the grid apply FormatString as a custom pattern to the cell
            ' value. Without this line, the "#,##" string above would not be used for display.
            .Columns(17).DisplayFormat.FormatType = FormatType.Custom
            .Columns(17).OptionsColumn.AllowMerge = DefaultBoolean.False
            ' The footer sums the stored values. If every visible cell in this column holds 0, the
            ' cells look empty, yet the footer still reads "Rp. 0.00", because n2 always prints
            ' digits.
            .Columns(17).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            ' The footer shows the column total with two decimals and group separators, so cells
            ' of 1500000 and 250000 give "Rp. 1,750,000.00" under en-US. The cells themselves hide
            ' decimals, so the footer can differ from the sum of the shown cells. Two cells of
            ' 1000.4 each display "1,000", but the footer reads "Rp. 2,000.80".
            .Columns(17).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Activity repeats column 17's setup. Under en-US, 750 shows as "750" with no
            ' separator, and 0.6 rounds up to "1". A value of 0.4 rounds down to an empty cell,
            ' like zero.
            .Columns(18).Caption = "Activity (Rp.)"
            .Columns(18).OptionsColumn.AllowEdit = False
            .Columns(18).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(18).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(18).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(18).DisplayFormat.FormatString = "#,##"
            .Columns(18).DisplayFormat.FormatType = FormatType.Custom
            .Columns(18).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(18).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(18).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Hotel uses the same pattern. A negative amount such as -2500 shows as "-2,500" in
            ' its cell. If it is the only visible row, the footer reads "Rp. -2,500.00" under
            ' en-US.
            .Columns(19).Caption = "Hotel (Rp.)"
            .Columns(19).OptionsColumn.AllowEdit = False
            .Columns(19).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(19).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(19).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(19).DisplayFormat.FormatString = "#,##"
            .Columns(19).DisplayFormat.FormatType = FormatType.Custom
            .Columns(19).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(19).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(19).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Cargo (Rp.) is the money counterpart of the Cargo count at column 13. Its footer
            ' uses the "Rp." two-decimal format, not the plain "{0}" total.
            .Columns(20).Caption = "Cargo (Rp.)"
            .Columns(20).OptionsColumn.AllowEdit = False
            .Columns(20).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(20).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(20).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(20).DisplayFormat.FormatString = "#,##"
            .Columns(20).DisplayFormat.FormatType = FormatType.Custom
            .Columns(20).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(20).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(20).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Columns 21 to 23 repeat the same block line for line. Nothing loops over them, so a
            ' change to the money format has to be copied by hand into every money column's block.
            .Columns(21).Caption = "Extra Charge (Rp.)"
            .Columns(21).OptionsColumn.AllowEdit = False
            .Columns(21).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(21).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(21).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(21).DisplayFormat.FormatString = "#,##"
            .Columns(21).DisplayFormat.FormatType = FormatType.Custom
            .Columns(21).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(21).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(21).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(22).Caption = "Additional (Rp.)"
            .Columns(22).OptionsColumn.AllowEdit = False
            .Columns(22).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(22).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(22).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(22).DisplayFormat.FormatString = "#,##"
            .Columns(22).DisplayFormat.FormatType = FormatType.Custom
            .Columns(22).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(22).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(22).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(23).Caption = "Cancellation Fee (Rp.)"
            .Columns(23).OptionsColumn.AllowEdit = False
            .Columns(23).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(23).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(23).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(23).DisplayFormat.FormatString = "#,##"
            .Columns(23).DisplayFormat.FormatType = FormatType.Custom
            .Columns(23).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(23).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(23).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Total Nett is displayed as stored. This method does not add columns 17 to 23
            ' together, so this footer is the sum of this column's own values and is not checked
            ' against the others.
            .Columns(24).Caption = "Total Nett (Rp.)"
            .Columns(24).OptionsColumn.AllowEdit = False
            .Columns(24).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(24).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(24).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(24).DisplayFormat.FormatString = "#,##"
            .Columns(24).DisplayFormat.FormatType = FormatType.Custom
            .Columns(24).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(24).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(24).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Columns 25 to 27 come as a set of three, captioned Cash, BCA and BRI. Each has its
            ' own footer total, and the three totals are not added together anywhere in this
            ' method.
            .Columns(25).Caption = "Deposit Cash (Rp.)"
            .Columns(25).OptionsColumn.AllowEdit = False
            .Columns(25).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(25).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(25).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(25).DisplayFormat.FormatString = "#,##"
            .Columns(25).DisplayFormat.FormatType = FormatType.Custom
            .Columns(25).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(25).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(25).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(26).Caption = "Deposit BCA (Rp.)"
            .Columns(26).OptionsColumn.AllowEdit = False
            .Columns(26).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(26).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(26).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(26).DisplayFormat.FormatString = "#,##"
            .Columns(26).DisplayFormat.FormatType = FormatType.Custom
            .Columns(26).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(26).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(26).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(27).Caption = "Deposit BRI (Rp.)"
            .Columns(27).OptionsColumn.AllowEdit = False
            .Columns(27).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(27).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(27).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(27).DisplayFormat.FormatString = "#,##"
            .Columns(27).DisplayFormat.FormatType = FormatType.Custom
            .Columns(27).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(27).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(27).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Columns 28 to 30 form a second Cash, BCA and BRI set, with settings identical to the
            ' deposit set.
            .Columns(28).Caption = "Collect Cash (Rp.)"
            .Columns(28).OptionsColumn.AllowEdit = False
            .Columns(28).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(28).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(28).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(28).DisplayFormat.FormatString = "#,##"
            .Columns(28).DisplayFormat.FormatType = FormatType.Custom
            .Columns(28).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(28).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(28).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(29).Caption = "Collect BCA (Rp.)"
            .Columns(29).OptionsColumn.AllowEdit = False
            .Columns(29).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(29).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(29).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(29).DisplayFormat.FormatString = "#,##"
            .Columns(29).DisplayFormat.FormatType = FormatType.Custom
            .Columns(29).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(29).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(29).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(30).Caption = "Collect BRI (Rp.)"
            .Columns(30).OptionsColumn.AllowEdit = False
            .Columns(30).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(30).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(30).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(30).DisplayFormat.FormatString = "#,##"
            .Columns(30).DisplayFormat.FormatType = FormatType.Custom
            .Columns(30).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(30).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(30).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Collect by Saldo stands apart from the three collect columns before it. It is summed
            ' on its own and adds nothing to their totals.
            .Columns(31).Caption = "Collect by Saldo (Rp.)"
            .Columns(31).OptionsColumn.AllowEdit = False
            .Columns(31).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(31).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(31).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(31).DisplayFormat.FormatString = "#,##"
            .Columns(31).DisplayFormat.FormatType = FormatType.Custom
            .Columns(31).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(31).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(31).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Columns 32 and 33 close the first money run. The next three columns are plain values
            ' with no format or summary.
            .Columns(32).Caption = "Jumlah Account (Rp.)"
            .Columns(32).OptionsColumn.AllowEdit = False
            .Columns(32).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(32).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(32).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(32).DisplayFormat.FormatString = "#,##"
            .Columns(32).DisplayFormat.FormatType = FormatType.Custom
            .Columns(32).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(32).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(32).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(33).Caption = "Jumlah Fee (Rp.)"
            .Columns(33).OptionsColumn.AllowEdit = False
            .Columns(33).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(33).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(33).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(33).DisplayFormat.FormatString = "#,##"
            .Columns(33).DisplayFormat.FormatType = FormatType.Custom
            .Columns(33).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(33).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(33).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Columns 34 to 36 set no display format, so their values show in the grid's default
            ' format for their data type. The footer stays blank under them.
            .Columns(34).Caption = "Invoice Print Date"
            .Columns(34).OptionsColumn.AllowEdit = False
            .Columns(34).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(34).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(34).OptionsColumn.AllowMerge = DefaultBoolean.True

            ' Invoice Print By is a read-only, mergeable text column, set up like the other name
            ' and text columns.
            .Columns(35).Caption = "Invoice Print By"
            .Columns(35).OptionsColumn.AllowEdit = False
            .Columns(35).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(35).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(35).OptionsColumn.AllowMerge = DefaultBoolean.True

            .Columns(36).Caption = "Invoice No."
            ' This column is editable like column 4, while the invoice amounts and dates around it
            ' are not.
            .Columns(36).OptionsColumn.AllowEdit = True
            ' Because this editable column filters with Contains, typing any part of an invoice
            ' number, such as its last digits, narrows the rows to those whose number contains it.
            .Columns(36).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(36).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(36).OptionsColumn.AllowMerge = DefaultBoolean.True

            ' Columns 37 to 39 are a third Cash, BCA and BRI set. Their cell format and footer
            ' match the deposit and collect sets.
            .Columns(37).Caption = "Invoice Payment Cash (Rp.)"
            .Columns(37).OptionsColumn.AllowEdit = False
            .Columns(37).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(37).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(37).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(37).DisplayFormat.FormatString = "#,##"
            .Columns(37).DisplayFormat.FormatType = FormatType.Custom
            .Columns(37).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(37).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(37).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(38).Caption = "Invoice Payment BCA (Rp.)"
            .Columns(38).OptionsColumn.AllowEdit = False
            .Columns(38).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(38).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(38).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(38).DisplayFormat.FormatString = "#,##"
            .Columns(38).DisplayFormat.FormatType = FormatType.Custom
            .Columns(38).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(38).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(38).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(39).Caption = "Invoice Payment BRI (Rp.)"
            .Columns(39).OptionsColumn.AllowEdit = False
            .Columns(39).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(39).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(39).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(39).DisplayFormat.FormatString = "#,##"
            .Columns(39).DisplayFormat.FormatType = FormatType.Custom
            .Columns(39).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(39).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(39).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Paid By and Paid Date are plain, mergeable columns without totals, so the footer
            ' stays empty below them.
            .Columns(40).Caption = "Paid By"
            .Columns(40).OptionsColumn.AllowEdit = False
            .Columns(40).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(40).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(40).OptionsColumn.AllowMerge = DefaultBoolean.True

            .Columns(41).Caption = "Paid Date"
            .Columns(41).OptionsColumn.AllowEdit = False
            .Columns(41).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(41).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(41).OptionsColumn.AllowMerge = DefaultBoolean.True

            ' Columns 42 and 43 go back to the money format and footer after the two plain columns
            ' before them.
            .Columns(42).Caption = "Account Balance Fee (Rp.)"
            .Columns(42).OptionsColumn.AllowEdit = False
            .Columns(42).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(42).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(42).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(42).DisplayFormat.FormatString = "#,##"
            .Columns(42).DisplayFormat.FormatType = FormatType.Custom
            .Columns(42).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(42).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(42).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(43).Caption = "Paid By Saldo (Rp.)"
            .Columns(43).OptionsColumn.AllowEdit = False
            .Columns(43).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(43).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(43).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(43).DisplayFormat.FormatString = "#,##"
            .Columns(43).DisplayFormat.FormatType = FormatType.Custom
            .Columns(43).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(43).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(43).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' The three fee payout captions lack the "(Rp.)" suffix. Their cells and footers still
            ' use the same money format, so each footer total still begins with "Rp.".
            .Columns(44).Caption = "Fee Paid Out Cash"
            .Columns(44).OptionsColumn.AllowEdit = False
            .Columns(44).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(44).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(44).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(44).DisplayFormat.FormatString = "#,##"
            .Columns(44).DisplayFormat.FormatType = FormatType.Custom
            .Columns(44).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(44).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(44).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(45).Caption = "Fee Paid Out BCA"
            .Columns(45).OptionsColumn.AllowEdit = False
            .Columns(45).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(45).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(45).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(45).DisplayFormat.FormatString = "#,##"
            .Columns(45).DisplayFormat.FormatType = FormatType.Custom
            .Columns(45).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(45).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(45).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(46).Caption = "Fee Paid Out BRI"
            .Columns(46).OptionsColumn.AllowEdit = False
            .Columns(46).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(46).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(46).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(46).DisplayFormat.FormatString = "#,##"
            .Columns(46).DisplayFormat.FormatType = FormatType.Custom
            .Columns(46).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(46).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(46).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Fee Paid Date is the only plain column between the fee payout group and columns 48
            ' and 49, and it gets no total.
            .Columns(47).Caption = "Fee Paid Date"
            .Columns(47).OptionsColumn.AllowEdit = False
            .Columns(47).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(47).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(47).OptionsColumn.AllowMerge = DefaultBoolean.True

            ' Columns 48 and 49 are the last summed columns. Every column from 17 to 49 has a
            ' footer total except the unformatted ones at 34, 35, 36, 40, 41 and 47.
            .Columns(48).Caption = "Piutang Awal (Rp.)"
            .Columns(48).OptionsColumn.AllowEdit = False
            .Columns(48).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(48).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(48).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(48).DisplayFormat.FormatString = "#,##"
            .Columns(48).DisplayFormat.FormatType = FormatType.Custom
            .Columns(48).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(48).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(48).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(49).Caption = "Fee Awal (Rp.)"
            .Columns(49).OptionsColumn.AllowEdit = False
            .Columns(49).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(49).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(49).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(49).DisplayFormat.FormatString = "#,##"
            .Columns(49).DisplayFormat.FormatType = FormatType.Custom
            .Columns(49).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(49).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(49).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Columns 50 and 51 are hidden but must stay in the query, because removing them moves
            ' "Server" and "Booked By" to other indexes.
            .Columns(50).Visible = False

            .Columns(51).Visible = False

            ' Server and Booked By at 52 and 53 are the last columns configured. Any field the
            ' query returns after index 53 keeps the grid's default caption and options, including
            ' editing, because nothing here touches it.
            .Columns(52).Caption = "Server"
            .Columns(52).OptionsColumn.AllowEdit = False
            .Columns(52).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(52).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(52).OptionsColumn.AllowMerge = DefaultBoolean.True

            ' Booked By takes the same read-only, mergeable text setup as Server. It is the
            ' rightmost column, since no later column is shown.
            .Columns(53).Caption = "Booked By"
            .Columns(53).OptionsColumn.AllowEdit = False
            .Columns(53).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(53).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(53).OptionsColumn.AllowMerge = DefaultBoolean.True

            ' Best fit measures only the rows loaded at this moment, within each column's MinWidth
            ' and MaxWidth. Calling it before data is bound sizes columns to their headers only,
            ' and rows loaded later do not resize them.
            .BestFitColumns()
            ' Without the footer, none of the Sum summary items configured above would be
            ' displayed.
            .OptionsView.ShowFooter = True
            ' The filter row applies the Contains condition set on each column. Filtered-out rows
            ' are also excluded from the footer totals.
            .OptionsView.ShowAutoFilterRow = True
            ' This text appears in the group panel only while no column has been dragged there for
            ' grouping.
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
            ' With auto width off, columns keep their own widths and the view scrolls
            ' horizontally. Turning it back on would squeeze more than fifty visible columns into
            ' the form width and override the best-fit sizes.
            .OptionsView.ColumnAutoWidth = False
        End With
    End Sub
End Class
