' Loads the pickup report grids and the Sanur and Lembongan driver pick lists from MySQL, and
' exports two grids to Excel files. Each grid-filling method builds its query into the shared sSql
' field, fills a fresh shared objDataSet through a MySqlDataAdapter kept in objDataAdapter, binds
' the first table to its grid, then calls the matching SetGrid method to lay it out. Filters come
' from dtDateDepartFilter, cmbTimeDepartFilter, ckPrebooking and, for the all-pickups grid, the
' comma-separated Result string. Driver names are read over ObjKoneksiMySQLLOCAL and grid data
' over ObjKoneksiMySQL, and each connection is closed before and after use.
Imports MySql.Data.MySqlClient

Partial Public Class frmLaporanPickupDrop
    Inherits DevExpress.XtraEditors.XtraForm

    Sub IsiRepositoryDriver()
        ' The Sanur and Lembongan lists are loaded in two separate Try blocks, so an error while
        ' reading Sanur drivers is shown and the Lembongan list is still filled.
        Try
            ' Both lists are cleared first so repeated calls replace the names instead of
            ' appending duplicates.
            DescDriverSanur.Items.Clear()
            DescDriverLembongan.Items.Clear()
            ' Closing before Open keeps the call from failing when an earlier step left the shared
            ' connection open, since opening an already open connection throws.
            ObjKoneksiMySQLLOCAL.Close()
            Dim CMDFillDriver As New MySql.Data.MySqlClient.MySqlCommand("SELECT nama_driver FROM sysoffice_driver WHERE base='Sanur'", ObjKoneksiMySQLLOCAL)
            Dim drFillDriver As MySql.Data.MySqlClient.MySqlDataReader

            ObjKoneksiMySQLLOCAL.Open()
            drFillDriver = CMDFillDriver.ExecuteReader

            While drFillDriver.Read
                DescDriverSanur.Items.Add(drFillDriver.Item(0))
            End While


            ' The reader is closed before the Finally block closes the connection it uses.
            drFillDriver.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQLLOCAL.Close()
        End Try

        Try
            ' Same steps as the Sanur block, but filtered to base 'Lembongan'.
            ObjKoneksiMySQLLOCAL.Close()
            Dim CMDFillDriver As New MySql.Data.MySqlClient.MySqlCommand("SELECT nama_driver FROM sysoffice_driver WHERE base='Lembongan'", ObjKoneksiMySQLLOCAL)
            Dim drFillDriver As MySql.Data.MySqlClient.MySqlDataReader

            ObjKoneksiMySQLLOCAL.Open()
            drFillDriver = CMDFillDriver.ExecuteReader

            While drFillDriver.Read
                DescDriverLembongan.Items.Add(drFillDriver.Item(0))
            End While


            drFillDriver.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQLLOCAL.Close()
        End Try
    End Sub

    Private Sub SimpleButton6_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton6.Click
        Dim sFile1 As New SaveFileDialog()

        With sFile1
            .Filter = "Excell Workbook (*.xlsx)|*.xlsx|Excell Workbook 97-2003 (*.xls)|*.xls"

            .FilterIndex = 0
            .RestoreDirectory = True

            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The format is chosen from the last character of the chosen file name:
                ' "report.xlsx" ends in "x" and gives XLSX, "report.xls" ends in "s" and gives
                ' XLS; a name ending in anything else writes no file.
                If sFile1.FileName.Substring(sFile1.FileName.Length - 1, 1) = "x" Then
                    DridDataPickupSanur.ExportToXlsx(sFile1.FileName)
                ElseIf sFile1.FileName.Substring(sFile1.FileName.Length - 1, 1) = "s" Then
                    DridDataPickupSanur.ExportToXls(sFile1.FileName)
                End If
            End If
        End With
    End Sub

    Private Sub btnInfoNominalDriver_Click(sender As System.Object, e As System.EventArgs) Handles btnInfoNominalDriver.Click
        Dim sFile1 As New SaveFileDialog()

        With sFile1
            .Filter = "Excell Workbook (*.xlsx)|*.xlsx|Excell Workbook 97-2003 (*.xls)|*.xls"

            .FilterIndex = 0
            .RestoreDirectory = True

            If .ShowDialog = Windows.Forms.DialogResult.OK Then

                ' Uses the same last-character rule as the Sanur export, but writes GridDataDrop.
                If sFile1.FileName.Substring(sFile1.FileName.Length - 1, 1) = "x" Then
                    GridDataDrop.ExportToXlsx(sFile1.FileName)
                ElseIf sFile1.FileName.Substring(sFile1.FileName.Length - 1, 1) = "s" Then
                    GridDataDrop.ExportToXls(sFile1.FileName)
                End If
            End If
        End With
    End Sub

    Sub IsiGridPickupAll()
        objDataSet = New DataSet
        ObjKoneksiMySQL.Close()

        ' Result may be Nothing, which is treated as an empty string; empty pieces between commas
        ' are dropped, so "'08:30',,'12:30'" yields two values.
        Dim timeValues As String() = If(Result, "").Split(New Char() {","c}, StringSplitOptions.RemoveEmptyEntries)
        ' One parameter name per time value, "@TimeDepart0", "@TimeDepart1" and so on, so each
        ' time is passed as a bound value instead of being pasted into the SQL text.
        Dim timeParams(timeValues.Length - 1) As String
        For i As Integer = 0 To timeValues.Length - 1
            timeParams(i) = "@TimeDepart" & i
        Next

        ' PickTime takes the pagi, siang or sore column of sysoffice_extra for the hotel's
        ' location according to the departure time, and any other time gives NULL. The Pax text
        ' adds WNI adults and children as "Local", so 2 foreign adults, 1 local adult, 1 local
        ' child, 0 foreign children and 1 baby give "2 Adult + 2 Local + 0 Chd + 1 Inf = 5". When
        ' no time values are given, the list becomes IN (NULL), which matches no row because a
        ' comparison with NULL is never true.
        sSql = "select aa.Agent, aa.TicketNumber, aa.DateDeparture, aa.Departure, aa.TimeDeparture, " &
               "CASE " &
"     when aa.TimeDeparture='08:30' then (select pagi from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " &
"     when aa.TimeDeparture='09:30' then (select pagi from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " &
"     when aa.TimeDeparture='12:30' then (select siang from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " &
"     when aa.TimeDeparture='13:30' then (select siang from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " &
"     when aa.TimeDeparture='16:00' then (select sore from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " &
"     when aa.TimeDeparture='17:00' then (select sore from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " &
" end as 'PickTime', " &
" aa.PassangerName,handphone, bb.str_lokasi , " &
"aa.PinPointPickupDep, " &
"      (SELECT CONCAT(numWNA_Adult,' Adult + ', numWNI_Adult + numWNI_Child,' Local + ',numWNA_Child,' Chd + ', NumBaby, ' Inf = ', numWNI_Adult + numWNI_Child + numWNA_Adult + numWNA_Child + NumBaby) AS 'Pax' FROM sysoffice_prebooking cc where cc.TicketNumber_Count=1 and  aa.TicketNumber = cc.TicketNumber limit 1) as jumlah, " &
"      DriverPinPointDep , str_link_lokasi, (select ff.harga from sysoffice_extra ff " &
"where ff.lokasi = bb.str_lokasi ) as 'Extra' , aa.Agent, aa.TicketNumber, aa.TipeTrip, (select ifnull(remark,'-') from sysoffice_remark_driver xy where xy.TicketNumber = aa.TicketNumber ) as 'Remark', " &
"(select nominal from sysoffice_driver_nominal xx where xx.tiket_nomer = aa.TicketNumber and xx.statusnya='PICKUP') as 'Nominal' " &
"from sysoffice_prebooking aa, sysoffice_hotels bb " &
"where PinPointPickupDep !='' " &
"  and PinPointPickupDep !='OT' " &
"and aa.PinPointPickupDep = bb.str_nama_hotel " &
"and aa.TicketNumber_Count =1 " &
"and aa.DateDeparture=@DateDepart " &
"and aa.TimeDeparture in (" & If(timeParams.Length = 0, "NULL", String.Join(",", timeParams)) & ") " &
" order by bb.str_lokasi"

        Dim adapterPickupAll As New MySql.Data.MySqlClient.MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        ' The date is bound as the text shown in the date editor, so it only matches DateDeparture
        ' when that text is in the format the column stores.
        adapterPickupAll.SelectCommand.Parameters.AddWithValue("@DateDepart", dtDateDepartFilter.Text)
        For i As Integer = 0 To timeValues.Length - 1
            ' Surrounding spaces and single or double quotes are trimmed, so " '08:30'" binds as
            ' 08:30.
            adapterPickupAll.SelectCommand.Parameters.AddWithValue(timeParams(i), timeValues(i).Trim(" "c, "'"c, """"c))
        Next
        objDataAdapter = adapterPickupAll
        ' With the connection closed, Fill opens it for the query and closes it again; the rows
        ' land in a table named "Data", which is table 0 of the new DataSet.
        objDataAdapter.Fill(objDataSet, "Data")

        GridDataPickupAll.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()

        ' Column layout is applied only after the new data source is bound.
        SetGridPickupAll()
    End Sub

    Sub IsiGridPickupSanur()
        objDataSet = New DataSet
        ObjKoneksiMySQL.Close()

        If ckPrebooking.Checked = True Then
            ' With ckPrebooking checked, the query ignores the date and time filters and keeps
            ' every booking on the three Sanur times (09:30, 13:30, 17:00); jumlah is then the
            ' number of prebooking rows sharing the ticket number, not a passenger breakdown.
            sSql = "select aa.Agent, aa.TicketNumber, aa.DateDeparture, aa.TimeDeparture, " &
                   "CASE " &
    "     when aa.TimeDeparture='09:30' then (select pagi from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " &
    "     when aa.TimeDeparture='13:30' then (select siang from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " &
    "     when aa.TimeDeparture='17:00' then (select sore from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " &
    " end as 'PickTime', " &
    " aa.PassangerName,handphone, bb.str_lokasi , " &
    "aa.PinPointPickupDep, " &
    "      (select count(*) from sysoffice_prebooking cc where aa.TicketNumber = cc.TicketNumber) as jumlah, " &
    "      DriverPinPointDep, str_link_lokasi, (select ff.harga from sysoffice_extra ff " &
    "where ff.lokasi = bb.str_lokasi ) as 'Extra' , aa.Agent, aa.TicketNumber, aa.TipeTrip, (select ifnull(remark,'-') from sysoffice_remark_driver xy where xy.TicketNumber = aa.TicketNumber) as 'Remark' from sysoffice_prebooking aa, sysoffice_hotels bb " &
    "where PinPointPickupDep !='' " &
    "  and PinPointPickupDep !='OT' " &
    "and aa.PinPointPickupDep = bb.str_nama_hotel " &
    "and aa.TicketNumber_Count =1 " &
    "and aa.TimeDeparture in ('09:30','13:30','17:00') " &
    "order by bb.str_lokasi"
        Else
            ' The unchecked query requires both the chosen date and time, and the time must also
            ' be one of 09:30, 13:30 or 17:00. Choosing "13:30" returns the 13:30 rows, while
            ' choosing "08:30" returns none.
            sSql = "select aa.Agent, aa.TicketNumber, aa.DateDeparture, aa.TimeDeparture, " &
                   "CASE " &
    "     when aa.TimeDeparture='09:30' then (select pagi from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " &
    "     when aa.TimeDeparture='13:30' then (select siang from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " &
    "     when aa.TimeDeparture='17:00' then (select sore from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " &
    " end as 'PickTime', " &
    " aa.PassangerName,handphone, bb.str_lokasi , " &
    "aa.PinPointPickupDep, " &
    "      (SELECT CONCAT(numWNA_Adult,' Adult + ', numWNI_Adult + numWNI_Child,' Local + ',numWNA_Child,' Chd + ', NumBaby, ' Inf = ', numWNI_Adult + numWNI_Child + numWNA_Adult + numWNA_Child + NumBaby) AS 'Pax' FROM sysoffice_prebooking cc where cc.TicketNumber_Count=1 and  aa.TicketNumber = cc.TicketNumber limit 1) as jumlah, " &
    "      DriverPinPointDep , str_link_lokasi, (select ff.harga from sysoffice_extra ff " &
    "where ff.lokasi = bb.str_lokasi ) as 'Extra' , aa.Agent, aa.TicketNumber, aa.TipeTrip, (select ifnull(remark,'-') from sysoffice_remark_driver xy where xy.TicketNumber = aa.TicketNumber ) as 'Remark' from sysoffice_prebooking aa, sysoffice_hotels bb " &
    "where PinPointPickupDep !='' " &
    "  and PinPointPickupDep !='OT' " &
    "and aa.PinPointPickupDep = bb.str_nama_hotel " &
    "and aa.TicketNumber_Count =1 " &
    "and aa.DateDeparture=@DateDepart " &
 "and aa.TimeDeparture=@TimeDepart " &
   "and aa.TimeDeparture in ('09:30','13:30','17:00') " &
    "order by bb.str_lokasi"
        End If


        Dim adapterPickupSanur As New MySql.Data.MySqlClient.MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        adapterPickupSanur.SelectCommand.Parameters.AddWithValue("@DateDepart", dtDateDepartFilter.Text)
        ' Both parameters are added in either branch; the checked query text contains no
        ' placeholders for them.
        adapterPickupSanur.SelectCommand.Parameters.AddWithValue("@TimeDepart", cmbTimeDepartFilter.Text)
        objDataAdapter = adapterPickupSanur
        objDataAdapter.Fill(objDataSet, "Data")

        ' The result is bound to DridDataPickupSanur, the same grid the Excel export button writes
        ' out.
        DridDataPickupSanur.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()

        SetGridPickupSanur()
    End Sub
    Sub IsiGridPickupLembongan()
        objDataSet = New DataSet
        ObjKoneksiMySQL.Close()

        If ckPrebooking.Checked = True Then
            ' With ckPrebooking checked, only the three Lembongan times (08:30, 12:30, 16:00)
            ' filter the rows, with no date or chosen-time condition and no ORDER BY, so row order
            ' is left to the server.
            sSql = "select aa.Agent, aa.TicketNumber, aa.DateDeparture, aa.TimeDeparture, " &
                   "CASE " &
    "     when aa.TimeDeparture='08:30' then (select pagi from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " &
    "     when aa.TimeDeparture='12:30' then (select siang from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " &
    "     when aa.TimeDeparture='16:00' then (select sore from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " &
    "  end as 'PickTime', " &
    " aa.PassangerName,handphone, bb.str_lokasi , " &
    "aa.PinPointPickupDep, " &
    "      (SELECT CONCAT(numWNA_Adult,' Adult + ', numWNI_Adult + numWNI_Child,' Local + ',numWNA_Child,' Chd + ', NumBaby, ' Inf = ', numWNI_Adult + numWNI_Child + numWNA_Adult + numWNA_Child + NumBaby) AS 'Pax' FROM sysoffice_prebooking cc where cc.TicketNumber_Count=1 and aa.TicketNumber = cc.TicketNumber) as jumlah, " &
    "      DriverPinPointDep, str_link_lokasi, (select ff.harga from sysoffice_extra ff " &
    "where ff.lokasi = bb.str_lokasi ) as 'Extra', aa.Agent, aa.TicketNumber, aa.TipeTrip, (select ifnull(remark,'-') from sysoffice_remark_driver xy where xy.TicketNumber = aa.TicketNumber) as 'Remark' from sysoffice_prebooking aa, sysoffice_hotels bb " &
    "where PinPointPickupDep !='' " &
    "  and PinPointPickupDep !='OT' " &
    "and aa.PinPointPickupDep = bb.str_nama_hotel " &
    "and aa.TicketNumber_Count =1 " &
    "and aa.TimeDeparture in ('08:30','12:30','16:00')"
        Else
            ' The unchecked Pax text leaves out WNI counts, so 2 foreign adults, 0 foreign
            ' children and 1 baby give "2 Adult + 0 Chd + 1 Inf = 3" whatever local passengers the
            ' booking has. Rows need the chosen date and time, and the time must be one of the
            ' three Lembongan times.
            sSql = "select aa.Agent, aa.TicketNumber, aa.DateDeparture, aa.TimeDeparture, " &
                   "CASE " &
    "     when aa.TimeDeparture='08:30' then (select pagi from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " &
    "     when aa.TimeDeparture='12:30' then (select siang from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " &
    "     when aa.TimeDeparture='16:00' then (select sore from sysoffice_extra ee where ee.lokasi = bb.str_lokasi) " &
    "  end as 'PickTime', " &
    " aa.PassangerName,handphone, bb.str_lokasi , " &
    "aa.PinPointPickupDep, " &
    "      (SELECT CONCAT(numWNA_Adult,' Adult + ',numWNA_Child,' Chd + ', NumBaby, ' Inf = ', numWNA_Adult + numWNA_Child + NumBaby) AS 'Pax' FROM sysoffice_prebooking cc where cc.TicketNumber_Count=1 and aa.TicketNumber = cc.TicketNumber) as jumlah, " &
    "      DriverPinPointDep , str_link_lokasi, (select ff.harga from sysoffice_extra ff " &
    "where ff.lokasi = bb.str_lokasi ) as 'Extra', aa.Agent, aa.TicketNumber, aa.TipeTrip, (select ifnull(remark,'-') from sysoffice_remark_driver xy where xy.TicketNumber = aa.TicketNumber) as 'Remark' from sysoffice_prebooking aa, sysoffice_hotels bb " &
    "where PinPointPickupDep !='' " &
    "  and PinPointPickupDep !='OT' " &
    "and aa.PinPointPickupDep = bb.str_nama_hotel " &
    "and aa.TicketNumber_Count =1 " &
    "and aa.DateDeparture=@DateDepart " &
     "and aa.TimeDeparture=@TimeDepart " &
    "and aa.TimeDeparture in ('08:30','12:30','16:00')"
        End If


        Dim adapterPickupLembongan As New MySql.Data.MySqlClient.MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        adapterPickupLembongan.SelectCommand.Parameters.AddWithValue("@DateDepart", dtDateDepartFilter.Text)
        adapterPickupLembongan.SelectCommand.Parameters.AddWithValue("@TimeDepart", cmbTimeDepartFilter.Text)
        objDataAdapter = adapterPickupLembongan
        objDataAdapter.Fill(objDataSet, "Data")

        ' The rows are bound to the Lembongan grid, and the shared objDataSet and objDataAdapter
        ' now refer to this query until another fill replaces them.
        DridDataPickupLembongan.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()

        SetGridPickupLembongan()
    End Sub

End Class
