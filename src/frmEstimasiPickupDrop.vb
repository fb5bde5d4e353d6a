' Builds two driver-assignment grids for one departure date: drop-offs in GridB and pickups in
' GridC, both read from prebooking rows joined to hotels. On load, driver names for the Sanur and
' Lembongan bases are read into two combo-box editors, and the date filter is set to today.
' Picking a location fills the trip list, and picking a trip stores TimeDrop and TimePickup. The
' load button then queries each grid with its own time, and SetGridDrop/SetGridPickup caption and
' hide columns by position. The CustomRowCellEdit handlers give each row's driver cell the Sanur
' or Lembongan list, chosen from that row's Departure value, so the location and trip must be
' chosen before loading.
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraEditors
Imports EASendMail

Public Class frmEstimasiPickupDrop
    ''' <summary>
    ''' One editor instance per base is shared by every driver cell in both grids, so refilling its
    ''' Items changes the choices offered in every row at once.
    ''' </summary>
    Dim DescDriverSanur As New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Dim DescDriverLembongan As New DevExpress.XtraEditors.Repository.RepositoryItemComboBox

    ''' <summary>
    ''' Both hold "HH:mm" strings that are compared as text with TimeDeparture in the SQL. They stay
    ''' unset until a trip entry is picked, and keep their last values when the trip text matches
    ''' none of the four known entries.
    ''' </summary>
    Dim TimePickup, TimeDrop As String
    ''' <summary>
    ''' Reads drivers whose base is 'Sanur' into one list and those whose base is 'Lembongan' into
    ''' the other. The two loads run as separate Try blocks, so a failure while reading Sanur
    ''' drivers is shown in a message box and the Lembongan list is still filled.
    ''' </summary>
    Public Sub IsiRepositoryDriver()
        Try
            ' Clearing first means a repeated call replaces the names instead of appending
            ' duplicates.
            DescDriverSanur.Items.Clear()
            DescDriverLembongan.Items.Clear()

            ' Closing before Open keeps Open from failing when an earlier caller left this
            ' connection open; Finally closes it again, so each block ends with it closed.
            ObjKoneksiMySQLLOCAL.Close()
            Dim cmd As New MySqlCommand("SELECT nama_driver FROM sysoffice_driver WHERE base='Sanur'",
                                        ObjKoneksiMySQLLOCAL)
            ObjKoneksiMySQLLOCAL.Open()
            Dim dr As MySqlDataReader = cmd.ExecuteReader
            While dr.Read
                ' Only the first selected field, nama_driver, is used, and it becomes one combo
                ' item per row in database order.
                DescDriverSanur.Items.Add(dr.Item(0))
            End While
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQLLOCAL.Close()
        End Try

        ' Same pattern as the Sanur block, with only the base filter and target editor changed.
        Try
            ObjKoneksiMySQLLOCAL.Close()
            Dim cmd As New MySqlCommand("SELECT nama_driver FROM sysoffice_driver WHERE base='Lembongan'",
                                        ObjKoneksiMySQLLOCAL)
            ObjKoneksiMySQLLOCAL.Open()
            Dim dr As MySqlDataReader = cmd.ExecuteReader
            While dr.Read
                DescDriverLembongan.Items.Add(dr.Item(0))
            End While
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQLLOCAL.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Fills the pickup grid for the chosen date and pickup time, then formats it. Exceptions from
    ''' the adapter are not caught here and go back to the caller.
    ''' </summary>
    Public Sub IsiGridPickup()
        ' A fresh DataSet each time, so the old pickup table is not mixed with the new rows. GridB
        ' keeps the table it was bound to, even though IsiGridDrop uses the same objDataSet
        ' variable.
        objDataSet = New DataSet
        ObjKoneksiMySQL.Close()

        ' The order of this SELECT list fixes the column indexes used in SetGridPickup: 3
        ' Departure, 8 area, 9 hotel, 10 pax text, 11 DriverPinPointDep, 12 link, 13 Extra, 17
        ' Remark. PickTime picks the pagi, siang or sore value of the area's sysoffice_extra row
        ' by departure time; for example, a 13:30 pickup gets siang, a 17:00 pickup gets sore, and
        ' any time not listed gets NULL. Each scalar subquery must match at most one row, or MySQL
        ' rejects the whole query.
        sSql = "select aa.Agent, aa.TicketNumber, aa.DateDeparture, aa.Departure, aa.TimeDeparture, " & _
            "CASE " & _
"     when aa.TimeDeparture='08:30' then (select pagi from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " & _
"     when aa.TimeDeparture='09:30' then (select pagi from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " & _
"     when aa.TimeDeparture='12:30' then (select pagi from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " & _
"     when aa.TimeDeparture='13:30' then (select siang from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " & _
"     when aa.TimeDeparture='16:00' then (select pagi from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " & _
"     when aa.TimeDeparture='17:00' then (select sore from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " & _
" end as 'PickTime', " & _
" aa.PassangerName,handphone, bb.str_lokasi ,aa.PinPointPickupDep, " & _
"      (SELECT CONCAT(numWNA_Adult,' Adult + ', numWNI_Adult + numWNI_Child,' Local + ',numWNA_Child,' Chd + ', NumBaby, ' Inf = ', numWNI_Adult + numWNI_Child + numWNA_Adult + numWNA_Child + NumBaby) AS 'Pax' FROM sysoffice_prebooking cc where cc.TicketNumber_Count=1 and  aa.TicketNumber = cc.TicketNumber limit 1) as jumlah,  " & _
"     DriverPinPointDep , str_link_lokasi, (select ff.harga from sysoffice_extra ff where ff.lokasi = bb.str_lokasi ) as 'Extra' , aa.Agent, aa.TicketNumber, aa.TipeTrip, (select ifnull(remark,'-') from sysoffice_remark_driver xy where xy.TicketNumber = aa.TicketNumber ) as 'Remark' from sysoffice_prebooking aa, sysoffice_hotels bb where PinPointPickupDep !=''  " & _
" and PinPointPickupDep not in ('OT')" & _
" and aa.PinPointPickupDep = bb.str_nama_hotel and aa.TicketNumber_Count =1 and aa.DateDeparture=@DateDeparture and aa.TimeDeparture  = @TimeDeparture order by bb.str_lokasi"

        ' The filter values are bound as parameters, not spliced into the SQL text. The date is
        ' the editor's text, which the Load handler formats as yyyy-MM-dd.
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@DateDeparture", dtDateDepartFilter.Text)
        ' The pickup grid uses TimePickup, while IsiGridDrop uses TimeDrop, so one click shows
        ' both legs of the chosen trip.
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@TimeDeparture", TimePickup)
        objDataAdapter.Fill(objDataSet, "Data")
        ' Binding to Tables(0) works because Fill adds the single result table named "Data" to an
        ' otherwise empty DataSet.
        GridC.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()

        ' Formatting must come after binding, because SetGridPickup refers to the view's columns
        ' by index.
        SetGridPickup()
    End Sub
    ''' <summary>
    ''' Sets up GridView3 purely by column position, so adding or reordering a field in the pickup
    ''' SELECT shifts every index used here. The visible result is area, hotel, pax, the editable
    ''' driver column and trip type.
    ''' </summary>
    Public Sub SetGridPickup()
        With GridView3
            .Columns(0).Caption = "Agent"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(0).Visible = False

            .Columns(1).Caption = "Ticket Number"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(1).Visible = False

            .Columns(2).Caption = "Date Depart"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(2).Visible = False

            .Columns(3).Caption = "Location"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' The grid sorts by the hidden Departure column, which overrides the ORDER BY
            ' str_lokasi in the query as the primary order.
            .Columns(3).SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
            .Columns(3).Visible = False

            .Columns(4).Caption = "Time"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(4).Visible = False

            .Columns(5).Caption = "Pickup Time"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(5).Visible = False

            .Columns(6).Caption = "Passanger Name"
            .Columns(6).OptionsColumn.AllowEdit = False
            .Columns(6).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(6).Visible = False

            .Columns(7).Caption = "Handphone"
            .Columns(7).OptionsColumn.AllowEdit = False
            .Columns(7).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(7).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(7).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(7).Visible = False

            .Columns(8).Caption = "Pickup Location / Area"
            .Columns(8).OptionsColumn.AllowEdit = False
            .Columns(8).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(8).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            ' With AllowCellMerge on for the view, neighbouring rows with the same area are drawn
            ' as one merged cell. Hotel, pax and driver turn merging off, so each row keeps its
            ' own cell.
            .Columns(8).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(9).Caption = "Hotel / Villa"
            .Columns(9).OptionsColumn.AllowEdit = False
            .Columns(9).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(9).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(9).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(10).Caption = "Pax"
            .Columns(10).OptionsColumn.AllowEdit = False
            .Columns(10).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(10).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(10).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(11).Caption = "Driver Pickup"
            ' The driver column is the one the user edits. Its editor is swapped per row by
            ' GridView3_CustomRowCellEdit.
            .Columns(11).OptionsColumn.AllowEdit = True
            .Columns(11).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(11).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(11).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            ' Index 12 is str_link_lokasi, hidden without a caption.
            .Columns(12).Visible = False

            .Columns(13).Caption = "Extra"
            .Columns(13).OptionsColumn.AllowEdit = False
            .Columns(13).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(13).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(13).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' For example, an Extra value of 150000 shows as "150,000", and the footer sum shows
            ' it as "Rp. 150,000.00"; the group separator follows the current culture. The
            ' AllowMerge setting below replaces the True set just above.
            .Columns(13).DisplayFormat.FormatString = "#,##"
            .Columns(13).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(13).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(13).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(13).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(13).Visible = False

            .Columns(14).Caption = "Agent"
            .Columns(14).OptionsColumn.AllowEdit = False
            .Columns(14).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(14).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(14).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(14).Visible = False

            .Columns(15).Caption = "Ticket Number"
            .Columns(15).OptionsColumn.AllowEdit = False
            .Columns(15).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(15).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(15).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(15).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(15).Visible = False
            .Columns(16).Caption = "Tipe Trip"
            .Columns(16).OptionsColumn.AllowEdit = False
            .Columns(16).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(16).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(16).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(17).Caption = "Remark Driver"
            ' The remark column is marked editable but is left hidden here.
            .Columns(17).OptionsColumn.AllowEdit = True
            .Columns(17).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(17).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
            .Columns(17).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
            .Columns(17).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(17).Visible = False

            ' Auto width is turned off before BestFitColumns so the fitted widths are kept instead
            ' of being stretched to the grid's width.
            .OptionsView.ColumnAutoWidth = False
            .BestFitColumns()
            .OptionsView.AllowCellMerge = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
            .OptionsView.ColumnAutoWidth = False
        End With

    End Sub
    ''' <summary>
    ''' Driver lists load first, so the combo editors are ready before any grid is shown. The date
    ''' editor is then fixed to yyyy-MM-dd, because its text is passed unchanged as the
    ''' DateDeparture parameter.
    ''' </summary>
    Private Sub frmEstimasiPickupDrop_Load(sender As Object, e As EventArgs) Handles Me.Load
        Call IsiRepositoryDriver()
        With dtDateDepartFilter.Properties
            .DisplayFormat.FormatString = "yyyy-MM-dd"
            .DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
            .EditFormat.FormatString = "yyyy-MM-dd"
            .EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
            .Mask.EditMask = "yyyy-MM-dd"
        End With

        ' Starts on today's date in the same yyyy-MM-dd form that the queries compare against.
        dtDateDepartFilter.Text = Format(Now, "yyyy-MM-dd")
        ' The trip list starts empty and is filled only when a location is chosen, so no time can
        ' be picked before a location.
        cmbTripInfo.Properties.Items.Clear()


    End Sub

    ''' <summary>
    ''' Drop grid first, then pickup grid. Each binds its own table before the next call replaces
    ''' objDataSet, so the order does not affect the data shown.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Call IsiGridDrop()
        Call IsiGridPickup()
    End Sub

    Private Sub GridView1_CustomRowCellEdit(sender As Object, e As DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs)
        On Error Resume Next
        If e.Column.FieldName = "DriverPinPointDep" Then
            Dim valuae As String
            Dim gridviewDriver As DevExpress.XtraGrid.Views.Grid.GridView
            gridviewDriver = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
            valuae = gridviewDriver.GetRowCellValue(e.RowHandle, gridviewDriver.Columns.Item(3)).ToString
            If valuae.Contains("Sanur") Then
                e.RepositoryItem = DescDriverSanur
            Else
                e.RepositoryItem = DescDriverLembongan
            End If
        End If
    End Sub


    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click

    End Sub

    ''' <summary>
    ''' Called by the grid for each cell it needs an editor for; only the driver column gets a
    ''' custom combo. Errors are suppressed, so a row whose Departure cell cannot be read does not
    ''' raise an exception while the grid draws.
    ''' </summary>
    Private Sub GridView3_CustomRowCellEdit(sender As Object, e As DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs) Handles GridView3.CustomRowCellEdit
        On Error Resume Next
        If e.Column.FieldName = "DriverPinPointDep" Then
            Dim valuae As String
            Dim gridviewDriver As DevExpress.XtraGrid.Views.Grid.GridView
            gridviewDriver = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
            ' Column 3 is Departure in the pickup SELECT; this index must follow that list.
            valuae = gridviewDriver.GetRowCellValue(e.RowHandle, gridviewDriver.Columns.Item(3)).ToString
            ' Any Departure text containing "Sanur" gets the Sanur drivers, and every other value,
            ' including empty text, gets the Lembongan drivers.
            If valuae.Contains("Sanur") Then
                e.RepositoryItem = DescDriverSanur
            Else
                e.RepositoryItem = DescDriverLembongan
            End If
        End If

    End Sub

    Private Sub GridView4_CustomRowCellEdit(sender As Object, e As DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs)
        On Error Resume Next
        If e.Column.FieldName = "DriverPinPointDep" Then
            Dim valuae As String
            Dim gridviewDriver As DevExpress.XtraGrid.Views.Grid.GridView
            gridviewDriver = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
            valuae = gridviewDriver.GetRowCellValue(e.RowHandle, gridviewDriver.Columns.Item(3)).ToString
            If valuae.Contains("Sanur") Then
                e.RepositoryItem = DescDriverSanur
            Else
                e.RepositoryItem = DescDriverLembongan
            End If
        End If

    End Sub


    ''' <summary>
    ''' Rebuilds the trip choices for the chosen location. Any text other than "Sanur" gets the
    ''' second pair of times.
    ''' </summary>
    Private Sub cmbLocation_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbLocation.SelectedIndexChanged
        cmbTripInfo.Properties.Items.Clear()
        If cmbLocation.Text = "Sanur" Then
            cmbTripInfo.Properties.Items.Add("Drop 08:30 - Pickup 13:30")
            cmbTripInfo.Properties.Items.Add("Drop 12:30 - Pickup 17:00")
        Else
            cmbTripInfo.Properties.Items.Add("Drop 09:30 - Pickup 12:30")
            cmbTripInfo.Properties.Items.Add("Drop 13:30 - Pickup 16:00")
        End If
    End Sub

    ''' <summary>
    ''' Turns the chosen trip text into the two query times, for example Sanur with "Drop 08:30 -
    ''' Pickup 13:30" gives TimeDrop "08:30" and TimePickup "13:30". The strings must match the
    ''' entries added in cmbLocation_SelectedIndexChanged exactly, or neither time changes.
    ''' </summary>
    Private Sub cmbTripInfo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbTripInfo.SelectedIndexChanged
        If cmbLocation.Text = "Sanur" Then
            If cmbTripInfo.Text = "Drop 08:30 - Pickup 13:30" Then
                TimePickup = "13:30"
                TimeDrop = "08:30"
            ElseIf cmbTripInfo.Text = "Drop 12:30 - Pickup 17:00" Then
                TimePickup = "17:00"
                TimeDrop = "12:30"
            End If
        Else
            If cmbTripInfo.Text = "Drop 09:30 - Pickup 12:30" Then
                TimePickup = "12:30"
                TimeDrop = "09:30"
            ElseIf cmbTripInfo.Text = "Drop 13:30 - Pickup 16:00" Then
                TimePickup = "16:00"
                TimeDrop = "13:30"
            End If

        End If
        ' The labels show whatever times are now stored, including earlier values when the
        ' selected text matched no entry.
        lblPickup.Text = TimePickup
        lblDrop.Text = TimeDrop
    End Sub

    ''' <summary>
    ''' Same flow as IsiGridPickup, but it filters on the drop-off point and TimeDrop and fills
    ''' GridB. Exceptions from Fill are not caught here either.
    ''' </summary>
    Public Sub IsiGridDrop()
        objDataSet = New DataSet
        ObjKoneksiMySQL.Close()

        ' The SELECT list has the same positions as the pickup query, with DropOffDep at index 9
        ' and DriverDropOffDep at index 11, so SetGridDrop can use the same indexes. For a 08:30
        ' or 09:30 drop, the CASE returns the pagi value.
        sSql = "select aa.Agent, aa.TicketNumber, aa.DateDeparture, aa.Departure, aa.TimeDeparture, " & _
        "CASE " & _
"     when aa.TimeDeparture='08:30' then (select pagi from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " & _
"     when aa.TimeDeparture='09:30' then (select pagi from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " & _
"     when aa.TimeDeparture='12:30' then (select pagi from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " & _
"     when aa.TimeDeparture='13:30' then (select siang from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " & _
"     when aa.TimeDeparture='16:00' then (select pagi from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " & _
"     when aa.TimeDeparture='17:00' then (select sore from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " & _
" end as 'PickTime', " & _
" aa.PassangerName,handphone, bb.str_lokasi ,aa.DropOffDep, " & _
"      (SELECT CONCAT(numWNA_Adult,' Adult + ', numWNI_Adult + numWNI_Child,' Local + ',numWNA_Child,' Chd + ', NumBaby, ' Inf = ', numWNI_Adult + numWNI_Child + numWNA_Adult + numWNA_Child + NumBaby) AS 'Pax' FROM sysoffice_prebooking cc where cc.TicketNumber_Count=1 and  aa.TicketNumber = cc.TicketNumber limit 1) as jumlah,  " & _
"     DriverDropOffDep , str_link_lokasi, (select ff.harga from sysoffice_extra ff where ff.lokasi = bb.str_lokasi ) as 'Extra' , aa.Agent, aa.TicketNumber, aa.TipeTrip, (select ifnull(remark,'-') from sysoffice_remark_driver xy where xy.TicketNumber = aa.TicketNumber ) as 'Remark' from sysoffice_prebooking aa, sysoffice_hotels bb where DropOffDep !=''  " & _
" and DropOffDep not in ('OT') " & _
" and aa.DropOffDep = bb.str_nama_hotel and aa.TicketNumber_Count =1 and aa.DateDeparture=@DateDeparture and aa.TimeDeparture  = @TimeDeparture order by bb.str_lokasi"

        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@DateDeparture", dtDateDepartFilter.Text)
        ' Binds TimeDrop, so the drop grid shows bookings departing at the drop time of the chosen
        ' trip.
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@TimeDeparture", TimeDrop)
        objDataAdapter.Fill(objDataSet, "Data")
        GridB.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()

        SetGridDrop()
    End Sub
    ''' <summary>
    ''' Sets up GridView2 by position against the drop SELECT. It matches SetGridPickup except for
    ''' the "Driver Drop" caption, trip type (index 16) also being hidden, and auto width being
    ''' switched off after the fit, not before.
    ''' </summary>
    Public Sub SetGridDrop()
        With GridView2
            .Columns(0).Caption = "Agent"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(0).Visible = False

            .Columns(1).Caption = "Ticket Number"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(1).Visible = False

            .Columns(2).Caption = "Date Depart"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(2).Visible = False

            .Columns(3).Caption = "Location"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(3).SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
            .Columns(3).Visible = False

            .Columns(4).Caption = "Time"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(4).Visible = False

            .Columns(5).Caption = "Pickup Time"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(5).Visible = False

            .Columns(6).Caption = "Passanger Name"
            .Columns(6).OptionsColumn.AllowEdit = False
            .Columns(6).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(6).Visible = False

            .Columns(7).Caption = "Handphone"
            .Columns(7).OptionsColumn.AllowEdit = False
            .Columns(7).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(7).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(7).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(7).Visible = False

            .Columns(8).Caption = "Pickup Location / Area"
            .Columns(8).OptionsColumn.AllowEdit = False
            .Columns(8).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(8).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(8).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(9).Caption = "Hotel / Villa"
            .Columns(9).OptionsColumn.AllowEdit = False
            .Columns(9).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(9).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(9).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(10).Caption = "Pax"
            .Columns(10).OptionsColumn.AllowEdit = False
            .Columns(10).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(10).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(10).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(11).Caption = "Driver Drop"
            .Columns(11).OptionsColumn.AllowEdit = True
            .Columns(11).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(11).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(11).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            ' Index 12 is str_link_lokasi, hidden without a caption as in the pickup grid.
            .Columns(12).Visible = False

            .Columns(13).Caption = "Extra"
            .Columns(13).OptionsColumn.AllowEdit = False
            .Columns(13).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(13).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(13).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(13).DisplayFormat.FormatString = "#,##"
            .Columns(13).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(13).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(13).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(13).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(13).Visible = False

            .Columns(14).Caption = "Agent"
            .Columns(14).OptionsColumn.AllowEdit = False
            .Columns(14).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(14).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(14).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(14).Visible = False

            .Columns(15).Caption = "Ticket Number"
            .Columns(15).OptionsColumn.AllowEdit = False
            .Columns(15).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(15).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(15).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(15).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(15).Visible = False
            .Columns(16).Caption = "Tipe Trip"
            .Columns(16).OptionsColumn.AllowEdit = False
            .Columns(16).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(16).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(16).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(16).Visible = False

            .Columns(17).Caption = "Remark Driver"
            .Columns(17).OptionsColumn.AllowEdit = True
            .Columns(17).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(17).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
            .Columns(17).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
            .Columns(17).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(17).Visible = False

            .BestFitColumns()
            .OptionsView.AllowCellMerge = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
            .OptionsView.ColumnAutoWidth = False
        End With


    End Sub

    ''' <summary>
    ''' Chooses the driver editor for DriverDropOffDep cells from the row's Departure (column 3).
    ''' Here a Departure containing "Sanur" gets the Lembongan list and anything else gets the Sanur
    ''' list, the reverse of the pickup grid. Errors are suppressed as in the pickup handler.
    ''' </summary>
    Private Sub GridView2_CustomRowCellEdit(sender As Object, e As DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs) Handles GridView2.CustomRowCellEdit
        On Error Resume Next
        If e.Column.FieldName = "DriverDropOffDep" Then
            Dim valuae As String
            Dim gridviewDriver As DevExpress.XtraGrid.Views.Grid.GridView
            gridviewDriver = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
            valuae = gridviewDriver.GetRowCellValue(e.RowHandle, gridviewDriver.Columns.Item(3)).ToString
            If valuae.Contains("Sanur") Then
                e.RepositoryItem = DescDriverLembongan
            Else
                e.RepositoryItem = DescDriverSanur
            End If
        End If

    End Sub
End Class
