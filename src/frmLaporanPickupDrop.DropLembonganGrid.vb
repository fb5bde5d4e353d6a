' Builds the Lembongan drop-off grid and a per-driver pickup summary, both read from MySQL through
' the form's shared connection ObjKoneksiMySQL and the shared command-text field sSql, which each
' method overwrites. IsiGridDropLembongan fills a new DataSet from sysoffice_checkin joined to
' sysoffice_hotels and binds it to GridDropLembongan. It then calls SetGridDropLembongan, which
' styles GridView4 by column position and ends by calling AturRepoDropLembongan, so the query's
' select order and those column indexes must stay in step. Double-clicking DridDataPickupLembongan
' gathers every pickup for the focused row's driver into text shown in frmPopUpMsg. Changing tabs
' refills the time filter with the departure times each query accepts.
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.Data
Partial Public Class frmLaporanPickupDrop
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Builds a plain-text pickup schedule for one driver and shows it in a modal popup. The driver
    ''' comes from the focused row of GridView3, and the rows come from sysoffice_prebooking joined
    ''' to sysoffice_hotels by hotel name.
    ''' </summary>
    Private Sub DridDataPickupLembongan_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DridDataPickupLembongan.DoubleClick
        Dim sIsi As String = ""
        ' The driver is read by position, so this relies on the driver being the column at index
        ' 10 of GridView3; it is bound below as @driver.
        Dim sDriver As String = GridView3.GetRowCellValue(GridView3.FocusedRowHandle, GridView3.Columns(10))
        Dim cmd As MySqlCommand
        Dim dr As MySqlDataReader

        ' With ckPrebooking checked, the schedule covers every date and time for the driver.
        ' Otherwise it is narrowed to the date and time chosen in the filters.
        If ckPrebooking.Checked = True Then
            ' PickTime picks the pagi, siang or sore column of the sysoffice_extra row whose
            ' lokasi equals the hotel's str_lokasi. For example, a 12:30 departure from a hotel in
            ' some area returns that area's siang value. Because the WHERE clause keeps only
            ' 08:30, 12:30 and 16:00, only those three CASE branches can match here. jumlah is a
            ' text summary: 2 foreign adults, 1 local adult, 1 local child, 1 foreign child and no
            ' infants give "2 Adult + 2 Local + 1 Chd + 0 Inf = 5".
            sSql = "select aa.TicketNumber, aa.DateDeparture, aa.TimeDeparture," & _
                   " CASE" & _
                    "      when aa.TimeDeparture='08:30' then (select pagi from sysoffice_extra ee where ee.lokasi = bb.str_lokasi)" & _
                    "      when aa.TimeDeparture='09:30' then (select pagi from sysoffice_extra ee where ee.lokasi = bb.str_lokasi)" & _
                    "      when aa.TimeDeparture='12:30' then (select siang from sysoffice_extra ee where ee.lokasi = bb.str_lokasi)" & _
                    "      when aa.TimeDeparture='13:30' then (select siang from sysoffice_extra ee where ee.lokasi = bb.str_lokasi)" & _
                    "      when aa.TimeDeparture='16:00' then (select sore from sysoffice_extra ee where ee.lokasi = bb.str_lokasi)" & _
                    "       when aa.TimeDeparture='17:00' then (select sore from sysoffice_extra ee where ee.lokasi = bb.str_lokasi)" & _
                    "  end as 'PickTime', " & _
                   " aa.PassangerName,bb.str_lokasi ,aa.PinPointPickupDep," & _
                   "       (select CONCAT(numWNA_Adult,' Adult + ', numWNI_Adult + numWNI_Child,' Local + ',numWNA_Child,' Chd + ', NumBaby, ' Inf = ', numWNI_Adult + numWNI_Child + numWNA_Adult + numWNA_Child + NumBaby) AS 'Pax' from sysoffice_prebooking cc where aa.TicketNumber = cc.TicketNumber) as jumlah," & _
                   "       DriverPinPointDep, str_link_lokasi, handphone from sysoffice_prebooking aa, sysoffice_hotels bb where PinPointPickupDep !=''  " & _
                   " and PinPointPickupDep !='OT' and aa.PinPointPickupDep = bb.str_nama_hotel and aa.TicketNumber_Count =1 and DriverPinPointDep=@driver" & _
                   " and aa.TimeDeparture in ('08:30','12:30','16:00')"
        Else
            ' Same query as above, with DateDeparture and TimeDeparture also bound to @tgl and
            ' @jam from the filter controls.
            sSql = "select aa.TicketNumber, aa.DateDeparture, aa.TimeDeparture," & _
                   " CASE" & _
                    "      when aa.TimeDeparture='08:30' then (select pagi from sysoffice_extra ee where ee.lokasi = bb.str_lokasi)" & _
                    "      when aa.TimeDeparture='09:30' then (select pagi from sysoffice_extra ee where ee.lokasi = bb.str_lokasi)" & _
                    "      when aa.TimeDeparture='12:30' then (select siang from sysoffice_extra ee where ee.lokasi = bb.str_lokasi)" & _
                    "      when aa.TimeDeparture='13:30' then (select siang from sysoffice_extra ee where ee.lokasi = bb.str_lokasi)" & _
                    "      when aa.TimeDeparture='16:00' then (select sore from sysoffice_extra ee where ee.lokasi = bb.str_lokasi)" & _
                    "       when aa.TimeDeparture='17:00' then (select sore from sysoffice_extra ee where ee.lokasi = bb.str_lokasi)" & _
                    "  end as 'PickTime', " & _
                   " aa.PassangerName,bb.str_lokasi ,aa.PinPointPickupDep," & _
                   "       (select CONCAT(numWNA_Adult,' Adult + ', numWNI_Adult + numWNI_Child,' Local + ',numWNA_Child,' Chd + ', NumBaby, ' Inf = ', numWNI_Adult + numWNI_Child + numWNA_Adult + numWNA_Child + NumBaby) AS 'Pax' from sysoffice_prebooking cc where aa.TicketNumber = cc.TicketNumber) as jumlah," & _
                   "       DriverPinPointDep, str_link_lokasi, handphone from sysoffice_prebooking aa, sysoffice_hotels bb where PinPointPickupDep !=''  " & _
                   " and PinPointPickupDep !='OT' and aa.PinPointPickupDep = bb.str_nama_hotel and aa.TicketNumber_Count =1 and DriverPinPointDep=@driver and aa.DateDeparture=@tgl and aa.TimeDeparture=@jam" & _
                   " and aa.TimeDeparture in ('08:30','12:30','16:00')"
        End If

        Try
            cmd = New MySqlCommand(sSql, ObjKoneksiMySQL)
            ' All three parameters are added in both branches. The filter values are bound as the
            ' controls' display text, so that text must match how DateDeparture and TimeDeparture
            ' are stored for any row to be found.
            cmd.Parameters.AddWithValue("@driver", sDriver)
            cmd.Parameters.AddWithValue("@tgl", dtDateDepartFilter.Text)
            cmd.Parameters.AddWithValue("@jam", cmbTimeDepartFilter.Text)
            ' The reader needs an open connection; the Finally block below closes it on both
            ' success and failure.
            ObjKoneksiMySQL.Open()
            dr = cmd.ExecuteReader
            Do While dr.Read
                ' Each row adds one block of lines: name and pax summary, phone, area and hotel,
                ' map link, pickup time and driver, then two empty lines as a separator. With no
                ' matching rows, sIsi stays empty and the popup shows only its heading.
                sIsi = sIsi & dr.Item("PassangerName") & ", " & dr.Item("jumlah") & " pax" & vbNewLine & "Handphone : " & dr.Item("handphone") & vbNewLine & "Pickup di " & dr.Item("str_lokasi") & " - " & dr.Item("PinPointPickupDep") & vbNewLine & "Link lokasi : " & dr.Item("str_link_lokasi") & vbNewLine & "Pickup time : " & dr.Item("PickTime") & vbNewLine & "Driver : " & dr.Item("DriverPinPointDep") & vbNewLine & vbNewLine & vbNewLine & ""
            Loop
            dr.Close()

        Catch ex As Exception
            ' On any failure the error is shown and the method returns without opening the
            ' popup below.
            MsgBox(ex.Message)
            Exit Sub
        Finally
            ' This runs even when the Catch block exits the method, so the shared connection is
            ' left closed for the next query.
            ObjKoneksiMySQL.Close()
        End Try

        With frmPopUpMsg
            ' The heading is followed by a blank line before the accumulated entries; ShowDialog
            ' blocks until the popup is closed.
            .txtmemo.Text = "Seabreeze Pickup Schedule" & vbNewLine & vbNewLine & sIsi
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Keeps the time filter in line with the tab shown. Tabs 0 and 3 get the drop-off times that
    ''' IsiGridDropLembongan filters on, and all other tabs get the pickup times used by the pickup
    ''' schedule.
    ''' </summary>
    Private Sub XtraTabControl1_SelectedPageChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles XtraTabControl1.SelectedPageChanged
        Dim tab As Integer = 0

        tab = XtraTabControl1.SelectedTabPageIndex

        If tab = 0 Or tab = 3 Then
            ' Clearing first stops repeated tab switches from piling up duplicate times in the
            ' list.
            cmbTimeDepartFilter.Properties.Items.Clear()
            cmbTimeDepartFilter.Properties.Items.Add("09:30")
            cmbTimeDepartFilter.Properties.Items.Add("13:30")
            cmbTimeDepartFilter.Properties.Items.Add("17:00")
        Else
            cmbTimeDepartFilter.Properties.Items.Clear()
            cmbTimeDepartFilter.Properties.Items.Add("08:30")
            cmbTimeDepartFilter.Properties.Items.Add("12:30")
            cmbTimeDepartFilter.Properties.Items.Add("16:00")
        End If


    End Sub

    ''' <summary>
    ''' Reloads the drop-off grid. A fresh DataSet replaces the previous one on each call, so old
    ''' rows are never merged with new ones.
    ''' </summary>
    Public Sub IsiGridDropLembongan()

        objDataSet = New DataSet
        ' Fill opens a closed connection itself and closes it again afterwards; closing here first
        ' means Fill starts from a closed connection.
        ObjKoneksiMySQL.Close()

        ' The ckPrebooking branch lists drop-offs for every date and time. In this branch jumlah
        ' is the number of sysoffice_prebooking rows sharing the ticket number rather than a pax
        ' summary.
        If ckPrebooking.Checked = True Then
            ' The 16 selected columns map one-to-one onto GridView4 columns 0 to 15. The literal 0
            ' becomes the Extra column, and Agent and TicketNumber appear twice, at 0/1 and 11/12.
            ' Remark is the ticket's remark, or '-' when the remark is null. Checkin is 'Sudah'
            ' when a TicketNumber_Count = 1 check-in row exists for the ticket, and '-' otherwise.
            sSql = "SELECT aa.Agent, aa.TicketNumber, aa.DateDeparture, aa.TimeDeparture, aa.PassangerName, handphone, bb.str_lokasi, aa.DropOffDep, " & _
             "( " & _
             "SELECT " & _
             "     COUNT(*) " & _
             "FROM " & _
             " sysoffice_prebooking cc " & _
             " WHERE " & _
             " aa.TicketNumber = cc.TicketNumber " & _
             " ) AS jumlah, " & _
             "aa.DriverDropOffDep, " & _
             "0, Agent, TicketNumber, aa.TipeTrip, " & _
             "( " & _
             "SELECT " & _
             "     IFNULL(remark, '-') " & _
             "FROM " & _
             " sysoffice_remark_driver_drop xy " & _
             " WHERE " & _
             " xy.TicketNumber = aa.TicketNumber " & _
             " ) AS 'Remark', " & _
             "IFNULL(( " & _
             "SELECT " & _
             "     IFNULL('Sudah', '-') " & _
             "FROM " & _
             " sysoffice_checkin zz " & _
             " WHERE " & _
             " zz.TicketNumber = aa.TicketNumber And zz.TicketNumber_Count = 1 " & _
             " ), '-') as 'Checkin' " & _
             "FROM " & _
             " sysoffice_checkin aa, sysoffice_hotels bb " & _
             " WHERE " & _
             " DropOffDep != '' " & _
             "AND aa.DropOffDep != 'OT' " & _
             "AND aa.DropOffDep = bb.str_nama_hotel " & _
             "AND aa.TicketNumber_Count = 1 " & _
             "AND aa.TimeDeparture IN('09:30', '13:30', '17:00')"
        Else
            ' Same column layout as the other branch, but jumlah is the pax text summary (e.g. "2
            ' Adult + 2 Local + 1 Chd + 0 Inf = 5"). Rows are also limited to the filter's
            ' departure time and date.
            sSql = "SELECT aa.Agent, aa.TicketNumber, aa.DateDeparture, aa.TimeDeparture, aa.PassangerName, handphone, bb.str_lokasi, aa.DropOffDep, " & _
            "(SELECT CONCAT(numWNA_Adult,' Adult + ', numWNI_Adult + numWNI_Child,' Local + ',numWNA_Child,' Chd + ', NumBaby, ' Inf = ', numWNI_Adult + numWNI_Child + numWNA_Adult + numWNA_Child + NumBaby) AS 'Pax' FROM sysoffice_checkin cc where cc.TicketNumber_Count=1 and aa.TicketNumber = cc.TicketNumber) AS jumlah, " & _
            "aa.DriverDropOffDep, " & _
            "0, Agent, TicketNumber, aa.TipeTrip, " & _
            "( " & _
            "SELECT " & _
            "     IFNULL(remark, '-') " & _
            "FROM " & _
            " sysoffice_remark_driver_drop xy " & _
            " WHERE " & _
            " xy.TicketNumber = aa.TicketNumber " & _
            " ) AS 'Remark', " & _
            "IFNULL(( " & _
            "SELECT " & _
            "     IFNULL('Sudah', '-') " & _
            "FROM " & _
            " sysoffice_checkin zz " & _
            " WHERE " & _
            " zz.TicketNumber = aa.TicketNumber And zz.TicketNumber_Count = 1 " & _
            " ), '-') as 'Checkin' " & _
            "FROM " & _
            " sysoffice_checkin aa, sysoffice_hotels bb " & _
            " WHERE " & _
            " DropOffDep != '' " & _
            "AND aa.DropOffDep != 'OT' " & _
            "AND aa.DropOffDep = bb.str_nama_hotel " & _
            "AND aa.TicketNumber_Count = 1 " & _
            "AND aa.TimeDeparture IN('09:30', '13:30', '17:00') and  aa.TimeDeparture=@jam and aa.DateDeparture =@tgl"
        End If
        objDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        ' Both parameters are bound in either branch. Their text must match the stored
        ' TimeDeparture and DateDeparture formats for the filtered branch to return rows.
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@jam", cmbTimeDepartFilter.Text)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@tgl", dtDateDepartFilter.Text)
        ' The rows land in a table named "Data", the only table in the new DataSet, which is why
        ' the grid binds to Tables(0).
        objDataAdapter.Fill(objDataSet, "Data")
        GridDropLembongan.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        ' Column styling runs after binding because GridView4's columns are created from the bound
        ' table.
        SetGridDropLembongan()


    End Sub

    ''' <summary>
    ''' Styles GridView4 purely by column index, so any change to the select list in
    ''' IsiGridDropLembongan shifts every caption and setting here. Columns 0, 1 and 5 are hidden.
    ''' Only 9, 14 and 15 allow editing. Merging of equal adjacent cells applies only to columns
    ''' with AllowMerge True, because AllowCellMerge is turned on at the end.
    ''' </summary>
    Public Sub SetGridDropLembongan()


        With GridView4
            .Columns(0).Caption = "Agent"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(0).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(0).Visible = False

            .Columns(1).Caption = "Ticket Number"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(1).AppearanceCell.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(1).Visible = False

            .Columns(2).Caption = "Date Depart"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DefaultBoolean.True

            .Columns(3).Caption = "Time"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DefaultBoolean.True

            .Columns(4).Caption = "Passanger Name"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DefaultBoolean.True

            .Columns(5).Caption = "Handphone"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(5).Visible = False

            .Columns(6).Caption = "Drop Location / Area"
            .Columns(6).OptionsColumn.AllowEdit = False
            .Columns(6).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(6).OptionsColumn.AllowMerge = DefaultBoolean.True

            .Columns(7).Caption = "Hotel / Villa"
            .Columns(7).OptionsColumn.AllowEdit = False
            .Columns(7).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(7).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(7).OptionsColumn.AllowMerge = DefaultBoolean.False

            .Columns(8).Caption = "Pax"
            .Columns(8).OptionsColumn.AllowEdit = False
            .Columns(8).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(8).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(8).OptionsColumn.AllowMerge = DefaultBoolean.False

            .Columns(9).Caption = "Driver Drop-Off"
            .Columns(9).OptionsColumn.AllowEdit = True
            .Columns(9).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(9).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(9).OptionsColumn.AllowMerge = DefaultBoolean.False

            ' Extra comes from the literal 0 in the query, so each row holds 0 and the footer sum
            ' shows that total.
            .Columns(10).Caption = "Extra"
            .Columns(10).OptionsColumn.AllowEdit = False
            .Columns(10).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(10).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(10).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(10).DisplayFormat.FormatString = "#,##"
            .Columns(10).DisplayFormat.FormatType = FormatType.Custom
            ' This later setting overrides the True set a few lines above, so Extra cells are
            ' never merged.
            .Columns(10).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(10).SummaryItem.SummaryType = SummaryItemType.Sum
            ' The footer sum is shown with two decimals after a "Rp. " prefix, e.g. a sum of
            ' 150000 appears as "Rp. 150,000.00" under a culture that uses commas for thousands.
            .Columns(10).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(11).Caption = "Agent"
            .Columns(11).OptionsColumn.AllowEdit = False
            .Columns(11).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(11).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(11).OptionsColumn.AllowMerge = DefaultBoolean.True

            .Columns(12).Caption = "Ticket Number"
            .Columns(12).OptionsColumn.AllowEdit = False
            .Columns(12).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(12).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(12).AppearanceCell.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(12).OptionsColumn.AllowMerge = DefaultBoolean.False

            .Columns(13).Caption = "Tipe Trip"
            .Columns(13).OptionsColumn.AllowEdit = False
            .Columns(13).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(13).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(13).AppearanceCell.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(13).OptionsColumn.AllowMerge = DefaultBoolean.False

            .Columns(14).Caption = "Remark"
            ' Remark and Checkin Status are editable in the grid and use default alignment, unlike
            ' the centred columns above. MinWidth keeps Remark at least 150 pixels wide.
            .Columns(14).OptionsColumn.AllowEdit = True
            .Columns(14).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(14).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Default
            .Columns(14).AppearanceCell.TextOptions.HAlignment = HorzAlignment.Default
            .Columns(14).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(14).MinWidth = 150

            .Columns(15).Caption = "Checkin Status"
            .Columns(15).OptionsColumn.AllowEdit = True
            .Columns(15).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(15).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Default
            .Columns(15).AppearanceCell.TextOptions.HAlignment = HorzAlignment.Default
            .Columns(15).OptionsColumn.AllowMerge = DefaultBoolean.False

            ' Best fit is applied before ColumnAutoWidth is turned off, so columns keep their
            ' fitted widths instead of being stretched to the view width.
            .BestFitColumns()
            .OptionsView.ShowAutoFilterRow = True
            .OptionsView.AllowCellMerge = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
            .OptionsView.ColumnAutoWidth = False
        End With
        ' Called last, after every column has been set up.
        AturRepoDropLembongan()

    End Sub

End Class
