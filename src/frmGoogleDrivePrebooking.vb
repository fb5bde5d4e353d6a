' Exports passenger and cargo listings from MySQL into Excel workbooks, one workbook per departure
' time and one worksheet per day of the chosen month. The button handler walks six fixed times and
' calls ProsesJadiinFileExcel for each. That method starts Excel, adds sheets numbered 1 to 31,
' and calls SettingHeadernya and then FillIsiData on each sheet. FillIsiData writes checked-in
' passengers, then prebooked passengers, then cargo, and ends with passenger counts. The
' form-level StringBulan and Jum_ counters carry state between these calls, so FillIsiData must
' run before a workbook is saved.
Imports MySql.Data.MySqlClient
Public Class frmGoogleDrivePrebooking
    ''' <summary>
    ''' Day count for the month picked at load, set from the fixed table in the load handler where
    ''' February is 28.
    ''' </summary>
    Dim HariDalamSatuBulan As Integer = 0
    ''' <summary>
    ''' Two-digit month text such as "03". It is set at load from today's month and set again by
    ''' FillIsiData from cmbBulan, and both the query dates and the saved file name read it.
    ''' </summary>
    Dim StringBulan As String = ""

    ''' <summary>
    ''' Running passenger counts for one day's sheet. FillIsiData zeroes them and adds only rows
    ''' from the checked-in query, so prebooked rows that are not yet checked in do not count.
    ''' </summary>
    Dim Jum_WNAAdult As Integer
    Dim Jum_Local As Integer
    Dim Jum_CHild As Integer
    Dim Jum_FOC As Integer
    Dim Jum_Guide As Integer
    Dim Jum_Infant As Integer
    Private Sub frmGoogleDrivePrebooking_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Today.Month is an Integer converted to text here, so the Case labels compare strings
        ' such as "3" with no leading zero.
        Dim BulanSkrg As String = Today.Month
        Dim IdxBln As Integer
        ' Each case gives the zero-based combo index and the padded month text; for March, "3"
        ' gives IdxBln 2 and StringBulan "03".
        Select Case BulanSkrg
            Case "1"
                IdxBln = 0
                StringBulan = "01"

            Case "2"
                IdxBln = 1
                StringBulan = "02"

            Case "3"
                IdxBln = 2
                StringBulan = "03"

            Case "4"
                IdxBln = 3
                StringBulan = "04"

            Case "5"
                IdxBln = 4
                StringBulan = "05"

            Case "6"
                IdxBln = 5
                StringBulan = "06"

            Case "7"
                IdxBln = 6
                StringBulan = "07"

            Case "8"
                IdxBln = 7
                StringBulan = "08"

            Case "9"
                IdxBln = 8
                StringBulan = "09"

            Case "10"
                IdxBln = 9
                StringBulan = "10"

            Case "11"
                IdxBln = 10
                StringBulan = "11"


            Case "12"
                IdxBln = 11
                StringBulan = "12"
        End Select

        ' This assumes cmbBulan lists the twelve months in calendar order from index 0. The year
        ' box defaults to the current year as four digits.
        cmbBulan.SelectedIndex = IdxBln
        cmbTahun.Text = Format(Now(), "yyyy")
        If cmbBulan.SelectedIndex = 0 Then
            HariDalamSatuBulan = 31
        ElseIf cmbBulan.SelectedIndex = 1 Then
            HariDalamSatuBulan = 28
        ElseIf cmbBulan.SelectedIndex = 2 Then
            HariDalamSatuBulan = 31
        ElseIf cmbBulan.SelectedIndex = 3 Then
            HariDalamSatuBulan = 30
        ElseIf cmbBulan.SelectedIndex = 4 Then
            HariDalamSatuBulan = 31
        ElseIf cmbBulan.SelectedIndex = 5 Then
            HariDalamSatuBulan = 30
        ElseIf cmbBulan.SelectedIndex = 6 Then
            HariDalamSatuBulan = 31
        ElseIf cmbBulan.SelectedIndex = 7 Then
            HariDalamSatuBulan = 31
        ElseIf cmbBulan.SelectedIndex = 8 Then
            HariDalamSatuBulan = 30
        ElseIf cmbBulan.SelectedIndex = 9 Then
            HariDalamSatuBulan = 31
        ElseIf cmbBulan.SelectedIndex = 10 Then
            HariDalamSatuBulan = 30
        ElseIf cmbBulan.SelectedIndex = 11 Then
            HariDalamSatuBulan = 31
        End If
    End Sub

    ''' <summary>
    ''' Sets widths, bold and fill for columns A to Y and writes the 25 titles in row 1. The titles
    ''' follow the order in which FillIsiData writes reader fields, so changing one side means
    ''' changing the other.
    ''' </summary>
    Sub SettingHeadernya(ByVal a As Microsoft.Office.Interop.Excel.Worksheet)
        a.Columns("A1").ColumnWidth = 13
        a.Columns("B1").ColumnWidth = 14
        a.Columns("C1").ColumnWidth = 40
        a.Columns("D1").ColumnWidth = 12
        a.Columns("E1").ColumnWidth = 12
        a.Columns("F1").ColumnWidth = 12
        a.Columns("G1").ColumnWidth = 12
        a.Columns("H1").ColumnWidth = 12
        a.Columns("I1").ColumnWidth = 12
        a.Columns("J1").ColumnWidth = 17
        a.Columns("K1").ColumnWidth = 14
        a.Columns("L1").ColumnWidth = 40
        a.Columns("M1").ColumnWidth = 14
        a.Columns("N1").ColumnWidth = 35
        a.Columns("O1").ColumnWidth = 14
        a.Columns("P1").ColumnWidth = 25
        a.Columns("Q1").ColumnWidth = 25
        a.Columns("R1").ColumnWidth = 13
        a.Columns("S1").ColumnWidth = 13
        a.Columns("T1").ColumnWidth = 13
        a.Columns("U1").ColumnWidth = 13
        a.Columns("V1").ColumnWidth = 13
        a.Columns("W1").ColumnWidth = 20
        a.Columns("X1").ColumnWidth = 70
        a.Columns("Y1").ColumnWidth = 16

        a.Columns("A1").Font.Bold = True
        a.Columns("B1").Font.Bold = True
        a.Columns("C1").Font.Bold = True
        a.Columns("D1").Font.Bold = True
        a.Columns("E1").Font.Bold = True
        a.Columns("F1").Font.Bold = True
        a.Columns("G1").Font.Bold = True
        a.Columns("H1").Font.Bold = True
        a.Columns("I1").Font.Bold = True
        a.Columns("J1").Font.Bold = True
        a.Columns("K1").Font.Bold = True
        a.Columns("L1").Font.Bold = True
        a.Columns("M1").Font.Bold = True
        a.Columns("N1").Font.Bold = True
        a.Columns("O1").Font.Bold = True
        a.Columns("P1").Font.Bold = True
        a.Columns("Q1").Font.Bold = True
        a.Columns("R1").Font.Bold = True
        a.Columns("S1").Font.Bold = True
        a.Columns("T1").Font.Bold = True
        a.Columns("U1").Font.Bold = True
        a.Columns("V1").Font.Bold = True
        a.Columns("W1").Font.Bold = True
        a.Columns("X1").Font.Bold = True
        a.Columns("Y1").Font.Bold = True
        a.Columns("A1:Y1").Font.Size = 12

        a.Columns("A1:Y1").Interior.Color = Color.FromArgb(255, 204, 51)
        ' FillIsiData starts at row 2 under these titles and fills the same 25 columns, using
        ' column 25 for its own status text.
        a.Cells(1, 1) = "Booking Date"
        a.Cells(1, 2) = "Ticket Number"
        a.Cells(1, 3) = "Passenger Name"
        a.Cells(1, 4) = "WNA (Asing)"
        a.Cells(1, 5) = "WNI (Local)"
        a.Cells(1, 6) = "Child"
        a.Cells(1, 7) = "FOC"
        a.Cells(1, 8) = "Guide"
        a.Cells(1, 9) = "Infant"
        a.Cells(1, 10) = "Type Trip"
        a.Cells(1, 11) = "Nationality"
        a.Cells(1, 12) = "Pickup Point"
        a.Cells(1, 13) = "Driver Pickup"
        a.Cells(1, 14) = "Dropoff Point"
        a.Cells(1, 15) = "Driver Drop"
        a.Cells(1, 16) = "Agent"
        a.Cells(1, 17) = "Booked By"
        a.Cells(1, 18) = "Grand Total"
        a.Cells(1, 19) = "Cash (Rp)"
        a.Cells(1, 20) = "Card"
        a.Cells(1, 21) = "Account / Vcr"
        a.Cells(1, 22) = "Nominal Extra"
        a.Cells(1, 23) = "Server ID"
        a.Cells(1, 24) = "Remark"
        a.Cells(1, 25) = "Status"

    End Sub

    ''' <summary>
    ''' Writes one day's listing into sheet a. tanggal is the day of the month and Jam is matched
    ''' against the departure time, and the date comes from cmbTahun, cmbBulan and tanggal.
    ''' </summary>
    Sub FillIsiData(ByVal a As Microsoft.Office.Interop.Excel.Worksheet, ByVal tanggal As Integer, ByVal Jam As String)
        Dim Hari As String = ""
        Dim BarisKe As Integer
        ' Pads the day to two digits so the date text reads year-month-day. For example, 7 gives
        ' "07", while 10 and above are converted as they are, so 15 gives "15".
        If tanggal = 1 Then
            Hari = "01"
        ElseIf tanggal = 2 Then
            Hari = "02"
        ElseIf tanggal = 3 Then
            Hari = "03"
        ElseIf tanggal = 4 Then
            Hari = "04"
        ElseIf tanggal = 5 Then
            Hari = "05"
        ElseIf tanggal = 6 Then
            Hari = "06"
        ElseIf tanggal = 7 Then
            Hari = "07"
        ElseIf tanggal = 8 Then
            Hari = "08"
        ElseIf tanggal = 9 Then
            Hari = "09"
        Else
            Hari = tanggal
        End If
        ' Row 1 holds the header, so data starts at row 2.
        BarisKe = 2

        ' The counters are reset on every call so that each day's totals start from zero.
        Jum_WNAAdult = 0
        Jum_Local = 0
        Jum_CHild = 0
        Jum_FOC = 0
        Jum_Guide = 0
        Jum_Infant = 0

        Try
            ' Reads only check-in rows with TicketNumber_Count equal to 1. The 21st field is the
            ' fixed text 'ket vcr', so column 21 gets that literal for every row.
            sSql = "select BookingDate, TicketNumber, PassangerName, numWNA_Adult, numWNI_Adult, (numWNI_Child + numWNA_Child) as 'Chd',numFOC,numGuide, NumBaby, TipeTrip, Nationality, PinPointPickupDep, DriverPinPointDep,  DropOffDep,DriverDropOffDep, Agent, BookedBy, GrandTotal, TotalHargaTIket, nominal_DP_BCA, 'ket vcr' as 'ket', TotalHargaExtra, ServerID, remark from sysoffice_checkin where DateDeparture=@tanggal and TicketNumber_Count=1 and TimeDeparture=@jam"
            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            ' The date is built as year-month-day text, for example cmbTahun "2024", StringBulan
            ' "03" and Hari "07" give "2024-03-07". StringBulan follows the month selected in cmbBulan.
            StringBulan = (cmbBulan.SelectedIndex + 1).ToString("00")
            cmd.Parameters.AddWithValue("@tanggal", cmbTahun.Text & "-" & StringBulan & "-" & Hari)
            cmd.Parameters.AddWithValue("@jam", Jam)
            ' The connection opens per query and closes in Finally. A failing query shows its
            ' message and the method goes on to the next block with the rows already written.
            ObjKoneksiMySQL.Open()
            Dim r As MySqlDataReader
            r = cmd.ExecuteReader
            Do While r.Read
                ' Reader fields 0 to 23 go to columns 1 to 24 in select order, and column 25 is
                ' the status.
                a.Cells(BarisKe, 1) = r(0)
                a.Cells(BarisKe, 2) = r(1)
                a.Cells(BarisKe, 3) = r(2)
                a.Cells(BarisKe, 4) = r(3)
                a.Cells(BarisKe, 5) = r(4)
                a.Cells(BarisKe, 6) = r(5)
                a.Cells(BarisKe, 7) = r(6)
                a.Cells(BarisKe, 8) = r(7)
                a.Cells(BarisKe, 9) = r(8)
                a.Cells(BarisKe, 10) = r(9)
                a.Cells(BarisKe, 11) = r(10)
                a.Cells(BarisKe, 12) = r(11)
                a.Cells(BarisKe, 13) = r(12)
                a.Cells(BarisKe, 14) = r(13)
                a.Cells(BarisKe, 15) = r(14)
                a.Cells(BarisKe, 16) = r(15)
                a.Cells(BarisKe, 17) = r(16)
                a.Cells(BarisKe, 18) = r(17)
                a.Cells(BarisKe, 19) = r(18)
                a.Cells(BarisKe, 20) = r(19)
                a.Cells(BarisKe, 21) = r(20)
                a.Cells(BarisKe, 22) = r(21)
                a.Cells(BarisKe, 23) = r(22)
                a.Cells(BarisKe, 24) = r(23)
                a.Cells(BarisKe, 25) = "Sudah Check-In"
                BarisKe = BarisKe + 1

                'Untuk Penckah Total
                Jum_WNAAdult = Jum_WNAAdult + r("numWNA_Adult")
                Jum_Local = Jum_Local + r("numWNI_Adult")
                Jum_CHild = Jum_CHild + r("Chd")
                Jum_FOC = Jum_FOC + r("numFOC")
                Jum_Guide = Jum_Guide + r("numGuide")
                Jum_Infant = Jum_Infant + r("NumBaby")

            Loop
            r.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        Try
            ' Prebookings for the same date and time, leaving out any TicketNumber that appears as
            ' srcServer in sysoffice_checkin. StringBulan was already set by the first block.
            sSql = "select BookingDate, TicketNumber, PassangerName, numWNA_Adult, numWNI_Adult, (numWNI_Child + numWNA_Child) as 'Chd',numFOC,numGuide, NumBaby, TipeTrip, Nationality, PinPointPickupDep, DriverPinPointDep,  DropOffDep,DriverDropOffDep, Agent, BookedBy, GrandTotal, TotalHargaTIket, nominal_DP_BCA, 'ket vcr' as 'ket', TotalHargaExtra, ServerID, remark from sysoffice_prebooking where DateDeparture=@tanggal and TicketNumber_Count=1 and TimeDeparture=@jam and TicketNumber not in (select srcServer from sysoffice_checkin)"
            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@tanggal", cmbTahun.Text & "-" & StringBulan & "-" & Hari)
            cmd.Parameters.AddWithValue("@jam", Jam)
            ObjKoneksiMySQL.Open()
            Dim r As MySqlDataReader
            r = cmd.ExecuteReader
            Do While r.Read
                ' BarisKe carries on from the checked-in rows, so these rows follow them directly.
                a.Cells(BarisKe, 1) = r(0)
                a.Cells(BarisKe, 2) = r(1)
                a.Cells(BarisKe, 3) = r(2)
                a.Cells(BarisKe, 4) = r(3)
                a.Cells(BarisKe, 5) = r(4)
                a.Cells(BarisKe, 6) = r(5)
                a.Cells(BarisKe, 7) = r(6)
                a.Cells(BarisKe, 8) = r(7)
                a.Cells(BarisKe, 9) = r(8)
                a.Cells(BarisKe, 10) = r(9)
                a.Cells(BarisKe, 11) = r(10)
                a.Cells(BarisKe, 12) = r(11)
                a.Cells(BarisKe, 13) = r(12)
                a.Cells(BarisKe, 14) = r(13)
                a.Cells(BarisKe, 15) = r(14)
                a.Cells(BarisKe, 16) = r(15)
                a.Cells(BarisKe, 17) = r(16)
                a.Cells(BarisKe, 18) = r(17)
                a.Cells(BarisKe, 19) = r(18)
                a.Cells(BarisKe, 20) = r(19)
                a.Cells(BarisKe, 21) = r(20)
                a.Cells(BarisKe, 22) = r(21)
                a.Cells(BarisKe, 23) = r(22)
                a.Cells(BarisKe, 24) = r(23)
                a.Cells(BarisKe, 25) = "Belum Check-In"
                BarisKe = BarisKe + 1
            Loop
            r.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        'Paket Cargo
        BarisKe = BarisKe + 3
        a.Cells(BarisKe, 2) = "Item Cargo"
        a.Cells(BarisKe, 3) = "Jumlah"
        a.Cells(BarisKe, 10) = "Pengirim"
        a.Cells(BarisKe, 11) = "Penerima"
        a.Cells(BarisKe, 14) = "Payment Type"
        a.Cells(BarisKe, 15) = "Nominal"
        a.Cells(BarisKe, 16) = "Remark"
        BarisKe = BarisKe + 1

        Try
            ' Joins each sysoffice_cargoonly row to its detail rows by id_cargo = id, so a
            ' shipment with several items fills several rows. Time is matched here rather than
            ' TimeDeparture.
            sSql = "select bb.NamaItem, bb.qtyCargo, aa.Pengirim, aa.Penerima, aa.PaymentType, aa.GrandTotal, aa.remark from sysoffice_cargoonly aa, sysoffice_cargoonly_detail bb where(aa.id_cargo = bb.id) and aa.DateDeparture = @tanggal and aa.Time=@jam"
            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@tanggal", cmbTahun.Text & "-" & StringBulan & "-" & Hari)
            cmd.Parameters.AddWithValue("@jam", Jam)
            ObjKoneksiMySQL.Open()
            Dim r As MySqlDataReader
            r = cmd.ExecuteReader
            Do While r.Read
                ' Cargo fields reuse passenger columns 2, 3, 10, 11, 14, 15 and 16 under the
                ' labels written above.
                a.Cells(BarisKe, 2) = r(0)
                a.Cells(BarisKe, 3) = r(1)
                a.Cells(BarisKe, 10) = r(2)
                a.Cells(BarisKe, 11) = r(3)
                a.Cells(BarisKe, 14) = r(4)
                a.Cells(BarisKe, 15) = r(5)
                a.Cells(BarisKe, 16) = r(6)
                BarisKe = BarisKe + 1
            Loop
            r.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        'Untuk Total Jumlah Per hari
        BarisKe = BarisKe + 2
        a.Cells(BarisKe, 4) = "WNA (Asing)"
        a.Cells(BarisKe, 5) = "WNI (Local)"
        a.Cells(BarisKe, 6) = "Child"
        a.Cells(BarisKe, 7) = "FOC"
        a.Cells(BarisKe, 8) = "Guide"
        a.Cells(BarisKe, 9) = "Infant"

        BarisKe = BarisKe + 1
        a.Cells(BarisKe, 4) = Jum_WNAAdult
        a.Cells(BarisKe, 5) = Jum_Local
        a.Cells(BarisKe, 6) = Jum_CHild
        a.Cells(BarisKe, 7) = Jum_FOC
        a.Cells(BarisKe, 8) = Jum_Guide
        a.Cells(BarisKe, 9) = Jum_Infant
        a.Cells(BarisKe + 1, 4) = "TOTAL"
        ' Sums five counts and leaves Jum_Infant out. For example, 3 WNA, 2 WNI, 1 child, 0 FOC
        ' and 1 guide give 7 whatever the infant count.
        a.Cells(BarisKe + 1, 5) = Jum_WNAAdult + Jum_Local + Jum_CHild + Jum_FOC + Jum_Guide
    End Sub

    ''' <summary>
    ''' Builds one workbook for each departure time in turn. lblKeterangan is refreshed by hand
    ''' because the loop runs on the UI thread, and the form would otherwise not repaint until every
    ''' file is done.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Dim ArrJam(6) As String
        ArrJam(0) = "08:30"
        ArrJam(1) = "09:30"
        ArrJam(2) = "12:30"
        ArrJam(3) = "13:30"
        ArrJam(4) = "16:00"
        ArrJam(5) = "17:00"

        ' Reads the six filled entries, 0 to 5.
        For a = 0 To 5
            lblKeterangan.Text = "Sedeng proses untuk jam : " & ArrJam(a)
            lblKeterangan.Refresh()
            ProsesJadiinFileExcel(ArrJam(a))
        Next

    End Sub

    ''' <summary>
    ''' Starts a separate Excel instance for one departure time, fills a new workbook with day
    ''' sheets, saves it to drive E and quits Excel.
    ''' </summary>
    Sub ProsesJadiinFileExcel(ByVal JamLooping As String)

        ' The bar moves one step per day sheet, so a Maximum of 31 matches the fixed sheet loop.
        pgGooglrDrive.Minimum = 0
        pgGooglrDrive.Maximum = 31
        pgGooglrDrive.Value = 0

        Dim myWorkbook As Microsoft.Office.Interop.Excel.Workbook

        Dim excel = New Microsoft.Office.Interop.Excel.Application()
        ' A second export of the same month saves over the same file without asking.
        excel.DisplayAlerts = False
        ' myWorkbook only receives a copy of the day 1 sheet and is closed without saving at the
        ' end.
        myWorkbook = excel.Workbooks.Add

        ' Runs once, so each call saves one workbook unless an error ends it early.
        For b = 1 To 1
            Dim excelworkBook1 = excel.Workbooks.Add
            Dim excelSheets1 As Microsoft.Office.Interop.Excel.Worksheet
            ' Makes 31 sheets whatever the selected month.
            For a = 1 To 31
                Try
                    ' Each sheet is added after the current last one, so the day sheets appear as
                    ' 1, 2, 3 after the sheets a new workbook starts with.
                    excelSheets1 = excelworkBook1.Sheets.Add(, excelworkBook1.Sheets(excelworkBook1.Sheets.Count))
                    excelSheets1.Name = a

                    SettingHeadernya(excelSheets1)
                    FillIsiData(excelSheets1, a, (JamLooping))
                    If a = 1 Then
                        excelSheets1.Copy(, myWorkbook.Sheets(myWorkbook.Sheets.Count))
                    End If

                    pgGooglrDrive.Value = pgGooglrDrive.Value + 1
                Catch
                    excelSheets1 = Nothing
                    excelworkBook1.Close()
                    excelworkBook1 = Nothing
                    myWorkbook.Close(False)
                    excel.Quit()
                    excel = Nothing
                    Console.WriteLine("error")
                    Return
                End Try

            Next
            excelSheets1 = Nothing

            ' StringBulan was last set by FillIsiData from cmbBulan, so the file's month matches
            ' the data. CDate parses text such as "2024-03-01", and "MMMM" later gives the month
            ' name in the current culture.
            Dim tglSimpan As DateTime = CDate(cmbTahun.Text & "-" & StringBulan & "-01")
            ' The colon is stripped because Windows file names cannot contain it, so "08:30"
            ' becomes "E:\0830 <month> - <year>.xlsx". Month and year come from cmbBulan and
            ' cmbTahun, so running again for the same month overwrites the same
            ' name.
            excelworkBook1.SaveAs("E:\" & Replace(JamLooping, ":", "") & " " & tglSimpan.ToString("MMMM") & " - " & tglSimpan.ToString("yyyy") & ".xlsx")
            excelworkBook1.Close()

            excelworkBook1 = Nothing
        Next

        ' Quitting here ends this call's Excel instance, and the next departure time starts a new
        ' one.
        myWorkbook.Close(False)
        excel.Quit()
        excel = Nothing

    End Sub

End Class
