' Shows activity bookings from the sysoffice_prebooking and sysoffice_checkin tables in a
' DevExpress grid, filtered by a range of departure dates and by the report type chosen in
' cmbStatus, and can export the grid to an Excel file. Opening the form sets both date editors to
' today and calls IsiGrid, and the refresh button calls it again. IsiGrid builds the SQL for the
' chosen type, fills a new DataSet through MySQL, binds its first table to GridData and then calls
' SetGrid. SetGrid styles the 24 columns only by position, so it depends on every SELECT in
' IsiGrid returning the same columns in the same order. As rows are painted, GridView1_RowStyle
' reads the counts back from the grid and colours rows that have a long ticket number but no
' people.
Imports MySql.Data.MySqlClient
Public Class frmLaporanAccOnly

    ''' <summary>
    ''' Both editors get the same yyyy-MM-dd display, edit and mask formats because IsiGrid passes
    ''' their Text straight into the query as the date bounds. That text is what MySQL compares
    ''' against DateDeparture.
    ''' </summary>
    Private Sub frmLaporanAccOnly_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dtDateDepartFilter.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilter.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepartFilter.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilter.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepartFilter.Properties.Mask.EditMask = "yyyy-MM-dd"
        ' Starting both editors at today's date makes the first report cover a single day. Between
        ' is inclusive, so a From and To of the same date return only rows departing on that date.
        dtDateDepartFilter.Text = Format(Now, "yyyy-MM-dd")

        dtDateDepartFilterSelesai.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilterSelesai.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepartFilterSelesai.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilterSelesai.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepartFilterSelesai.Properties.Mask.EditMask = "yyyy-MM-dd"
        dtDateDepartFilterSelesai.Text = Format(Now, "yyyy-MM-dd")
        ' IsiGrid is called only after both editors hold text, because it reads their Text for
        ' @DateFrom and @DateTo.
        IsiGrid()
    End Sub

    ''' <summary>
    ''' Exports whatever GridData holds to an Excel file whose path the user chooses.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Dim save As New SaveFileDialog
        ' The first filter entry is .xlsx and the second is .xls. With the dialog's default
        ' AddExtension behaviour, a name typed without an extension gets the extension of the
        ' selected filter.
        save.Filter = "Excell Workbook (*.xlsx)|*.xlsx|Excell Workbook 97-2003 (*.xls)|*.xls"
        save.FilterIndex = 0
        save.RestoreDirectory = True
        If save.ShowDialog() = DialogResult.OK Then
            ' The format comes from the last character of the file name, not from the selected
            ' filter. For example, "report.xlsx" ends in x and goes to ExportToXlsx, and
            ' "report.xls" ends in s and goes to ExportToXls. A name ending in any other
            ' character, such as "report.csv", writes no file and shows no message.
            If save.FileName.Substring(save.FileName.Length - 1, 1) = "x" Then
                Call GridData.ExportToXlsx(save.FileName)
            Else
                If save.FileName.Substring(save.FileName.Length - 1, 1) = "s" Then
                    Call GridData.ExportToXls(save.FileName)
                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the grid's data from scratch on every call. A new DataSet replaces the previous one
    ''' so old rows don't carry over, and SetGrid runs last because it formats columns by index and
    ''' needs the new table bound first.
    ''' </summary>
    Sub IsiGrid()
        objDataSet = New DataSet
        ' Fill opens a closed connection itself and closes it again when it finishes. Closing
        ' first therefore makes this query open and release its own connection, instead of running
        ' on one left open elsewhere and leaving it open.
        ObjKoneksiMySQL.Close()
        ' Each branch matches the combo's exact text and assigns sSql. If the text matches none of
        ' the four strings, sSql is not assigned here and the adapter runs whatever query sSql
        ' already held. The prebooking branch keeps only ticket numbers that start with A ('A%'),
        ' TicketNumber_Count = 1 and Departure 'Lembongan', and it labels every row 'Pre-Booking'
        ' in Note.
        If cmbStatus.Text = "Prebooking ACTIVITY ONLY" Then
            ' SisaBayar takes TotalHargaTIket when downpayment is 0, GrandTotal minus downpayment
            ' when TotalHargaTIket is 0, and NULL otherwise. For example, downpayment 0 and
            ' TotalHargaTIket 500000 gives 500000. Downpayment 100000, TotalHargaTIket 0 and
            ' GrandTotal 750000 gives 650000. Downpayment 100000 and TotalHargaTIket 300000 gives
            ' NULL, which shows as an empty cell.
            sSql = "select Departure,DateDeparture,TimeDeparture, TicketNumber, PassangerName, numWNA_Adult, numWNA_Child, numWNI_Adult, numWNI_Child, numFOC,numGuide, NumBaby, Nationality, TipeTrip, Agent, handphone, PinPointPickupDep, DriverPinPointDep, DropOffDep, DriverDropOffDep, case when downpayment =0 then TotalHargaTIket when TotalHargaTIket =0 then (GrandTotal - downpayment) end as 'SisaBayar', remark, 'Pre-Booking' as 'Note', ' ' as 'Checklist' from sysoffice_prebooking where TicketNumber like 'A%' and DateDeparture between @DateFrom and @DateTo and TicketNumber_Count=1 and Departure='Lembongan' "
        ElseIf cmbStatus.Text = "Checkin ACTIVITY ONLY" Then
            ' Returns the same 24 columns as the prebooking query, but from sysoffice_checkin and
            ' with TicketNumber like '%A%', which matches an A anywhere. For example, 'XA12' is
            ' kept here but would be dropped by the prebooking pattern 'A%'. Note is the literal
            ' 'Checkin'.
            sSql = "select Departure,DateDeparture,TimeDeparture, TicketNumber, PassangerName, numWNA_Adult, numWNA_Child, numWNI_Adult, numWNI_Child, numFOC,numGuide, NumBaby, Nationality, TipeTrip, Agent, handphone, PinPointPickupDep, DriverPinPointDep, DropOffDep, DriverDropOffDep, case when downpayment =0 then TotalHargaTIket when TotalHargaTIket =0 then (GrandTotal - downpayment) end as 'SisaBayar', remark, 'Checkin' as 'Note', ' ' as 'Checklist' from sysoffice_checkin where TicketNumber like '%A%' and DateDeparture between @DateFrom and @DateTo and TicketNumber_Count=1 and Departure='Lembongan' "
        ElseIf cmbStatus.Text = "ALL ACTIVITY ONLY" Then
            ' UNION ALL appends the prebooking rows after the checkin rows and keeps duplicates.
            ' Both halves must list the same columns in the same order, both for the union and for
            ' SetGrid's indexes. This query has no ORDER BY, so the row order is whatever MySQL
            ' returns, and the Note column is the only field that tells the two sources apart.
            sSql = "select Departure,DateDeparture,TimeDeparture, TicketNumber, PassangerName, numWNA_Adult, numWNA_Child, numWNI_Adult, numWNI_Child, numFOC,numGuide, NumBaby, Nationality, TipeTrip, Agent, handphone, PinPointPickupDep, DriverPinPointDep, DropOffDep, DriverDropOffDep, case when downpayment =0 then TotalHargaTIket when TotalHargaTIket =0 then (GrandTotal - downpayment) end as 'SisaBayar', remark, 'Checkin' as 'Note', ' ' as 'Checklist' from sysoffice_checkin where TicketNumber like '%A%' and DateDeparture between @DateFrom and @DateTo and TicketNumber_Count=1 and Departure='Lembongan' UNION ALL select Departure,DateDeparture,TimeDeparture, TicketNumber, PassangerName, numWNA_Adult, numWNA_Child, numWNI_Adult, numWNI_Child, numFOC,numGuide, NumBaby, Nationality, TipeTrip, Agent, handphone, PinPointPickupDep, DriverPinPointDep, DropOffDep, DriverDropOffDep, case when downpayment =0 then TotalHargaTIket when TotalHargaTIket =0 then (GrandTotal - downpayment) end as 'SisaBayar', remark, 'Pre-Booking' as 'Note', ' ' as 'Checklist' from sysoffice_prebooking where TicketNumber like 'A%' and DateDeparture between @DateFrom and @DateTo and TicketNumber_Count=1 and Departure='Lembongan' "
        ElseIf cmbStatus.Text = "ALL ACTIVITY" Then
            ' Selects by lists of TipeTrip and TimeDeparture values instead of by ticket letter
            ' and Departure, so this report is not limited to 'Lembongan'. Only the prebooking
            ' half adds LENGTH(TicketNumber) < 10: a 9-character ticket is kept and a 10-character
            ' one is dropped, while the checkin half keeps any length. The trailing order by sorts
            ' the whole union by TimeDeparture as text, so '08:00 Activity Only' comes before
            ' '08:30', and '08:30' comes before '08:30 Transfer'.
            sSql = "select Departure,DateDeparture,TimeDeparture, TicketNumber, PassangerName, numWNA_Adult, numWNA_Child, numWNI_Adult, numWNI_Child, numFOC,numGuide, NumBaby, Nationality, TipeTrip, Agent, handphone, PinPointPickupDep, DriverPinPointDep, DropOffDep, DriverDropOffDep, case when downpayment =0 then TotalHargaTIket when TotalHargaTIket =0 then (GrandTotal - downpayment) end as 'SisaBayar', remark, 'Checkin' as 'Note', ' ' as 'Checklist' from sysoffice_checkin where TipeTrip in ('One Day Trip','Nusa Penida West Trip','Nusa Ceningan Trip','Snorkeling Trip','Stay Well Package','Nusa Penida Twin Islands') and DateDeparture between @DateFrom and @DateTo and TicketNumber_Count=1  and TimeDeparture in ('08:30','08:30 Transfer','09:30','09:30 Transfer','13:30','17:00','08:00 Activity Only') UNION ALL select Departure,DateDeparture,TimeDeparture, TicketNumber, PassangerName, numWNA_Adult, numWNA_Child, numWNI_Adult, numWNI_Child, numFOC,numGuide, NumBaby, Nationality, TipeTrip, Agent, handphone, PinPointPickupDep, DriverPinPointDep, DropOffDep, DriverDropOffDep, case when downpayment =0 then TotalHargaTIket when TotalHargaTIket =0 then (GrandTotal - downpayment) end as 'SisaBayar', remark, 'Pre-Booking' as 'Note', ' ' as 'Checklist' from sysoffice_prebooking where TipeTrip in ('One Day Trip','Nusa Penida West Trip','Nusa Ceningan Trip','Snorkeling Trip','Stay Well Package','Nusa Penida Twin Islands') and DateDeparture between @DateFrom and @DateTo and TicketNumber_Count=1 and TimeDeparture in ('08:30','08:30 Transfer','09:30','09:30 Transfer','13:30','17:00','08:00 Activity Only') and LENGTH(TicketNumber) < 10 order by TimeDeparture"
        End If


        ' The adapter runs sSql on ObjKoneksiMySQL. The two date bounds go in as named parameters
        ' rather than being joined into the SQL text.
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        ' The bounds are the editors' Text strings, not DateTime values, so the format set in Load
        ' decides what MySQL compares. Between includes both ends, and a From date later than the
        ' To date returns no rows.
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@DateFrom", dtDateDepartFilter.Text)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@DateTo", dtDateDepartFilterSelesai.Text)
        ' Because the DataSet was just created, the "Data" table filled here is always Tables(0)
        ' on the next line. A query that matches nothing still yields the table with its columns
        ' and zero rows.
        objDataAdapter.Fill(objDataSet, "Data")
        GridData.DataSource = objDataSet.Tables(0)
        ' This closes the connection again after Fill, whichever state Fill left it in.
        ObjKoneksiMySQL.Close()
        Call SetGrid()
    End Sub

    ''' <summary>
    ''' Column indexes 0 to 23 follow the SELECT list: 0 Departure through 4 PassangerName, 5 to 11
    ''' the seven counts, 12 Nationality through 19 DriverDropOffDep, 20 SisaBayar, 21 remark, 22
    ''' Note and 23 Checklist. Adding, removing or reordering a selected column shifts every caption
    ''' and summary after it. Every column is set read-only.
    ''' </summary>
    Sub SetGrid()
        With GridView1
            .Columns(0).Caption = "Depart"
            .Columns(0).OptionsColumn.AllowEdit = False
            ' With the auto-filter row turned on below, Contains means that typing "Lemb" in this
            ' filter cell keeps every row whose value contains that text anywhere, not only at the
            ' start.
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            ' AllowMerge False keeps equal neighbouring cells in this column separate, even though
            ' merging is enabled for the whole view.
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(1).Caption = "Date Depart"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(2).Caption = "Time Depart"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(3).Caption = "Ticket Number"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(4).Caption = "Passenger Name"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(5).Caption = "WNA Adult"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            ' Columns 5 to 11, the passenger, FOC, guide and infant counts, each get a Sum footer,
            ' and "{0}" shows the plain total. For example, two rows with WNA Adult 2 and 3 show
            ' 5. The footer appears only because ShowFooter is set to True below.
            .Columns(5).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(5).SummaryItem.DisplayFormat = "{0}"

            .Columns(6).Caption = "WNA Child"
            .Columns(6).OptionsColumn.AllowEdit = False
            .Columns(6).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(6).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(6).SummaryItem.DisplayFormat = "{0}"

            .Columns(7).Caption = "WNI Adult"
            .Columns(7).OptionsColumn.AllowEdit = False
            .Columns(7).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(7).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(7).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(7).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(7).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(7).SummaryItem.DisplayFormat = "{0}"

            .Columns(8).Caption = "WNI Child"
            .Columns(8).OptionsColumn.AllowEdit = False
            .Columns(8).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(8).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(8).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(8).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(8).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(8).SummaryItem.DisplayFormat = "{0}"

            .Columns(9).Caption = "FOC"
            .Columns(9).OptionsColumn.AllowEdit = False
            .Columns(9).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(9).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(9).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(9).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(9).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(9).SummaryItem.DisplayFormat = "{0}"

            .Columns(10).Caption = "Guide"
            .Columns(10).OptionsColumn.AllowEdit = False
            .Columns(10).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(10).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(10).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(10).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(10).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(10).SummaryItem.DisplayFormat = "{0}"

            .Columns(11).Caption = "Infant"
            .Columns(11).OptionsColumn.AllowEdit = False
            .Columns(11).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(11).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(11).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(11).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(11).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(11).SummaryItem.DisplayFormat = "{0}"

            ' From column 12 on, the columns hold text or amounts and get no footer summary.
            .Columns(12).Caption = "Nationality"
            .Columns(12).OptionsColumn.AllowEdit = False
            .Columns(12).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(12).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(12).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(13).Caption = "Tipe Trip"
            .Columns(13).OptionsColumn.AllowEdit = False
            .Columns(13).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(13).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(13).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(14).Caption = "Agent"
            .Columns(14).OptionsColumn.AllowEdit = False
            .Columns(14).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(14).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(14).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(15).Caption = "Phone"
            .Columns(15).OptionsColumn.AllowEdit = False
            .Columns(15).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(15).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(15).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(16).Caption = "Pickup Location"
            .Columns(16).OptionsColumn.AllowEdit = False
            .Columns(16).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(16).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(16).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(17).Caption = "Driver Pickup"
            .Columns(17).OptionsColumn.AllowEdit = False
            .Columns(17).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(17).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(17).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(18).Caption = "Drop Location"
            .Columns(18).OptionsColumn.AllowEdit = False
            .Columns(18).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(18).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(18).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(19).Caption = "Driver Drop"
            .Columns(19).OptionsColumn.AllowEdit = False
            .Columns(19).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(19).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(19).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            ' This column holds SisaBayar. When the query's CASE yields NULL, the cell shows
            ' empty, and the column has no footer total.
            .Columns(20).Caption = "Sisa "
            .Columns(20).OptionsColumn.AllowEdit = False
            .Columns(20).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(20).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(20).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(21).Caption = "Remark"
            .Columns(21).OptionsColumn.AllowEdit = False
            .Columns(21).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(21).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(21).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            ' Note holds the literal 'Checkin' or 'Pre-Booking' set in each SELECT, which is how
            ' rows from the two tables are told apart in the combined reports.
            .Columns(22).Caption = "Note"
            .Columns(22).OptionsColumn.AllowEdit = False
            .Columns(22).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(22).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(22).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            ' The query always returns a single space here, so this column shows blank cells in
            ' the grid and in the exported file.
            .Columns(23).Caption = "Check List"
            .Columns(23).OptionsColumn.AllowEdit = False
            .Columns(23).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(23).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(23).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            ' BestFitColumns sizes each column to its content. With ColumnAutoWidth turned off
            ' below, those widths are kept and the grid scrolls sideways instead of squeezing all
            ' columns into the visible width.
            .BestFitColumns()
            .OptionsView.ShowFooter = True
            .OptionsView.ShowAutoFilterRow = True
            ' Merging is switched on for the view, but every column from 0 to 23 sets AllowMerge
            ' to False above, so no column's cells merge.
            .OptionsView.AllowCellMerge = True
            ' This text is shown in the empty group panel. Dragging a column header there groups
            ' the rows by that column.
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
            .OptionsView.ColumnAutoWidth = False

        End With
    End Sub

    ''' <summary>
    ''' Runs the query again with the current combo text and date values. Within this form, IsiGrid
    ''' runs only at load and on this click.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        IsiGrid()
    End Sub

    Private Sub CKAll_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Runs for each row as it is painted. It reads the display text of the ticket column (3) and
    ''' the count columns (5 to 11), treats empty text as 0 and adds the counts up. When the ticket
    ''' text is longer than 4 characters and the total is 0, it paints the row red. For example,
    ''' ticket 'A1234' with all counts blank or 0 turns red, 'A123' never does, and 'A1234' with WNA
    ''' Adult 1 does not.
    ''' </summary>
    Private Sub GridView1_RowStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles GridView1.RowStyle
        ' If a cell's text can't convert to Integer, for example "abc", that assignment is skipped
        ' and the count keeps its starting value of 0. The handler then carries on with the next
        ' line instead of failing the paint.
        On Error Resume Next
        Dim View As DevExpress.XtraGrid.Views.Grid.GridView = sender
        Dim WNAAdult As Integer
        Dim WNAChild As Integer
        Dim WNIAdult As Integer
        Dim WNIChild As Integer
        Dim FOC As Integer
        Dim Guide As Integer
        Dim Infant As Integer

        Dim jumlah_data As Integer
        ' Only the length of the ticket number's display text is used, in the test at the end.
        Dim val As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns(3))
        ' A NULL count shows as empty text, which would not convert, so empty text is mapped to 0
        ' explicitly. The same pattern repeats for each count column.
        If View.GetRowCellDisplayText(e.RowHandle, View.Columns(5)) = "" Then
            WNAAdult = 0
        Else
            ' The display text is converted implicitly from String to Integer.
            WNAAdult = View.GetRowCellDisplayText(e.RowHandle, View.Columns(5))
        End If

        If View.GetRowCellDisplayText(e.RowHandle, View.Columns(6)) = "" Then
            WNAChild = 0
        Else
            WNAChild = View.GetRowCellDisplayText(e.RowHandle, View.Columns(6))
        End If

        If View.GetRowCellDisplayText(e.RowHandle, View.Columns(7)) = "" Then
            WNIAdult = 0
        Else
            WNIAdult = View.GetRowCellDisplayText(e.RowHandle, View.Columns(7))
        End If

        If View.GetRowCellDisplayText(e.RowHandle, View.Columns(8)) = "" Then
            WNIChild = 0
        Else
            WNIChild = View.GetRowCellDisplayText(e.RowHandle, View.Columns(8))
        End If

        If View.GetRowCellDisplayText(e.RowHandle, View.Columns(9)) = "" Then
            FOC = 0
        Else
            FOC = View.GetRowCellDisplayText(e.RowHandle, View.Columns(9))
        End If

        If View.GetRowCellDisplayText(e.RowHandle, View.Columns(10)) = "" Then
            Guide = 0
        Else
            Guide = View.GetRowCellDisplayText(e.RowHandle, View.Columns(10))
        End If
        If View.GetRowCellDisplayText(e.RowHandle, View.Columns(11)) = "" Then
            Infant = 0
        Else
            Infant = View.GetRowCellDisplayText(e.RowHandle, View.Columns(11))
        End If


        ' Adds all seven counts. For example, WNA Adult 2 plus WNI Child 1, with the rest 0, gives
        ' 3, so the row keeps its normal colour.
        jumlah_data = WNAAdult + WNAChild + WNIAdult + WNIChild + FOC + Guide + Infant
        ' Len(val) > 4 means five or more characters. Both conditions must hold, so a short ticket
        ' number is never coloured, whatever its counts.
        If Len(val) > 4 And jumlah_data = 0 Then
            e.Appearance.BackColor = Color.Red
            ' BackColor2 is the second colour the appearance uses when it paints a gradient, from
            ' red to a light grey.
            e.Appearance.BackColor2 = Color.FromArgb(230, 229, 229)
        End If

    End Sub

End Class
