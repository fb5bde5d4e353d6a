' Builds a pickup and drop-off report for the Sanur and Lembongan sides, shown in four DevExpress
' grids and exportable to a four-sheet Excel workbook. The search button runs four Isi methods in
' turn. Each one picks an all-dates or a date-range query from the CKAll box, fills a fresh
' objDataSet through objDataAdapter on ObjKoneksiMySQL, binds the first table to its grid and
' calls its SetGrid method, which styles the columns by position. The export button starts Excel
' through COM and adds one sheet per pickup or drop side; SettingHeadernya writes a header row on
' each sheet and FillIsiData fills the rows by rerunning aliased queries through a data reader.
' Pickup rows come from sysoffice_prebooking and drop rows from sysoffice_checkin, each joined to
' sysoffice_hotels by hotel name; one departure-time set serves Pickup Sanur and Drop Lembongan,
' and the other serves Pickup Lembongan and Drop Sanur.
Imports MySql.Data.MySqlClient
Imports DevExpress.Utils

Public Class frmLaporanPickupDroPSatuBulan

    Dim dr As MySqlDataReader
    Dim con As New MySqlConnection

    Private Sub frmLaporanPickupDroPSatuBulan_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dtDateDepartFilter.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilter.Properties.DisplayFormat.FormatType = FormatType.DateTime
        dtDateDepartFilter.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilter.Properties.EditFormat.FormatType = FormatType.DateTime
        dtDateDepartFilter.Properties.Mask.EditMask = "yyyy-MM-dd"
        ' With the editors untouched, the range is a single day, today to today, in both editors.
        dtDateDepartFilter.Text = Format(Now, "yyyy-MM-dd")

        dtDateDepartEnd.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartEnd.Properties.DisplayFormat.FormatType = FormatType.DateTime
        dtDateDepartEnd.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartEnd.Properties.EditFormat.FormatType = FormatType.DateTime
        dtDateDepartEnd.Properties.Mask.EditMask = "yyyy-MM-dd"
        dtDateDepartEnd.Text = Format(Now, "yyyy-MM-dd")


        ' Setting Checked can raise CKAll_CheckedChanged, which disables the editors too; the next
        ' two lines repeat that so the editors end disabled even when the box was already checked
        ' and no event fires.
        CKAll.Checked = True
        dtDateDepartFilter.Enabled = False
        dtDateDepartEnd.Enabled = False
    End Sub

    ''' <summary>
    ''' With CKAll checked, every Isi method runs its unfiltered query and never reads the dates, so
    ''' the editors are enabled only while a range is wanted.
    ''' </summary>
    Private Sub CKAll_CheckedChanged(sender As Object, e As EventArgs) Handles CKAll.CheckedChanged
        If CKAll.Checked = True Then
            dtDateDepartFilter.Enabled = False
            dtDateDepartEnd.Enabled = False
        Else
            dtDateDepartFilter.Enabled = True
            dtDateDepartEnd.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Reloads all four grids in sequence. Each Isi call replaces the shared objDataSet,
    ''' objDataAdapter and sSql, so the calls must run one after another; each grid keeps its own
    ''' table because DataSource is bound before the next call creates a new DataSet.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

        IsiGridPickupSanur()
        IsiGridPickupLembongan()


        ' Drop grids load after the pickup grids; nothing here catches errors, so an exception in
        ' one loader stops the grids after it from refreshing.
        IsiGridDropSanur()
        IsiGridDropLembongan()

    End Sub

    ''' <summary>
    ''' Loads Pickup Sanur: prebooking rows whose departure pinpoint names a hotel in
    ''' sysoffice_hotels, for the 09:30, 13:30 and 17:00 departures. Both queries return 17 columns,
    ''' numbered 0 to 16, in the order SetGridPickupSanur styles by index.
    ''' </summary>
    Sub IsiGridPickupSanur()


        ' A new DataSet on every call, so the table already bound to another grid is neither
        ' refilled nor cleared by this load.
        objDataSet = New DataSet
        ' Starting closed lets Fill open the connection itself and put it back to closed
        ' afterwards.
        ObjKoneksiMySQL.Close()
        ' All-dates mode has no date filter and no ORDER BY, so rows come in whatever order MySQL
        ' returns; jumlah here is a count of prebooking rows per ticket rather than the Pax text.
        If CKAll.Checked = True Then
            ' PickTime picks a sysoffice_extra column by departure: 09:30 reads pagi, 13:30 siang
            ' and 17:00 sore, from the row whose lokasi equals the hotel's str_lokasi. Because the
            ' WHERE clause allows only these three times, every row hits one branch, and a missing
            ' extra row gives NULL. Each scalar subquery here must find at most one row, or MySQL
            ' rejects the whole query. The join drops pinpoints that are empty, 'OT' or name no
            ' hotel.
            sSql = "select aa.Agent, aa.TicketNumber, aa.DateDeparture, aa.TimeDeparture, " & _
                    "CASE " & _
                    "     when aa.TimeDeparture='09:30' then (select pagi from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " & _
                    "     when aa.TimeDeparture='13:30' then (select siang from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " & _
                    "     when aa.TimeDeparture='17:00' then (select sore from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " & _
                    " end as 'PickTime', " & _
                    " aa.PassangerName,handphone, bb.str_lokasi ,aa.PinPointPickupDep, " & _
                    "      (select count(*) from sysoffice_prebooking cc where aa.TicketNumber = cc.TicketNumber) as jumlah, " & _
                    "      DriverPinPointDep, str_link_lokasi, (select ff.harga from sysoffice_extra ff where ff.lokasi = bb.str_lokasi ) as 'Extra' , " & _
                    "aa.Agent, aa.TicketNumber, aa.TipeTrip, " & _
                    "(select ifnull(remark,'-') from sysoffice_remark_driver xy where xy.TicketNumber = aa.TicketNumber) as 'Remark'" & _
                    " from sysoffice_prebooking aa, sysoffice_hotels bb where PinPointPickupDep !='' " & _
                    "  and PinPointPickupDep !='OT' and aa.PinPointPickupDep = bb.str_nama_hotel and aa.TicketNumber_Count =1 " & _
                    "and aa.TimeDeparture in ('09:30','13:30','17:00')"

        Else

            ' Range mode adds an inclusive BETWEEN on DateDeparture and sorts by date, then time.
            ' jumlah becomes Pax text: numWNA_Adult 2, numWNI_Adult 1, numWNI_Child 1,
            ' numWNA_Child 1 and NumBaby 0 give '2 Adult + 2 Local + 1 Chd + 0 Inf = 5'. If any
            ' count is NULL, CONCAT returns NULL and the cell shows empty.
            sSql = "select aa.Agent, aa.TicketNumber, aa.DateDeparture, aa.TimeDeparture, " & _
                    "CASE " & _
                    "     when aa.TimeDeparture='09:30' then (select pagi from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " & _
                    "     when aa.TimeDeparture='13:30' then (select siang from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " & _
                    "     when aa.TimeDeparture='17:00' then (select sore from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " & _
                    " end as 'PickTime', " & _
                    " aa.PassangerName,handphone, bb.str_lokasi ,aa.PinPointPickupDep, " & _
                    "      (SELECT CONCAT(numWNA_Adult,' Adult + ', numWNI_Adult + numWNI_Child,' Local + ',numWNA_Child,' Chd + ', NumBaby, ' Inf = ', numWNI_Adult + numWNI_Child + numWNA_Adult + numWNA_Child + NumBaby) AS 'Pax' " & _
                    "FROM sysoffice_prebooking cc where cc.TicketNumber_Count=1 and  aa.TicketNumber = cc.TicketNumber limit 1) as jumlah, " & _
                    "      DriverPinPointDep , str_link_lokasi, (select ff.harga from sysoffice_extra ff where ff.lokasi = bb.str_lokasi ) as 'Extra' , " & _
                    "aa.Agent, aa.TicketNumber, aa.TipeTrip, " & _
                    "(select ifnull(remark,'-') from sysoffice_remark_driver xy where xy.TicketNumber = aa.TicketNumber ) as 'Remark'" & _
                    " from sysoffice_prebooking aa, sysoffice_hotels bb where PinPointPickupDep !='' " & _
                    "  and PinPointPickupDep !='OT' and aa.PinPointPickupDep = bb.str_nama_hotel and aa.TicketNumber_Count =1 " & _
                    "and aa.DateDeparture between @TglAwal and @TglAkhir and aa.TimeDeparture in ('09:30','13:30','17:00') order by aa.DateDeparture, aa.TimeDeparture"

        End If


        ' The two parameters are bound in both modes, but only the range query holds the
        ' placeholders. The editor strings go in as they are, so a start date later than the end
        ' date returns no rows.
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@TglAwal", dtDateDepartFilter.Text)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@TglAkhir", dtDateDepartEnd.Text)
        ' Fill runs the SELECT into a table named Data. A SQL error propagates out of this method
        ' and out of SimpleButton2_Click.
        objDataAdapter.Fill(objDataSet, "Data")
        ' Tables(0) is the Data table just filled, because the DataSet was created empty above.
        GridPickupSanur.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()

        ' Styling must follow binding, because the view's columns come from the bound table and
        ' SetGridPickupSanur addresses them by index.
        SetGridPickupSanur()

    End Sub

    ''' <summary>
    ''' Loads Pickup Lembongan the same way as Pickup Sanur, but for the 08:30, 12:30 and 16:00
    ''' departures. Both modes build the Pax text, and the 17 result columns feed
    ''' SetGridPickupLembongan by position.
    ''' </summary>
    Sub IsiGridPickupLembongan()

        objDataSet = New DataSet
        ObjKoneksiMySQL.Close()

        ' All-dates mode again has no date filter and no ordering.
        If CKAll.Checked = True Then

            ' PickTime maps 08:30 to pagi, 12:30 to siang and 16:00 to sore for the hotel's area.
            ' This is the same pattern as the Sanur pickup, shifted to this time set.
            sSql = "select aa.Agent, aa.TicketNumber, aa.DateDeparture, aa.TimeDeparture, " & _
                    "CASE " & _
                    "     when aa.TimeDeparture='08:30' then (select pagi from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " & _
                    "     when aa.TimeDeparture='12:30' then (select siang from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " & _
                    "     when aa.TimeDeparture='16:00' then (select sore from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " & _
                    "  end as 'PickTime', " & _
                    " aa.PassangerName,handphone, bb.str_lokasi ,aa.PinPointPickupDep, " & _
                    "      (SELECT CONCAT(numWNA_Adult,' Adult + ', numWNI_Adult + numWNI_Child,' Local + ',numWNA_Child,' Chd + ', NumBaby, ' Inf = ', numWNI_Adult + numWNI_Child + numWNA_Adult + numWNA_Child + NumBaby) AS 'Pax' " & _
                    "FROM sysoffice_prebooking cc where cc.TicketNumber_Count=1 and aa.TicketNumber = cc.TicketNumber limit 1) as jumlah, " & _
                    "      DriverPinPointDep, str_link_lokasi, (select ff.harga from sysoffice_extra ff where ff.lokasi = bb.str_lokasi ) as 'Extra', " & _
                    "aa.Agent, aa.TicketNumber, aa.TipeTrip, " & _
                    "(select ifnull(remark,'-') from sysoffice_remark_driver xy where xy.TicketNumber = aa.TicketNumber) as 'Remark'" & _
                    " from sysoffice_prebooking aa, sysoffice_hotels bb where PinPointPickupDep !='' " & _
                    "  and PinPointPickupDep !='OT' and aa.PinPointPickupDep = bb.str_nama_hotel and aa.TicketNumber_Count =1 " & _
                    "and aa.TimeDeparture in ('08:30','12:30','16:00')"
        Else
            ' Like the All query above, this Pax text includes the numWNI counts as Local in both
            ' the parts and the total. LIMIT 1 keeps the subquery scalar when a ticket has
            ' several rows with TicketNumber_Count = 1.
            sSql = "select aa.Agent, aa.TicketNumber, aa.DateDeparture, aa.TimeDeparture, " & _
                    "CASE " & _
                    "     when aa.TimeDeparture='08:30' then (select pagi from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " & _
                    "     when aa.TimeDeparture='12:30' then (select siang from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " & _
                    "     when aa.TimeDeparture='16:00' then (select sore from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " & _
                    "  end as 'PickTime', " & _
                    " aa.PassangerName,handphone, bb.str_lokasi ,aa.PinPointPickupDep, " & _
                    "      (SELECT CONCAT(numWNA_Adult,' Adult + ', numWNI_Adult + numWNI_Child,' Local + ',numWNA_Child,' Chd + ', NumBaby, ' Inf = ', numWNI_Adult + numWNI_Child + numWNA_Adult + numWNA_Child + NumBaby) AS 'Pax' " & _
                    "FROM sysoffice_prebooking cc where cc.TicketNumber_Count=1 and aa.TicketNumber = cc.TicketNumber limit 1) as jumlah, " & _
                    "      DriverPinPointDep , str_link_lokasi, (select ff.harga from sysoffice_extra ff where ff.lokasi = bb.str_lokasi ) as 'Extra', " & _
                    "aa.Agent, aa.TicketNumber, aa.TipeTrip, " & _
                    "(select ifnull(remark,'-') from sysoffice_remark_driver xy where xy.TicketNumber = aa.TicketNumber) as 'Remark'" & _
                    " from sysoffice_prebooking aa, sysoffice_hotels bb where PinPointPickupDep !='' " & _
                    "  and PinPointPickupDep !='OT' and aa.PinPointPickupDep = bb.str_nama_hotel and aa.TicketNumber_Count =1 " & _
                    "and aa.DateDeparture between @TglAwal and @TglAkhir and aa.TimeDeparture in ('08:30','12:30','16:00') order by aa.DateDeparture, aa.TimeDeparture"


        End If


        ' Only the range query uses these placeholders; the all-dates query ignores them.
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@TglAwal", dtDateDepartFilter.Text)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@TglAkhir", dtDateDepartEnd.Text)
        objDataAdapter.Fill(objDataSet, "Data")
        ' SetGridPickupLembongan reaches index 16, so the bound table needs all 17 selected
        ' columns; both queries here select exactly that many.
        GridPickupLembongan.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()

        SetGridPickupLembongan()

    End Sub

    ''' <summary>
    ''' Styles the Pickup Lembongan columns on GridView1 by position, so any reordering of the
    ''' SELECT in IsiGridPickupLembongan has to be mirrored here. The first Agent and Ticket Number
    ''' copies (0 and 1) are hidden and the later copies (13 and 14) are shown; only Driver Pickup
    ''' and Remark Driver are editable.
    ''' </summary>
    Sub SetGridPickupLembongan()
        With GridView1
            .Columns(0).Caption = "Agent"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(0).OptionsColumn.AllowMerge = DefaultBoolean.False
            ' Hidden columns stay in the view, so the indices of the columns after them do not
            ' shift.
            .Columns(0).Visible = False

            .Columns(1).Caption = "Ticket Number"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(1).AppearanceCell.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(1).Visible = False

            .Columns(2).Caption = "Date Depart"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DefaultBoolean.False

            .Columns(3).Caption = "Time"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DefaultBoolean.False

            .Columns(4).Caption = "Pickup Time"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DefaultBoolean.False

            .Columns(5).Caption = "Passanger Name"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = DefaultBoolean.False

            .Columns(6).Caption = "Handphone"
            .Columns(6).OptionsColumn.AllowEdit = False
            .Columns(6).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(6).OptionsColumn.AllowMerge = DefaultBoolean.False

            ' Index 7 is str_lokasi, the hotel's area, and index 8 is the pinpoint hotel name
            ' itself.
            .Columns(7).Caption = "Pickup Location / Area"
            .Columns(7).OptionsColumn.AllowEdit = False
            .Columns(7).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(7).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(7).OptionsColumn.AllowMerge = DefaultBoolean.False

            .Columns(8).Caption = "Hotel / Villa"
            .Columns(8).OptionsColumn.AllowEdit = False
            .Columns(8).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(8).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(8).OptionsColumn.AllowMerge = DefaultBoolean.False

            ' Index 9 is jumlah: the Pax text in both modes of this grid.
            .Columns(9).Caption = "Pax"
            .Columns(9).OptionsColumn.AllowEdit = False
            .Columns(9).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(9).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(9).OptionsColumn.AllowMerge = DefaultBoolean.False

            ' Editable, so a driver can be typed into the grid cell.
            .Columns(10).Caption = "Driver Pickup"
            .Columns(10).OptionsColumn.AllowEdit = True
            .Columns(10).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(10).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(10).OptionsColumn.AllowMerge = DefaultBoolean.False

            ' Index 11 is str_link_lokasi; it gets no caption and is hidden.
            .Columns(11).Visible = False

            .Columns(12).Caption = "Extra"
            .Columns(12).OptionsColumn.AllowEdit = False
            .Columns(12).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(12).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(12).OptionsColumn.AllowMerge = DefaultBoolean.False
            ' '#,##' groups thousands with no decimals, so 150000 shows as 150,000; zero shows as
            ' an empty cell because both digit places are optional.
            .Columns(12).DisplayFormat.FormatString = "#,##"
            .Columns(12).DisplayFormat.FormatType = FormatType.Custom
            .Columns(12).OptionsColumn.AllowMerge = DefaultBoolean.False
            ' The Extra summary sums the column, so two rows of 150000 format as 'Rp. 300,000.00',
            ' with separators from the current culture.
            .Columns(12).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(12).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(13).Caption = "Agent"
            .Columns(13).OptionsColumn.AllowEdit = False
            .Columns(13).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(13).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(13).OptionsColumn.AllowMerge = DefaultBoolean.False

            .Columns(14).Caption = "Ticket Number"
            .Columns(14).OptionsColumn.AllowEdit = False
            .Columns(14).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(14).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(14).AppearanceCell.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(14).OptionsColumn.AllowMerge = DefaultBoolean.False

            .Columns(15).Caption = "Tipe Trip"
            .Columns(15).OptionsColumn.AllowEdit = False
            .Columns(15).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(15).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(15).OptionsColumn.AllowMerge = DefaultBoolean.False


            ' Remark Driver comes from sysoffice_remark_driver and shows '-' where the stored
            ' remark is NULL; the subquery must match at most one remark row per ticket.
            .Columns(16).Caption = "Remark Driver"
            .Columns(16).OptionsColumn.AllowEdit = True
            .Columns(16).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(16).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Default
            .Columns(16).AppearanceCell.TextOptions.HAlignment = HorzAlignment.Default
            .Columns(16).OptionsColumn.AllowMerge = DefaultBoolean.False

            ' BestFitColumns sizes each column to its current contents, so it runs after captions
            ' and visibility are set; ColumnAutoWidth = False below keeps those widths instead of
            ' stretching the columns to the grid width.
            .BestFitColumns()
            .OptionsView.ShowAutoFilterRow = True
            ' Merging is on for the view, but every styled column except the hidden index 11
            ' disallows it, so equal neighbouring cells in visible columns stay separate.
            .OptionsView.AllowCellMerge = True
            ' Group panel prompt telling the user to drag a column there to group by it.
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
            .OptionsView.ColumnAutoWidth = False

        End With


    End Sub

    ''' <summary>
    ''' Loads Drop Lembongan from sysoffice_checkin for the 09:30, 13:30 and 17:00 departures (the
    ''' Pickup Sanur time set), joining DropOffDep to the hotel list. Both queries return the 16
    ''' columns that SetGridDropLembongan styles by index.
    ''' </summary>
    Sub IsiGridDropLembongan()


        objDataSet = New DataSet
        ObjKoneksiMySQL.Close()
        ' With CKAll checked, this takes the unfiltered query and the dates are not used.
        If CKAll.Checked = True Then

            ' All-dates drop query: jumlah counts checkin rows for the ticket, the Extra slot is
            ' the literal 0, and Checkin is 'Sudah' when a checkin row with TicketNumber_Count = 1
            ' exists. The outer row itself meets that filter, so the subquery finds it; two such
            ' rows for one ticket would make it return more than one row and MySQL would reject
            ' the query.
            sSql = "SELECT aa.Agent, aa.TicketNumber, aa.DateDeparture, aa.TimeDeparture, aa.PassangerName, handphone, bb.str_lokasi, aa.DropOffDep, ( " & _
                   "SELECT      COUNT(*) " & _
                   "FROM  sysoffice_checkin cc " & _
                   " WHERE  aa.TicketNumber = cc.TicketNumber " & _
                   " ) AS jumlah, aa.DriverDropOffDep, 0, Agent, TicketNumber, aa.TipeTrip, ( " & _
                   "SELECT      IFNULL(remark, '-') " & _
                   "FROM  sysoffice_remark_driver_drop xy " & _
                   " WHERE  xy.TicketNumber = aa.TicketNumber " & _
                   " ) AS 'Remark', ( " & _
                   "SELECT      IFNULL('Sudah', '-') " & _
                   "FROM  sysoffice_checkin zz " & _
                   " WHERE  zz.TicketNumber = aa.TicketNumber And zz.TicketNumber_Count = 1 " & _
                   " ) as 'Checkin' " & _
                   "FROM  sysoffice_checkin aa, sysoffice_hotels bb " & _
                   " WHERE  DropOffDep != '' AND aa.DropOffDep != 'OT' AND aa.DropOffDep = bb.str_nama_hotel AND aa.TicketNumber_Count = 1 AND aa.TimeDeparture IN('09:30', '13:30', '17:00')"

        Else
            ' Range mode replaces the count with the Pax text from sysoffice_checkin; that
            ' subquery must match at most one row per ticket with TicketNumber_Count = 1 to stay
            ' scalar.
            sSql = "SELECT aa.Agent, aa.TicketNumber, aa.DateDeparture, aa.TimeDeparture, aa.PassangerName, handphone, bb.str_lokasi, aa.DropOffDep, " & _
                    "(SELECT CONCAT(numWNA_Adult,' Adult + ', numWNI_Adult + numWNI_Child,' Local + ',numWNA_Child,' Chd + ', NumBaby, ' Inf = ', numWNI_Adult + numWNI_Child + numWNA_Adult + numWNA_Child + NumBaby) AS 'Pax' " & _
                    "FROM sysoffice_checkin cc where cc.TicketNumber_Count=1 and aa.TicketNumber = cc.TicketNumber) AS jumlah, aa.DriverDropOffDep, 0, Agent, TicketNumber, aa.TipeTrip, ( " & _
                    "SELECT      IFNULL(remark, '-') " & _
                    "FROM  sysoffice_remark_driver_drop xy " & _
                    " WHERE  xy.TicketNumber = aa.TicketNumber " & _
                    " ) AS 'Remark', ( " & _
                    "SELECT      IFNULL('Sudah', '-') " & _
                    "FROM  sysoffice_checkin zz " & _
                    " WHERE  zz.TicketNumber = aa.TicketNumber And zz.TicketNumber_Count = 1 " & _
                    " ) as 'Checkin' " & _
                    "FROM  sysoffice_checkin aa, sysoffice_hotels bb " & _
                    " WHERE  DropOffDep != '' AND aa.DropOffDep != 'OT' AND aa.DropOffDep = bb.str_nama_hotel AND aa.TicketNumber_Count = 1 AND aa.TimeDeparture IN('09:30', '13:30', '17:00') and aa.DateDeparture between @TglAwal and @TglAkhir order by aa.DateDeparture, aa.TimeDeparture"

        End If

        ' Only the range query uses these placeholders.
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@TglAwal", dtDateDepartFilter.Text)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@TglAkhir", dtDateDepartEnd.Text)
        objDataAdapter.Fill(objDataSet, "Data")

        ' The freshly filled table goes to GridDropLembongan; the connection is closed again even
        ' though Fill already left it closed.
        GridDropLembongan.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        SetGridDropLembongan()
    End Sub

    ''' <summary>
    ''' Styles the 16 drop columns on GridView3 by position. Agent, Ticket Number and Handphone (0,
    ''' 1 and 5) are hidden, and Driver Drop-Off, Remark and Checkin Status (9, 14 and 15) are
    ''' editable.
    ''' </summary>
    Sub SetGridDropLembongan()
        With GridView3
            .Columns(0).Caption = "Agent"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(0).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(0).Visible = False

            .Columns(1).Caption = "Ticket Number"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(1).AppearanceCell.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(1).Visible = False

            .Columns(2).Caption = "Date Depart"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DefaultBoolean.False

            .Columns(3).Caption = "Time"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DefaultBoolean.False

            .Columns(4).Caption = "Passanger Name"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DefaultBoolean.False

            .Columns(5).Caption = "Handphone"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = DefaultBoolean.False
            ' Handphone is hidden on the drop views but shown on the pickup views.
            .Columns(5).Visible = False

            .Columns(6).Caption = "Drop Location / Area"
            .Columns(6).OptionsColumn.AllowEdit = False
            .Columns(6).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(6).OptionsColumn.AllowMerge = DefaultBoolean.False

            .Columns(7).Caption = "Hotel / Villa"
            .Columns(7).OptionsColumn.AllowEdit = False
            .Columns(7).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(7).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(7).OptionsColumn.AllowMerge = DefaultBoolean.False

            .Columns(8).Caption = "Pax"
            .Columns(8).OptionsColumn.AllowEdit = False
            .Columns(8).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(8).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(8).OptionsColumn.AllowMerge = DefaultBoolean.False

            .Columns(9).Caption = "Driver Drop-Off"
            .Columns(9).OptionsColumn.AllowEdit = True
            .Columns(9).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(9).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(9).OptionsColumn.AllowMerge = DefaultBoolean.False

            ' Index 10 holds the literal 0 from the Lembongan drop queries. With '#,##' every cell
            ' shows empty and the summary formats as 'Rp. 0.00'.
            .Columns(10).Caption = "Extra"
            .Columns(10).OptionsColumn.AllowEdit = False
            .Columns(10).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(10).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(10).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(10).DisplayFormat.FormatString = "#,##"
            .Columns(10).DisplayFormat.FormatType = FormatType.Custom
            .Columns(10).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(10).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(10).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(11).Caption = "Agent"
            .Columns(11).OptionsColumn.AllowEdit = False
            .Columns(11).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(11).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(11).OptionsColumn.AllowMerge = DefaultBoolean.False

            .Columns(12).Caption = "Ticket Number"
            .Columns(12).OptionsColumn.AllowEdit = False
            .Columns(12).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(12).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(12).AppearanceCell.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(12).OptionsColumn.AllowMerge = DefaultBoolean.False

            .Columns(13).Caption = "Tipe Trip"
            .Columns(13).OptionsColumn.AllowEdit = False
            .Columns(13).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(13).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(13).AppearanceCell.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(13).OptionsColumn.AllowMerge = DefaultBoolean.False

            .Columns(14).Caption = "Remark"
            .Columns(14).OptionsColumn.AllowEdit = True
            .Columns(14).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(14).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Default
            .Columns(14).AppearanceCell.TextOptions.HAlignment = HorzAlignment.Default
            .Columns(14).OptionsColumn.AllowMerge = DefaultBoolean.False
            ' MinWidth 150 keeps the remark column wide after BestFitColumns, which would
            ' otherwise shrink it to fit short values such as '-'.
            .Columns(14).MinWidth = 150

            ' Index 15 is the Checkin subquery value: 'Sudah', or NULL when no matching checkin
            ' row exists.
            .Columns(15).Caption = "Checkin Status"
            .Columns(15).OptionsColumn.AllowEdit = True
            .Columns(15).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(15).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Default
            .Columns(15).AppearanceCell.TextOptions.HAlignment = HorzAlignment.Default
            .Columns(15).OptionsColumn.AllowMerge = DefaultBoolean.False


            .BestFitColumns()
            .OptionsView.ShowAutoFilterRow = True
            .OptionsView.AllowCellMerge = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
            .OptionsView.ColumnAutoWidth = False

        End With


    End Sub

    ''' <summary>
    ''' Loads Drop Sanur for the 08:30, 12:30 and 16:00 departures (the Pickup Lembongan time set).
    ''' Unlike Drop Lembongan, it fills the Extra slot from the checkin row's HargaPickupDepart.
    ''' </summary>
    Sub IsiGridDropSanur()


        objDataSet = New DataSet
        ObjKoneksiMySQL.Close()
        ' The checked box selects the unfiltered query, which counts checkin rows per ticket for
        ' jumlah and has no ordering.
        If CKAll.Checked = True Then
            sSql = " select aa.Agent, aa.TicketNumber, aa.DateDeparture, aa.TimeDeparture, aa.PassangerName,handphone, bb.str_lokasi ,aa.DropOffDep, " & _
                    " (select count(*) from sysoffice_checkin cc where aa.TicketNumber = cc.TicketNumber) as jumlah, aa.DriverDropOffDep, HargaPickupDepart, " & _
                    "Agent, TicketNumber, aa.TipeTrip, " & _
                    " (select ifnull(remark,'-') from sysoffice_remark_driver_drop xy where xy.TicketNumber = aa.TicketNumber) as 'Remark', " & _
                    " (SELECT IFNULL('Sudah', '-')  " & _
                    "FROM sysoffice_checkin zz  " & _
                    "WHERE  zz.TicketNumber = aa.TicketNumber And zz.TicketNumber_Count = 1 " & _
                    ") as 'Checkin' " & _
                    " from sysoffice_checkin aa, sysoffice_hotels bb where DropOffDep !='' and aa.DropOffDep !='OT' " & _
                    " and aa.DropOffDep = bb.str_nama_hotel and aa.TicketNumber_Count =1  " & _
                    " and aa.TimeDeparture in ('08:30','12:30','16:00')"

        Else

            ' Range mode uses the Pax text and an inclusive BETWEEN on DateDeparture, ordered by
            ' date and time.
            sSql = " select aa.Agent, aa.TicketNumber, aa.DateDeparture, aa.TimeDeparture, aa.PassangerName,handphone, bb.str_lokasi ,aa.DropOffDep, " & _
                    " (SELECT CONCAT(numWNA_Adult,' Adult + ', numWNI_Adult + numWNI_Child,' Local + ',numWNA_Child,' Chd + ', NumBaby, ' Inf = ', numWNI_Adult + numWNI_Child + numWNA_Adult + numWNA_Child + NumBaby) AS 'Pax' " & _
                    "FROM sysoffice_checkin cc where cc.TicketNumber_Count=1 and aa.TicketNumber = cc.TicketNumber) as jumlah, aa.DriverDropOffDep, HargaPickupDepart, " & _
                    "Agent, TicketNumber, aa.TipeTrip, " & _
                    " (select ifnull(remark,'-') from sysoffice_remark_driver_drop xy where xy.TicketNumber = aa.TicketNumber) as 'Remark', " & _
                    " (SELECT IFNULL('Sudah', '-')  " & _
                    "FROM sysoffice_checkin zz  " & _
                    "WHERE  zz.TicketNumber = aa.TicketNumber And zz.TicketNumber_Count = 1 " & _
                    ") as 'Checkin' " & _
                    " from sysoffice_checkin aa, sysoffice_hotels bb where DropOffDep !='' and aa.DropOffDep !='OT' " & _
                    " and aa.DropOffDep = bb.str_nama_hotel and aa.TicketNumber_Count =1  " & _
                    " and aa.TimeDeparture in ('08:30','12:30','16:00') and aa.DateDeparture between @TglAwal and @TglAkhir order by aa.DateDeparture, aa.TimeDeparture"

        End If

        ' Only the range query uses these placeholders.
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@TglAwal", dtDateDepartFilter.Text)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@TglAkhir", dtDateDepartEnd.Text)
        objDataAdapter.Fill(objDataSet, "Data")

        ' Bound before styling, so SetGridDropSanur finds the 16 columns in GridView2.
        GridDropSanur.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        SetGridDropSanur()
    End Sub

    ''' <summary>
    ''' Styles GridView2 with the same 16-position drop layout as GridView3. Here index 10 carries
    ''' HargaPickupDepart, so the Extra summary is a real total: three rows of 50000 give 'Rp.
    ''' 150,000.00'.
    ''' </summary>
    Sub SetGridDropSanur()
        With GridView2
            .Columns(0).Caption = "Agent"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(0).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(0).Visible = False

            .Columns(1).Caption = "Ticket Number"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(1).AppearanceCell.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(1).Visible = False

            .Columns(2).Caption = "Date Depart"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DefaultBoolean.False

            .Columns(3).Caption = "Time"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DefaultBoolean.False

            .Columns(4).Caption = "Passanger Name"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DefaultBoolean.False

            .Columns(5).Caption = "Handphone"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(5).Visible = False

            .Columns(6).Caption = "Drop Location / Area"
            .Columns(6).OptionsColumn.AllowEdit = False
            .Columns(6).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(6).OptionsColumn.AllowMerge = DefaultBoolean.False

            .Columns(7).Caption = "Hotel / Villa"
            .Columns(7).OptionsColumn.AllowEdit = False
            .Columns(7).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(7).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(7).OptionsColumn.AllowMerge = DefaultBoolean.False

            .Columns(8).Caption = "Pax"
            .Columns(8).OptionsColumn.AllowEdit = False
            .Columns(8).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(8).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(8).OptionsColumn.AllowMerge = DefaultBoolean.False

            .Columns(9).Caption = "Driver Drop-Off"
            .Columns(9).OptionsColumn.AllowEdit = True
            .Columns(9).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(9).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(9).OptionsColumn.AllowMerge = DefaultBoolean.False

            .Columns(10).Caption = "Extra"
            .Columns(10).OptionsColumn.AllowEdit = False
            .Columns(10).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(10).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(10).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(10).DisplayFormat.FormatString = "#,##"
            .Columns(10).DisplayFormat.FormatType = FormatType.Custom
            .Columns(10).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(10).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(10).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(11).Caption = "Agent"
            .Columns(11).OptionsColumn.AllowEdit = False
            .Columns(11).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(11).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(11).OptionsColumn.AllowMerge = DefaultBoolean.False

            .Columns(12).Caption = "Ticket Number"
            .Columns(12).OptionsColumn.AllowEdit = False
            .Columns(12).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(12).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(12).AppearanceCell.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(12).OptionsColumn.AllowMerge = DefaultBoolean.False

            .Columns(13).Caption = "Tipe Trip"
            .Columns(13).OptionsColumn.AllowEdit = False
            .Columns(13).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(13).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(13).AppearanceCell.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(13).OptionsColumn.AllowMerge = DefaultBoolean.False

            .Columns(14).Caption = "Remark"
            .Columns(14).OptionsColumn.AllowEdit = True
            .Columns(14).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(14).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Default
            .Columns(14).AppearanceCell.TextOptions.HAlignment = HorzAlignment.Default
            .Columns(14).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(14).MinWidth = 150

            ' The caption differs from the Lembongan view, but the column holds the same Checkin
            ' subquery value.
            .Columns(15).Caption = "Status Checkin"
            .Columns(15).OptionsColumn.AllowEdit = True
            .Columns(15).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(15).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Default
            .Columns(15).AppearanceCell.TextOptions.HAlignment = HorzAlignment.Default
            .Columns(15).OptionsColumn.AllowMerge = DefaultBoolean.False

            .BestFitColumns()
            .OptionsView.ShowAutoFilterRow = True
            .OptionsView.AllowCellMerge = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
            .OptionsView.ColumnAutoWidth = False

        End With

    End Sub

    ''' <summary>
    ''' Runs the export, then shows the success text. Errors caught inside ProsesJadiinFileExcel and
    ''' FillIsiData still return here normally, so PesanProses is reached after them.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        ProsesJadiinFileExcel(0)
        PesanProses("Proses simpan ke Excel sukses :)")

    End Sub

    ''' <summary>
    ''' Builds one workbook with four sheets in the order Pickup lembongan, Drop Sanur, Drop
    ''' Lembongan, Pickup Sanur. It writes a header and data rows on each, saves the workbook under
    ''' a month-named file and quits Excel. Rows come from FillIsiData using the dates currently in
    ''' the editors, even when CKAll is checked.
    ''' </summary>
    Sub ProsesJadiinFileExcel(JamLooping As String)
        Dim ExcelBook As Microsoft.Office.Interop.Excel.Workbook
        ' Sized 0 to 4 so the sheet names can be read with the loop counter i, which runs 1 to 4.
        Dim arrString(4) As String
        Dim statusSheet As String
        Dim hotel As String
        Dim xApp As Microsoft.Office.Interop.Excel.Application
        Dim ij As Integer
        Dim TglExcel As Date
        Dim xSheets As Microsoft.Office.Interop.Excel.Worksheet


        ' Excel is started through COM by class ID and cast to the interop Application type. This
        ' happens outside the Try below, so a failure here propagates to SimpleButton6_Click.
        Dim tipe As Type = Type.GetTypeFromCLSID(New System.Guid("00024500-0000-0000-C000-000000000046"))
        xApp = CType(System.Activator.CreateInstance(tipe), Microsoft.Office.Interop.Excel.Application)
        ExcelBook = xApp.Workbooks.Add

        ' Names are keyed by i and must line up with the statusSheet and hotel choices below; for
        ' example, i = 2 names the sheet 'Drop Sanur' and gets DROP with Sanur.
        arrString(1) = "Pickup lembongan"
        arrString(2) = "Drop Sanur"
        arrString(3) = "Drop Lembongan"
        arrString(4) = "Pickup Sanur"

        statusSheet = ""
        hotel = ""

        For ij = 1 To 1 'cuman 1 file doang

            ExcelBook = xApp.Workbooks.Add
            For i = 1 To 4 'bikin jadi 4 sheet


                ' PICKUP selects the prebooking queries in FillIsiData; any other text falls into
                ' its drop branch.
                If i = 1 Or i = 4 Then
                    statusSheet = "PICKUP"
                Else
                    statusSheet = "DROP"
                End If


                ' Only the exact text 'Lembongan' reaches the Lembongan queries in FillIsiData;
                ' anything else takes the Sanur query.
                If i = 1 Then
                    hotel = "Lembongan"
                ElseIf i = 2 Then
                    hotel = "Sanur"
                ElseIf i = 3 Then
                    hotel = "Lembongan"
                ElseIf i = 4 Then
                    hotel = "Sanur"
                End If

                Try
                    ' Each sheet goes after the current last sheet, so the four report sheets keep
                    ' loop order behind any sheets the new workbook already holds.
                    xSheets = ExcelBook.Sheets.Add(After:=ExcelBook.Sheets(ExcelBook.Sheets.Count))
                    ' Excel needs sheet names to be unique within a workbook; a clash throws and
                    ' lands in the Catch below.
                    xSheets.Name = arrString(i)
                    ' The header is written first because FillIsiData starts its data at row 2.
                    Call SettingHeadernya(xSheets)
                    Call FillIsiData(xSheets, "2019-12-01", "2019-12-12", statusSheet, hotel)
                Catch err As Exception
                    xSheets = Nothing
                    ExcelBook.Close()
                    ExcelBook = Nothing
                    xApp.Quit()
                    xApp = Nothing
                    Console.WriteLine("error")
                    Exit Sub
                End Try

            Next

            xSheets = Nothing
            ' The formatted string converts back to a Date for today at midnight; only its month
            ' and year are used below.
            TglExcel = Format(Now, "yyyy-MM-dd")

            ' Turning off alerts stops Excel from asking before overwriting, so SaveAs replaces an
            ' existing file of the same name.
            xApp.DisplayAlerts = False
            ' The file name holds the current culture's month name and the four-digit year, so
            ' every export in the same month writes to the same file. The target folder on E: must
            ' be writable, or SaveAs throws outside any Try.
            ExcelBook.SaveAs("E:\Pickup Drop - " & TglExcel.ToString("MMMM") & " - " & TglExcel.ToString("yyyy") & ".xlsx")
            ExcelBook.Close()
            ExcelBook = Nothing

        Next

        ' Quits the Excel instance started above, after the workbook has been saved and closed.
        xApp.Quit()
        xApp = Nothing

    End Sub


    ''' <summary>
    ''' Formats row 1 of a sheet and writes 12 captions in columns A to L, matching the 12 cells
    ''' FillIsiData writes per row. Widths and bold also reach column M, which gets no caption.
    ''' </summary>
    Sub SettingHeadernya(xSheets As Microsoft.Office.Interop.Excel.Worksheet)

        ' Setting ColumnWidth through one cell sizes that whole column; A is the widest at 30.
        xSheets.Columns.Range("A1").ColumnWidth = 30
        xSheets.Columns.Range("B1").ColumnWidth = 15
        xSheets.Columns.Range("C1").ColumnWidth = 15
        xSheets.Columns.Range("D1").ColumnWidth = 10
        xSheets.Columns.Range("E1").ColumnWidth = 25
        xSheets.Columns.Range("F1").ColumnWidth = 13
        xSheets.Columns.Range("G1").ColumnWidth = 26
        xSheets.Columns.Range("H1").ColumnWidth = 22
        xSheets.Columns.Range("I1").ColumnWidth = 22
        xSheets.Columns.Range("J1").ColumnWidth = 22
        xSheets.Columns.Range("K1").ColumnWidth = 22
        xSheets.Columns.Range("L1").ColumnWidth = 22
        xSheets.Columns.Range("M1").ColumnWidth = 22


        ' Bold is applied to each named row-1 cell only, so data rows below keep normal weight.
        xSheets.Columns.Range("A1").Font.Bold = True
        xSheets.Columns.Range("B1").Font.Bold = True
        xSheets.Columns.Range("C1").Font.Bold = True
        xSheets.Columns.Range("D1").Font.Bold = True
        xSheets.Columns.Range("E1").Font.Bold = True
        xSheets.Columns.Range("F1").Font.Bold = True
        xSheets.Columns.Range("G1").Font.Bold = True
        xSheets.Columns.Range("H1").Font.Bold = True
        xSheets.Columns.Range("I1").Font.Bold = True
        xSheets.Columns.Range("J1").Font.Bold = True
        xSheets.Columns.Range("K1").Font.Bold = True
        xSheets.Columns.Range("L1").Font.Bold = True
        xSheets.Columns.Range("M1").Font.Bold = True

        xSheets.Columns.Range("A1:M1").Font.Size = 12

        ' Header fill for A1 to M1, given as RGB components.
        xSheets.Columns.Range("A1:M1").Interior.Color = Color.FromArgb(255, 204, 51)

        ' The captions are the same for pickup and drop sheets. On drop sheets, the column headed
        ' Driver Pickup holds DriverDropOffDep and Pickup Location / Area holds the drop area.
        xSheets.Cells(1, 1) = "Agent"
        xSheets.Cells(1, 2) = "Ticket Number"
        xSheets.Cells(1, 3) = "Date Depart"
        xSheets.Cells(1, 4) = "Time"
        xSheets.Cells(1, 5) = "Passanger Name"
        xSheets.Cells(1, 6) = "Handphone"
        xSheets.Cells(1, 7) = "Pickup Location / Area"
        xSheets.Cells(1, 8) = "Hotel / Villa"
        xSheets.Cells(1, 9) = "Pax"
        xSheets.Cells(1, 10) = "Driver Pickup"
        xSheets.Cells(1, 11) = "Extra Price"
        xSheets.Cells(1, 12) = "Tipe Trip"
    End Sub

    ''' <summary>
    ''' Styles GridView4 for Pickup Sanur with the 17-position pickup layout. It differs from the
    ''' Lembongan pickup view only in letting the hidden Agent column merge.
    ''' </summary>
    Sub SetGridPickupSanur()
        With GridView4
            .Columns(0).Caption = "Agent"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(0).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(0).Visible = False

            .Columns(1).Caption = "Ticket Number"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(1).AppearanceCell.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(1).Visible = False

            .Columns(2).Caption = "Date Depart"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DefaultBoolean.False

            .Columns(3).Caption = "Time"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DefaultBoolean.False

            .Columns(4).Caption = "Pickup Time"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DefaultBoolean.False

            .Columns(5).Caption = "Passanger Name"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = DefaultBoolean.False

            .Columns(6).Caption = "Handphone"
            .Columns(6).OptionsColumn.AllowEdit = False
            .Columns(6).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(6).OptionsColumn.AllowMerge = DefaultBoolean.False

            .Columns(7).Caption = "Pickup Location / Area"
            .Columns(7).OptionsColumn.AllowEdit = False
            .Columns(7).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(7).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(7).OptionsColumn.AllowMerge = DefaultBoolean.False

            .Columns(8).Caption = "Hotel / Villa"
            .Columns(8).OptionsColumn.AllowEdit = False
            .Columns(8).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(8).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(8).OptionsColumn.AllowMerge = DefaultBoolean.False

            .Columns(9).Caption = "Pax"
            .Columns(9).OptionsColumn.AllowEdit = False
            .Columns(9).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(9).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(9).OptionsColumn.AllowMerge = DefaultBoolean.False

            .Columns(10).Caption = "Driver Pickup"
            .Columns(10).OptionsColumn.AllowEdit = True
            .Columns(10).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(10).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(10).OptionsColumn.AllowMerge = DefaultBoolean.False

            ' Index 11, str_link_lokasi, is hidden as in the other pickup view.
            .Columns(11).Visible = False

            .Columns(12).Caption = "Extra"
            .Columns(12).OptionsColumn.AllowEdit = False
            .Columns(12).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(12).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(12).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(12).DisplayFormat.FormatString = "#,##"
            .Columns(12).DisplayFormat.FormatType = FormatType.Custom
            .Columns(12).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(12).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(12).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(13).Caption = "Agent"
            .Columns(13).OptionsColumn.AllowEdit = False
            .Columns(13).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(13).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(13).OptionsColumn.AllowMerge = DefaultBoolean.False

            .Columns(14).Caption = "Ticket Number"
            .Columns(14).OptionsColumn.AllowEdit = False
            .Columns(14).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(14).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(14).AppearanceCell.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(14).OptionsColumn.AllowMerge = DefaultBoolean.False

            .Columns(15).Caption = "Tipe Trip"
            .Columns(15).OptionsColumn.AllowEdit = False
            .Columns(15).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(15).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(15).OptionsColumn.AllowMerge = DefaultBoolean.False

            .Columns(16).Caption = "Remark Driver"
            .Columns(16).OptionsColumn.AllowEdit = True
            .Columns(16).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(16).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Default
            .Columns(16).AppearanceCell.TextOptions.HAlignment = HorzAlignment.Default
            .Columns(16).OptionsColumn.AllowMerge = DefaultBoolean.False


            .BestFitColumns()
            .OptionsView.ShowAutoFilterRow = True
            .OptionsView.AllowCellMerge = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
            .OptionsView.ColumnAutoWidth = False

        End With

    End Sub

    ''' <summary>
    ''' Writes one sheet's rows. It picks one of four queries by StatusSheet and Lokasi, runs it
    ''' through a data reader on ObjKoneksiMySQL and copies 12 named fields per row into columns A
    ''' to L. All four queries alias their columns to the same names (Area, HotelVilla, TotalPax,
    ''' DriverPickup, ExtraPrice, TipeTrip), so one copy loop serves both pickup and drop sheets.
    ''' </summary>
    Sub FillIsiData(xSheets As Microsoft.Office.Interop.Excel.Worksheet, tanggalMulai As String, tanggalSelesai As String, StatusSheet As String, Lokasi As String)

        If StatusSheet = "PICKUP" Then

            ' The Lembongan pickup uses the 08:30, 12:30 and 16:00 departures, like
            ' IsiGridPickupLembongan in range mode.
            If Lokasi = "Lembongan" Then
                sSql = "select aa.Agent, aa.TicketNumber, aa.DateDeparture, aa.TimeDeparture, " & _
                        "CASE " & _
                        "     when aa.TimeDeparture='08:30' then (select pagi from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " & _
                        "     when aa.TimeDeparture='12:30' then (select siang from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " & _
                        "     when aa.TimeDeparture='16:00' then (select sore from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " & _
                        "  end as 'PickTime', " & _
                        " aa.PassangerName,handphone, bb.str_lokasi as 'Area',aa.PinPointPickupDep as 'HotelVilla', " & _
                        "      (SELECT CONCAT(numWNA_Adult,' Adult + ', numWNI_Adult + numWNI_Child,' Local + ',numWNA_Child,' Chd + ', NumBaby, ' Inf = ', numWNI_Adult + numWNI_Child + numWNA_Adult + numWNA_Child + NumBaby) AS 'TotalPax' " & _
                        "FROM sysoffice_prebooking cc where cc.TicketNumber_Count=1 and aa.TicketNumber = cc.TicketNumber limit 1) as TotalPax, " & _
                        "      DriverPinPointDep as 'DriverPickup', str_link_lokasi, (select ff.harga from sysoffice_extra ff where ff.lokasi = bb.str_lokasi ) as 'ExtraPrice', " & _
                        "aa.Agent, aa.TicketNumber, aa.TipeTrip as 'TipeTrip', " & _
                        "(select ifnull(remark,'-') from sysoffice_remark_driver xy where xy.TicketNumber = aa.TicketNumber) as 'Remark'" & _
                        " from sysoffice_prebooking aa, sysoffice_hotels bb where PinPointPickupDep !='' " & _
                        "  and PinPointPickupDep !='OT' and aa.PinPointPickupDep = bb.str_nama_hotel and aa.TicketNumber_Count =1 " & _
                        "and aa.DateDeparture between @TglAwal and @TglAkhir and aa.TimeDeparture in ('08:30','12:30','16:00') order by aa.DateDeparture, aa.TimeDeparture"
            Else

                ' The Sanur pickup uses the 09:30, 13:30 and 17:00 set; otherwise it matches the
                ' Lembongan pickup query.
                sSql = "select aa.Agent, aa.TicketNumber, aa.DateDeparture, aa.TimeDeparture, " & _
                      "CASE " & _
                      "     when aa.TimeDeparture='09:30' then (select pagi from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " & _
                      "     when aa.TimeDeparture='13:30' then (select siang from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " & _
                      "     when aa.TimeDeparture='17:00' then (select sore from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " & _
                      " end as 'PickTime', " & _
                      " aa.PassangerName,handphone, bb.str_lokasi as 'Area', aa.PinPointPickupDep as 'HotelVilla', " & _
                      "      (SELECT CONCAT(numWNA_Adult,' Adult + ', numWNI_Adult + numWNI_Child,' Local + ',numWNA_Child,' Chd + ', NumBaby, ' Inf = ', numWNI_Adult + numWNI_Child + numWNA_Adult + numWNA_Child + NumBaby) AS 'TotalPax' " & _
                      "FROM sysoffice_prebooking cc where cc.TicketNumber_Count=1 and  aa.TicketNumber = cc.TicketNumber limit 1) as TotalPax, " & _
                      "      DriverPinPointDep as 'DriverPickup', str_link_lokasi, (select ff.harga from sysoffice_extra ff where ff.lokasi = bb.str_lokasi ) as 'ExtraPrice' , " & _
                      "aa.Agent, aa.TicketNumber, aa.TipeTrip as 'TipeTrip', " & _
                      "(select ifnull(remark,'-') from sysoffice_remark_driver xy where xy.TicketNumber = aa.TicketNumber ) as 'Remark'" & _
                      " from sysoffice_prebooking aa, sysoffice_hotels bb where PinPointPickupDep !='' " & _
                      "  and PinPointPickupDep !='OT' and aa.PinPointPickupDep = bb.str_nama_hotel and aa.TicketNumber_Count =1 " & _
                      "and aa.DateDeparture between @TglAwal and @TglAkhir and aa.TimeDeparture in ('09:30','13:30','17:00') order by aa.DateDeparture, aa.TimeDeparture"

            End If
        Else

            ' For the Lembongan drop, ExtraPrice is the literal 0, so that sheet's Extra Price
            ' column is all zeros.
            If Lokasi = "Lembongan" Then
                sSql = "SELECT aa.Agent, aa.TicketNumber, aa.DateDeparture, aa.TimeDeparture, aa.PassangerName, handphone, bb.str_lokasi as 'Area', aa.DropOffDep as 'HotelVilla', " & _
                       "(SELECT CONCAT(numWNA_Adult,' Adult + ', numWNI_Adult + numWNI_Child,' Local + ',numWNA_Child,' Chd + ', NumBaby, ' Inf = ', numWNI_Adult + numWNI_Child + numWNA_Adult + numWNA_Child + NumBaby) AS 'TotalPax' " & _
                       "FROM sysoffice_checkin cc where cc.TicketNumber_Count=1 and aa.TicketNumber = cc.TicketNumber) AS TotalPax, aa.DriverDropOffDep as 'DriverPickup', 0 as 'ExtraPrice', Agent, TicketNumber, aa.TipeTrip as 'TipeTrip', ( " & _
                       "SELECT      IFNULL(remark, '-') " & _
                       "FROM  sysoffice_remark_driver_drop xy " & _
                       " WHERE  xy.TicketNumber = aa.TicketNumber " & _
                       " ) AS 'Remark', ( " & _
                       "SELECT      IFNULL('Sudah', '-') " & _
                       "FROM  sysoffice_checkin zz " & _
                       " WHERE  zz.TicketNumber = aa.TicketNumber And zz.TicketNumber_Count = 1 " & _
                       " ) as 'Checkin' " & _
                       "FROM  sysoffice_checkin aa, sysoffice_hotels bb " & _
                       " WHERE  DropOffDep != '' AND aa.DropOffDep != 'OT' AND aa.DropOffDep = bb.str_nama_hotel AND aa.TicketNumber_Count = 1 AND aa.TimeDeparture IN('09:30', '13:30', '17:00') and aa.DateDeparture between @TglAwal and @TglAkhir order by aa.DateDeparture, aa.TimeDeparture"
            Else
                ' For the Sanur drop, ExtraPrice is taken from HargaPickupDepart on the checkin
                ' row.
                sSql = " select aa.Agent, aa.TicketNumber, aa.DateDeparture, aa.TimeDeparture, aa.PassangerName,handphone, bb.str_lokasi as 'Area' ,aa.DropOffDep as 'HotelVilla', " & _
                       " (SELECT CONCAT(numWNA_Adult,' Adult + ', numWNI_Adult + numWNI_Child,' Local + ',numWNA_Child,' Chd + ', NumBaby, ' Inf = ', numWNI_Adult + numWNI_Child + numWNA_Adult + numWNA_Child + NumBaby) AS 'TotalPax' " & _
                       "FROM sysoffice_checkin cc where cc.TicketNumber_Count=1 and aa.TicketNumber = cc.TicketNumber) as TotalPax, aa.DriverDropOffDep as 'DriverPickup', HargaPickupDepart as 'ExtraPrice', " & _
                       "Agent, TicketNumber, aa.TipeTrip as 'TipeTrip', " & _
                       " (select ifnull(remark,'-') from sysoffice_remark_driver_drop xy where xy.TicketNumber = aa.TicketNumber) as 'Remark', " & _
                       " (SELECT IFNULL('Sudah', '-')  " & _
                       "FROM sysoffice_checkin zz  " & _
                       "WHERE  zz.TicketNumber = aa.TicketNumber And zz.TicketNumber_Count = 1 " & _
                       ") as 'Checkin' " & _
                       " from sysoffice_checkin aa, sysoffice_hotels bb where DropOffDep !='' and aa.DropOffDep !='OT' " & _
                       " and aa.DropOffDep = bb.str_nama_hotel and aa.TicketNumber_Count =1  " & _
                       " and aa.TimeDeparture in ('08:30','12:30','16:00') and aa.DateDeparture between @TglAwal and @TglAkhir order by aa.DateDeparture, aa.TimeDeparture"
            End If

        End If

        ' Row 1 holds the header from SettingHeadernya, so data start at row 2 and each record
        ' moves down one row.
        Dim row As Integer = 2
        Try
            Dim dtExcel As MySqlCommand
            Dim dtreaderExcel As MySqlDataReader
            dtExcel = New MySqlCommand(sSql, ObjKoneksiMySQL)
            ' The dates come from the editors' Text whatever the CKAll state, so the export always
            ' covers the range in the editors; left untouched, that is today only.
            dtExcel.Parameters.AddWithValue("@TglAwal", dtDateDepartFilter.Text)
            dtExcel.Parameters.AddWithValue("@TglAkhir", dtDateDepartEnd.Text)
            ' Open throws if the connection is already open. The grid loaders leave it closed, and
            ' the Finally below closes it again before the next sheet.
            ObjKoneksiMySQL.Open()
            dtreaderExcel = dtExcel.ExecuteReader

            ' Fields are read by name, so an alias missing from a query throws inside the loop;
            ' the error is shown and the sheet keeps only the rows written so far.
            While dtreaderExcel.Read()

                xSheets.Cells(row, 1) = dtreaderExcel("Agent")
                xSheets.Cells(row, 2) = dtreaderExcel("TicketNumber")
                xSheets.Cells(row, 3) = dtreaderExcel("DateDeparture")
                xSheets.Cells(row, 4) = dtreaderExcel("TimeDeparture")
                xSheets.Cells(row, 5) = dtreaderExcel("PassangerName")
                xSheets.Cells(row, 6) = dtreaderExcel("handphone")
                xSheets.Cells(row, 7) = dtreaderExcel("Area")
                xSheets.Cells(row, 8) = dtreaderExcel("HotelVilla")
                xSheets.Cells(row, 9) = dtreaderExcel("TotalPax")
                xSheets.Cells(row, 10) = dtreaderExcel("DriverPickup")
                ' ExtraPrice goes to column K, under the Extra Price caption.
                xSheets.Cells(row, 11) = dtreaderExcel("ExtraPrice")
                xSheets.Cells(row, 12) = dtreaderExcel("TipeTrip")

                ' One sheet row per record, with no upper limit on the row count.
                row = row + 1

            End While
            dtreaderExcel.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

    End Sub

End Class
