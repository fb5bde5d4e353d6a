' Sets up the check-in grid view, GridView2, on the booking list form. The grid must already be
' bound to data with at least 38 columns, in the order the captions below expect, because every
' column is reached by position rather than by field name. Each column gets a caption, read-only
' or editable state, a "Contains" auto-filter, header alignment, merge flag and, where relevant, a
' width cap, money format and footer total. View-wide settings then size the columns, show the
' footer and filter row, and set the group panel prompt. The method reads no data and queries
' nothing; it only changes how the already loaded rows are shown.
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns


Partial Public Class frmBookingList
    Inherits DevExpress.XtraEditors.XtraForm



#Region "Custom Function"

    ''' <summary>
    ''' Call this after the data source is assigned, and again after any rebind that rebuilds the
    ''' columns. Indexes refer to whatever columns exist at that moment. With fewer than 38 columns,
    ''' Columns(n) fails with an out-of-range error partway through, leaving earlier columns changed
    ''' and later ones untouched. Reordering or inserting a field in the query moves every caption
    ''' and format that follows it.
    ''' </summary>
    Sub SetGridCheckin()
        ' Every setting targets the same view, so all changes in the block land on GridView2 only;
        ' other grids on the form keep their own layout.
        With GridView2
            ' Captions only relabel headers; the underlying field names stay as they come from the
            ' data source, so code reading cell values by field name is unaffected.
            .Columns(0).Caption = "ID"
            .Columns(0).OptionsColumn.AllowEdit = False
            ' "Contains" makes the auto-filter row match anywhere in the cell text. Typing 12
            ' keeps rows whose ID reads 12, 112 or 1205, not just an exact 12. Each column repeats
            ' this setting so the filter row behaves the same everywhere.
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            ' The ID stays in the row data while hidden, so code can still read it from the
            ' focused row to identify the booking, even though users never see it.
            .Columns(0).Visible = False
            ' Column-level merge flags only merge cells when the view's AllowCellMerge option is
            ' on. With it set to False at the end of this method, these per-column True/False
            ' values are kept but no cells merge.
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(1).Caption = "Booking Date"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            ' True marks this column as one whose equal neighbouring values may be merged, which
            ' matters only if view-level merging is switched on.
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(2).Caption = "Depart"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True


            .Columns(3).Caption = "Depart Date"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(4).Caption = "Time"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True


            .Columns(5).Caption = "Ticket Number"
            ' Ticket Number is the only column here given AllowEdit = True. Whether users can
            ' actually type in it also depends on the view's own editable behaviour, which this
            ' method leaves as it is.
            .Columns(5).OptionsColumn.AllowEdit = True
            .Columns(5).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True


            .Columns(6).Caption = "Passenger"
            .Columns(6).OptionsColumn.AllowEdit = False
            .Columns(6).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(7).Caption = "WNA Adult"
            .Columns(7).OptionsColumn.AllowEdit = False
            .Columns(7).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(7).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            ' MaxWidth caps the column even after BestFitColumns below. A long header such as "WNA
            ' Adult" may be clipped rather than widening past 75 pixels.
            .Columns(7).MaxWidth = 75
            .Columns(7).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            ' Sum totals are shown in the footer, which is switched on below. Like other
            ' DevExpress total summaries, the sum covers only rows that pass the current
            ' auto-filter. So filtering by agent gives that agent's passenger count.
            .Columns(7).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            ' "{0}" prints the raw sum with no formatting. Rows holding 2, 1 and 0 show 3 in the
            ' footer.
            .Columns(7).SummaryItem.DisplayFormat = "{0}"

            .Columns(8).Caption = "WNA Child"
            .Columns(8).OptionsColumn.AllowEdit = False
            .Columns(8).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(8).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(8).MaxWidth = 75
            .Columns(8).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(8).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(8).SummaryItem.DisplayFormat = "{0}"

            .Columns(9).Caption = "WNI Adult"
            .Columns(9).OptionsColumn.AllowEdit = False
            .Columns(9).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(9).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(9).MaxWidth = 75
            .Columns(9).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(9).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(9).SummaryItem.DisplayFormat = "{0}"

            .Columns(10).Caption = "WNI Child"
            .Columns(10).OptionsColumn.AllowEdit = False
            .Columns(10).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(10).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(10).MaxWidth = 75
            .Columns(10).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(10).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(10).SummaryItem.DisplayFormat = "{0}"

            .Columns(11).Caption = "FOC"
            .Columns(11).OptionsColumn.AllowEdit = False
            .Columns(11).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(11).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            ' The narrower 50-pixel cap is shared by FOC, Guide, Infant and Cargo, while the four
            ' adult and child counts get 75.
            .Columns(11).MaxWidth = 50
            .Columns(11).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(11).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(11).SummaryItem.DisplayFormat = "{0}"

            .Columns(12).Caption = "Guide"
            .Columns(12).OptionsColumn.AllowEdit = False
            .Columns(12).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(12).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(12).MaxWidth = 50
            .Columns(12).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(12).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(12).SummaryItem.DisplayFormat = "{0}"

            .Columns(13).Caption = "Infant"
            .Columns(13).OptionsColumn.AllowEdit = False
            .Columns(13).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(13).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(13).MaxWidth = 50
            .Columns(13).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(13).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(13).SummaryItem.DisplayFormat = "{0}"

            .Columns(14).Caption = "Cargo"
            .Columns(14).OptionsColumn.AllowEdit = False
            .Columns(14).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(14).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(14).MaxWidth = 50
            .Columns(14).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(14).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(14).SummaryItem.DisplayFormat = "{0}"

            ' From Nationality to Additional, the text columns use the same read-only,
            ' Contains-filter, centred-header pattern with merging flagged on and no footer total.
            .Columns(15).Caption = "Nationality"
            .Columns(15).OptionsColumn.AllowEdit = False
            .Columns(15).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(15).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(15).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(16).Caption = "Tipe Trip"
            .Columns(16).OptionsColumn.AllowEdit = False
            .Columns(16).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(16).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(16).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(17).Caption = "Agent"
            .Columns(17).OptionsColumn.AllowEdit = False
            .Columns(17).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(17).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(17).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(18).Caption = "Booked By"
            .Columns(18).OptionsColumn.AllowEdit = False
            .Columns(18).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(18).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(18).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(19).Caption = "Phone"
            .Columns(19).OptionsColumn.AllowEdit = False
            .Columns(19).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(19).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(19).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(20).Caption = "Pickup"
            .Columns(20).OptionsColumn.AllowEdit = False
            .Columns(20).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(20).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(20).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(21).Caption = "Driver (Pickup)"
            .Columns(21).OptionsColumn.AllowEdit = False
            .Columns(21).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(21).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(21).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(22).Caption = "Drop"
            .Columns(22).OptionsColumn.AllowEdit = False
            .Columns(22).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(22).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(22).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(23).Caption = "Driver (Drop)"
            .Columns(23).OptionsColumn.AllowEdit = False
            .Columns(23).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(23).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(23).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(24).Caption = "Extra Charge (Rp.)"
            .Columns(24).OptionsColumn.AllowEdit = False
            .Columns(24).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(24).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(24).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' "#,##" is a .NET custom numeric format. 1500000 displays as 1,500,000 using the
            ' current culture's group separator, and 1234.56 rounds to 1,235. A value of 0
            ' displays as an empty cell, because # placeholders drop insignificant zeros. A blank
            ' therefore may mean zero rather than missing.
            .Columns(24).DisplayFormat.FormatString = "#,##"
            .Columns(24).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            ' When a property is assigned twice, only the last value counts, so this money column
            ' ends up with merging flagged False despite the True a few lines earlier. The same
            ' pairing repeats on each money column below.
            .Columns(24).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(25).Caption = "Down Payment (Rp.)"
            .Columns(25).OptionsColumn.AllowEdit = False
            .Columns(25).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(25).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(25).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(25).DisplayFormat.FormatString = "#,##"
            .Columns(25).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(25).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(25).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            ' The footer total uses its own format, independent of the cell format. A sum of
            ' 1500000 shows as "Rp. 1,500,000.00" under an English culture, with separators
            ' following the current culture. Unlike the cells, a zero total still prints as "Rp.
            ' 0.00".
            .Columns(25).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(26).Caption = "Cancellation (Rp.)"
            .Columns(26).OptionsColumn.AllowEdit = False
            .Columns(26).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            ' Cancellation gets no header alignment setting, so its header keeps the view's
            ' default alignment while its neighbours are centred.
            .Columns(26).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(26).DisplayFormat.FormatString = "#,##"
            .Columns(26).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(26).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(26).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(26).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Only the caption and visibility are set, so this hidden column keeps every other
            ' library default, including edit and filter behaviour. Those defaults take effect if
            ' it is ever made visible again.
            .Columns(27).Caption = "Info Colect CC (Rp.)"
            .Columns(27).Visible = False


            ' Cash and bank money columns from here to Grand Total Colect Bank share the same
            ' pattern. They are read-only, display as #,## in cells and total in the footer as
            ' "Rp. {0:n2}". Each footer sums its own column independently, and nothing here adds
            ' one column into another.
            .Columns(28).Caption = "Info Colect Cash (Rp.)"
            .Columns(28).OptionsColumn.AllowEdit = False
            .Columns(28).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(28).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(28).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(28).DisplayFormat.FormatString = "#,##"
            .Columns(28).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(28).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(28).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(28).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(29).Caption = "Grand Total Colect Cash (Rp.)"
            .Columns(29).OptionsColumn.AllowEdit = False
            .Columns(29).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(29).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(29).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(29).DisplayFormat.FormatString = "#,##"
            .Columns(29).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(29).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(29).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(29).SummaryItem.DisplayFormat = "Rp. {0:n2}"


            .Columns(30).Caption = "Info Downpayment Bank (Rp.)"
            .Columns(30).OptionsColumn.AllowEdit = False
            .Columns(30).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(30).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(30).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(30).DisplayFormat.FormatString = "#,##"
            .Columns(30).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(30).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(30).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(30).SummaryItem.DisplayFormat = "Rp. {0:n2}"


            .Columns(31).Caption = "Info Cancel Bank (Rp.)"
            .Columns(31).OptionsColumn.AllowEdit = False
            .Columns(31).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(31).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(31).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(31).DisplayFormat.FormatString = "#,##"
            .Columns(31).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(31).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(31).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(31).SummaryItem.DisplayFormat = "Rp. {0:n2}"


            .Columns(32).Caption = "Info Colect Bank (Rp.)"
            .Columns(32).OptionsColumn.AllowEdit = False
            .Columns(32).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(32).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(32).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(32).DisplayFormat.FormatString = "#,##"
            .Columns(32).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(32).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(32).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(32).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(33).Caption = "Grand Total Colect Bank (Rp.)"
            .Columns(33).OptionsColumn.AllowEdit = False
            .Columns(33).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(33).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(33).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(33).DisplayFormat.FormatString = "#,##"
            .Columns(33).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(33).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(33).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(33).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Remark and the columns after it carry no number format, so their values display as
            ' the data source supplies them.
            .Columns(34).Caption = "Remark"
            .Columns(34).OptionsColumn.AllowEdit = False
            .Columns(34).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(34).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(34).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(35).Caption = "Operator ID"
            .Columns(35).OptionsColumn.AllowEdit = False
            .Columns(35).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(35).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(35).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(36).Caption = "Payment Type"
            .Columns(36).OptionsColumn.AllowEdit = False
            .Columns(36).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(36).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(36).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(37).Caption = "Additional"
            .Columns(37).OptionsColumn.AllowEdit = False
            .Columns(37).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(37).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(37).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True


            ' Auto width is turned off before best-fitting. With auto width on, the view stretches
            ' or squeezes all columns to the control's width, which would undo the content-based
            ' widths. With it off, a horizontal scrollbar appears when the 38 columns are wider
            ' than the grid.
            .OptionsView.ColumnAutoWidth = False
            ' Widths are computed from the headers and the rows loaded at this moment, within each
            ' column's MaxWidth. Data loaded later is not re-fitted unless this runs again, so
            ' long values added afterwards may be clipped.
            .BestFitColumns()
            ' Without the footer, none of the SummaryItem totals configured above would be
            ' visible, even though they are still defined on the columns.
            .OptionsView.ShowFooter = True
            ' The auto-filter row is where the "Contains" conditions set on each column apply.
            ' Hiding it would leave those per-column filter settings with no place for users to
            ' type.
            .OptionsView.ShowAutoFilterRow = True
            ' Leaving view-level merging off means each row's cells stay separate. The per-column
            ' AllowMerge flags above take effect only once this becomes True.
            .OptionsView.AllowCellMerge = False 'False to not allow.
            ' The group panel prompt, in Indonesian, tells users to drag a column header here to
            ' group rows by that column. Grouped rows still count toward the same footer totals.
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
            ' These two options repeat values already set above and leave the view unchanged. Best
            ' fit has already run, so they do not re-trigger column sizing.
            .OptionsView.ColumnAutoWidth = False
            .OptionsView.ShowFooter = True
        End With

    End Sub

#End Region

End Class
