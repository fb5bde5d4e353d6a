Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports DevExpress.Utils
Imports DevExpress.Utils.TextOptions
Imports DevExpress.XtraGrid
Imports Microsoft.Reporting.WinForms
Imports System.Net.Security
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmBookingList
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Configures the cancelled-bookings columns by position, so it must run after GridView1 has
    ''' its columns and they must come in exactly this order, 0 to 28. A query that adds, drops or
    ''' reorders a field shifts every caption and format below onto the wrong data, and a view with
    ''' fewer than 29 columns fails at the first missing index.
    ''' </summary>
    Sub SetGridTransaksiCancel()
        ' Each of the 29 columns below gets the same three base settings: AllowEdit, a Contains
        ' auto-filter condition and a centred header. They differ only in caption, width limits,
        ' merge flag, display format and footer sum, so a new column should copy that base block.
        With GridView1
            .Columns(0).Caption = "ID"
            .Columns(0).OptionsColumn.AllowEdit = False
            ' Contains lets filter-row text match anywhere in the cell text, not only at its
            ' start. The hidden ID column has no visible filter cell to type into.
            .Columns(0).OptionsFilter.AutoFilterCondition = Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            ' Column 0 is the only one whose cell text is centred. Every other column centres only
            ' its header and keeps the default cell alignment.
            .Columns(0).AppearanceCell.TextOptions.HAlignment = HorzAlignment.Center
            ' The hidden ID column still holds index 0, so every later index counts it.
            .Columns(0).Visible = False
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            ' ----------------------------
            .Columns(1).Caption = "Booking Date"
            ' Booking Date is read-only, like every column except index 5, so clicking or typing
            ' in its cells never opens an editor.
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            ' With merge True, equal booking dates in adjacent rows would show as one tall cell
            ' once the view allows merging. The count and money columns set False instead.
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' MinWidth keeps the date from being squeezed below 75 pixels when columns are
            ' resized.
            .Columns(1).MinWidth = 75
            ' ----------------------------
            .Columns(2).Caption = "Depart"
            ' Depart shares the 75-pixel minimum with Booking Date, so neither can be dragged or
            ' best-fitted narrower than that.
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(2).MinWidth = 75
            ' ----------------------------
            .Columns(3).Caption = "Depart Date"
            ' Depart Date sets no MinWidth, unlike the two columns before it, so best fit can make
            ' it narrower than 75 pixels.
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' ----------------------------
            .Columns(4).Caption = "Time"
            ' Time has no width limits, so its width comes from best fit alone.
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' ----------------------------
            .Columns(5).Caption = "TicketNumber"
            ' This is the only column with AllowEdit True, so it is the only cell that can enter
            ' edit mode.
            .Columns(5).OptionsColumn.AllowEdit = True
            ' With Contains, typing 12 into this filter cell keeps both S0120 and L1200, because
            ' the typed text may occur anywhere in the ticket number.
            .Columns(5).OptionsFilter.AutoFilterCondition = Columns.AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' ----------------------------
            .Columns(6).Caption = "Passenger"
            ' The check-in double-click handler reads ticket, name, trip type and agent at these
            ' same indices (5, 6, 16 and 17), but from GridView2. Reordering this view does not
            ' change what that handler reads.
            .Columns(6).OptionsColumn.AllowEdit = False
            .Columns(6).OptionsFilter.AutoFilterCondition = Columns.AutoFilterCondition.Contains
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' ----------------------------
            .Columns(7).Caption = "WNA Adult"
            ' Indices 7 to 14 are the eight passenger-count columns. Each one gets a MaxWidth,
            ' merging off and a Sum footer in the plain "{0}" format.
            .Columns(7).OptionsColumn.AllowEdit = False
            .Columns(7).OptionsFilter.AutoFilterCondition = Columns.AutoFilterCondition.Contains
            .Columns(7).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            ' The MaxWidth cap also limits BestFitColumns and user resizing, so the
            ' passenger-count columns never grow past 75 pixels.
            .Columns(7).MaxWidth = 75
            ' Merging is off for the counts, so equal numbers in neighbouring rows stay as
            ' separate cells, and each cell visibly feeds the sum.
            .Columns(7).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            ' The footer sum covers only the rows that pass the current auto-filter, so typing in
            ' the filter row changes the totals. For example, filtering on one agent shows only
            ' that agent's adults.
            .Columns(7).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            ' The "{0}" format shows the plain sum without grouping, e.g. 12 adults across rows
            ' appear as "12".
            .Columns(7).SummaryItem.DisplayFormat = "{0}"
            ' ----------------------------
            .Columns(8).Caption = "WNA Child"
            ' WNA Child repeats the WNA Adult settings; only the caption and data index differ.
            .Columns(8).OptionsColumn.AllowEdit = False
            .Columns(8).OptionsFilter.AutoFilterCondition = Columns.AutoFilterCondition.Contains
            .Columns(8).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(8).MaxWidth = 75
            .Columns(8).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(8).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(8).SummaryItem.DisplayFormat = "{0}"
            ' ----------------------------
            .Columns(9).Caption = "WNI Adult"
            ' WNI Adult repeats the same count settings at index 9.
            .Columns(9).OptionsColumn.AllowEdit = False
            .Columns(9).OptionsFilter.AutoFilterCondition = Columns.AutoFilterCondition.Contains
            .Columns(9).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(9).MaxWidth = 75
            .Columns(9).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(9).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(9).SummaryItem.DisplayFormat = "{0}"
            ' ----------------------------
            .Columns(10).Caption = "WNI Child"
            ' WNI Child closes the group of four 75-pixel count columns, indices 7 to 10. The next
            ' four use a 50-pixel cap.
            .Columns(10).OptionsColumn.AllowEdit = False
            .Columns(10).OptionsFilter.AutoFilterCondition = Columns.AutoFilterCondition.Contains
            .Columns(10).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(10).MaxWidth = 75
            .Columns(10).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(10).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(10).SummaryItem.DisplayFormat = "{0}"
            ' ----------------------------
            .Columns(11).Caption = "FOC"
            ' FOC opens the group of four narrower counts, indices 11 to 14, each capped at 50
            ' pixels.
            .Columns(11).OptionsColumn.AllowEdit = False
            .Columns(11).OptionsFilter.AutoFilterCondition = Columns.AutoFilterCondition.Contains
            .Columns(11).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            ' The narrower 50-pixel cap applies to the FOC, Guide, Infant and Cargo counts.
            .Columns(11).MaxWidth = 50
            .Columns(11).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(11).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(11).SummaryItem.DisplayFormat = "{0}"
            ' ----------------------------
            .Columns(12).Caption = "Guide"
            ' A null cell adds nothing to this Guide total, so rows without a value do not change
            ' the footer number.
            .Columns(12).OptionsColumn.AllowEdit = False
            .Columns(12).OptionsFilter.AutoFilterCondition = Columns.AutoFilterCondition.Contains
            .Columns(12).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(12).MaxWidth = 50
            .Columns(12).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(12).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(12).SummaryItem.DisplayFormat = "{0}"
            ' ----------------------------
            .Columns(13).Caption = "Infant"
            .Columns(13).OptionsColumn.AllowEdit = False
            .Columns(13).OptionsFilter.AutoFilterCondition = Columns.AutoFilterCondition.Contains
            .Columns(13).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(13).MaxWidth = 50
            .Columns(13).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(13).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(13).SummaryItem.DisplayFormat = "{0}"
            ' ----------------------------
            .Columns(14).Caption = "Cargo"
            ' This Cargo column is a per-booking count summed in GridView1's footer. It is set up
            ' apart from the GridView4 cargo grid.
            .Columns(14).OptionsColumn.AllowEdit = False
            .Columns(14).OptionsFilter.AutoFilterCondition = Columns.AutoFilterCondition.Contains
            .Columns(14).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(14).MaxWidth = 50
            .Columns(14).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(14).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(14).SummaryItem.DisplayFormat = "{0}"
            ' ----------------------------
            .Columns(15).Caption = "Nationality"
            ' Nationality goes back to the text-column pattern: no width limits, merge True and no
            ' summary.
            .Columns(15).OptionsColumn.AllowEdit = False
            .Columns(15).OptionsFilter.AutoFilterCondition = Columns.AutoFilterCondition.Contains
            .Columns(15).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(15).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' ----------------------------
            .Columns(16).Caption = "Tipe Trip"
            ' Tipe Trip holds text, so its Contains filter matches part of a word. For example,
            ' typing arg keeps a Cargo value.
            .Columns(16).OptionsColumn.AllowEdit = False
            .Columns(16).OptionsFilter.AutoFilterCondition = Columns.AutoFilterCondition.Contains
            .Columns(16).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(16).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' ----------------------------
            .Columns(17).Caption = "Agent"
            .Columns(17).OptionsColumn.AllowEdit = False
            .Columns(17).OptionsFilter.AutoFilterCondition = Columns.AutoFilterCondition.Contains
            .Columns(17).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(17).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' ----------------------------
            .Columns(18).Caption = "Booked By"
            ' Indices 18 to 22 are plain text columns with the shared base settings, merge True
            ' and no width limits or formats.
            .Columns(18).OptionsColumn.AllowEdit = False
            .Columns(18).OptionsFilter.AutoFilterCondition = Columns.AutoFilterCondition.Contains
            .Columns(18).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(18).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' ----------------------------
            .Columns(19).Caption = "Phone"
            ' Contains also applies to numbers stored as text, so typing the last few digits of a
            ' phone number finds the row.
            .Columns(19).OptionsColumn.AllowEdit = False
            .Columns(19).OptionsFilter.AutoFilterCondition = Columns.AutoFilterCondition.Contains
            .Columns(19).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(19).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' ----------------------------
            .Columns(20).Caption = "Pickup"
            .Columns(20).OptionsColumn.AllowEdit = False
            .Columns(20).OptionsFilter.AutoFilterCondition = Columns.AutoFilterCondition.Contains
            .Columns(20).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(20).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' ----------------------------
            .Columns(21).Caption = "Telp Hotel"
            .Columns(21).OptionsColumn.AllowEdit = False
            .Columns(21).OptionsFilter.AutoFilterCondition = Columns.AutoFilterCondition.Contains
            .Columns(21).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(21).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' ----------------------------
            .Columns(22).Caption = "Drop"
            .Columns(22).OptionsColumn.AllowEdit = False
            .Columns(22).OptionsFilter.AutoFilterCondition = Columns.AutoFilterCondition.Contains
            .Columns(22).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(22).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' ----------------------------
            .Columns(23).Caption = "Extra Charge (Rp.)"
            ' Extra Charge gets the money display format but, unlike the two money columns after
            ' it, no SummaryItem. Its footer cell therefore stays blank.
            .Columns(23).OptionsColumn.AllowEdit = False
            .Columns(23).OptionsFilter.AutoFilterCondition = Columns.AutoFilterCondition.Contains
            .Columns(23).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(23).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' The custom "#,##" format drops decimals and groups thousands with the current
            ' culture's separator. For example, 1500000 shows as "1,500,000" and 2500.75 rounds to
            ' "2,501". A value of exactly 0 shows as an empty cell, not "0".
            .Columns(23).DisplayFormat.FormatString = "#,##"
            ' With the Custom type, FormatString is applied to the cell value as a .NET custom
            ' numeric pattern. It only reshapes numeric values; text is shown as stored.
            .Columns(23).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            ' Merging ends up off for this column, because this later assignment replaces the True
            ' set a few lines above.
            .Columns(23).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            ' ----------------------------
            .Columns(24).Caption = "Down Payment (Rp.)"
            ' Down Payment repeats the Extra Charge cell format and adds a Sum footer.
            .Columns(24).OptionsColumn.AllowEdit = False
            .Columns(24).OptionsFilter.AutoFilterCondition = Columns.AutoFilterCondition.Contains
            .Columns(24).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(24).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(24).DisplayFormat.FormatString = "#,##"
            .Columns(24).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(24).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            ' The total adds the stored values, not the rounded cell text. For example, cells
            ' holding 2500.75 and 999.6 show 2,501 and 1,000, while the footer shows Rp. 3,500.35.
            .Columns(24).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            ' The footer keeps two decimals while the cells above show none. A column total of
            ' 1500000 shows as "Rp. 1,500,000.00", with separators from the current culture.
            .Columns(24).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            ' ----------------------------
            .Columns(25).Caption = "Info Collect (Rp.)"
            ' Info Collect uses the same cell format and footer rule as Down Payment at index 24.
            .Columns(25).OptionsColumn.AllowEdit = False
            .Columns(25).OptionsFilter.AutoFilterCondition = Columns.AutoFilterCondition.Contains
            .Columns(25).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(25).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(25).DisplayFormat.FormatString = "#,##"
            .Columns(25).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(25).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(25).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(25).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            ' ----------------------------
            .Columns(26).Caption = "Remark"
            ' Remark is free text with no MaxWidth, so best fit can widen it to its longest loaded
            ' value.
            .Columns(26).OptionsColumn.AllowEdit = False
            .Columns(26).OptionsFilter.AutoFilterCondition = Columns.AutoFilterCondition.Contains
            .Columns(26).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(26).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' ----------------------------
            .Columns(27).Caption = "Operator ID"
            ' Operator ID uses only the shared base settings and has no summary.
            .Columns(27).OptionsColumn.AllowEdit = False
            .Columns(27).OptionsFilter.AutoFilterCondition = Columns.AutoFilterCondition.Contains
            .Columns(27).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(27).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' ----------------------------
            .Columns(28).Caption = "PaymentStatus"
            ' PaymentStatus is the last configured index, 28. A query returning fewer fields fails
            ' here or earlier, and any fields after index 28 keep default captions and settings.
            .Columns(28).OptionsColumn.AllowEdit = False
            .Columns(28).OptionsFilter.AutoFilterCondition = Columns.AutoFilterCondition.Contains
            .Columns(28).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(28).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' ----------------------------
            .OptionsView.ColumnAutoWidth = False
            ' Best fit measures only the rows loaded at this moment and respects the 75- and
            ' 50-pixel limits above. Because auto width is already off, the measured widths are
            ' kept instead of being stretched to fit the view.
            .BestFitColumns()
            ' The Sum summaries above are only visible in this footer. Hiding it leaves the
            ' passenger and payment totals off screen.
            .OptionsView.ShowFooter = True
            ' The Contains filter conditions set on each column apply to what is typed into this
            ' row.
            .OptionsView.ShowAutoFilterRow = True
            ' This view-level switch turns off cell merging for the whole grid. While it stays
            ' False, the per-column AllowMerge True/False settings above have no visible effect.
            .OptionsView.AllowCellMerge = False
            ' This is the hint shown in the empty group panel above the headers.
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
            ' With auto width off, columns keep their own widths and the grid scrolls sideways.
            ' With it on, all 29 columns would be squeezed to fit the view.
            .OptionsView.ColumnAutoWidth = False
        End With
    End Sub

End Class
