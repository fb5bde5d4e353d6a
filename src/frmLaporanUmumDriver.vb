' Builds a driver pickup and drop-off report in two grids, GridSanur and GridLembongan. Each grid
' combines PICKUP rows from sysoffice_prebooking and DROP rows from sysoffice_checkin, joined to
' sysoffice_hotels. Clicking SimpleButton3 runs IsiGridSanur and then IsiGridlembongan. Each one
' builds a UNION query from the filter controls, fills a new DataSet through the shared
' ObjKoneksiMySQL connection, binds the first table to its grid and then calls its SetGrid
' routine, which styles the columns by position. CKAll decides whether the date editors and
' cmbTime filter the query at all, and Kosong sets their starting state on load. Two buttons
' export each grid to Excel, and double-clicking a Sanur row opens a driver payment dialog for
' Akunting or Owner users when that row has a positive driver nominal.
Imports MySql.Data.MySqlClient
Public Class frmLaporanUmumDriver
    Dim dr As MySqlDataReader
    Dim con As New MySqlConnection
    ''' <summary>
    ''' Only resets the filter controls; both grids stay empty until SimpleButton3 is clicked.
    ''' </summary>
    Private Sub frmLaporanUmumDriver_Load(sender As Object, e As EventArgs) Handles Me.Load
        Kosong()
    End Sub
    ''' <summary>
    ''' Puts the filter controls into their starting state: both date editors set to today, the time
    ''' combo set to "ALL", and CKAll checked with every filter control disabled.
    ''' </summary>
    Sub Kosong()
        ' Display, edit and mask formats are all yyyy-MM-dd because both query builders pass
        ' dtAwal.Text and dtAkhir.Text directly as the @awal and @akhir parameters, so the text
        ' must already be in year-month-day form to compare with DateDeparture.
        dtAwal.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtAwal.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtAwal.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtAwal.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtAwal.Properties.Mask.EditMask = "yyyy-MM-dd"
        ' Both editors start on today's date, so unchecking CKAll without touching them reports a
        ' single day.
        dtAwal.Text = Format(Now, "yyyy-MM-dd")

        dtAkhir.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtAkhir.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtAkhir.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtAkhir.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtAkhir.Properties.Mask.EditMask = "yyyy-MM-dd"
        dtAkhir.Text = Format(Now, "yyyy-MM-dd")

        ' Setting Checked raises CheckedChanged only when the value actually changes; the explicit
        ' disabling below also covers the case where CKAll was already checked.
        CKAll.Checked = True
        ' "ALL" is the value both query builders test to leave out the departure-time condition.
        cmbTime.Text = "ALL"

        dtAwal.Enabled = False
        dtAkhir.Enabled = False
        cmbTime.Enabled = False

    End Sub

    ''' <summary>
    ''' Exports GridSanur to an Excel file chosen in a save dialog.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Dim dlg As New SaveFileDialog()
        dlg.Filter = "Excell Workbook (*.xlsx)|*.xlsx|Excell Workbook 97-2003 (*.xls)|*.xls"
        dlg.FilterIndex = 0
        dlg.RestoreDirectory = True
        If dlg.ShowDialog() = DialogResult.OK Then
            ' The exporter is chosen by the file name's last character: "report.xlsx" ends in "x"
            ' and goes to ExportToXlsx, "report.xls" ends in "s" and goes to ExportToXls; any
            ' other ending writes no file and shows no message.
            If dlg.FileName.Substring(dlg.FileName.Length - 1, 1) = "x" Then
                GridSanur.ExportToXlsx(dlg.FileName)
            ElseIf dlg.FileName.Substring(dlg.FileName.Length - 1, 1) = "s" Then
                GridSanur.ExportToXls(dlg.FileName)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same export flow as SimpleButton6, applied to GridLembongan.
    ''' </summary>
    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        Dim dlg As New SaveFileDialog()
        dlg.Filter = "Excell Workbook (*.xlsx)|*.xlsx|Excell Workbook 97-2003 (*.xls)|*.xls"
        dlg.FilterIndex = 0
        dlg.RestoreDirectory = True
        If dlg.ShowDialog() = DialogResult.OK Then
            If dlg.FileName.Substring(dlg.FileName.Length - 1, 1) = "x" Then
                GridLembongan.ExportToXlsx(dlg.FileName)
            ElseIf dlg.FileName.Substring(dlg.FileName.Length - 1, 1) = "s" Then
                GridLembongan.ExportToXls(dlg.FileName)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Loads GridSanur. PICKUP rows are limited to departures at 09:30, 13:30 or 17:00, and DROP
    ''' rows to 08:30, 12:30 or 16:00. The order of the selected columns is relied on by
    ''' SetGridSanur and the double-click handler.
    ''' </summary>
    Sub IsiGridSanur()
        ' A new DataSet on every call means a grid bound earlier keeps its own table, and
        ' Tables(0) below is always this query's "Data" table.
        objDataSet = New DataSet
        ' Leaves the connection closed so the adapter's Fill opens it itself and closes it again
        ' after reading.
        ObjKoneksiMySQL.Close()
        If CKAll.Checked = True Then
            ' Rows whose pin point or drop-off is empty, is 'OT' or matches no hotel name are
            ' dropped by the conditions and the name join. TicketNumber_Count = 1 keeps one row
            ' per ticket. The jumlah column counts every row in the same table sharing the ticket
            ' number. Nominal is looked up by ticket and by a statusnya equal to the row's Ket; no
            ' match gives NULL, and more than one match makes MySQL fail the whole query. UNION
            ' also removes rows that are identical across both halves.
            sSql = "select 'PICKUP' as Ket, aa.TicketNumber, aa.DateDeparture, aa.TimeDeparture, aa.PassangerName,handphone, bb.str_lokasi ,aa.PinPointPickupDep, (select count(*) from sysoffice_prebooking cc where aa.TicketNumber = cc.TicketNumber) as jumlah, aa.DriverPinPointDep, HargaPickupDepart, Agent, TicketNumber, aa.TipeTrip, (select nominal from sysoffice_driver_nominal xx where xx.tiket_nomer = aa.TicketNumber and xx.statusnya='PICKUP') as 'Nominal' from sysoffice_prebooking aa, sysoffice_hotels bb where PinPointPickupDep !='' and aa.PinPointPickupDep !='OT' and aa.PinPointPickupDep = bb.str_nama_hotel and aa.TicketNumber_Count =1 and aa.TimeDeparture in ('09:30','13:30','17:00') UNION  select 'DROP' as Ket, aa.TicketNumber, aa.DateDeparture, aa.TimeDeparture, aa.PassangerName,handphone, bb.str_lokasi ,aa.DropOffDep, (select count(*) from sysoffice_checkin cc where aa.TicketNumber = cc.TicketNumber) as jumlah, aa.DriverDropOffDep, HargaPickupDepart, Agent, TicketNumber, aa.TipeTrip , (select nominal from sysoffice_driver_nominal xx where xx.tiket_nomer = aa.TicketNumber and xx.statusnya='DROP') as 'Nominal' from sysoffice_checkin aa, sysoffice_hotels bb where DropOffDep !='' and aa.DropOffDep !='OT' and aa.DropOffDep = bb.str_nama_hotel and aa.TicketNumber_Count =1 and aa.TimeDeparture in ('08:30','12:30','16:00') "

        Else
            ' With CKAll unchecked, the PICKUP half gets the date range and, unless cmbTime reads
            ' "ALL", the time condition written inline; the If() is evaluated while the string is
            ' being joined.
            sSql = "select 'PICKUP' as Ket, aa.TicketNumber, aa.DateDeparture, aa.TimeDeparture, aa.PassangerName,handphone, bb.str_lokasi ,aa.PinPointPickupDep, (select count(*) from sysoffice_prebooking cc where aa.TicketNumber = cc.TicketNumber) as jumlah, aa.DriverPinPointDep, HargaPickupDepart, Agent, TicketNumber, aa.TipeTrip , (select nominal from sysoffice_driver_nominal xx where xx.tiket_nomer = aa.TicketNumber and xx.statusnya='PICKUP') as 'Nominal' from sysoffice_prebooking aa, sysoffice_hotels bb where PinPointPickupDep !='' and aa.PinPointPickupDep !='OT' and aa.PinPointPickupDep = bb.str_nama_hotel and aa.TicketNumber_Count =1 and aa.TimeDeparture in ('09:30','13:30','17:00') and aa.DateDeparture between @awal and @akhir " & If(cmbTime.Text <> "ALL", " and aa.TimeDeparture = @jam ", "") & _
                  "UNION  select 'DROP' as Ket, aa.TicketNumber, aa.DateDeparture, aa.TimeDeparture, aa.PassangerName,handphone, bb.str_lokasi ,aa.DropOffDep, (select count(*) from sysoffice_checkin cc where aa.TicketNumber = cc.TicketNumber) as jumlah, aa.DriverDropOffDep, HargaPickupDepart, Agent, TicketNumber, aa.TipeTrip, (select nominal from sysoffice_driver_nominal xx where xx.tiket_nomer = aa.TicketNumber and xx.statusnya='DROP') as 'Nominal'  from sysoffice_checkin aa, sysoffice_hotels bb where DropOffDep !='' and aa.DropOffDep !='OT' and aa.DropOffDep = bb.str_nama_hotel and aa.TicketNumber_Count =1 and aa.TimeDeparture in ('08:30','12:30','16:00') "
            ' In MySQL a condition written after the last SELECT of a UNION belongs to that SELECT
            ' only. This date range and the time filter below therefore narrow only the DROP rows.
            ' The PICKUP half carries its own date range and time filter inline above.
            sSql = sSql & " and DateDeparture between @awal and @akhir "
            If cmbTime.Text <> "ALL" Then
                sSql = sSql & " and TimeDeparture = @jam "
            End If
        End If
        ' In MySQL an ORDER BY placed after the last SELECT of a UNION sorts the combined result,
        ' unlike the WHERE additions, so PICKUP and DROP rows are interleaved by date and then
        ' time.
        sSql = sSql & " order by DateDeparture, TimeDeparture"
        Dim cmdSql As New MySqlCommand(sSql, ObjKoneksiMySQL)
        ' All three parameters are added in every branch, including the CKAll branch whose text
        ' contains no placeholders; @jam carries cmbTime.Text as typed, such as "13:30".
        cmdSql.Parameters.AddWithValue("@awal", dtAwal.Text)
        cmdSql.Parameters.AddWithValue("@akhir", dtAkhir.Text)
        cmdSql.Parameters.AddWithValue("@jam", cmbTime.Text)
        objDataAdapter = New MySqlDataAdapter(cmdSql)
        ' Fill names the table columns after the SELECT aliases. The repeated TicketNumber gets a
        ' numeric suffix from the adapter, which does not matter because the grid code addresses
        ' columns by index.
        objDataAdapter.Fill(objDataSet, "Data")
        GridSanur.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        ' Must run after binding, because the view's columns are created from the bound table.
        SetGridSanur()
    End Sub
    ''' <summary>
    ''' Styles GridView1 by column position, which follows the SELECT list: 0 Ket, 1 TicketNumber, 2
    ''' date, 3 time, 4 passenger, 5 handphone, 6 location, 7 hotel, 8 jumlah, 9 driver, 10
    ''' HargaPickupDepart, 11 Agent, 12 TicketNumber again, 13 TipeTrip, 14 Nominal. Adding or
    ''' moving a selected column shifts every caption after it.
    ''' </summary>
    Sub SetGridSanur()
        With GridView1
            .Columns(0).Caption = "Keterangan"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            ' The per-column AllowMerge flags have no visible effect while
            ' OptionsView.AllowCellMerge is set to False at the end of this routine.
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(1).Caption = "Ticket Number"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            ' Hidden from view, but the double-click handler still reads this column from the
            ' focused row; column 12 shows the same ticket number.
            .Columns(1).Visible = False

            .Columns(2).Caption = "Date Depart"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(3).Caption = "Time"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(4).Caption = "Passanger Name"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(5).Caption = "Handphone"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(6).Caption = "Drop Location / Area"
            .Columns(6).OptionsColumn.AllowEdit = False
            .Columns(6).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(7).Caption = "Hotel / Villa"
            .Columns(7).OptionsColumn.AllowEdit = False
            .Columns(7).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(7).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(7).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            ' Pax shows jumlah, the number of rows sharing the ticket number.
            .Columns(8).Caption = "Pax"
            .Columns(8).OptionsColumn.AllowEdit = False
            .Columns(8).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(8).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(8).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(9).Caption = "Driver"
            .Columns(9).OptionsColumn.AllowEdit = False
            .Columns(9).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(9).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(9).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(10).Caption = "Extra"
            .Columns(10).OptionsColumn.AllowEdit = False
            .Columns(10).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(10).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(10).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' "#,##" groups thousands, so 150000 shows as 150,000 using the current culture's
            ' separator; a zero shows as blank because the format has no required digit.
            .Columns(10).DisplayFormat.FormatString = "#,##"
            .Columns(10).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            ' This later False replaces the True set for the same column a few lines above.
            .Columns(10).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            ' The footer sums the rows that pass the current filter and formats the total, so
            ' 150000 plus 75000 shows as "Rp. 225,000.00"; it is only visible because ShowFooter
            ' is turned on below.
            .Columns(10).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(10).SummaryItem.DisplayFormat = "Rp. {0:n2}"


            .Columns(11).Caption = "Agent"
            .Columns(11).OptionsColumn.AllowEdit = False
            .Columns(11).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(11).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(11).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(12).Caption = "Ticket Number"
            .Columns(12).OptionsColumn.AllowEdit = False
            .Columns(12).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(12).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(12).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(12).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(13).Caption = "Tipe Trip"
            .Columns(13).OptionsColumn.AllowEdit = False
            .Columns(13).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(13).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(13).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(13).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(14).Caption = "Nominal Driver (Rp)"
            .Columns(14).OptionsColumn.AllowEdit = False
            .Columns(14).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(14).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(14).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(14).DisplayFormat.FormatString = "#,##"
            .Columns(14).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(14).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(14).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(14).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .BestFitColumns()
            .OptionsView.ShowFooter = True
            ' The auto-filter row uses the Contains condition set on each column, so typing "13"
            ' under Time matches "13:30".
            .OptionsView.ShowAutoFilterRow = True
            .OptionsView.AllowCellMerge = False
            ' Indonesian text shown in the empty group panel, asking the user to drag a column
            ' header there to group rows by that column.
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
            ' With ColumnAutoWidth off, the best-fit widths are kept instead of being squeezed
            ' into the view's width, and the grid scrolls horizontally when the columns overflow.
            .OptionsView.ColumnAutoWidth = False
        End With

    End Sub

    ''' <summary>
    ''' Loads GridLembongan with the same structure as IsiGridSanur, but with the time sets swapped:
    ''' PICKUP at 08:30, 12:30 or 16:00 and DROP at 09:30, 13:30 or 17:00. The second selected
    ''' column is aa.Agent instead of TicketNumber.
    ''' </summary>
    Sub IsiGridlembongan()
        objDataSet = New DataSet
        ObjKoneksiMySQL.Close()
        If CKAll.Checked = True Then
            ' With CKAll checked there is no date or time condition, so every matching row in both
            ' tables is loaded.
            sSql = "select 'PICKUP' as Ket,aa.Agent, aa.DateDeparture, aa.TimeDeparture, aa.PassangerName,handphone, bb.str_lokasi ,aa.PinPointPickupDep, (select count(*) from sysoffice_prebooking cc where aa.TicketNumber = cc.TicketNumber) as jumlah, aa.DriverPinPointDep, HargaPickupDepart, Agent, TicketNumber, aa.TipeTrip, (select nominal from sysoffice_driver_nominal xx where xx.tiket_nomer = aa.TicketNumber and xx.statusnya='PICKUP') as 'Nominal'  from sysoffice_prebooking aa, sysoffice_hotels bb where PinPointPickupDep !='' and aa.PinPointPickupDep !='OT' and aa.PinPointPickupDep = bb.str_nama_hotel and aa.TicketNumber_Count =1 and aa.TimeDeparture in ('08:30','12:30','16:00') " & _
                   "UNION select 'DROP' as Ket,aa.Agent, aa.DateDeparture, aa.TimeDeparture, aa.PassangerName,handphone, bb.str_lokasi ,aa.DropOffDep, (select count(*) from sysoffice_checkin cc where aa.TicketNumber = cc.TicketNumber) as jumlah, aa.DriverDropOffDep, HargaPickupDepart, Agent, TicketNumber, aa.TipeTrip, (select nominal from sysoffice_driver_nominal xx where xx.tiket_nomer = aa.TicketNumber and xx.statusnya='DROP') as 'Nominal'  from sysoffice_checkin aa, sysoffice_hotels bb where DropOffDep !='' and aa.DropOffDep !='OT' and aa.DropOffDep = bb.str_nama_hotel and aa.TicketNumber_Count =1 and aa.TimeDeparture in ('09:30','13:30','17:00')"

        Else
            ' Here an empty cmbTime.Text is treated like "ALL" and adds no time condition; And
            ' evaluates both string comparisons, which is harmless because both are simple
            ' compares.
            sSql = "select 'PICKUP' as Ket,aa.Agent, aa.DateDeparture, aa.TimeDeparture, aa.PassangerName,handphone, bb.str_lokasi ,aa.PinPointPickupDep, (select count(*) from sysoffice_prebooking cc where aa.TicketNumber = cc.TicketNumber) as jumlah, aa.DriverPinPointDep, HargaPickupDepart, Agent, TicketNumber, aa.TipeTrip, (select nominal from sysoffice_driver_nominal xx where xx.tiket_nomer = aa.TicketNumber and xx.statusnya='PICKUP') as 'Nominal'  from sysoffice_prebooking aa, sysoffice_hotels bb where PinPointPickupDep !='' and aa.PinPointPickupDep !='OT' and aa.PinPointPickupDep = bb.str_nama_hotel and aa.TicketNumber_Count =1 and aa.TimeDeparture in ('08:30','12:30','16:00') and DateDeparture between @awal and @akhir " & If(cmbTime.Text <> "" And cmbTime.Text <> "ALL", " and aa.TimeDeparture = @jam ", "") & _
                  "UNION select 'DROP' as Ket,aa.Agent, aa.DateDeparture, aa.TimeDeparture, aa.PassangerName,handphone, bb.str_lokasi ,aa.DropOffDep, (select count(*) from sysoffice_checkin cc where aa.TicketNumber = cc.TicketNumber) as jumlah, aa.DriverDropOffDep, HargaPickupDepart, Agent, TicketNumber, aa.TipeTrip , (select nominal from sysoffice_driver_nominal xx where xx.tiket_nomer = aa.TicketNumber and xx.statusnya='DROP') as 'Nominal'  from sysoffice_checkin aa, sysoffice_hotels bb where DropOffDep !='' and aa.DropOffDep !='OT' and aa.DropOffDep = bb.str_nama_hotel and aa.TicketNumber_Count =1 and aa.TimeDeparture in ('09:30','13:30','17:00')"
            ' As in IsiGridSanur, this is appended after the last SELECT of the UNION, so it
            ' narrows the DROP half only.
            sSql = sSql & " and DateDeparture between @awal and @akhir "
            ' Uses the same empty-or-"ALL" test as the inline PICKUP condition, so both halves
            ' agree on when the time condition applies.
            If cmbTime.Text <> "" And cmbTime.Text <> "ALL" Then
                sSql = sSql & " and TimeDeparture = @jam "
            End If
        End If
        sSql = sSql & " order by DateDeparture, TimeDeparture"
        Dim cmdSql As New MySqlCommand(sSql, ObjKoneksiMySQL)
        cmdSql.Parameters.AddWithValue("@awal", dtAwal.Text)
        cmdSql.Parameters.AddWithValue("@akhir", dtAkhir.Text)
        cmdSql.Parameters.AddWithValue("@jam", cmbTime.Text)
        objDataAdapter = New MySqlDataAdapter(cmdSql)
        objDataAdapter.Fill(objDataSet, "Data")
        ' GridLembongan is bound to this call's new DataSet, while GridSanur keeps the table from
        ' the earlier call.
        GridLembongan.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        ' Runs after binding for the same reason as SetGridSanur.
        SetGridlembongan()
    End Sub
    ''' <summary>
    ''' Same settings as SetGridSanur, for GridView3; this must also run after binding.
    ''' </summary>
    Sub SetGridlembongan()
        With GridView3
            .Columns(0).Caption = "Keterangan"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(1).Caption = "Ticket Number"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            ' In this grid, position 1 holds aa.Agent from the query, and the Agent value is also
            ' shown in column 11.
            .Columns(1).Visible = False

            .Columns(2).Caption = "Date Depart"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(3).Caption = "Time"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(4).Caption = "Passanger Name"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(5).Caption = "Handphone"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(6).Caption = "Drop Location / Area"
            .Columns(6).OptionsColumn.AllowEdit = False
            .Columns(6).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(7).Caption = "Hotel / Villa"
            .Columns(7).OptionsColumn.AllowEdit = False
            .Columns(7).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(7).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(7).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(8).Caption = "Pax"
            .Columns(8).OptionsColumn.AllowEdit = False
            .Columns(8).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(8).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(8).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False


            .Columns(9).Caption = "Driver"
            .Columns(9).OptionsColumn.AllowEdit = False
            .Columns(9).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(9).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(9).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(10).Caption = "Extra"
            .Columns(10).OptionsColumn.AllowEdit = False
            .Columns(10).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(10).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(10).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(10).DisplayFormat.FormatString = "#,##"
            .Columns(10).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(10).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(10).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(10).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(11).Caption = "Agent"
            .Columns(11).OptionsColumn.AllowEdit = False
            .Columns(11).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(11).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(11).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(12).Caption = "Ticket Number"
            .Columns(12).OptionsColumn.AllowEdit = False
            .Columns(12).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(12).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(12).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(12).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(13).Caption = "Tipe Trip"
            .Columns(13).OptionsColumn.AllowEdit = False
            .Columns(13).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(13).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(13).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(13).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(14).Caption = "Nominal (Rp.)"
            .Columns(14).OptionsColumn.AllowEdit = False
            .Columns(14).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(14).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(14).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(14).DisplayFormat.FormatString = "#,##"
            .Columns(14).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(14).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(14).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(14).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .BestFitColumns()
            .OptionsView.ShowFooter = True
            .OptionsView.ShowAutoFilterRow = True
            .OptionsView.AllowCellMerge = False
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
            .OptionsView.ColumnAutoWidth = False
        End With

    End Sub

    ''' <summary>
    ''' Reloads both grids from the same filter controls. Each loader replaces the shared
    ''' objDataSet, sSql and objDataAdapter before using them, so running Sanur first does not
    ''' change the Lembongan result.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click

        IsiGridSanur()
        IsiGridlembongan()
    End Sub

    ''' <summary>
    ''' Keeps the end-date picker from offering dates before the start: the start text, in
    ''' yyyy-MM-dd form, is parsed with CDate and becomes dtAkhir's MinValue. An empty start text
    ''' leaves the limit unchanged.
    ''' </summary>
    Private Sub dtAwal_EditValueChanged(sender As Object, e As EventArgs) Handles dtAwal.EditValueChanged
        If dtAwal.Text <> "" Then
            dtAkhir.Properties.MinValue = CDate(dtAwal.Text)
        End If
    End Sub

    ''' <summary>
    ''' Only enables or disables the filter controls; the grids are not reloaded, so a changed
    ''' filter takes effect on the next SimpleButton3 click.
    ''' </summary>
    Private Sub CKAll_CheckedChanged(sender As Object, e As EventArgs) Handles CKAll.CheckedChanged
        If CKAll.Checked = True Then
            dtAwal.Enabled = False
            dtAkhir.Enabled = False
            cmbTime.Enabled = False
        Else
            dtAwal.Enabled = True
            dtAkhir.Enabled = True
            cmbTime.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Opens the driver payment dialog for the focused GridSanur row when the user's role allows it
    ''' and the row has a positive driver nominal.
    ''' </summary>
    Private Sub GridSanur_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles GridSanur.DoubleClick

        ' Reset before the error handler is installed, so it is set on every double-click whatever
        ' happens next.
        Hendel_IsAirport = 0
        ' From here on, a runtime error, such as converting an empty cell, does not stop the
        ' handler; execution continues with the following statement.
        On Error Resume Next

        Dim no_struk, nama, nominal As String
        ' Reads the focused row by column index: 1 is the ticket number, 9 the driver name
        ' (DriverPinPointDep or DriverDropOffDep) and 14 the Nominal. These indices depend on the
        ' SELECT order in IsiGridSanur.
        no_struk = CStr(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns.Item(1)))
        nama = CStr(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns.Item(9)))
        nominal = CStr(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns.Item(14)))
        ' Stores the driver name before the dialog opens, so anything reading NamaDriverbayar
        ' while the dialog is shown sees this row's driver.
        NamaDriverbayar = nama

        ' Only these two roles get a response; for any other role the double-click does nothing.
        If StatusUserLogin = "Akunting" Or StatusUserLogin = "Owner" Then
            ' nominal is a string that Visual Basic converts to a number for this comparison:
            ' "150000" opens the dialog, while "0" or a negative value shows the warning.
            If nominal > 0 Then
                ' Shown modally, so the handler resumes only after the payment dialog is closed.
                frmPembayaranDriverAcc.ShowDialog()
            Else
                ' Shows the Indonesian warning that the row has no driver nominal.
                Peringatan("Tidak ada Nominal Driver")
            End If
        End If

    End Sub

End Class
