' Sets up the booking list grid and handles two user actions on it. SetGrid reads columns by
' position, so it assumes the view already holds at least 28 columns in the expected order. It
' gives every column a caption, makes it read-only, and sets a contains-match auto filter. Count
' and money columns get footer sums. Pressing Enter in the check-in search box stores the text in
' a shared field and refills the check-in grid. Double-clicking a booking row stores that row's
' ticket number, payment status and a return flag in shared fields, copies the ticket's data, and
' opens the confirmation dialog modally.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Data
Partial Public Class frmBookingList
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Configures GridView8 in one pass. Call it after the data source is bound, because the
    ''' Columns(n) lookups find nothing until columns exist. If the source's column order changes,
    ''' each caption, width limit and summary lands on the wrong data. Calling it again gives the
    ''' same result, because every setting is assigned outright rather than toggled.
    ''' </summary>
    Public Sub SetGrid()
        With Me.GridView8
            ' Every column gets AllowEdit False and a Contains auto filter. Typing "12" in a
            ' filter cell therefore matches any value with 12 anywhere in it, not just values that
            ' start with it.
            .Columns(0).Caption = "ID"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            ' The ID column is hidden but stays in the view. Code can still read it by index, and
            ' it is never shown to the user.
            .Columns(0).Visible = False
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            ' Text columns such as dates, route, time, ticket number and names have AllowMerge
            ' True. Because AllowCellMerge is switched on below, two or more adjacent rows with
            ' the same value in such a column are drawn as one tall cell.
            .Columns(1).Caption = "Booking Date"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' MinWidth 75 keeps best fit from shrinking this column below 75 pixels, even when its
            ' contents are short.
            .Columns(1).MinWidth = 75

            .Columns(2).Caption = "Depart"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(2).MinWidth = 75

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

            .Columns(5).Caption = "TicketNumber"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True


            .Columns(6).Caption = "Passenger"
            .Columns(6).OptionsColumn.AllowEdit = False
            .Columns(6).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            ' The passenger count columns 7 to 14 share one pattern. Merging is off, so each row
            ' shows its own number. A Sum summary appears in the footer, and MaxWidth caps the
            ' best-fit width at 75 pixels for columns 7 to 10 and 50 for columns 11 to 14.
            .Columns(7).Caption = "WNA Adult"
            .Columns(7).OptionsColumn.AllowEdit = False
            .Columns(7).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(7).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(7).MaxWidth = 75
            .Columns(7).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            ' The footer shows the plain total with no formatting. For example, values 2, 3 and 0
            ' in the visible rows display as "5".
            .Columns(7).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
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

            ' From here to column 14 the cap is 50 pixels instead of 75, so these narrower count
            ' columns stay compact after best fit.
            .Columns(11).Caption = "FOC"
            .Columns(11).OptionsColumn.AllowEdit = False
            .Columns(11).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(11).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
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

            .Columns(21).Caption = "Drop"
            .Columns(21).OptionsColumn.AllowEdit = False
            .Columns(21).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(21).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(21).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            ' Columns 22 to 24 are money columns. Each one sets AllowMerge twice, and the later
            ' False assignment is the one that takes effect, so equal amounts in adjacent rows are
            ' not merged.
            .Columns(22).Caption = "Extra Charge (Rp.)"
            .Columns(22).OptionsColumn.AllowEdit = False
            .Columns(22).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(22).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(22).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' The custom format "#,##" groups thousands and shows no decimals. For example,
            ' 1500000 appears as "1,500,000" under a culture that uses comma separators. A value
            ' of 0 produces an empty string, so zero amounts show as blank cells.
            .Columns(22).DisplayFormat.FormatString = "#,##"
            .Columns(22).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(22).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(22).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            ' The footer total uses the n2 format with two decimals and the "Rp. " prefix. For
            ' example, cells of 1000000 and 500000 sum to "Rp. 1,500,000.00" under a
            ' comma-grouping culture. The separators follow the current culture.
            .Columns(22).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(23).Caption = "Down Payment (Rp.)"
            .Columns(23).OptionsColumn.AllowEdit = False
            .Columns(23).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(23).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(23).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(23).DisplayFormat.FormatString = "#,##"
            .Columns(23).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(23).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(23).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(23).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(24).Caption = "Info Collect (Rp.)"
            .Columns(24).OptionsColumn.AllowEdit = False
            .Columns(24).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(24).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(24).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(24).DisplayFormat.FormatString = "#,##"
            .Columns(24).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(24).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(24).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(24).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(25).Caption = "Remark"
            .Columns(25).OptionsColumn.AllowEdit = False
            .Columns(25).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(25).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(25).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            ' The remaining text columns, Remark through PaymentStatus, follow the same read-only,
            ' contains-filter, mergeable pattern as the earlier text columns.
            .Columns(26).Caption = "Operator ID"
            .Columns(26).OptionsColumn.AllowEdit = False
            .Columns(26).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(26).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(26).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            ' The double-click handler reads the payment status by this index, 27. Moving this
            ' column breaks that lookup as well as the caption.
            .Columns(27).Caption = "PaymentStatus"
            .Columns(27).OptionsColumn.AllowEdit = False
            .Columns(27).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(27).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(27).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' Best fit runs after auto width is turned off. The MinWidth and MaxWidth limits set
            ' above bound the fitted widths.
            .OptionsView.ColumnAutoWidth = False
            .BestFitColumns()
            ' ShowFooter must be on for the Sum summaries defined above to appear at all.
            .OptionsView.ShowFooter = True
            ' The auto filter row is the row where the Contains conditions set on each column are
            ' typed.
            .OptionsView.ShowAutoFilterRow = True
            ' This view-level switch enables merging. Without it, the per-column AllowMerge True
            ' settings have no visible effect.
            .OptionsView.AllowCellMerge = True
            ' This is the prompt shown in the empty group panel. Dragging a column header onto the
            ' panel groups the rows by that column.
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
            ' ColumnAutoWidth is assigned False a second time after the other view options. It
            ' stays off, so the widths from BestFitColumns are kept and the grid can scroll
            ' horizontally instead of squeezing columns to fit.
            .OptionsView.ColumnAutoWidth = False
        End With
    End Sub

    ''' <summary>
    ''' Only the Enter key does anything here. Every other key passes through to the text box
    ''' unchanged.
    ''' </summary>
    Private Sub txtKodePencarianChekcin_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtKodePencarianChekcin.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' The search text is stored in the shared field before the refill is called. The
            ' refill therefore runs with the code the user just typed, and an empty box stores an
            ' empty string.
            KodePencarianChechin = txtKodePencarianChekcin.Text
            ' Refills the check-in grid each time Enter is pressed, even when the text has not
            ' changed since the last search.
            Call IsiGridCheckin2021()
        End If
    End Sub

    ''' <summary>
    ''' Acts on whichever row is focused in GridView8 when the grid control is double-clicked. The
    ''' values it reads go into shared fields, which later code uses for the ticket-copy step and
    ''' the dialog.
    ''' </summary>
    Private Sub GridTransaksiOpen_DoubleClick(sender As Object, e As System.EventArgs) Handles GridTransaksiOpen.DoubleClick
        ' A failing line jumps to the error handler, which reports the error, and the dialog is
        ' not opened. The dialog opens only when xTicketNumber ends up non-empty.
        On Error GoTo ErrHandler
        ' Column 5 is the ticket number and column 27 the payment status, matching the positions
        ' set in SetGrid. A row whose status is NULL reads it as an empty string.
        xTicketNumber = GridView8.GetRowCellValue(Me.GridView8.FocusedRowHandle, Me.GridView8.Columns(5))
        StatusPayment = Convert.ToString(GridView8.GetRowCellValue(Me.GridView8.FocusedRowHandle, Me.GridView8.Columns(27)))
        ' The return flag depends only on the ticket number's length. For example, a 10-character
        ' number such as "ABC1234567" sets CheckinReturn True, while a 9-character one sets it
        ' False. Len of an empty value is 0, so the flag is False then.
        If Len(xTicketNumber) > 9 Then
            CheckinReturn = True
        Else
            CheckinReturn = False
        End If
        ' The copy and the dialog happen only for a non-empty ticket number. The flag assignments
        ' above still run, so CheckinReturn and StatusPayment are updated even when nothing opens.
        If xTicketNumber <> "" Then
            ' The ticket's data is copied before the dialog is shown, so the data is already in
            ' place when frmKonfirm opens. If the copy raises an error, control goes to ErrHandler
            ' and the dialog is skipped.
            Call CopyTabletoTable(xTicketNumber)
            ' ShowDialog is modal. The handler waits here until frmKonfirm closes, and the user
            ' cannot use this form in the meantime.
            frmKonfirm.ShowDialog()
        End If
        ' Exit Sub stops a successful run from falling through into the error handler's message
        ' box.
        Exit Sub
ErrHandler:
        ' Only the error text is shown. Fields already assigned before the error, such as
        ' xTicketNumber or CheckinReturn, keep their new values.
        MsgBox(Err.Description)
    End Sub
End Class
