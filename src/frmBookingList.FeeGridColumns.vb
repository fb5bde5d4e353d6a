' Sets up the fee listing grid on the booking form. GridView6's columns are addressed only by
' position, 0 through 44, so each setting lands on whatever field the bound data source places at
' that index. Every column is made read-only, filterable by a contains match, and given a centred
' header. Count columns get plain footer sums; money columns get thousands-separated cells and an
' "Rp." footer sum with two decimals. Most invoice, payment and balance columns are hidden. The
' view is then best-fitted, given a footer and filter row, and set to select whole rows.
Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient
Imports System.Net.Mail
Imports EASendMail
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports System.Text.RegularExpressions
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraBars

Partial Public Class frmBookingList
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Run this only after GridView6 has been bound and has populated its columns, since it reads
    ''' Columns by index and assumes at least 45 exist in the expected order. If the query behind
    ''' the grid gains, loses or reorders a field, every caption and format from that point on
    ''' shifts onto the wrong data. Running it again on the same columns reapplies the same values.
    ''' </summary>
    Sub SetGridFee()
        ' The With block keeps every setting on the one view, so the column settings and the view
        ' options at the end all apply to GridView6 and to no other grid on the form.
        With GridView6
            ' Index 0 keeps the row key in the data source so code can read it from a selected
            ' row, while hiding it from the user.
            .Columns(0).Caption = "ID"
            .Columns(0).Visible = False
            ' From here on, each column repeats the same four base settings: no in-cell editing, a
            ' contains match in the auto filter row, a centred header and permission to merge.
            ' Because AllowEdit is False on every column, the whole grid is read-only.
            .Columns(1).Caption = "Depart Date"
            .Columns(1).OptionsColumn.AllowEdit = False
            ' With Contains, text typed in the filter row matches anywhere in the cell's display
            ' text. For example, typing "12" keeps any row whose value has "12" somewhere in it,
            ' not only values that start with "12".
            .Columns(1).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            ' A column's AllowMerge only changes how it is drawn when the view itself allows cell
            ' merging, which this method does not turn on.
            .Columns(1).OptionsColumn.AllowMerge = DefaultBoolean.True
            ' MinWidth is set before BestFitColumns runs further down, so the best-fit pass can't
            ' shrink this date column below 75 pixels even when its values are short.
            .Columns(1).MinWidth = 75
            .Columns(2).Caption = "Depart From"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DefaultBoolean.True
            ' The departure point gets the same 75-pixel floor as the date, so the two leading
            ' columns keep a readable width side by side.
            .Columns(2).MinWidth = 75
            .Columns(3).Caption = "Time"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DefaultBoolean.True
            ' The ticket and guest columns have no width limits, so their final width comes
            ' entirely from BestFitColumns measuring the loaded rows.
            .Columns(4).Caption = "Ticket Number"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(5).Caption = "Guest Name"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = DefaultBoolean.True

            ' Columns 6 through 13 hold counts. Each one is capped in width and summed in the
            ' footer, so these narrow numeric columns share one layout.
            .Columns(6).Caption = "WNA Adult"
            .Columns(6).OptionsColumn.AllowEdit = False
            .Columns(6).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            ' This first sets merging to True, and a later line in the same column sets it to
            ' False. The last assignment is the one that stays in effect.
            .Columns(6).OptionsColumn.AllowMerge = DefaultBoolean.True
            ' MaxWidth caps the best-fit result, so a long caption or a wide value still can't
            ' stretch this column past 75 pixels.
            .Columns(6).MaxWidth = 75
            .Columns(6).OptionsColumn.AllowMerge = DefaultBoolean.False
            ' A Sum summary totals the column over the rows currently shown, so filtering in the
            ' auto filter row or grouping changes the footer figure.
            .Columns(6).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            ' "{0}" prints the raw total with no separators or decimals. For example, rows holding
            ' 2, 3 and 1 show 6 in the footer.
            .Columns(6).SummaryItem.DisplayFormat = "{0}"
            ' Unlike column 6, this column never sets AllowMerge to True first. The effective
            ' value is still False, the same as for the other count columns.
            .Columns(7).Caption = "WNA Child"
            .Columns(7).OptionsColumn.AllowEdit = False
            .Columns(7).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(7).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(7).MaxWidth = 75
            .Columns(7).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(7).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(7).SummaryItem.DisplayFormat = "{0}"
            .Columns(8).Caption = "WNI Adult"
            .Columns(8).OptionsColumn.AllowEdit = False
            .Columns(8).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(8).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(8).MaxWidth = 75
            .Columns(8).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(8).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(8).SummaryItem.DisplayFormat = "{0}"
            .Columns(9).Caption = "WNI Child"
            .Columns(9).OptionsColumn.AllowEdit = False
            .Columns(9).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(9).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(9).MaxWidth = 75
            .Columns(9).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(9).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(9).SummaryItem.DisplayFormat = "{0}"
            .Columns(10).Caption = "FOC"
            .Columns(10).OptionsColumn.AllowEdit = False
            .Columns(10).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(10).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(10).MaxWidth = 75
            .Columns(10).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(10).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(10).SummaryItem.DisplayFormat = "{0}"
            ' The three count columns from here to column 13 use a tighter 50-pixel cap than the
            ' four before them, which leaves more room for the money columns that follow.
            .Columns(11).Caption = "Guide"
            .Columns(11).OptionsColumn.AllowEdit = False
            .Columns(11).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(11).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(11).MaxWidth = 50
            .Columns(11).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(11).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(11).SummaryItem.DisplayFormat = "{0}"
            .Columns(12).Caption = "Infant"
            .Columns(12).OptionsColumn.AllowEdit = False
            .Columns(12).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(12).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(12).MaxWidth = 50
            .Columns(12).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(12).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(12).SummaryItem.DisplayFormat = "{0}"
            ' This is the last count column. Its footer sums item counts, while the money for the
            ' same item is summed separately in column 20.
            .Columns(13).Caption = "Cargo"
            .Columns(13).OptionsColumn.AllowEdit = False
            .Columns(13).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(13).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(13).MaxWidth = 50
            .Columns(13).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(13).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(13).SummaryItem.DisplayFormat = "{0}"
            ' Columns 14 to 16 are text columns with no summary and no width limits, so their
            ' width comes only from best-fit.
            .Columns(14).Caption = "Tipe Trip"
            .Columns(14).OptionsColumn.AllowEdit = False
            .Columns(14).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(14).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(14).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(15).Caption = "Nationality"
            .Columns(15).OptionsColumn.AllowEdit = False
            .Columns(15).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(15).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(15).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(16).Caption = "Agent"
            .Columns(16).OptionsColumn.AllowEdit = False
            .Columns(16).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(16).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(16).OptionsColumn.AllowMerge = DefaultBoolean.True
            ' Columns 17 through 30 and the later money columns all share one pattern: a
            ' thousands-separated cell format, no merging, and a footer sum shown as "Rp." with
            ' two decimals.
            .Columns(17).Caption = "Boat (Rp.)"
            .Columns(17).OptionsColumn.AllowEdit = False
            .Columns(17).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(17).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(17).OptionsColumn.AllowMerge = DefaultBoolean.True
            ' "#,##" is a .NET custom numeric format. It groups thousands with the current
            ' culture's separator and drops the fractional part by rounding. For example,
            ' 1234567.4 displays as 1,234,567 under an English culture and as 1.234.567 under an
            ' Indonesian one.
            .Columns(17).DisplayFormat.FormatString = "#,##"
            ' FormatType.Custom tells the grid to apply the FormatString as a .NET custom pattern
            ' instead of a standard numeric one.
            .Columns(17).DisplayFormat.FormatType = FormatType.Custom
            ' Here too, AllowMerge False overrides the True set three lines earlier, so money
            ' cells are never merged even when neighbouring rows hold equal amounts.
            .Columns(17).OptionsColumn.AllowMerge = DefaultBoolean.False
            ' The footer sums the underlying values, not the rounded text shown in the cells, so
            ' the footer can differ from adding up the displayed figures.
            .Columns(17).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            ' "n2" adds group separators and always two decimals. Rows of 1,000,000 and 234,567.4
            ' give a footer of "Rp. 1,234,567.40" under an English culture. Because "#,##" prints
            ' nothing for a zero value, a row with 0 shows a blank cell, while an all-zero column
            ' shows "Rp. 0.00" in the footer.
            .Columns(17).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(18).Caption = "Activity (Rp.)"
            .Columns(18).OptionsColumn.AllowEdit = False
            .Columns(18).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(18).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(18).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(18).DisplayFormat.FormatString = "#,##"
            .Columns(18).DisplayFormat.FormatType = FormatType.Custom
            .Columns(18).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(18).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(18).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(19).Caption = "Hotel (Rp.)"
            .Columns(19).OptionsColumn.AllowEdit = False
            .Columns(19).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(19).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(19).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(19).DisplayFormat.FormatString = "#,##"
            .Columns(19).DisplayFormat.FormatType = FormatType.Custom
            .Columns(19).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(19).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(19).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(20).Caption = "Cargo (Rp.)"
            .Columns(20).OptionsColumn.AllowEdit = False
            .Columns(20).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(20).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(20).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(20).DisplayFormat.FormatString = "#,##"
            .Columns(20).DisplayFormat.FormatType = FormatType.Custom
            .Columns(20).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(20).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(20).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            ' Each money column repeats the same block of settings. To change how money is shown
            ' across the grid, every block from column 17 onward has to be edited the same way.
            .Columns(21).Caption = "Extra Charge (Rp.)"
            .Columns(21).OptionsColumn.AllowEdit = False
            .Columns(21).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(21).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(21).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(21).DisplayFormat.FormatString = "#,##"
            .Columns(21).DisplayFormat.FormatType = FormatType.Custom
            .Columns(21).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(21).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(21).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(22).Caption = "Additional (Rp.)"
            .Columns(22).OptionsColumn.AllowEdit = False
            .Columns(22).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(22).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(22).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(22).DisplayFormat.FormatString = "#,##"
            .Columns(22).DisplayFormat.FormatType = FormatType.Custom
            .Columns(22).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(22).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(22).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(23).Caption = "Cancellation Fee (Rp.)"
            .Columns(23).OptionsColumn.AllowEdit = False
            .Columns(23).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(23).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(23).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(23).DisplayFormat.FormatString = "#,##"
            .Columns(23).DisplayFormat.FormatType = FormatType.Custom
            .Columns(23).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(23).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(23).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            ' Any amount shown in this column comes straight from the data source; this method
            ' does no arithmetic of its own.
            .Columns(24).Caption = "Total Price ~ Estimasi (Rp.)"
            .Columns(24).OptionsColumn.AllowEdit = False
            .Columns(24).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(24).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(24).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(24).DisplayFormat.FormatString = "#,##"
            .Columns(24).DisplayFormat.FormatType = FormatType.Custom
            .Columns(24).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(24).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(24).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            ' From this column on, most fields are configured in full and then hidden. Their
            ' formats and summaries are ready if the column is shown again, but a hidden column
            ' shows no footer summary.
            .Columns(25).Caption = "Deposit (Rp.)"
            .Columns(25).OptionsColumn.AllowEdit = False
            .Columns(25).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(25).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(25).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(25).DisplayFormat.FormatString = "#,##"
            .Columns(25).DisplayFormat.FormatType = FormatType.Custom
            .Columns(25).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(25).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(25).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            ' Visible False removes the column from the layout. It stays in the view's column
            ' collection, so the later indexes still point at the same fields.
            .Columns(25).Visible = False
            ' Columns 26, 27 and 28 follow the same hidden money pattern as column 25, one for
            ' each caption shown.
            .Columns(26).Caption = "Collect Cash (Rp.)"
            .Columns(26).OptionsColumn.AllowEdit = False
            .Columns(26).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(26).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(26).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(26).DisplayFormat.FormatString = "#,##"
            .Columns(26).DisplayFormat.FormatType = FormatType.Custom
            .Columns(26).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(26).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(26).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(26).Visible = False
            .Columns(27).Caption = "Collect BCA (Rp.)"
            .Columns(27).OptionsColumn.AllowEdit = False
            .Columns(27).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(27).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(27).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(27).DisplayFormat.FormatString = "#,##"
            .Columns(27).DisplayFormat.FormatType = FormatType.Custom
            .Columns(27).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(27).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(27).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(27).Visible = False
            .Columns(28).Caption = "Collect BRI (Rp.)"
            .Columns(28).OptionsColumn.AllowEdit = False
            .Columns(28).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(28).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(28).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(28).DisplayFormat.FormatString = "#,##"
            .Columns(28).DisplayFormat.FormatType = FormatType.Custom
            .Columns(28).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(28).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(28).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(28).Visible = False
            ' The two "Jumlah" columns, this one and the next, are hidden like the payment columns
            ' before them.
            .Columns(29).Caption = "Jumlah Account (Rp.)"
            .Columns(29).OptionsColumn.AllowEdit = False
            .Columns(29).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(29).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(29).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(29).DisplayFormat.FormatString = "#,##"
            .Columns(29).DisplayFormat.FormatType = FormatType.Custom
            .Columns(29).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(29).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(29).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(29).Visible = False
            .Columns(30).Caption = "Jumlah Fee (Rp.)"
            .Columns(30).OptionsColumn.AllowEdit = False
            .Columns(30).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(30).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(30).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(30).DisplayFormat.FormatString = "#,##"
            .Columns(30).DisplayFormat.FormatType = FormatType.Custom
            .Columns(30).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(30).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(30).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(30).Visible = False
            ' Columns 31 to 33 are invoice text or date fields. They get the base settings only,
            ' with no format or summary, and stay hidden.
            .Columns(31).Caption = "Invoice Print Date"
            .Columns(31).OptionsColumn.AllowEdit = False
            .Columns(31).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(31).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(31).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(31).Visible = False
            .Columns(32).Caption = "Invoice Print By"
            .Columns(32).OptionsColumn.AllowEdit = False
            .Columns(32).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(32).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(32).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(32).Visible = False
            ' The invoice number uses a contains match in the filter row too, so part of a number
            ' is enough to find a row.
            .Columns(33).Caption = "Invoice No."
            .Columns(33).OptionsColumn.AllowEdit = False
            .Columns(33).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(33).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(33).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(33).Visible = False
            ' Columns 34 to 36 repeat the hidden money pattern for the three invoice payment
            ' captions.
            .Columns(34).Caption = "Invoice Payment Cash (Rp.)"
            .Columns(34).OptionsColumn.AllowEdit = False
            .Columns(34).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(34).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(34).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(34).DisplayFormat.FormatString = "#,##"
            .Columns(34).DisplayFormat.FormatType = FormatType.Custom
            .Columns(34).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(34).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(34).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(34).Visible = False
            .Columns(35).Caption = "Invoice Payment BCA (Rp.)"
            .Columns(35).OptionsColumn.AllowEdit = False
            .Columns(35).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(35).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(35).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(35).DisplayFormat.FormatString = "#,##"
            .Columns(35).DisplayFormat.FormatType = FormatType.Custom
            .Columns(35).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(35).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(35).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(35).Visible = False
            .Columns(36).Caption = "Invoice Payment BRI (Rp.)"
            .Columns(36).OptionsColumn.AllowEdit = False
            .Columns(36).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(36).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(36).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(36).DisplayFormat.FormatString = "#,##"
            .Columns(36).DisplayFormat.FormatType = FormatType.Custom
            .Columns(36).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(36).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(36).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(36).Visible = False
            ' The two paid columns are plain text or date fields and are hidden, with no summary.
            .Columns(37).Caption = "Paid By"
            .Columns(37).OptionsColumn.AllowEdit = False
            .Columns(37).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(37).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(37).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(37).Visible = False
            .Columns(38).Caption = "Paid Date"
            .Columns(38).OptionsColumn.AllowEdit = False
            .Columns(38).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(38).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(38).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(38).Visible = False
            ' Columns 39 to 41 are hidden money columns whose sums appear only if the column is
            ' shown.
            .Columns(39).Caption = "Account Balance Fee (Rp.)"
            .Columns(39).OptionsColumn.AllowEdit = False
            .Columns(39).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(39).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(39).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(39).DisplayFormat.FormatString = "#,##"
            .Columns(39).DisplayFormat.FormatType = FormatType.Custom
            .Columns(39).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(39).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(39).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(39).Visible = False
            .Columns(40).Caption = "Account Paid By Saldo (Rp.)"
            .Columns(40).OptionsColumn.AllowEdit = False
            .Columns(40).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(40).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(40).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(40).DisplayFormat.FormatString = "#,##"
            .Columns(40).DisplayFormat.FormatType = FormatType.Custom
            .Columns(40).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(40).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(40).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(40).Visible = False
            .Columns(41).Caption = "Fee Paid Out (Rp.)"
            .Columns(41).OptionsColumn.AllowEdit = False
            .Columns(41).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(41).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(41).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(41).DisplayFormat.FormatString = "#,##"
            .Columns(41).DisplayFormat.FormatType = FormatType.Custom
            .Columns(41).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(41).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(41).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(41).Visible = False
            ' This date column gets only the base settings, and it stays hidden like the other
            ' date fields.
            .Columns(42).Caption = "Fee Paid Date"
            .Columns(42).OptionsColumn.AllowEdit = False
            .Columns(42).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(42).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(42).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(42).Visible = False
            ' This is the last hidden column. The total invoice figure keeps its "Rp." summary for
            ' when the column is shown.
            .Columns(43).Caption = "Total Invoice (Rp.)"
            .Columns(43).OptionsColumn.AllowEdit = False
            .Columns(43).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(43).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(43).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(43).DisplayFormat.FormatString = "#,##"
            .Columns(43).DisplayFormat.FormatType = FormatType.Custom
            .Columns(43).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(43).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(43).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(43).Visible = False
            ' Total Fee is the only money column after index 24 that is never hidden, so it is
            ' always the last footer total visible on the right.
            .Columns(44).Caption = "Total Fee (Rp.)"
            .Columns(44).OptionsColumn.AllowEdit = False
            .Columns(44).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(44).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(44).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(44).DisplayFormat.FormatString = "#,##"
            .Columns(44).DisplayFormat.FormatType = FormatType.Custom
            .Columns(44).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(44).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(44).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Auto width must be off for BestFitColumns to give each column its own width. With it
            ' on, the grid stretches the columns to fill the control, and the best-fit widths
            ' would not hold.
            .OptionsView.ColumnAutoWidth = False
            ' Best-fit measures the header and the rows loaded at this moment, clamped by each
            ' column's MinWidth and MaxWidth set above. Calling this before data arrives would
            ' size the columns to the captions alone.
            .BestFitColumns()

            ' The footer has to be shown for any of the Sum summaries set above to appear at all.
            .OptionsView.ShowFooter = True
            ' The auto filter row is where the Contains conditions set on each column take effect.
            .OptionsView.ShowAutoFilterRow = True
            ' This replaces the group panel's default prompt with an Indonesian one, telling users
            ' to drag a column header there to group rows by that column.
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."

            .OptionsView.ColumnAutoWidth = False
            ' MultiSelect lets the user select several rows with Ctrl or Shift, which code can
            ' then read as the view's selected rows.
            .OptionsSelection.MultiSelect = True
            ' In RowSelect mode a selection always covers whole rows, never a block of single
            ' cells.
            .OptionsSelection.MultiSelectMode = GridMultiSelectMode.RowSelect
        End With
    End Sub

End Class
