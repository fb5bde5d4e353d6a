''' <summary>
''' Rebuilds nett summary rows from sysoffice_pendapatan for each day of a fixed range, and advances
''' a progress bar once per day. The click handler walks each day and each of twelve departure
''' labels (six plain times and six Transfer variants), calling HitungNett for each pair. HitungNett
''' sums that day's rows for the label into one row. It then replaces the row for that date and
''' label in the label's own table and logs the run in persentation_log. The load handler sizes the
''' progress bar to the day count the click loop covers.
''' </summary>
Public Class frmUpdateNett

    Private Sub frmUpdateNett_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim IntHari As Integer = 0
        Dim DtTglAwal As DateTime = DateTime.Parse("2022-06-01")
        Dim DtTglAkhir As DateTime = DateTime.Parse("2022-06-11")

        ' DateDiff counts 10 days between these dates, but the click loop processes both ends, 11
        ' days, so one is added to match the days processed.
        IntHari = DateDiff(DateInterval.Day, DtTglAwal, DtTglAkhir) + 1

        pgLoading.Minimum = 0
        pgLoading.Maximum = IntHari
        pgLoading.Value = 0
    End Sub

    ''' <summary>
    ''' jam must be one of the twelve labels below, because it alone selects the target table
    ''' through NamaTabel.
    ''' </summary>
    Public Sub HitungNett(ByVal tanggal As String, ByVal jam As String)
        Dim NamaTabel As String = ""
        If jam = "08:30" Then
            NamaTabel = "persentation_nett0830"
        ElseIf jam = "08:30 Transfer" Then
            NamaTabel = "persentation_nett0830transfer"
        ElseIf jam = "09:30" Then
            NamaTabel = "persentation_nett0930"
        ElseIf jam = "09:30 Transfer" Then
            NamaTabel = "persentation_nett0930transfer"
        ElseIf jam = "12:30" Then
            NamaTabel = "persentation_nett1230"
        ElseIf jam = "12:30 Transfer" Then
            NamaTabel = "persentation_nett1230transfer"
        ElseIf jam = "13:30" Then
            NamaTabel = "persentation_nett1330"
        ElseIf jam = "13:30 Transfer" Then
            NamaTabel = "persentation_nett1330transfer"
        ElseIf jam = "16:00" Then
            NamaTabel = "persentation_nett1600"
        ElseIf jam = "16:00 Transfer" Then
            NamaTabel = "persentation_nett1600transfer"
        ElseIf jam = "17:00" Then
            NamaTabel = "persentation_nett1700"
        ElseIf jam = "17:00 Transfer" Then
            NamaTabel = "persentation_nett1700transfer"
        End If
        ' Sums each column over rows matching the exact label and date. total adds the four
        ' passenger counts plus foc and guide but leaves out infant and cargo: for example,
        ' 3+1+2+0+1+1 gives 8.
        sSql = "SELECT  aa.depart_date AS depart_date, " &
           " aa.depart_time AS depart_time, " &
           " SUM(aa.nominal_total_price) AS nominal_total_price, " &
           " SUM(aa.wna_adult) AS wna_adult, " &
           " SUM(aa.wna_child) AS wna_child, " &
           "SUM(aa.wni_adult) AS wni_adult, " &
           "SUM(aa.wni_child) AS wni_child, " &
           "SUM(aa.foc) AS foc, " &
           "SUM(aa.guide) AS guide, " &
           "SUM(aa.infant) AS infant, " &
           "SUM(aa.cargo) AS cargo, " &
           "SUM(aa.wna_adult + aa.wna_child + aa.wni_adult + aa.wni_child + aa.foc + aa.guide) AS total " &
           " FROM " &
           " sysoffice_pendapatan aa " &
           " WHERE " &
           " aa.depart_time = @jam and aa.depart_date=@tanggal " &
           " GROUP BY aa.depart_date , aa.depart_time"
        Dim m_Perintah As MySql.Data.MySqlClient.MySqlCommand
        Dim m_Reader As MySql.Data.MySqlClient.MySqlDataReader
        Dim SSqlDetail As String = ""
        Try
            m_Perintah = New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL)
            m_Perintah.Parameters.AddWithValue("@jam", jam)
            m_Perintah.Parameters.AddWithValue("@tanggal", tanggal)
            ObjKoneksiMySQL.Open()
            m_Reader = m_Perintah.ExecuteReader
            ' Grouping on both filtered columns yields at most one row, so a single Read is
            ' enough. m_Reader(1) through m_Reader(11) are depart_time through total, and tanggal
            ' stands in for depart_date.
            If m_Reader.Read Then
                SSqlDetail = "insert into " & NamaTabel & " values ('','" & tanggal & "','" & m_Reader(1) & "','" & m_Reader(2) & "','" & m_Reader(3) & "','" & m_Reader(4) & "','" & m_Reader(5) & "','" & m_Reader(6) & "','" & m_Reader(7) & "','" & m_Reader(8) & "','" & m_Reader(9) & "','" & m_Reader(10) & "','" & m_Reader(11) & "')"
            Else
                ' With no matching bookings, a row is still written, holding the date and label
                ' with empty figures.
                SSqlDetail = "insert into " & NamaTabel & " values ('','" & tanggal & "','" & jam & "','','','','','','','','','','')"
            End If
            m_Reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            ' A read failure returns before the delete, so the existing summary row stays, and
            ' Finally still closes the connection.
            Exit Sub
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        ' Deleting first makes a rerun replace the row for this date and label instead of adding a
        ' second one.
        sSql = "delete from " & NamaTabel & " where depart_date='" & tanggal & "' and depart_time='" & jam & "'"
        Call EksekusiQuery(sSql)

        Call EksekusiQuery(SSqlDetail)

        ' Adds one log entry per date and label, timestamped by the database server's now().
        Call EksekusiQuery("insert into persentation_log values ('','" & jam & "',now(),'Proses Laporan Nett Tanggal " & tanggal & " Jam " & jam & "')")

    End Sub

    Private Sub btnHitung_Click(sender As Object, e As EventArgs) Handles btnHitung.Click
        ' Dim IdxTime(11) gives indices 0 to 11, which is twelve labels, one for each branch in
        ' HitungNett.
        Dim IdxTime(11) As String
        IdxTime(0) = "08:30" : IdxTime(1) = "09:30" : IdxTime(2) = "12:30" : IdxTime(3) = "13:30" : IdxTime(4) = "16:00" : IdxTime(5) = "17:00"
        IdxTime(6) = "08:30 Transfer" : IdxTime(7) = "09:30 Transfer" : IdxTime(8) = "12:30 Transfer" : IdxTime(9) = "13:30 Transfer" : IdxTime(10) = "16:00 Transfer" : IdxTime(11) = "17:00 Transfer"

        Dim DtTglAwal As Date = CDate("2022-06-01")
        Dim DtTglAkhir As Date = CDate("2022-06-11")

        Dim dtGlobalProses As Date

        dtGlobalProses = DtTglAwal
        pgLoading.Value = 0
        Dim loop1 As Integer = 0
        While dtGlobalProses <= DtTglAkhir
            For loop1 = 0 To 11
                ' Each day goes in as a yyyy-MM-dd string, the same text used by the query
                ' parameter, the delete and the inserted row.
                Call HitungNett(dtGlobalProses.ToString("yyyy-MM-dd"), IdxTime(loop1))
            Next
            ' Because the while test uses <=, both end days are processed, and the bar reaches
            ' Maximum on the final day.
            dtGlobalProses = dtGlobalProses.AddDays(1)
            ' Stops Value from being pushed past Maximum.
            If pgLoading.Value < pgLoading.Maximum Then
                pgLoading.Value = pgLoading.Value + 1
                pgLoading.Refresh()
            End If
        End While
    End Sub

End Class
