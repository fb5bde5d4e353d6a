' Configures GridView1 on this form as a read-only, filterable report with footer totals. SetGrid
' works only by column position: it expects the bound data to already hold at least 47 columns in
' a fixed order. It gives each index a caption, width limits, a merge flag, a number format and a
' footer sum. After setting up the columns it sizes them to their content, turns on the footer and
' the auto-filter row, sets the group panel hint and lets the grid scroll sideways instead of
' squeezing columns.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.Utils.Drawing
Imports DevExpress.Data
Imports DevExpress.Utils.Win
Imports DevExpress.Utils.Registry
Imports DevExpress.Utils.Gesture
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid
Partial Public Class frmPendapatanKolektor
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Must run after GridView1's columns exist, because every setting below picks a column by
    ''' index 0 to 46, not by field name. If the column order of the data source changes, captions
    ''' and formats land on the wrong data without any error. If fewer than 47 columns exist, the
    ''' index lookups cannot succeed. Calling it again just applies the same values again.
    ''' </summary>
    Public Sub SetGrid()
        With GridView1
            ' Index 0 holds the row ID. It is hidden from view but stays in the bound data, so
            ' code can still read it from a row even though users never see it, sort by it or
            ' filter on it.
            .Columns(0).Caption = "ID"
            .Columns(0).Visible = False

            ' From here on, each visible column gets the same base settings: a caption, AllowEdit
            ' False so cells are read-only, a Contains condition for the auto-filter row switched
            ' on at the end, and a centered header. Only the width limits, merge flag, display
            ' format and footer summary differ from column to column.
            .Columns(1).Caption = "Depart Date"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            ' AllowMerge True lets adjacent rows with equal values in this column draw as one
            ' merged cell. This only takes effect when the view's AllowCellMerge option is on, and
            ' this method does not set that option.
            .Columns(1).OptionsColumn.AllowMerge = DefaultBoolean.True
            ' MinWidth 75 stops BestFitColumns at the end from shrinking the date column below 75
            ' pixels, even when its values are short. Depart From gets the same floor just below.
            .Columns(1).MinWidth = 75

            .Columns(2).Caption = "Depart From"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(2).MinWidth = 75

            .Columns(3).Caption = "Time"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            ' Time and Ticket Number set no width limits, so BestFitColumns alone decides their
            ' width from the header and cell text.
            .Columns(3).OptionsColumn.AllowMerge = DefaultBoolean.True

            .Columns(4).Caption = "Ticket Number"
            .Columns(4).OptionsColumn.AllowEdit = False
            ' Contains means that typing 12 into this column's filter row cell keeps any ticket
            ' number whose text includes 12 anywhere, for example one ending in 1203, not only
            ' numbers that start with it.
            .Columns(4).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DefaultBoolean.True

            .Columns(5).Caption = "Guest Name"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = DefaultBoolean.True
            ' MaxWidth 200 caps the name column, so BestFitColumns cannot widen it past 200 pixels
            ' for a very long guest name. Such names then do not fit in full inside the cell.
            .Columns(5).MaxWidth = 200

            .Columns(6).Caption = "WNA Adult"
            .Columns(6).OptionsColumn.AllowEdit = False
            .Columns(6).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            ' This True is overwritten two lines below by False. Only the last assignment to a
            ' property counts, so the WNA Adult counts never merge.
            .Columns(6).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(6).MaxWidth = 75
            .Columns(6).OptionsColumn.AllowMerge = DefaultBoolean.False
            ' Sum places the total of this column, over the rows that pass the current filter, in
            ' the footer cell under it. That footer only shows because ShowFooter is switched on
            ' at the end of the method.
            .Columns(6).SummaryItem.SummaryType = SummaryItemType.Sum
            ' '{0}' shows the raw sum with no grouping or decimals, so rows holding 3, 2 and 4
            ' give a footer of 9. The passenger and cargo count columns up to Cargo all use this
            ' plain format, while the money columns further down use an Rp. format.
            .Columns(6).SummaryItem.DisplayFormat = "{0}"

            ' Unlike WNA Adult, the count columns from here to Cargo set only AllowMerge False,
            ' with no earlier True to override.
            .Columns(7).Caption = "WNA Child"
            .Columns(7).OptionsColumn.AllowEdit = False
            .Columns(7).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(7).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(7).MaxWidth = 75
            .Columns(7).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(7).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(7).SummaryItem.DisplayFormat = "{0}"

            .Columns(8).Caption = "WNI Adult"
            .Columns(8).OptionsColumn.AllowEdit = False
            .Columns(8).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(8).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(8).MaxWidth = 75
            .Columns(8).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(8).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(8).SummaryItem.DisplayFormat = "{0}"

            .Columns(9).Caption = "WNI Child"
            .Columns(9).OptionsColumn.AllowEdit = False
            .Columns(9).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(9).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(9).MaxWidth = 75
            .Columns(9).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(9).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(9).SummaryItem.DisplayFormat = "{0}"

            .Columns(10).Caption = "FOC"
            .Columns(10).OptionsColumn.AllowEdit = False
            .Columns(10).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(10).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(10).MaxWidth = 75
            .Columns(10).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(10).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(10).SummaryItem.DisplayFormat = "{0}"

            .Columns(11).Caption = "Guide"
            .Columns(11).OptionsColumn.AllowEdit = False
            .Columns(11).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(11).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            ' MaxWidth drops to 50 for Guide, Infant and Cargo, against 75 for the adult, child
            ' and FOC counts above. BestFitColumns can still make any of them narrower than its
            ' cap.
            .Columns(11).MaxWidth = 50
            .Columns(11).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(11).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(11).SummaryItem.DisplayFormat = "{0}"

            .Columns(12).Caption = "Infant"
            .Columns(12).OptionsColumn.AllowEdit = False
            .Columns(12).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(12).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(12).MaxWidth = 50
            .Columns(12).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(12).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(12).SummaryItem.DisplayFormat = "{0}"

            .Columns(13).Caption = "Cargo"
            .Columns(13).OptionsColumn.AllowEdit = False
            .Columns(13).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(13).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(13).MaxWidth = 50
            .Columns(13).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(13).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(13).SummaryItem.DisplayFormat = "{0}"

            ' Like the first five columns, Tipe Trip, Nationality and Agent keep AllowMerge True
            ' with no later override. They are among the columns that can merge repeated values
            ' once cell merging is enabled on the view.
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

            ' Each money column, the ones with Rp. in the caption, follows one pattern: AllowMerge
            ' True and then overridden to False, a thousands-separated cell format with no
            ' decimals, and a footer sum shown with an Rp. prefix and two decimals.
            .Columns(17).Caption = "Boat (Rp.)"
            .Columns(17).OptionsColumn.AllowEdit = False
            .Columns(17).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(17).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(17).OptionsColumn.AllowMerge = DefaultBoolean.True
            ' '#,##' groups thousands and drops decimals, so 1250000.75 shows as 1,250,001 under
            ' en-US separators. A zero value has no required digit in this pattern, so it shows as
            ' an empty cell rather than 0.
            .Columns(17).DisplayFormat.FormatString = "#,##"
            ' FormatType Custom is what makes the grid apply FormatString to the cell text. If
            ' FormatType is left at None, the format string is ignored.
            .Columns(17).DisplayFormat.FormatType = FormatType.Custom
            ' This overrides the True assigned above, so money cells never merge, even when equal
            ' amounts sit in consecutive rows.
            .Columns(17).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(17).SummaryItem.SummaryType = SummaryItemType.Sum
            ' The footer uses the standard n2 format, not the cell pattern. Cells of 1,250,000 and
            ' 750,000 therefore total 'Rp. 2,000,000.00' under en-US formatting. The footer can
            ' show decimals that the rounded cells above it hide.
            .Columns(17).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(18).Caption = "Activity (Rp.)"
            .Columns(18).OptionsColumn.AllowEdit = False
            .Columns(18).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(18).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(18).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(18).DisplayFormat.FormatString = "#,##"
            .Columns(18).DisplayFormat.FormatType = FormatType.Custom
            .Columns(18).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(18).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(18).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(19).Caption = "Hotel (Rp.)"
            .Columns(19).OptionsColumn.AllowEdit = False
            .Columns(19).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(19).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(19).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(19).DisplayFormat.FormatString = "#,##"
            .Columns(19).DisplayFormat.FormatType = FormatType.Custom
            .Columns(19).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(19).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(19).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(20).Caption = "Cargo (Rp.)"
            .Columns(20).OptionsColumn.AllowEdit = False
            .Columns(20).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(20).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(20).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(20).DisplayFormat.FormatString = "#,##"
            .Columns(20).DisplayFormat.FormatType = FormatType.Custom
            .Columns(20).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(20).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(20).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(21).Caption = "Extra Charge (Rp.)"
            .Columns(21).OptionsColumn.AllowEdit = False
            .Columns(21).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(21).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(21).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(21).DisplayFormat.FormatString = "#,##"
            .Columns(21).DisplayFormat.FormatType = FormatType.Custom
            .Columns(21).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(21).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(21).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(22).Caption = "Additional (Rp.)"
            .Columns(22).OptionsColumn.AllowEdit = False
            .Columns(22).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(22).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(22).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(22).DisplayFormat.FormatString = "#,##"
            .Columns(22).DisplayFormat.FormatType = FormatType.Custom
            .Columns(22).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(22).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(22).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(23).Caption = "Cancellation Fee (Rp.)"
            .Columns(23).OptionsColumn.AllowEdit = False
            .Columns(23).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(23).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(23).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(23).DisplayFormat.FormatString = "#,##"
            .Columns(23).DisplayFormat.FormatType = FormatType.Custom
            .Columns(23).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(23).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(23).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' The estimated total is just another bound column here. The grid sums it in the
            ' footer but works out nothing from the amount columns beside it.
            .Columns(24).Caption = "Total Price ~ Estimasi (Rp.)"
            .Columns(24).OptionsColumn.AllowEdit = False
            .Columns(24).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(24).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(24).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(24).DisplayFormat.FormatString = "#,##"
            .Columns(24).DisplayFormat.FormatType = FormatType.Custom
            .Columns(24).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(24).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(24).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Deposit, Collect and later Invoice Payment each come as a Cash, BCA and BRI set of
            ' three with the same settings. Each payment channel therefore gets its own footer
            ' total rather than one combined figure.
            .Columns(25).Caption = "Deposit Cash (Rp.)"
            .Columns(25).OptionsColumn.AllowEdit = False
            .Columns(25).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(25).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(25).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(25).DisplayFormat.FormatString = "#,##"
            .Columns(25).DisplayFormat.FormatType = FormatType.Custom
            .Columns(25).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(25).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(25).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(26).Caption = "Deposit BCA (Rp.)"
            .Columns(26).OptionsColumn.AllowEdit = False
            .Columns(26).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(26).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(26).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(26).DisplayFormat.FormatString = "#,##"
            .Columns(26).DisplayFormat.FormatType = FormatType.Custom
            .Columns(26).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(26).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(26).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(27).Caption = "Deposit BRI (Rp.)"
            .Columns(27).OptionsColumn.AllowEdit = False
            .Columns(27).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(27).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(27).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(27).DisplayFormat.FormatString = "#,##"
            .Columns(27).DisplayFormat.FormatType = FormatType.Custom
            .Columns(27).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(27).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(27).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(28).Caption = "Collect Cash (Rp.)"
            .Columns(28).OptionsColumn.AllowEdit = False
            .Columns(28).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(28).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(28).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(28).DisplayFormat.FormatString = "#,##"
            .Columns(28).DisplayFormat.FormatType = FormatType.Custom
            .Columns(28).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(28).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(28).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(29).Caption = "Collect BCA (Rp.)"
            .Columns(29).OptionsColumn.AllowEdit = False
            .Columns(29).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(29).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(29).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(29).DisplayFormat.FormatString = "#,##"
            .Columns(29).DisplayFormat.FormatType = FormatType.Custom
            .Columns(29).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(29).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(29).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(30).Caption = "Collect BRI (Rp.)"
            .Columns(30).OptionsColumn.AllowEdit = False
            .Columns(30).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(30).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(30).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(30).DisplayFormat.FormatString = "#,##"
            .Columns(30).DisplayFormat.FormatType = FormatType.Custom
            .Columns(30).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(30).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(30).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(31).Caption = "Jumlah Account (Rp.)"
            .Columns(31).OptionsColumn.AllowEdit = False
            .Columns(31).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(31).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(31).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(31).DisplayFormat.FormatString = "#,##"
            .Columns(31).DisplayFormat.FormatType = FormatType.Custom
            .Columns(31).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(31).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(31).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(32).Caption = "Jumlah Fee (Rp.)"
            .Columns(32).OptionsColumn.AllowEdit = False
            .Columns(32).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(32).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(32).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(32).DisplayFormat.FormatString = "#,##"
            .Columns(32).DisplayFormat.FormatType = FormatType.Custom
            .Columns(32).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(32).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(32).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Invoice Print Date, Invoice Print By and Invoice No. get no display format and no
            ' summary. They show the bound values with the grid's default formatting and add
            ' nothing to the footer.
            .Columns(33).Caption = "Invoice Print Date"
            .Columns(33).OptionsColumn.AllowEdit = False
            .Columns(33).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(33).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(33).OptionsColumn.AllowMerge = DefaultBoolean.True

            .Columns(34).Caption = "Invoice Print By"
            .Columns(34).OptionsColumn.AllowEdit = False
            .Columns(34).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(34).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(34).OptionsColumn.AllowMerge = DefaultBoolean.True

            .Columns(35).Caption = "Invoice No."
            .Columns(35).OptionsColumn.AllowEdit = False
            .Columns(35).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(35).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(35).OptionsColumn.AllowMerge = DefaultBoolean.True

            .Columns(36).Caption = "Invoice Payment Cash (Rp.)"
            .Columns(36).OptionsColumn.AllowEdit = False
            .Columns(36).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(36).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(36).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(36).DisplayFormat.FormatString = "#,##"
            .Columns(36).DisplayFormat.FormatType = FormatType.Custom
            .Columns(36).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(36).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(36).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(37).Caption = "Invoice Payment BCA (Rp.)"
            .Columns(37).OptionsColumn.AllowEdit = False
            .Columns(37).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(37).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(37).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(37).DisplayFormat.FormatString = "#,##"
            .Columns(37).DisplayFormat.FormatType = FormatType.Custom
            .Columns(37).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(37).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(37).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(38).Caption = "Invoice Payment BRI (Rp.)"
            .Columns(38).OptionsColumn.AllowEdit = False
            .Columns(38).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(38).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(38).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(38).DisplayFormat.FormatString = "#,##"
            .Columns(38).DisplayFormat.FormatType = FormatType.Custom
            .Columns(38).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(38).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(38).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Paid By and Paid Date, like the invoice text columns, keep AllowMerge True and have
            ' no footer entry.
            .Columns(39).Caption = "Paid By"
            .Columns(39).OptionsColumn.AllowEdit = False
            .Columns(39).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(39).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(39).OptionsColumn.AllowMerge = DefaultBoolean.True

            .Columns(40).Caption = "Paid Date"
            .Columns(40).OptionsColumn.AllowEdit = False
            .Columns(40).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(40).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(40).OptionsColumn.AllowMerge = DefaultBoolean.True

            ' Account Balance Fee, Account Paid By Saldo and Fee Paid Out go back to the money
            ' pattern, each with its own Rp. footer sum.
            .Columns(41).Caption = "Account Balance Fee (Rp.)"
            .Columns(41).OptionsColumn.AllowEdit = False
            .Columns(41).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(41).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(41).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(41).DisplayFormat.FormatString = "#,##"
            .Columns(41).DisplayFormat.FormatType = FormatType.Custom
            .Columns(41).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(41).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(41).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(42).Caption = "Account Paid By Saldo (Rp.)"
            .Columns(42).OptionsColumn.AllowEdit = False
            .Columns(42).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(42).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(42).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(42).DisplayFormat.FormatString = "#,##"
            .Columns(42).DisplayFormat.FormatType = FormatType.Custom
            .Columns(42).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(42).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(42).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(43).Caption = "Fee Paid Out (Rp.)"
            .Columns(43).OptionsColumn.AllowEdit = False
            .Columns(43).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(43).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(43).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(43).DisplayFormat.FormatString = "#,##"
            .Columns(43).DisplayFormat.FormatType = FormatType.Custom
            .Columns(43).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(43).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(43).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Fee Paid Date is the only non-money column between the fee amounts and the two final
            ' totals. Like the other date columns, it sets no display format here, so its text
            ' depends on the bound value's type and the current culture.
            .Columns(44).Caption = "Fee Paid Date"
            .Columns(44).OptionsColumn.AllowEdit = False
            .Columns(44).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(44).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(44).OptionsColumn.AllowMerge = DefaultBoolean.True

            ' Total Invoice and Total Fee end the configured range at index 46. Any column the
            ' data source adds after these keeps its default caption and none of the settings
            ' above.
            .Columns(45).Caption = "Total Invoice (Rp.)"
            .Columns(45).OptionsColumn.AllowEdit = False
            .Columns(45).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(45).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(45).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(45).DisplayFormat.FormatString = "#,##"
            .Columns(45).DisplayFormat.FormatType = FormatType.Custom
            .Columns(45).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(45).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(45).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(46).Caption = "Total Fee (Rp.)"
            .Columns(46).OptionsColumn.AllowEdit = False
            .Columns(46).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(46).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(46).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(46).DisplayFormat.FormatString = "#,##"
            .Columns(46).DisplayFormat.FormatType = FormatType.Custom
            .Columns(46).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(46).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(46).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            ' BestFitColumns runs after every column is set up, so widths are measured against the
            ' final captions and formats and held within the MinWidth and MaxWidth values set
            ' above. Calling it earlier would size columns from whatever captions existed at that
            ' moment.
            .BestFitColumns()
            ' Without ShowFooter, the Sum summaries set on the count and money columns would have
            ' no footer row to show in.
            .OptionsView.ShowFooter = True
            ' The auto-filter row is where the Contains conditions set on each column take effect.
            ' Typed text filters the rows, and the footer sums then cover only the rows still
            ' shown.
            .OptionsView.ShowAutoFilterRow = True
            ' Indonesian hint text shown in the empty group panel. It tells users to drag a column
            ' header there to group rows by that column.
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
            ' With ColumnAutoWidth off, the view keeps the best-fit widths instead of stretching
            ' or shrinking columns to fit the control. The 46 visible columns can therefore run
            ' past the visible area, and the grid scrolls sideways.
            .OptionsView.ColumnAutoWidth = False
        End With
    End Sub
End Class
