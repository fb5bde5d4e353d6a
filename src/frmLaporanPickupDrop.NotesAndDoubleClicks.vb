' Saves driver assignments and driver remarks that have been edited in two grids, shows a
' per-driver pickup or drop schedule in a popup on double-click, and exports the pickup grid to
' Excel. The save handlers walk every grid row, read fixed column positions and write each row
' with escaped string SQL through EksekusiQuery, inserting or updating the remark depending on
' whether one already exists. The double-click handlers run parameterized queries on
' ObjKoneksiMySQL and build the popup text row by row. The pickup popup looks up each ticket's
' note on the second connection, ObjKoneksiMySQL2, while the first reader is still open.
Imports MySql.Data.MySqlClient
Partial Public Class frmLaporanPickupDrop
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns an empty string for Nothing so the concatenated SQL below never holds a null.
    ''' Otherwise MySqlHelper.EscapeString escapes quotes and backslashes, so the value can sit
    ''' inside a single-quoted literal.
    ''' </summary>
    Private Function EscapeSqlText(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return MySqlHelper.EscapeString(value)
    End Function

    ''' <summary>
    ''' Writes the drop-off driver and remark from every row of GridView2, then reloads that grid.
    ''' Columns are read by position (1 ticket, 9 driver, 14 remark), so reordering the grid's
    ''' columns changes what gets saved.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton4.Click
        ' The bar's maximum equals the row count and each loop pass adds one, so it ends exactly
        ' full. With zero rows the loop is skipped and the bar stays at 0.
        PgDropSanur.Minimum = 0
        PgDropSanur.Maximum = GridView2.RowCount
        PgDropSanur.Value = 0

        Dim i As Integer
        Dim DropOffDriverSanur As String
        Dim Remark As String
        Dim Tickets As String

        Dim nRows As Integer = GridView2.RowCount
        DropOffDriverSanur = ""
        Tickets = ""

        For i = 0 To nRows - 1
            Dim cekNull As Boolean
            cekNull = IsDBNull(GridView2.GetRowCellValue(i, GridView2.Columns(14)))
            If cekNull = True Then
                Remark = ""
            Else
                Remark = GridView2.GetRowCellValue(i, GridView2.Columns(14))
            End If

            ' The literal text "Nothing" in the cell also counts as no remark.
            If Remark = "Nothing" Then
                Remark = ""
            End If

            DropOffDriverSanur = Convert.ToString(GridView2.GetRowCellValue(i, GridView2.Columns(9)))
            Tickets = GridView2.GetRowCellValue(i, GridView2.Columns(1))

            ' The same driver is written to both the prebooking and the check-in table, so it is
            ' stored in whichever one holds the ticket.
            sSql = "update sysoffice_prebooking set DriverDropOffDep='" & EscapeSqlText(DropOffDriverSanur) & "' where TicketNumber='" & EscapeSqlText(Tickets) & "'"
            EksekusiQuery(sSql)

            sSql = "update sysoffice_checkin set DriverDropOffDep='" & EscapeSqlText(DropOffDriverSanur) & "' where TicketNumber='" & EscapeSqlText(Tickets) & "'"
            EksekusiQuery(sSql)

            ' An empty remark skips the remark table, so an existing remark for the ticket is kept
            ' and not cleared.
            If Remark <> "" Then

                ' The existence check picks insert or update, which keeps one remark row per
                ' ticket as long as every write goes through here.
                If CekSudahAdaRemarkDriverDrop(Tickets) = False Then

                    sSql = "insert into sysoffice_remark_driver_drop values ('','" & EscapeSqlText(Tickets) & "','" & EscapeSqlText(Remark) & "')"
                    EksekusiQuery(sSql)

                Else

                    sSql = "update sysoffice_remark_driver_drop set remark='" & EscapeSqlText(Remark) & "' where TicketNumber='" & EscapeSqlText(Tickets) & "'"
                    EksekusiQuery(sSql)


                End If

            End If

            PgDropSanur.Value = PgDropSanur.Value + 1

        Next


        ' These steps run only after every row has been written: a confirmation, a log entry with
        ' the current date and time filters, and a grid refresh.
        PesanProses("Update driver Drop-Off sukses")
        SaveLog(xKodeLogin, "Update driver Drop-Off untuk tanggal : " & dtDateDepartFilter.Text & ", jam : " & cmbTimeDepartFilter.Text)
        IsiGridDropSanur()
    End Sub

    ''' <summary>
    ''' Lists every passenger assigned to the focused row's driver (column 10 of GridView1) and
    ''' shows the result in the shared popup form.
    ''' </summary>
    Private Sub DridDataPickupSanur_DoubleClick(sender As System.Object, e As System.EventArgs) Handles DridDataPickupSanur.DoubleClick
        Dim xMsg As String = ""
        Dim xDriver As String = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(10))
        ' When the prebooking box is checked, the query ignores the date and time filters and
        ' covers every matching departure for that driver. Otherwise it is narrowed to the
        ' selected date and time.
        If ckPrebooking.Checked = True Then
            ' PickTime comes from sysoffice_extra for the hotel's location: its pagi, siang or
            ' sore column, chosen by departure time. The jumlah subquery builds a pax string. For
            ' example, 2 foreign adults, 1 local adult, 1 local child, 0 foreign children and 1
            ' baby give "2 Adult + 2 Local + 0 Chd + 1 Inf = 5".
            sSql = "select aa.TicketNumber, aa.DateDeparture, aa.TimeDeparture, " & _
          "CASE" & _
          "      when aa.TimeDeparture='08:30' then (select pagi from sysoffice_extra ee where ee.lokasi = bb.str_lokasi)" & _
          "      when aa.TimeDeparture='09:30' then (select pagi from sysoffice_extra ee where ee.lokasi = bb.str_lokasi)" & _
          "      when aa.TimeDeparture='12:30' then (select siang from sysoffice_extra ee where ee.lokasi = bb.str_lokasi)" & _
          "      when aa.TimeDeparture='13:30' then (select siang from sysoffice_extra ee where ee.lokasi = bb.str_lokasi)" & _
          "      when aa.TimeDeparture='16:00' then (select sore from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " & _
          "      when aa.TimeDeparture='17:00' then (select sore from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " & _
          " end as 'PickTime', " & _
          " aa.PassangerName,bb.str_lokasi ,aa.PinPointPickupDep, " & _
          "      (select CONCAT(numWNA_Adult,' Adult + ', numWNI_Adult + numWNI_Child,' Local + ',numWNA_Child,' Chd + ', NumBaby, ' Inf = ', numWNI_Adult + numWNI_Child + numWNA_Adult + numWNA_Child + NumBaby) AS 'Pax' from sysoffice_prebooking cc where aa.TicketNumber = cc.TicketNumber) as jumlah, " & _
          "      DriverPinPointDep, str_link_lokasi, handphone" & _
          " from sysoffice_prebooking aa, sysoffice_hotels bb" & _
          " where PinPointPickupDep !=''  " & _
          " and PinPointPickupDep !='OT'" & _
          " and aa.PinPointPickupDep = bb.str_nama_hotel" & _
          " and aa.TicketNumber_Count =1" & _
          " and DriverPinPointDep=@driver" & _
          " and aa.TimeDeparture in ('09:30','13:30','17:00')"
        Else
            sSql = "select aa.TicketNumber, aa.DateDeparture, aa.TimeDeparture, " & _
          "CASE" & _
          "      when aa.TimeDeparture='08:30' then (select pagi from sysoffice_extra ee where ee.lokasi = bb.str_lokasi)" & _
          "      when aa.TimeDeparture='09:30' then (select pagi from sysoffice_extra ee where ee.lokasi = bb.str_lokasi)" & _
          "      when aa.TimeDeparture='12:30' then (select siang from sysoffice_extra ee where ee.lokasi = bb.str_lokasi)" & _
          "      when aa.TimeDeparture='13:30' then (select siang from sysoffice_extra ee where ee.lokasi = bb.str_lokasi)" & _
          "      when aa.TimeDeparture='16:00' then (select sore from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " & _
          "      when aa.TimeDeparture='17:00' then (select sore from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " & _
          " end as 'PickTime', " & _
          " aa.PassangerName,bb.str_lokasi ,aa.PinPointPickupDep, " & _
          "      (select CONCAT(numWNA_Adult,' Adult + ', numWNI_Adult + numWNI_Child,' Local + ',numWNA_Child,' Chd + ', NumBaby, ' Inf = ', numWNI_Adult + numWNI_Child + numWNA_Adult + numWNA_Child + NumBaby) AS 'Pax' from sysoffice_prebooking cc where aa.TicketNumber = cc.TicketNumber) as jumlah, " & _
          "      DriverPinPointDep, str_link_lokasi, handphone" & _
          " from sysoffice_prebooking aa, sysoffice_hotels bb" & _
          " where PinPointPickupDep !=''  " & _
          " and PinPointPickupDep !='OT'" & _
          " and aa.PinPointPickupDep = bb.str_nama_hotel" & _
          " and aa.TicketNumber_Count =1" & _
          " and DriverPinPointDep=@driver" & _
          " and aa.DateDeparture=@date" & _
          " and aa.TimeDeparture=@time" & _
          " and aa.TimeDeparture in ('09:30','13:30','17:00')"

        End If


        Try
            Dim CmdCekID As New MySqlCommand(sSql, ObjKoneksiMySQL)
            ' All three parameters are added in both modes, even though the prebooking query uses
            ' only @driver. A driver cell holding Nothing becomes an empty string.
            CmdCekID.Parameters.AddWithValue("@driver", If(xDriver, ""))
            CmdCekID.Parameters.AddWithValue("@date", dtDateDepartFilter.Text)
            CmdCekID.Parameters.AddWithValue("@time", cmbTimeDepartFilter.Text)
            ObjKoneksiMySQL.Open()
            Dim MyReader3 As MySqlDataReader = CmdCekID.ExecuteReader
            While MyReader3.Read
                ' GetNotePickup runs its own query while this reader is still open. It uses the
                ' separate ObjKoneksiMySQL2 connection because a MySqlConnection allows only one
                ' open reader at a time.
                Dim xTicket As String = MyReader3("TicketNumber")
                xMsg = xMsg & MyReader3("PassangerName") & ", " & MyReader3("jumlah") & " pax" & vbCrLf & _
                        "Handphone : " & MyReader3("handphone") & vbCrLf & _
                        "Pickup di " & MyReader3("str_lokasi") & " - " & MyReader3("PinPointPickupDep") & vbCrLf & _
                        "Note : " & GetNotePickup(xTicket) & vbCrLf & _
                        "Pickup time : " & MyReader3("PickTime") & vbCrLf & _
                        "Link lokasi : " & MyReader3("str_link_lokasi") & vbCrLf & _
                        "Driver : " & MyReader3("DriverPinPointDep") & vbCrLf & _
                        vbCrLf & _
                        vbCrLf

            End While

            MyReader3.Close()
        Catch myerror As Exception
            ' On any failure the error is shown and the method returns without opening the
            ' popup below.
            MsgBox(myerror.Message())
            Exit Sub
        Finally
            ' Runs on success and on failure, so the shared connection is closed before the next
            ' handler opens it again.
            ObjKoneksiMySQL.Close()
        End Try

        With frmPopUpMsg
            .txtmemo.Text = "D'Camel Pickup Schedule" & vbCrLf & vbCrLf & xMsg
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Returns the first remark stored for the ticket, or an empty string if there is none. Any
    ''' exception is not caught here and passes to the caller, after the Finally block has closed
    ''' ObjKoneksiMySQL2.
    ''' </summary>
    Function GetNotePickup(ByVal xTicket As String) As String
        Dim Hasil As String = ""


        Dim sSqlCheck As String = "Select remark from sysoffice_remark_driver where TicketNumber=@ticket"

        Dim CmdcekID As New MySqlCommand(sSqlCheck, ObjKoneksiMySQL2)
        CmdcekID.Parameters.AddWithValue("@ticket", If(xTicket, ""))
        Try
            ObjKoneksiMySQL2.Open()
            Dim MyReaderCekNote As MySqlDataReader = CmdcekID.ExecuteReader
            If MyReaderCekNote.Read Then
                Hasil = MyReaderCekNote(0)
            End If
            MyReaderCekNote.Close()
        Finally
            ObjKoneksiMySQL2.Close()
        End Try

        Return Hasil
    End Function

    ''' <summary>
    ''' Same lookup as GetNotePickup, but it reads the drop remark table that SimpleButton4_Click
    ''' fills.
    ''' </summary>
    Function GetNoteDrop(ByVal xTicket As String) As String
        Dim Hasil As String = ""

        Dim sSqlCheck As String = "Select remark from sysoffice_remark_driver_drop where TicketNumber=@ticket"

        Dim CmdcekID As New MySqlCommand(sSqlCheck, ObjKoneksiMySQL2)
        CmdcekID.Parameters.AddWithValue("@ticket", If(xTicket, ""))
        Try
            ObjKoneksiMySQL2.Open()
            Dim MyReaderCekNote As MySqlDataReader = CmdcekID.ExecuteReader
            If MyReaderCekNote.Read Then
                Hasil = MyReaderCekNote(0)
            End If
            MyReaderCekNote.Close()
        Finally
            ObjKoneksiMySQL2.Close()
        End Try

        Return Hasil
    End Function

    ''' <summary>
    ''' Lists the drop-offs for the focused GridView2 row's driver (column 9), read from the
    ''' check-in table. The prebooking box again removes the date and time filters.
    ''' </summary>
    Private Sub GridDataDrop_DoubleClick(sender As System.Object, e As System.EventArgs) Handles GridDataDrop.DoubleClick
        Dim xMsg As String = ""
        Dim xDriver As String = GridView2.GetRowCellValue(GridView2.FocusedRowHandle, GridView2.Columns(9))

        If ckPrebooking.Checked = True Then
            ' Here jumlah is the number of check-in rows sharing the ticket number, so the count
            ' shown before "pax" is a row count, not a pax breakdown.
            sSql = "select aa.TicketNumber, aa.DateDeparture, aa.TimeDeparture, aa.PassangerName,handphone,str_link_lokasi, " & _
          "bb.str_lokasi ,aa.DropOffDep, (select count(*) from sysoffice_checkin cc where aa.TicketNumber = cc.TicketNumber) as jumlah, " & _
          "aa.DriverDropOffDep" & _
          " from sysoffice_checkin aa, sysoffice_hotels bb" & _
          " where PinPointPickupDep !=''" & _
          " and aa.DropOffDep !='-'" & _
          " and aa.DropOffDep = bb.str_nama_hotel" & _
          " and aa.TicketNumber_Count =1 " & _
          " and DriverDropOffDep=@driver"
        Else
            sSql = "select aa.TicketNumber, aa.DateDeparture, aa.TimeDeparture, aa.PassangerName,handphone,str_link_lokasi, " & _
          "bb.str_lokasi ,aa.DropOffDep, (select count(*) from sysoffice_checkin cc where aa.TicketNumber = cc.TicketNumber) as jumlah, " & _
          "aa.DriverDropOffDep" & _
          " from sysoffice_checkin aa, sysoffice_hotels bb" & _
          " where PinPointPickupDep !=''" & _
          " and aa.DropOffDep !='-'" & _
          " and aa.DropOffDep = bb.str_nama_hotel" & _
          " and aa.TicketNumber_Count =1 " & _
          " and aa.DateDeparture=@date" & _
          " and aa.TimeDeparture=@time" & _
          "   and DriverDropOffDep=@driver"
        End If

        Try
            Dim CmdCekID As New MySqlCommand(sSql, ObjKoneksiMySQL)
            CmdCekID.Parameters.AddWithValue("@driver", If(xDriver, ""))
            CmdCekID.Parameters.AddWithValue("@date", dtDateDepartFilter.Text)
            CmdCekID.Parameters.AddWithValue("@time", cmbTimeDepartFilter.Text)
            ObjKoneksiMySQL.Open()
            Dim MyReader5 As MySqlDataReader = CmdCekID.ExecuteReader
            While MyReader5.Read
                xMsg = xMsg & MyReader5("PassangerName") & ", " & MyReader5("jumlah") & " pax" & vbCrLf & _
                        "Handphone : " & MyReader5("handphone") & vbCrLf & _
                        "Drop di " & MyReader5("str_lokasi") & " - " & MyReader5("DropOffDep") & vbCrLf & _
                        "Drop lokasi : " & MyReader5("str_link_lokasi") & vbCrLf & _
                        "Pickup time : " & MyReader5("TimeDeparture") & vbCrLf & _
                        vbCrLf & _
                        vbCrLf & _
                        ""

            End While

            MyReader5.Close()
        Catch myerror As Exception
            MsgBox(myerror.Message())
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        With frmPopUpMsg
            .txtmemo.Text = "D'Camel Drop Schedule" & vbCrLf & vbCrLf & xMsg
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Exports DridDataPickupLembongan to the file the user picks. The format is chosen from the
    ''' last character of the file name: "report.xlsx" ends in "x" and is exported as XLSX, and
    ''' "report.xls" ends in "s" and is exported as XLS. Any other ending writes nothing.
    ''' </summary>
    Private Sub SimpleButton7_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton7.Click
        Dim savefile As New SaveFileDialog
        savefile.Filter = "Excell Workbook (*.xlsx)|*.xlsx|Excell Workbook 97-2003 (*.xls)|*.xls"
        savefile.FilterIndex = 0
        savefile.RestoreDirectory = True

        If savefile.ShowDialog = Windows.Forms.DialogResult.OK Then
            If savefile.FileName.Substring(savefile.FileName.Length - 1, 1) = "x" Then
                DridDataPickupLembongan.ExportToXlsx(savefile.FileName)
            ElseIf savefile.FileName.Substring(savefile.FileName.Length - 1, 1) = "s" Then
                DridDataPickupLembongan.ExportToXls(savefile.FileName)
            End If
        End If


    End Sub

    ''' <summary>
    ''' Same save pattern as SimpleButton4_Click, this time for the pickup driver from GridView3 (10
    ''' driver, 14 ticket, 16 remark). It writes DriverPinPointDep and the pickup remark table,
    ''' which GetNotePickup reads back for the pickup popup.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton5.Click
        PgPickupLembongan.Minimum = 0
        PgPickupLembongan.Maximum = GridView3.RowCount
        PgPickupLembongan.Value = 0

        Dim i As Integer
        Dim LembonganDriverPickup As String
        Dim Remark As String
        Dim Tickets As String

        Dim nRows As Integer = GridView3.RowCount
        LembonganDriverPickup = ""
        Tickets = ""

        For i = 0 To nRows - 1
            LembonganDriverPickup = Convert.ToString(GridView3.GetRowCellValue(i, GridView3.Columns(10)))
            Tickets = GridView3.GetRowCellValue(i, GridView3.Columns(14))

            Dim cekNull As Boolean
            cekNull = IsDBNull(GridView3.GetRowCellValue(i, GridView3.Columns(16)))
            If cekNull = True Then
                Remark = ""
            Else
                Remark = GridView3.GetRowCellValue(i, GridView3.Columns(16))
            End If

            If Remark = "Nothing" Then
                Remark = ""
            End If

            sSql = "update sysoffice_prebooking set DriverPinPointDep='" & EscapeSqlText(LembonganDriverPickup) & "' where TicketNumber='" & EscapeSqlText(Tickets) & "'"
            EksekusiQuery(sSql)

            sSql = "update sysoffice_checkin set DriverPinPointDep='" & EscapeSqlText(LembonganDriverPickup) & "' where TicketNumber='" & EscapeSqlText(Tickets) & "'"
            EksekusiQuery(sSql)

            If Remark <> "" Then

                ' An insert for a new ticket and an update for an existing one, so saving again
                ' only replaces the remark text.
                If CekSudahAdaRemarkDriver(Tickets) = False Then

                    sSql = "insert into sysoffice_remark_driver values ('','" & EscapeSqlText(Tickets) & "','" & EscapeSqlText(Remark) & "')"
                    EksekusiQuery(sSql)

                Else

                    sSql = "update sysoffice_remark_driver set remark='" & EscapeSqlText(Remark) & "' where TicketNumber='" & EscapeSqlText(Tickets) & "'"
                    EksekusiQuery(sSql)

                End If

            End If

            PgPickupLembongan.Value = PgPickupLembongan.Value + 1

        Next


        PesanProses("Update driver Pickup sukses")
        SaveLog(xKodeLogin, "Update driver Pickup untuk tanggal : " & dtDateDepartFilter.Text & ", jam : " & cmbTimeDepartFilter.Text)
        ' The reload shows the values as stored, so the grid reflects what was actually written.
        IsiGridPickupLembongan()
    End Sub
End Class
