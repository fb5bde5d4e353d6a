' Saves driver assignments and per-ticket driver fees from two grids, GridView5 for pickups and
' GridView6 for drop-offs, and builds a per-driver schedule text on double-click. Each save
' handler walks the grid rows in order. For each row it writes the driver name to both the
' prebooking and check-in tables, inserts or updates the row's driver remark, then replaces that
' ticket's fee row in sysoffice_driver_nominal for its own status only. The schedule handlers bind
' the driver and date as query parameters, empty the local laporan_driver table and refill it with
' one row per ticket shown. All handlers share the sSql variable as the statement buffer.
Imports MySql.Data.MySqlClient

Partial Public Class frmLaporanPickupDrop
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' MySqlHelper.EscapeString escapes quotes and backslashes, so a value cannot close the
    ''' surrounding '...' literal. Nothing is passed through as Nothing, which concatenates as an
    ''' empty string, so a missing ticket number ends up as TicketNumber=''.
    ''' </summary>
    Private Function AmanSQL(ByVal nilai As String) As String
        If nilai Is Nothing Then Return Nothing
        Return MySqlHelper.EscapeString(nilai)
    End Function

    Private Sub btnSimpanDriverPickup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSimpanDriverPickup.Click
        ' The bar's range equals the row count and the loop adds one per row, so it reads full
        ' exactly when the last row is written.
        PgPickup.Minimum = 0
        PgPickup.Maximum = GridView5.RowCount
        PgPickup.Value = 0

        Dim lokasi, DateDeparture, jumlahPax, DriverPinPointDep, TimeDeparture, DropOffDep, TipeTrip As String
        Dim i As Integer
        Dim latest_payment_amount_Driver_value As Decimal
        Dim lokasi_driver As String
        Dim TicketNumber As String

        Dim jumlahBaris As Integer = GridView5.RowCount
        latest_payment_amount_Driver_value = 0.0D

        DriverPinPointDep = ""
        TicketNumber = ""

        For i = 0 To jumlahBaris - 1 Step 1
            ' Column 11 holds the pickup driver and column 1 the ticket number. Convert.ToString
            ' turns a DBNull driver cell into an empty string, so an unassigned driver is stored
            ' as ''.
            DriverPinPointDep = Convert.ToString(GridView5.GetRowCellValue(i, GridView5.Columns(11)))
            TicketNumber = GridView5.GetRowCellValue(i, GridView5.Columns(1))

            Dim remarkdriver As String
            If IsDBNull(GridView5.GetRowCellValue(i, GridView5.Columns(17))) Then
                remarkdriver = ""
            Else
                remarkdriver = GridView5.GetRowCellValue(i, GridView5.Columns(17))
            End If

            ' A remark cell holding the literal text "Nothing" counts as empty, so no remark row
            ' is written for it.
            If remarkdriver = "Nothing" Then
                remarkdriver = ""
            End If

            ' The driver is written to both booking tables by ticket number, so the prebooking and
            ' check-in views of a ticket show the same pickup driver.
            sSql = "update sysoffice_prebooking set DriverPinPointDep='" & AmanSQL(DriverPinPointDep) & "' where TicketNumber='" & AmanSQL(TicketNumber) & "'"
            Call EksekusiQuery(sSql)

            sSql = "update sysoffice_checkin set DriverPinPointDep='" & AmanSQL(DriverPinPointDep) & "' where TicketNumber='" & AmanSQL(TicketNumber) & "'"
            Call EksekusiQuery(sSql)

            ' An empty remark skips this block entirely, so an existing stored remark is kept
            ' rather than cleared. CekSudahAdaRemarkDriver chooses between inserting a new remark
            ' row and updating the existing one.
            If Not remarkdriver = "" Then
                If CekSudahAdaRemarkDriver(TicketNumber) = False Then
                    sSql = "insert into sysoffice_remark_driver values ('','" & AmanSQL(TicketNumber) & "','" & AmanSQL(remarkdriver) & "')"
                    Call EksekusiQuery(sSql)
                Else
                    sSql = "update sysoffice_remark_driver set remark='" & AmanSQL(remarkdriver) & "' where TicketNumber='" & AmanSQL(TicketNumber) & "'"
                    Call EksekusiQuery(sSql)
                End If
            End If

            DriverPinPointDep = Convert.ToString(GridView5.GetRowCellValue(i, GridView5.Columns(11)))
            TicketNumber = GridView5.GetRowCellValue(i, GridView5.Columns(1))

            ' Unlike column 11, these cells are converted implicitly to String, so a DBNull in any
            ' of them raises an exception and stops the loop. Rows before it stay saved, because
            ' each statement runs on its own.
            lokasi = GridView5.GetRowCellValue(i, GridView5.Columns(8))
            DropOffDep = GridView5.GetRowCellValue(i, GridView5.Columns(9))
            jumlahPax = GridView5.GetRowCellValue(i, GridView5.Columns(10))
            TipeTrip = GridView5.GetRowCellValue(i, GridView5.Columns(16))
            DateDeparture = GridView5.GetRowCellValue(i, GridView5.Columns(2))
            TimeDeparture = GridView5.GetRowCellValue(i, GridView5.Columns(4))

            ' Column 18 is the driver fee. A DBNull fee is treated as 0, which leads to the delete
            ' below with no new insert.
            If IsDBNull(GridView5.GetRowCellValue(i, GridView5.Columns(18))) Then
                latest_payment_amount_Driver_value = 0
            Else
                latest_payment_amount_Driver_value = GridView5.GetRowCellValue(i, GridView5.Columns(18))
            End If

            ' The delete runs before the fee check and takes only the PICKUP fee row. Saving a
            ' row with a zero or empty fee therefore removes the pickup fee stored under this key
            ' and leaves a DROP row in place.
            sSql = "delete from sysoffice_driver_nominal where tiket_nomer='" & AmanSQL(TicketNumber) & "' and statusnya='PICKUP'"
            Call EksekusiQuery(sSql)

            ' The pickup side maps departures 08:30, 12:30 and 16:00 to Lembongan and every other
            ' time to Sanur. For example, 09:30 gives Sanur. The drop handler uses the reverse
            ' mapping.
            If TimeDeparture = "08:30" Or TimeDeparture = "12:30" Or TimeDeparture = "16:00" Then
                lokasi_driver = "Lembongan"
            Else
                lokasi_driver = "Sanur"
            End If

            ' Only a positive fee creates a row. Zero or DBNull leaves the ticket with no PICKUP fee
            ' row after the delete above.
            If latest_payment_amount_Driver_value > 0 Then
                ' The values are positional: an empty first value, date, time, driver, now(),
                ' ticket, driver location, hotel location, drop-off, pax text, trip type, fee,
                ' 'PICKUP' and 'BELUM'. The table's column order must match. A fee of 50000 is
                ' written as '50000'.
                sSql = "insert into sysoffice_driver_nominal " & _
                       " values ('','" & AmanSQL(DateDeparture) & "','" & AmanSQL(TimeDeparture) & "','" & AmanSQL(DriverPinPointDep) & "',now(),'" & AmanSQL(TicketNumber) & "','" & _
                       lokasi_driver & "','" & AmanSQL(lokasi) & "','" & AmanSQL(DropOffDep) & "','" & AmanSQL(jumlahPax) & "','" & AmanSQL(TipeTrip) & "','" & _
                       Convert.ToDouble(latest_payment_amount_Driver_value) & "','PICKUP','BELUM')"
                Call EksekusiQuery(sSql)
            End If

            PgPickup.Value = PgPickup.Value + 1
            PgPickup.Refresh()
        Next

        ' The grid is reloaded only after every row is processed, so it then shows the values as
        ' stored.
        Call PesanProses("Update driver Pickup sukses")
        Call IsiGridPickupAll()
    End Sub

    ''' <summary>
    ''' Builds a text pickup schedule for the driver in the focused row and mirrors it into the
    ''' local laporan_driver table.
    ''' </summary>
    Private Sub GridDataPickupAll_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridDataPickupAll.DoubleClick
        Dim Msg As String = ""

        ' The focused row's column 11 supplies the driver, so double-clicking anywhere in a row
        ' uses that row's driver, and all of that driver's tickets are listed.
        Dim driver As String = GridView5.GetRowCellValue(GridView5.FocusedRowHandle, GridView5.Columns(11))

        ' PickTime takes pagi for 08:30 and 09:30, siang for 12:30 and 13:30, and sore for 16:00
        ' and 17:00 from the hotel location's sysoffice_extra row. Any other time gives NULL. The
        ' pax text for 2 foreign adults, 1 local adult, 1 local child and 1 baby reads "2 Adult +
        ' 2 Local + 0 Chd + 1 Inf = 5". Result is inserted verbatim as the IN list of departure
        ' times.
        sSql = "select aa.TicketNumber, aa.DateDeparture, aa.TimeDeparture, " & _
        "CASE " & _
        "     when aa.TimeDeparture='08:30' then (select pagi from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " & _
        "     when aa.TimeDeparture='09:30' then (select pagi from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " & _
        "     when aa.TimeDeparture='12:30' then (select siang from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " & _
        "     when aa.TimeDeparture='13:30' then (select siang from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " & _
        "     when aa.TimeDeparture='16:00' then (select sore from sysoffice_extra ee where ee.lokasi = bb.str_lokasi)  " & _
        "     when aa.TimeDeparture='17:00' then (select sore from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " & _
        " end as 'PickTime', " & _
        " aa.PassangerName,bb.str_lokasi ,aa.PinPointPickupDep, " & _
        "      (select CONCAT(numWNA_Adult,' Adult + ', numWNI_Adult + numWNI_Child,' Local + ',numWNA_Child,' Chd + ', NumBaby, ' Inf = ', numWNI_Adult + numWNI_Child + numWNA_Adult + numWNA_Child + NumBaby) AS 'Pax' from sysoffice_prebooking cc where aa.TicketNumber = cc.TicketNumber and cc.TicketNumber_Count =1 ) as jumlah, " & _
        "      DriverPinPointDep, str_link_lokasi, handphone from sysoffice_prebooking aa, sysoffice_hotels bb where PinPointPickupDep !=''   and PinPointPickupDep !='OT' and aa.PinPointPickupDep = bb.str_nama_hotel and aa.TicketNumber_Count =1 and DriverPinPointDep=@driver and aa.DateDeparture=@tanggal and aa.TimeDeparture in (" & Result & ") "


        Try
            Dim CmdJadwalDriver As MySqlCommand
            Dim MyDataReader As MySqlDataReader

            ' Driver and date are bound as named parameters, so their order of addition does not
            ' matter. The date is the filter control's display text.
            CmdJadwalDriver = New MySqlCommand(sSql, ObjKoneksiMySQL)
            CmdJadwalDriver.Parameters.AddWithValue("@driver", driver)
            CmdJadwalDriver.Parameters.AddWithValue("@tanggal", dtDateDepartFilter.Text)

            ' The Finally block closes this connection whether reading succeeds or fails.
            ObjKoneksiMySQL.Open()

            MyDataReader = CmdJadwalDriver.ExecuteReader


            Dim latest_ticket_number As String
            Dim query As String

            ' The local table is emptied before filling, so it holds only the current driver's
            ' list.
            query = "delete from laporan_driver"
            EksekusiSQLLocal(query)

            While MyDataReader.Read

                latest_ticket_number = MyDataReader.Item("TicketNumber")

                ' Each ticket adds a block of lines followed by two blank lines. GetNotePickup is
                ' called here and again for the local insert, once per use.
                Msg = Msg & "Driver : " & MyDataReader.Item("DriverPinPointDep") & vbCrLf & MyDataReader.Item("PassangerName") & ", " & MyDataReader.Item("jumlah") & " pax" & vbCrLf & "Handphone : " & MyDataReader.Item("handphone") & vbCrLf & "Pickup di " & MyDataReader.Item("str_lokasi") & " - " & MyDataReader.Item("PinPointPickupDep") & vbCrLf & "Note : " & GetNotePickup(latest_ticket_number) & vbCrLf & "Pickup time : " & MyDataReader.Item("PickTime") & vbCrLf & "Link lokasi : " & MyDataReader.Item("str_link_lokasi") & vbCrLf & vbCrLf & vbCrLf

                ' The values are positional: ticket, passenger, pax text plus " pax", driver,
                ' phone, "location - hotel", note and pick time.
                query = "insert into laporan_driver values ('" & AmanSQL(latest_ticket_number) & "','" & AmanSQL(Convert.ToString(MyDataReader.Item("PassangerName"))) & "','" & AmanSQL(Convert.ToString(MyDataReader.Item("jumlah")) & " pax") & "','" & AmanSQL(Convert.ToString(MyDataReader.Item("DriverPinPointDep"))) & "','" & AmanSQL(Convert.ToString(MyDataReader.Item("handphone"))) & "','" & AmanSQL(Convert.ToString(MyDataReader.Item("str_lokasi")) & " - " & Convert.ToString(MyDataReader.Item("PinPointPickupDep"))) & "','" & AmanSQL(GetNotePickup(latest_ticket_number)) & "','" & AmanSQL(Convert.ToString(MyDataReader.Item("PickTime"))) & "')"
                EksekusiSQLLocal(query)

            End While
            MyDataReader.Close()

        Catch ex As Exception
            ' After an error the popup below still opens, showing whatever tickets were read
            ' before the failure.
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        ' The popup shows a fixed heading followed by the accumulated blocks. If no rows match,
        ' only the heading appears.
        With frmPopUpMsg
            .txtmemo.Text = "D'Camel Pickup Schedule" & vbCrLf & vbCrLf & Msg
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Mirrors the pickup save for drop-offs. The differences are the GridView6 column indexes, the
    ''' DriverDropOffDep column, the drop remark table, the 'DROP' fee status and the reversed
    ''' location mapping.
    ''' </summary>
    Private Sub btnSimpanDriverDrop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSimpanDriverDrop.Click
        pgDropAll.Minimum = 0
        pgDropAll.Maximum = GridView6.RowCount
        pgDropAll.Value = 0

        Dim lokasi, DateDeparture, jumlahPax, DriverDropOffDep, TimeDeparture, DropOffDep, TipeTrip As String
        Dim i As Integer
        Dim latest_payment_amount_Driver_value As Decimal
        Dim lokasi_driver As String
        Dim TicketNumber As String

        Dim jumlahBaris As Integer = GridView6.RowCount
        latest_payment_amount_Driver_value = 0.0D

        DriverDropOffDep = ""
        TicketNumber = ""

        For i = 0 To jumlahBaris - 1 Step 1

            Dim remarkdriver As String
            ' In GridView6, column 15 holds the remark, column 10 the driver and column 17 the
            ' fee.
            If IsDBNull(GridView6.GetRowCellValue(i, GridView6.Columns(15))) Then
                remarkdriver = ""
            Else
                remarkdriver = GridView6.GetRowCellValue(i, GridView6.Columns(15))
            End If

            If remarkdriver = "Nothing" Then
                remarkdriver = ""
            End If

            DriverDropOffDep = Convert.ToString(GridView6.GetRowCellValue(i, GridView6.Columns(10)))
            TicketNumber = GridView6.GetRowCellValue(i, GridView6.Columns(1))

            sSql = "update sysoffice_prebooking set DriverDropOffDep='" & AmanSQL(DriverDropOffDep) & "' where TicketNumber='" & AmanSQL(TicketNumber) & "'"
            Call EksekusiQuery(sSql)

            sSql = "update sysoffice_checkin set DriverDropOffDep='" & AmanSQL(DriverDropOffDep) & "' where TicketNumber='" & AmanSQL(TicketNumber) & "'"
            Call EksekusiQuery(sSql)

            If Not remarkdriver = "" Then
                ' Drop remarks are kept in sysoffice_remark_driver_drop, separate from pickup
                ' remarks, so the two never overwrite each other.
                If CekSudahAdaRemarkDriverDrop(TicketNumber) = False Then
                    sSql = "insert into sysoffice_remark_driver_drop values ('','" & AmanSQL(TicketNumber) & "','" & AmanSQL(remarkdriver) & "')"
                    Call EksekusiQuery(sSql)
                Else
                    sSql = "update sysoffice_remark_driver_drop set remark='" & AmanSQL(remarkdriver) & "' where TicketNumber='" & AmanSQL(TicketNumber) & "'"
                    Call EksekusiQuery(sSql)
                End If
            End If

            DriverDropOffDep = Convert.ToString(GridView6.GetRowCellValue(i, GridView6.Columns(10)))
            TicketNumber = GridView6.GetRowCellValue(i, GridView6.Columns(1))
            ' The columns are 7 location, 8 drop-off, 9 pax, 14 trip type, 2 date and 4 time.
            ' DBNull in any of them raises an exception, just as on the pickup side.
            lokasi = GridView6.GetRowCellValue(i, GridView6.Columns(7))
            DropOffDep = GridView6.GetRowCellValue(i, GridView6.Columns(8))
            jumlahPax = GridView6.GetRowCellValue(i, GridView6.Columns(9))
            TipeTrip = GridView6.GetRowCellValue(i, GridView6.Columns(14))
            DateDeparture = GridView6.GetRowCellValue(i, GridView6.Columns(2))
            TimeDeparture = GridView6.GetRowCellValue(i, GridView6.Columns(4))

            If IsDBNull(GridView6.GetRowCellValue(i, GridView6.Columns(17))) Then
                latest_payment_amount_Driver_value = 0
            Else
                latest_payment_amount_Driver_value = GridView6.GetRowCellValue(i, GridView6.Columns(17))
            End If

            ' The delete runs before the fee check and takes only the DROP fee row. Saving a row
            ' with a zero or empty fee therefore removes the drop fee stored under this key and
            ' leaves a PICKUP row in place.
            sSql = "delete from sysoffice_driver_nominal where tiket_nomer='" & AmanSQL(TicketNumber) & "' and statusnya='DROP'"
            Call EksekusiQuery(sSql)

            ' Here 08:30, 12:30 and 16:00 map to Sanur and every other time to Lembongan. For
            ' example, 13:30 gives Lembongan.
            If TimeDeparture = "08:30" Or TimeDeparture = "12:30" Or TimeDeparture = "16:00" Then
                lokasi_driver = "Sanur"
            Else
                lokasi_driver = "Lembongan"
            End If

            If latest_payment_amount_Driver_value > 0 Then
                ' Only a positive fee inserts a row. Its 'DROP' status keeps it apart from the
                ' PICKUP row that the pickup save manages for the same ticket.
                sSql = "insert into sysoffice_driver_nominal " & _
                       " values ('','" & AmanSQL(DateDeparture) & "','" & AmanSQL(TimeDeparture) & "','" & AmanSQL(DriverDropOffDep) & "',now(),'" & AmanSQL(TicketNumber) & "','" & _
                       lokasi_driver & "','" & AmanSQL(lokasi) & "','" & AmanSQL(DropOffDep) & "','" & AmanSQL(jumlahPax) & "','" & AmanSQL(TipeTrip) & "','" & _
                       Convert.ToDouble(latest_payment_amount_Driver_value) & "','DROP','BELUM')"
                Call EksekusiQuery(sSql)
            End If

            pgDropAll.Value = pgDropAll.Value + 1
            pgDropAll.Refresh()
        Next

        Call PesanProses("Update driver Drop-Off sukses")
        Call IsiGridDropAll()

    End Sub

    ''' <summary>
    ''' Builds the drop-off schedule for the focused row's driver, following the same steps as the
    ''' pickup double-click.
    ''' </summary>
    Private Sub GridDataDropAll_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridDataDropAll.DoubleClick
        Dim Msg As String = ""

        ' Column 10 of GridView6 is the drop driver.
        Dim driver As String = GridView6.GetRowCellValue(GridView6.FocusedRowHandle, GridView6.Columns(10))

        ' This query reads sysoffice_checkin instead of prebooking, so only checked-in tickets
        ' appear. The Remark and Checkin columns are selected, but the loop below does not read
        ' them. Checkin is 'Sudah' when a check-in row exists and NULL otherwise.
        sSql = "SELECT aa.Agent, aa.TicketNumber, " & _
                      "aa.DateDeparture, aa.TimeDeparture, aa.PassangerName, handphone, bb.str_lokasi, " & _
                      "aa.DropOffDep, " & _
                      " (SELECT CONCAT(numWNA_Adult,' Adult + ', numWNI_Adult + numWNI_Child,' Local + ',numWNA_Child,' Chd + ', NumBaby, ' Inf = ', numWNI_Adult + numWNI_Child + numWNA_Adult + numWNA_Child + NumBaby) AS 'Pax' FROM sysoffice_checkin cc where cc.TicketNumber_Count=1 and aa.TicketNumber = cc.TicketNumber) AS " & _
                            "jumlah,   aa.DriverDropOffDep, 0, Agent, TicketNumber, aa.TipeTrip, " & _
                            " ( SELECT " & _
                             "     IFNULL(remark, '-') FROM " & _
                              " sysoffice_remark_driver_drop xy " & _
                              " WHERE " & _
                               " xy.TicketNumber = aa.TicketNumber " & _
                               " ) AS 'Remark', " & _
                             " ( SELECT " & _
                              "     IFNULL('Sudah', '-') FROM " & _
                               " sysoffice_checkin zz " & _
                               " WHERE " & _
                               " zz.TicketNumber = aa.TicketNumber And zz.TicketNumber_Count = 1 " & _
                               " ) as 'Checkin', bb.str_link_lokasi " & _
                               " FROM " & _
                                    " sysoffice_checkin aa, sysoffice_hotels bb  " & _
                                    " WHERE " & _
                                    " DropOffDep != '' AND aa.DropOffDep != 'OT' AND aa.DropOffDep = bb.str_nama_hotel    " & _
                                     " AND aa.TicketNumber_Count = 1 AND aa.TimeDeparture in (" & Result & ") and aa.DateDeparture =@tanggal and aa.DriverDropOffDep=@driver"

        Try
            Dim CmdJadwalDriver As MySqlCommand
            Dim MyDataReader As MySqlDataReader

            CmdJadwalDriver = New MySqlCommand(sSql, ObjKoneksiMySQL)
            CmdJadwalDriver.Parameters.AddWithValue("@tanggal", dtDateDepartFilter.Text)
            CmdJadwalDriver.Parameters.AddWithValue("@driver", driver)

            ObjKoneksiMySQL.Open()

            MyDataReader = CmdJadwalDriver.ExecuteReader

            Dim latest_ticket_number As String
            Dim query As String

            query = "delete from laporan_driver"
            EksekusiSQLLocal(query)

            While MyDataReader.Read

                latest_ticket_number = MyDataReader.Item("TicketNumber")

                ' Drop blocks have no pickup-time line, because the query has no time column.
                Msg = Msg & "Driver : " & MyDataReader.Item("DriverDropOffDep") & vbCrLf & MyDataReader.Item("PassangerName") & ", " & MyDataReader.Item("jumlah") & " pax" & vbCrLf & "Handphone : " & MyDataReader.Item("handphone") & vbCrLf & "Drop di " & MyDataReader.Item("str_lokasi") & " - " & MyDataReader.Item("DropOffDep") & vbCrLf & "Note : " & GetNoteDrop(latest_ticket_number) & vbCrLf & "Link lokasi : " & MyDataReader.Item("str_link_lokasi") & vbCrLf & vbCrLf & vbCrLf

                ' The last column gets '-' in place of the pickup time used on the pickup side.
                query = "insert into laporan_driver values ('" & AmanSQL(latest_ticket_number) & "','" & AmanSQL(Convert.ToString(MyDataReader.Item("PassangerName"))) & "','" & AmanSQL(Convert.ToString(MyDataReader.Item("jumlah")) & " pax") & "','" & AmanSQL(Convert.ToString(MyDataReader.Item("DriverDropOffDep"))) & "','" & AmanSQL(Convert.ToString(MyDataReader.Item("handphone"))) & "','" & AmanSQL(Convert.ToString(MyDataReader.Item("str_lokasi")) & " - " & Convert.ToString(MyDataReader.Item("DropOffDep"))) & "','" & AmanSQL(GetNoteDrop(latest_ticket_number)) & "','-')"
                EksekusiSQLLocal(query)

            End While
            MyDataReader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        With frmPopUpMsg
            .txtmemo.Text = "D'Camel Drop Schedule" & vbCrLf & vbCrLf & Msg
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Paints a pickup row red when its pax text sums to zero passengers.
    ''' </summary>
    Private Sub GridView5_RowStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles GridView5.RowStyle
        ' Any error, such as a missing column or an invalid row handle, is skipped, so that row
        ' just keeps its default colour.
        On Error Resume Next

        Dim View As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)

        ' Column 10 shows the pax text built by the CONCAT in the grid query. Display text is used
        ' because that is the formatted string.
        Dim myStatus As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns.Item(10))

        ' The match succeeds only for the all-zero pax string, for example a ticket whose counts
        ' are all 0. Both gradient colours are set so the row shows as solid red.
        If myStatus.Contains("0 Adult + 0 Local + 0 Chd + 0 Inf = 0") Then
            e.Appearance.BackColor = Color.Red
            e.Appearance.BackColor2 = Color.Red
        End If

    End Sub
End Class
