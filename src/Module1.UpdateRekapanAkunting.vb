' Rebuilds one agent's receivable and commission recap row for the month taken from TglTransaksi.
' First it refreshes the agent's rows in the staging table sysoffice_pendapatan_piutang from
' sysoffice_pendapatan. Then it deletes and re-inserts the agent's row in calvator_piutang_2021,
' keyed by month name and year. For three windows relative to that month (the month two back and
' everything before it, the previous month, and the current month), it sums invoice and fee
' amounts and current-month payments and writes each total with its own UPDATE. Derived columns
' are computed in SQL from columns already stored, so each derived UPDATE has to run after the
' columns it reads are written.
Imports MySql.Data.MySqlClient

Partial Module Module1

    ''' <summary>
    ''' TglTransaksi is read by position: the year from characters 1 to 4 and the month from
    ''' characters 6 and 7, which fits text shaped like yyyy-MM-dd. Nothing is returned; the result
    ''' is the rewritten staging rows and the rewritten recap row in the database.
    ''' </summary>
    Public Sub UpdateRekapanAkunting(ByVal NamaAgent As String, TglTransaksi As String)

        ' Kept as text here so it can be swapped for a month name below. The numeric month is
        ' parsed again separately for the date arithmetic.
        Dim Periode As String = Mid(TglTransaksi, 6, 2)

        ' The spelled name, not the number, goes into periode_bulan and into every WHERE that
        ' finds this agent's row. Changing a spelling means rows already written under the old
        ' name are no longer matched by the delete further down. Any two characters outside 01 to
        ' 12 are left as they are.
        If Periode = "01" Then
            Periode = "Januari"
        ElseIf Periode = "02" Then
            Periode = "Pebruari"
        ElseIf Periode = "03" Then
            Periode = "Maret"
        ElseIf Periode = "04" Then
            Periode = "April"
        ElseIf Periode = "05" Then
            Periode = "Mei"
        ElseIf Periode = "06" Then
            Periode = "Juni"
        ElseIf Periode = "07" Then
            Periode = "Juli"
        ElseIf Periode = "08" Then
            Periode = "Agustus"
        ElseIf Periode = "09" Then
            Periode = "September"
        ElseIf Periode = "10" Then
            Periode = "Oktober"
        ElseIf Periode = "11" Then
            Periode = "Nopember"
        ElseIf Periode = "12" Then
            Periode = "Desember"
        End If

        ' Stored as periode_tahun and used together with Periode as the key of the recap row.
        Dim TahunBuatan As String = Mid(TglTransaksi, 1, 4)

        '----------------------mencari total utang---------------------------------------
        Dim CariTotalUtang As Decimal
        ' CariTotalUtang, TotalTerbayar and CariTotalFee are reused across many queries below.
        ' Each aggregate query returns exactly one row, so every block overwrites the value and
        ' nothing carries over from the previous block.
        Dim TotalTerbayar As Decimal
        Dim SisaPiutangAgent As Decimal
        Dim SisaUtangs As Decimal
        Dim CariTotalFee As Decimal
        Dim SisaPiutangAgents As Decimal

        '----------------------------------------------------------------
        Dim Bulan As Integer
        Dim Bulan2 As Integer
        Dim Bulan3 As Integer
        Dim Bulan4 As Integer

        Dim Tahun As Integer
        Dim Tahun2 As Integer
        Dim Tahun3 As Integer
        Dim Tahun4 As Integer

        ' CInt throws InvalidCastException if these characters are not digits, for example when
        ' TglTransaksi is shorter than seven characters. In that case nothing has been written to
        ' the database yet.
        Bulan = CInt(Mid(TglTransaksi, 6, 2))
        Tahun2 = CInt(Mid(TglTransaksi, 1, 4))


        'bulan lalu
        Bulan2 = Bulan - 1
        ' Steps back one month and wraps across the year boundary. For month 1 of year Y, Bulan2
        ' becomes 12 and Tahun3 becomes Y-1. For month 7, Bulan2 is 6 and Tahun3 stays Y.
        If Bulan2 <= 0 Then
            Bulan2 = Bulan2 + 12
            Tahun3 = Tahun2 - 1
        Else
            Tahun3 = Tahun2
        End If

        '2 bulan lalu
        Bulan3 = Bulan2 - 1
        ' A second step back, chained from Bulan2 and Tahun3. For month 2 of year Y, Bulan2 is 1
        ' of Y, and Bulan3 becomes 12 with Tahun4 = Y-1. Bulan3 and Tahun4 mark the oldest window
        ' used below.
        If Bulan3 <= 0 Then
            Bulan3 = Bulan3 + 12
            Tahun4 = Tahun3 - 1
        Else
            Tahun4 = Tahun3

        End If

        '3 bulan lalu
        Bulan4 = Bulan3 - 1
        If Bulan4 <= 0 Then
            Bulan4 = Bulan4 + 12
            Tahun = Tahun4 - 1

        Else
            Tahun = Tahun4
        End If
        '----------------------------------------------------------------
        NamaAgent = MySqlHelper.EscapeString(If(NamaAgent, ""))
        ' Clears the agent's staging rows first, so the insert below does not stack a second copy
        ' on top of the previous run's rows.
        Call EksekusiQuery("Delete from sysoffice_pendapatan_piutang where agent='" & NamaAgent & "'")
        ' The first SELECT takes the agent's departed tickets that have a payment dated in the
        ' current month. The second takes the agent's departed tickets with a positive account or
        ' fee amount. UNION without ALL drops rows that are identical in both parts. INSERT ...
        ' SELECT * with no column list needs both tables to have the same columns in the same
        ' order.
        sSql = "insert into sysoffice_pendapatan_piutang  select * from sysoffice_pendapatan where agent='" & NamaAgent & "' and depart_date <>'' AND ticket_number in (SELECT ticket_nomer FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & Bulan & "' and YEAR(tangal_bayar)='" & Tahun2 & "')  UNION  select * from sysoffice_pendapatan where agent='" & NamaAgent & "' and depart_date <>'' AND (nominal_account>0 or nominal_fee>0) order by depart_date, depart_time"
        Call EksekusiQuery(sSql)

        Dim Jmls As Integer = 0
        Dim QueryTambah6 As String = ""
        Dim QueryTambah5 As String = ""
        Dim Sqls As String = ""

        sSql = "select count(distinct agent) as 'Jum' from sysoffice_pendapatan_piutang"
        Dim perintah2 As New MySqlCommand(sSql, ObjKoneksiMySQL)
        ObjKoneksiMySQL.Close()
        ObjKoneksiMySQL.Open()
        Dim Rx As MySqlDataReader = perintah2.ExecuteReader

        If Rx.Read Then
            Jmls = Rx.Item(0)

        End If
        Rx.Close()
        ObjKoneksiMySQL.Close()


        '------------------------------------------------------------------------------------
        sSql = "delete from calvator_piutang_2021 where periode_bulan='" & Periode & "' and periode_tahun='" & TahunBuatan & "' and nama_agent ='" & NamaAgent & "' "
        Call EksekusiQuery(sSql)

        Dim KolektorAgent As String = ""

        Dim cmdw As MySqlCommand
        Dim ReportDataxw As MySqlDataReader

        ' The WHERE pins the agent and DISTINCT collapses the ticket rows, so this reader yields
        ' at most one row. If the staging table has no rows for the agent, the loop body never
        ' runs, and the recap row deleted above is not recreated.
        sSql = "select distinct agent from sysoffice_pendapatan_piutang where agent ='" & NamaAgent & "' "
        cmdw = New MySqlCommand(sSql, ObjKoneksiMySQL)
        ' Close then Open gives the command a freshly opened connection. Closing an already closed
        ' ADO.NET connection does not throw. This reader keeps ObjKoneksiMySQL busy until after
        ' the loop.
        ObjKoneksiMySQL.Close()
        ObjKoneksiMySQL.Open()
        ReportDataxw = cmdw.ExecuteReader

        Do While ReportDataxw.Read
            '.................................................
            Dim CariAgent As String

            ' The agent name is read back from the database and trimmed. This trimmed value, not
            ' the NamaAgent argument, is what the insert and all updates use as nama_agent.
            CariAgent = Trim(ReportDataxw.Item(0).ToString())

            ' Called before the insert, which reads TelpAgentPiutang and SalesAgentPiutang. Both
            ' pass through If(..., "") so Nothing is stored as an empty string.
            Call GetTelpAgent(CariAgent)

            KolektorAgent = KolektorPiutang(CariAgent)

            ' The value read back from the database is unescaped, so it is escaped again before
            ' being concatenated into SQL.
            Dim CariAgentSql As String = MySqlHelper.EscapeString(CariAgent)

            ' Only the key, collector, phone and sales columns are set. Every amount column starts
            ' from the table default and is overwritten only when its sum is positive. The
            ' arithmetic updates below read those columns, so a NULL default would make each total
            ' built on them NULL.
            QueryTambah5 = "insert into calvator_piutang_2021 (id_piutang,nama_agent, periode_bulan, periode_tahun,kolektor, tlp, sales) values ('','" & CariAgentSql & "','" & Periode & "','" & TahunBuatan & "','" & MySqlHelper.EscapeString(If(KolektorAgent, "")) & "','" & MySqlHelper.EscapeString(If(TelpAgentPiutang, "")) & "','" & MySqlHelper.EscapeString(If(SalesAgentPiutang, "")) & "')"

            Call EksekusiQuery(QueryTambah5)

            'piutang lama
            Dim Bulan_Bulan_Lalu As Integer = Bulan3
            Dim Tahun_Bulan_Lalu As Integer = Tahun4

            Sqls = "select ifnull(sum(nominal_account),0) as 'TotalInv' from sysoffice_pendapatan_piutang where agent = '" & CariAgentSql & "' and depart_date < '" & Tahun4 & "-" & Bulan_Bulan_Lalu & "-01'"
            ' Aggregates run on the second connection because Connector/NET allows one open reader
            ' per connection, and ObjKoneksiMySQL is still held by the agent reader above.
            Dim perintah3a As New MySqlCommand(Sqls, ObjKoneksiMySQL2)
            ObjKoneksiMySQL2.Close()
            ObjKoneksiMySQL2.Open()
            Dim R3a As MySqlDataReader = perintah3a.ExecuteReader
            ' SUM with IFNULL and no GROUP BY returns one row, so this loop runs once and yields 0
            ' when the agent has no matching tickets.
            While R3a.Read
                CariTotalUtang = R3a.Item(0)

            End While
            R3a.Close()
            ObjKoneksiMySQL2.Close()

            ' A zero sum skips the update and leaves piutang_lama at its table default.
            If CariTotalUtang > 0 Then
                QueryTambah5 = "update calvator_piutang_2021 set piutang_lama='" & CariTotalUtang & "' where nama_agent='" & CariAgentSql & "' and periode_bulan='" & Periode & "' and periode_tahun='" & TahunBuatan & "'"
                Call EksekusiQuery(QueryTambah5)
            End If


            'piutang bulan lalu
            Sqls = "select ifnull(sum(nominal_account),0) as 'TotalInv' from sysoffice_pendapatan_piutang where agent = '" & CariAgentSql & "' and MONTH(depart_date) ='" & Bulan_Bulan_Lalu & "' and YEAR(depart_date)='" & Tahun_Bulan_Lalu & "'"
            ' Sums nominal_account for tickets departing in month Bulan3 of Tahun4, the month two
            ' back from the transaction month.
            Dim perintah3b As New MySqlCommand(Sqls, ObjKoneksiMySQL2)
            ObjKoneksiMySQL2.Close()
            ObjKoneksiMySQL2.Open()
            Dim R3b As MySqlDataReader = perintah3b.ExecuteReader
            While R3b.Read
                CariTotalUtang = R3b.Item(0)

            End While
            R3b.Close()
            ObjKoneksiMySQL2.Close()


            If CariTotalUtang > 0 Then
                QueryTambah5 = "update calvator_piutang_2021 set piutang_lalu ='" & CariTotalUtang & "' where nama_agent='" & CariAgentSql & "' and periode_bulan='" & Periode & "' and periode_tahun='" & TahunBuatan & "'"
                Call EksekusiQuery(QueryTambah5)
            End If

            'grand total piutang lalu
            QueryTambah5 = "update calvator_piutang_2021 set piutang_lalu_total = (piutang_lama + piutang_lalu) where nama_agent='" & CariAgentSql & "' and periode_bulan='" & Periode & "' and periode_tahun='" & TahunBuatan & "'"
            ' Must run after both piutang_lama and piutang_lalu are written. For example, 1000 and
            ' 500 give piutang_lalu_total 1500.
            Call EksekusiQuery(QueryTambah5)

            'komisi lama
            Sqls = "select ifnull(sum(nominal_fee),0) as 'TotalFee' from sysoffice_pendapatan_piutang where agent = '" & CariAgentSql & "' and depart_date < '" & Tahun4 & "-" & Bulan3 & "-01'"
            ' Same window as piutang lama, but it sums nominal_fee. The result goes to
            ' komisi_lama.
            Dim perintah3c1 As New MySqlCommand(Sqls, ObjKoneksiMySQL2)
            ObjKoneksiMySQL2.Close()
            ObjKoneksiMySQL2.Open()
            Dim R3c1 As MySqlDataReader = perintah3c1.ExecuteReader
            While R3c1.Read
                CariTotalFee = R3c1.Item(0)

            End While
            R3c1.Close()
            ObjKoneksiMySQL2.Close()

            If CariTotalFee > 0 Then
                QueryTambah5 = "update calvator_piutang_2021 set komisi_lama='" & CariTotalFee & "' where nama_agent='" & CariAgentSql & "' and periode_bulan='" & Periode & "' and periode_tahun='" & TahunBuatan & "' "
                Call EksekusiQuery(QueryTambah5)
            End If


            'komisi lalu
            Sqls = "select ifnull(sum(nominal_fee),0) as 'TotalFee' from sysoffice_pendapatan_piutang where agent = '" & CariAgentSql & "' and YEAR(depart_date) ='" & Tahun4 & "' and MONTH(depart_date) ='" & Bulan3 & "'"
            ' Fee counterpart of the piutang lalu query, for departures in month Bulan3 of Tahun4.
            Dim perintah3c As New MySqlCommand(Sqls, ObjKoneksiMySQL2)
            ObjKoneksiMySQL2.Close()
            ObjKoneksiMySQL2.Open()
            Dim R3c As MySqlDataReader = perintah3c.ExecuteReader
            While R3c.Read
                CariTotalFee = R3c.Item(0)

            End While
            R3c.Close()
            ObjKoneksiMySQL2.Close()

            If CariTotalFee > 0 Then
                QueryTambah5 = "update calvator_piutang_2021 set komisi_lalu='" & CariTotalFee & "' where nama_agent='" & CariAgentSql & "' and periode_bulan='" & Periode & "' and periode_tahun='" & TahunBuatan & "'"
                Call EksekusiQuery(QueryTambah5)
            End If


            'grand total komisi lalu
            QueryTambah5 = "update calvator_piutang_2021 set komisi_lalu_total = (komisi_lama + komisi_lalu) where nama_agent='" & CariAgentSql & "' and periode_bulan='" & Periode & "' and periode_tahun='" & TahunBuatan & "'"
            ' Adds the two older fee windows written just above. For example, komisi_lama 200 and
            ' komisi_lalu 50 give 250.
            Call EksekusiQuery(QueryTambah5)

            'pembayaran lalu
            '-------------bca--------------
            Sqls = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & Bulan & "' and YEAR(tangal_bayar)='" & Tahun2 & "' and payment_type in ('Bank','Bank BCA') and bank='BCA' and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where agent = '" & CariAgentSql & "' and depart_date < '" & Tahun4 & "-" & Bulan3 & "-01')  "
            ' Counts only payments made in the current month (Bulan/Tahun2) on tickets that
            ' departed before the first of month Bulan3. The kemarin and sekarang blocks cover
            ' departures in Bulan2 and Bulan. The agent match is exact, so agent 'Sinar' does not
            ' pick up tickets of 'Sinar Jaya'. The subquery reads sysoffice_pendapatan, not the
            ' staging table.
            Dim perintahTotalTerbayar As New MySqlCommand(Sqls, ObjKoneksiMySQL2)
            ObjKoneksiMySQL2.Close()
            ObjKoneksiMySQL2.Open()
            Dim RTotalTerbayar As MySqlDataReader = perintahTotalTerbayar.ExecuteReader

            ' The aggregate yields one row, so TotalTerbayar is replaced here even when nothing
            ' was paid. The BRI and cash blocks therefore never see the BCA figure.
            If RTotalTerbayar.Read Then
                TotalTerbayar = RTotalTerbayar.Item(0)
            End If
            RTotalTerbayar.Close()
            ObjKoneksiMySQL2.Close()
            ' Zero leaves bca_lalu at its default, which still takes part in the sums further
            ' down.
            If TotalTerbayar > 0 Then


                QueryTambah5 = "update calvator_piutang_2021 set bca_lalu='" & TotalTerbayar & "' where nama_agent='" & CariAgentSql & "' and periode_bulan='" & Periode & "' and periode_tahun='" & TahunBuatan & "'"
                Call EksekusiQuery(QueryTambah5)
            End If


            '-------------bri--------------
            Sqls = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & Bulan & "' and YEAR(tangal_bayar)='" & Tahun2 & "' and payment_type in ('Bank','Bank BRI') and bank='BRI' and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where agent = '" & CariAgentSql & "' and depart_date < '" & Tahun4 & "-" & Bulan3 & "-01')  "
            ' Same window as the BCA block. It matches payment_type Bank or Bank BRI together with
            ' bank BRI, so a plain Bank payment is counted by whichever block matches its bank
            ' value.
            Dim perintahTotalTerbayarBRI As New MySqlCommand(Sqls, ObjKoneksiMySQL2)
            ObjKoneksiMySQL2.Close()
            ObjKoneksiMySQL2.Open()
            Dim RTotalTerbayarBRI As MySqlDataReader = perintahTotalTerbayarBRI.ExecuteReader

            If RTotalTerbayarBRI.Read Then
                TotalTerbayar = RTotalTerbayarBRI.Item(0)
            End If
            RTotalTerbayarBRI.Close()
            ObjKoneksiMySQL2.Close()
            If TotalTerbayar > 0 Then

                QueryTambah5 = "update calvator_piutang_2021 set bri_lalu='" & TotalTerbayar & "' where nama_agent='" & CariAgentSql & "' and periode_bulan='" & Periode & "' and periode_tahun='" & TahunBuatan & "'"
                Call EksekusiQuery(QueryTambah5)
            End If

            '-------------konfirmasi--------------
            Sqls = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & Bulan & "' and YEAR(tangal_bayar)='" & Tahun2 & "' and payment_type='Cash' and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where agent = '" & CariAgentSql & "' and depart_date < '" & Tahun4 & "-" & Bulan3 & "-01')  "
            ' Cash payments are matched on payment_type only, with no bank filter. Only ACCOUNT
            ' payments are counted, not fee payments.
            Dim perintahTotalTerbayarKonfirm As New MySqlCommand(Sqls, ObjKoneksiMySQL2)
            ObjKoneksiMySQL2.Close()
            ObjKoneksiMySQL2.Open()
            Dim RTotalTerbayarKonfirm As MySqlDataReader = perintahTotalTerbayarKonfirm.ExecuteReader

            If RTotalTerbayarKonfirm.Read Then
                TotalTerbayar = RTotalTerbayarKonfirm.Item(0)
            End If
            RTotalTerbayarKonfirm.Close()
            ObjKoneksiMySQL2.Close()
            If TotalTerbayar > 0 Then

                QueryTambah5 = "update calvator_piutang_2021 set cash_lalu='" & TotalTerbayar & "' where nama_agent='" & CariAgentSql & "' and periode_bulan='" & Periode & "' and periode_tahun='" & TahunBuatan & "'"
                Call EksekusiQuery(QueryTambah5)
            End If

            'sisa piutang lalu
            QueryTambah5 = "update calvator_piutang_2021 set sisa_piutang_lalu = piutang_lalu_total - (bca_lalu + bri_lalu + cash_lalu) where nama_agent='" & CariAgentSql & "' and periode_bulan='" & Periode & "' and periode_tahun='" & TahunBuatan & "'"
            ' Balance of the older window after this month's payments. For example,
            ' piutang_lalu_total 1500 minus (bca 400 + bri 0 + cash 100) gives sisa_piutang_lalu
            ' 1000.
            Call EksekusiQuery(QueryTambah5)
            QueryTambah5 = "update calvator_piutang_2021 set sisa_piutang_lalu = piutang_lalu_total - (bca_lalu + bri_lalu + cash_lalu) where nama_agent='" & CariAgentSql & "' and periode_bulan='" & Periode & "' and periode_tahun='" & TahunBuatan & "'"
            Call EksekusiQuery(QueryTambah5)

            'pembayaran komisi lalu
            Sqls = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & Bulan & "' and YEAR(tangal_bayar)='" & Tahun2 & "'  and jenis_payment='Fee' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where agent = '" & CariAgentSql & "' and depart_date < '" & Tahun4 & "-" & Bulan3 & "-01')  "
            ' Fee payments are matched on jenis_payment Fee alone, with no payment_type or bank
            ' filter. They use the same paid-this-month and departed-before-Bulan3 rule as the
            ' account payments.
            Dim perintahTotalTerbayarFee As New MySqlCommand(Sqls, ObjKoneksiMySQL2)
            ObjKoneksiMySQL2.Close()
            ObjKoneksiMySQL2.Open()
            Dim RTotalTerbayarFee As MySqlDataReader = perintahTotalTerbayarFee.ExecuteReader

            If RTotalTerbayarFee.Read Then
                CariTotalFee = RTotalTerbayarFee.Item(0)
            End If
            RTotalTerbayarFee.Close()
            ObjKoneksiMySQL2.Close()
            If CariTotalFee > 0 Then

                QueryTambah5 = "update calvator_piutang_2021 set pembayaran_komisi_lalu ='" & CariTotalFee & "' where nama_agent='" & CariAgentSql & "' and periode_bulan='" & Periode & "' and periode_tahun='" & TahunBuatan & "'"
                Call EksekusiQuery(QueryTambah5)
            End If

            'sisa komisi lalu
            QueryTambah5 = "update calvator_piutang_2021 set sisa_komisi_lalu = (komisi_lalu_total - pembayaran_komisi_lalu) where nama_agent='" & CariAgentSql & "' and periode_bulan='" & Periode & "' and periode_tahun='" & TahunBuatan & "'"
            ' Reads komisi_lalu_total and pembayaran_komisi_lalu, so it must follow both. For
            ' example, 250 minus 100 gives 150.
            Call EksekusiQuery(QueryTambah5)

            'grand total pembayaran lalu
            QueryTambah5 = "update calvator_piutang_2021 set total_payment_lalu = (bca_lalu + bri_lalu + cash_lalu) where nama_agent='" & CariAgentSql & "' and periode_bulan='" & Periode & "' and periode_tahun='" & TahunBuatan & "'"
            ' Adds only the three account payment columns. Fee payments are kept apart in
            ' pembayaran_komisi_lalu.
            Call EksekusiQuery(QueryTambah5)

            '----------------------------------------------------------------------------------------------

            'utang kemarin
            Sqls = "select ifnull(sum(nominal_account),0) as 'TotalInv' from sysoffice_pendapatan_piutang where agent = '" & CariAgentSql & "' and month(depart_date) = '" & Bulan2 & "' and year(depart_date) = '" & Tahun3 & "'"
            ' This window is the previous month, Bulan2 of Tahun3, which already accounts for the
            ' year wrap computed above.
            Dim perintah3d As New MySqlCommand(Sqls, ObjKoneksiMySQL2)
            ObjKoneksiMySQL2.Close()
            ObjKoneksiMySQL2.Open()
            Dim R3d As MySqlDataReader = perintah3d.ExecuteReader
            While R3d.Read
                CariTotalUtang = R3d.Item(0)

            End While
            R3d.Close()
            ObjKoneksiMySQL2.Close()


            If CariTotalUtang > 0 Then
                ' Here the staged sum is stored as the remaining balance (sisa). The full amount
                ' is rebuilt later by adding payments back, which is the reverse of the older
                ' window, where the sum is the total and the balance is derived from it.
                QueryTambah5 = "update calvator_piutang_2021 set sisa_piutang_kemarin ='" & CariTotalUtang & "' where nama_agent='" & CariAgentSql & "' and periode_bulan='" & Periode & "' and periode_tahun='" & TahunBuatan & "'"
                Call EksekusiQuery(QueryTambah5)
            End If

            'komisi kemarin
            Sqls = "select ifnull(sum(nominal_fee),0) as 'TotalInv' from sysoffice_pendapatan_piutang where agent = '" & CariAgentSql & "' and month(depart_date) = '" & Bulan2 & "' and year(depart_date) = '" & Tahun3 & "'"
            ' The fee sum for the previous month is likewise stored as sisa_komisi_kemarin.
            ' komisi_kemarin is derived from it later.
            Dim perintah3e As New MySqlCommand(Sqls, ObjKoneksiMySQL2)
            ObjKoneksiMySQL2.Close()
            ObjKoneksiMySQL2.Open()
            Dim R3e As MySqlDataReader = perintah3e.ExecuteReader
            While R3e.Read
                CariTotalFee = R3e.Item(0)

            End While
            R3e.Close()
            ObjKoneksiMySQL2.Close()

            If CariTotalFee > 0 Then
                QueryTambah5 = "update calvator_piutang_2021 set sisa_komisi_kemarin ='" & CariTotalFee & "' where nama_agent='" & CariAgentSql & "' and periode_bulan='" & Periode & "' and periode_tahun='" & TahunBuatan & "'"
                Call EksekusiQuery(QueryTambah5)
            End If

            'pembayaran kemarin
            '-------------bca--------------
            Sqls = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & Bulan & "' and YEAR(tangal_bayar)='" & Tahun2 & "' and payment_type in ('Bank','Bank BCA') and bank='BCA' and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where agent = '" & CariAgentSql & "' and MONTH(depart_date)='" & Bulan2 & "' and YEAR(depart_date)='" & Tahun3 & "')  "
            ' Payments are still limited to those dated in the current month. Only the tickets are
            ' limited to departures in Bulan2 of Tahun3.
            Dim perintahTotalTerbayars As New MySqlCommand(Sqls, ObjKoneksiMySQL2)
            ObjKoneksiMySQL2.Close()
            ObjKoneksiMySQL2.Open()
            Dim RTotalTerbayars As MySqlDataReader = perintahTotalTerbayars.ExecuteReader

            If RTotalTerbayars.Read Then
                TotalTerbayar = RTotalTerbayars.Item(0)
            End If
            RTotalTerbayars.Close()
            ObjKoneksiMySQL2.Close()
            If TotalTerbayar > 0 Then

                QueryTambah5 = "update calvator_piutang_2021 set bca_kemarin='" & TotalTerbayar & "' where nama_agent='" & CariAgentSql & "' and periode_bulan='" & Periode & "' and periode_tahun='" & TahunBuatan & "'"
                Call EksekusiQuery(QueryTambah5)
            End If


            '-------------bri--------------
            Sqls = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & Bulan & "' and YEAR(tangal_bayar)='" & Tahun2 & "' and payment_type in ('Bank','Bank BRI') and bank='BRI' and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where agent = '" & CariAgentSql & "' and MONTH(depart_date)='" & Bulan2 & "' and YEAR(depart_date)='" & Tahun3 & "')  "
            ' BRI counterpart of the block above, with the same bank matching as the older window.
            Dim perintahTotalTerbayarsBRI As New MySqlCommand(Sqls, ObjKoneksiMySQL2)
            ObjKoneksiMySQL2.Close()
            ObjKoneksiMySQL2.Open()
            Dim RTotalTerbayarsBRI As MySqlDataReader = perintahTotalTerbayarsBRI.ExecuteReader

            If RTotalTerbayarsBRI.Read Then
                TotalTerbayar = RTotalTerbayarsBRI.Item(0)
            End If
            RTotalTerbayarsBRI.Close()
            ObjKoneksiMySQL2.Close()
            If TotalTerbayar > 0 Then

                QueryTambah5 = "update calvator_piutang_2021 set bri_kemarin='" & TotalTerbayar & "' where nama_agent='" & CariAgentSql & "' and periode_bulan='" & Periode & "' and periode_tahun='" & TahunBuatan & "'"
                Call EksekusiQuery(QueryTambah5)
            End If

            '-------------konfirmasi--------------
            Sqls = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & Bulan & "' and YEAR(tangal_bayar)='" & Tahun2 & "' and payment_type='Cash' and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where agent = '" & CariAgentSql & "' and MONTH(depart_date)='" & Bulan2 & "' and YEAR(depart_date)='" & Tahun3 & "')  "
            ' Cash counterpart for the previous month's departures.
            Dim perintahTotalTerbayarsKonfirm As New MySqlCommand(Sqls, ObjKoneksiMySQL2)
            ObjKoneksiMySQL2.Close()
            ObjKoneksiMySQL2.Open()
            Dim RTotalTerbayarsKonfirm As MySqlDataReader = perintahTotalTerbayarsKonfirm.ExecuteReader

            If RTotalTerbayarsKonfirm.Read Then
                TotalTerbayar = RTotalTerbayarsKonfirm.Item(0)
            End If
            RTotalTerbayarsKonfirm.Close()
            ObjKoneksiMySQL2.Close()
            If TotalTerbayar > 0 Then

                QueryTambah5 = "update calvator_piutang_2021 set cash_kemarin='" & TotalTerbayar & "' where nama_agent='" & CariAgentSql & "' and periode_bulan='" & Periode & "' and periode_tahun='" & TahunBuatan & "'"
                Call EksekusiQuery(QueryTambah5)
            End If

            'piutang kemarin
            QueryTambah5 = "update calvator_piutang_2021 set piutang_kemarin = sisa_piutang_kemarin + (bca_kemarin + bri_kemarin + cash_kemarin) where nama_agent='" & CariAgentSql & "' and periode_bulan='" & Periode & "' and periode_tahun='" & TahunBuatan & "'"
            ' Rebuilds the amount by adding payments back onto the stored balance. For example,
            ' sisa 500 plus (bca 200 + bri 0 + cash 100) gives piutang_kemarin 800.
            Call EksekusiQuery(QueryTambah5)

            'pembayaran komisi kemarin
            Sqls = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & Bulan & "' and YEAR(tangal_bayar)='" & Tahun2 & "'  and jenis_payment='Fee' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where agent = '" & CariAgentSql & "' and MONTH(depart_date)='" & Bulan2 & "' and YEAR(depart_date)='" & Tahun3 & "')  "
            ' Fee payments made this month on tickets that departed in Bulan2 of Tahun3.
            Dim perintahTotalTerbayarsFee As New MySqlCommand(Sqls, ObjKoneksiMySQL2)
            ObjKoneksiMySQL2.Close()
            ObjKoneksiMySQL2.Open()
            Dim RTotalTerbayarsFee As MySqlDataReader = perintahTotalTerbayarsFee.ExecuteReader

            If RTotalTerbayarsFee.Read Then
                CariTotalFee = RTotalTerbayarsFee.Item(0)
            End If
            RTotalTerbayarsFee.Close()
            ObjKoneksiMySQL2.Close()
            If CariTotalFee > 0 Then

                QueryTambah5 = "update calvator_piutang_2021 set pembayaran_komisi_kemarin ='" & CariTotalFee & "' where nama_agent='" & CariAgentSql & "' and periode_bulan='" & Periode & "' and periode_tahun='" & TahunBuatan & "'"
                Call EksekusiQuery(QueryTambah5)
            End If

            'komisi kemarin
            QueryTambah5 = "update calvator_piutang_2021 set komisi_kemarin = (sisa_komisi_kemarin + pembayaran_komisi_kemarin) where nama_agent='" & CariAgentSql & "' and periode_bulan='" & Periode & "' and periode_tahun='" & TahunBuatan & "'"
            ' Balance plus paid fees gives the fee amount for the previous month. For example,
            ' sisa 80 plus paid 20 gives 100.
            Call EksekusiQuery(QueryTambah5)
            'grand total pembayaran kemarin
            QueryTambah5 = "update calvator_piutang_2021 set total_payment_kemarin = (bca_kemarin + bri_kemarin + cash_kemarin) where nama_agent='" & CariAgentSql & "' and periode_bulan='" & Periode & "' and periode_tahun='" & TahunBuatan & "'"
            ' Sum of the three account payment columns for the previous month, excluding fee
            ' payments.
            Call EksekusiQuery(QueryTambah5)

            '________________________________________________________
            'mencari data epay
            'mencari piutang kemarin yang dibayar di epay
            Dim UangEpay As Decimal = 0
            ' This query reads sysoffice_pendapatan directly, not the staging table. It sums
            ' InvoicePayment_BCA over the agent's rows for Bulan2 of Tahun3 whose guest_name
            ' contains "Settlement EDC".
            Sqls = " SELECT IFNULL(sum(InvoicePayment_BCA),0) as 'Jum' FROM sysoffice_pendapatan where  MONTH(depart_date)='" & Bulan2 & "' and YEAR(depart_date)='" & Tahun3 & "' and guest_name like '%Settlement EDC%' and agent='" & CariAgentSql & "'"
            Dim perintahUangEpay As New MySqlCommand(Sqls, ObjKoneksiMySQL2)
            ObjKoneksiMySQL2.Close()
            ObjKoneksiMySQL2.Open()
            Dim RUangEpay As MySqlDataReader = perintahUangEpay.ExecuteReader
            If RUangEpay.Read Then
                UangEpay = RUangEpay.Item(0)
            End If
            RUangEpay.Close()
            ObjKoneksiMySQL2.Close()

            ' Runs after piutang_kemarin has been computed and overwrites it with 0. If this block
            ' were moved above that computation, the computed value would replace the zero.
            If UangEpay > 0 Then
                Call EksekusiQuery("update calvator_piutang_2021 set piutang_kemarin = '0' where nama_agent='" & CariAgentSql & "' and periode_bulan='" & Periode & "' and periode_tahun='" & TahunBuatan & "'")
                Call EksekusiQuery("update calvator_piutang_2021 set edc_kemarin = '" & UangEpay & "' where nama_agent='" & CariAgentSql & "' and periode_bulan='" & Periode & "' and periode_tahun='" & TahunBuatan & "'")
            End If


            ' This runs after the BCA block and writes the same edc_kemarin column. When both sums
            ' are positive, their sum is what stays stored.
            Dim UangEpayBRI As Decimal = 0
            Sqls = " SELECT IFNULL(sum(InvoicePayment_BRI),0) as 'Jum' FROM sysoffice_pendapatan where  MONTH(depart_date)='" & Bulan2 & "' and YEAR(depart_date)='" & Tahun3 & "' and guest_name like '%Settlement EDC%' and agent='" & CariAgentSql & "'"
            Dim perintahUangEpayBRI As New MySqlCommand(Sqls, ObjKoneksiMySQL2)
            ObjKoneksiMySQL2.Close()
            ObjKoneksiMySQL2.Open()
            Dim RUangEpayBRI As MySqlDataReader = perintahUangEpayBRI.ExecuteReader
            If RUangEpayBRI.Read Then
                UangEpayBRI = RUangEpayBRI.Item(0)
            End If
            RUangEpayBRI.Close()
            ObjKoneksiMySQL2.Close()

            ' UangEpay is still 0 when the BCA block found nothing. In that case BCA 0 and BRI 300
            ' store edc_kemarin as 300. When BRI is zero, whatever the BCA block wrote stays in
            ' place.
            If UangEpayBRI > 0 Then
                Call EksekusiQuery("update calvator_piutang_2021 set piutang_kemarin = '0' where nama_agent='" & CariAgentSql & "' and periode_bulan='" & Periode & "' and periode_tahun='" & TahunBuatan & "'")
                Call EksekusiQuery("update calvator_piutang_2021 set edc_kemarin = '" & (UangEpay + UangEpayBRI) & "' where nama_agent='" & CariAgentSql & "' and periode_bulan='" & Periode & "' and periode_tahun='" & TahunBuatan & "'")
            End If



            '------------------------------------------------------------------------
            'utang bulan ini
            Sqls = "select ifnull(sum(nominal_account),0) as 'TotalInv' from sysoffice_pendapatan_piutang where agent = '" & CariAgentSql & "' and month(depart_date) = '" & Bulan & "' and year(depart_date) = '" & Tahun2 & "'"
            ' Current-month window: departures in Bulan of Tahun2, the same month and year the
            ' payments are dated in.
            Dim perintahUtangSekarang As New MySqlCommand(Sqls, ObjKoneksiMySQL2)
            ObjKoneksiMySQL2.Close()
            ObjKoneksiMySQL2.Open()
            Dim R2 As MySqlDataReader = perintahUtangSekarang.ExecuteReader
            While R2.Read
                CariTotalUtang = R2.Item(0)

            End While
            R2.Close()
            ObjKoneksiMySQL2.Close()


            ' As with the previous month, the staged sum is stored as the remaining balance,
            ' sisa_piutang_sekarang.
            If CariTotalUtang > 0 Then

                QueryTambah5 = "update calvator_piutang_2021 set sisa_piutang_sekarang ='" & CariTotalUtang & "' where nama_agent='" & CariAgentSql & "' and periode_bulan='" & Periode & "' and periode_tahun='" & TahunBuatan & "'"
                Call EksekusiQuery(QueryTambah5)
            End If

            'pembayaran bulan ini
            '-------------bca--------------
            Sqls = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & Bulan & "' and YEAR(tangal_bayar)='" & Tahun2 & "' and payment_type in ('Bank','Bank BCA') and bank='BCA' and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where agent = '" & CariAgentSql & "' and MONTH(depart_date)='" & Bulan & "' and YEAR(depart_date)='" & Tahun2 & "')  "
            ' Both the payment date and the ticket departure fall in the current month for this
            ' block.
            Dim perintahTotalTerbayar2 As New MySqlCommand(Sqls, ObjKoneksiMySQL2)
            ObjKoneksiMySQL2.Close()
            ObjKoneksiMySQL2.Open()
            Dim RTotalTerbayar2 As MySqlDataReader = perintahTotalTerbayar2.ExecuteReader

            If RTotalTerbayar2.Read Then
                TotalTerbayar = RTotalTerbayar2.Item(0)
            End If
            RTotalTerbayar2.Close()
            ObjKoneksiMySQL2.Close()
            If TotalTerbayar > 0 Then

                QueryTambah5 = "update calvator_piutang_2021 set bca_sekarang ='" & TotalTerbayar & "' where nama_agent='" & CariAgentSql & "' and periode_bulan='" & Periode & "' and periode_tahun='" & TahunBuatan & "'"
                Call EksekusiQuery(QueryTambah5)
            End If

            '-------------bri--------------
            Sqls = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & Bulan & "' and YEAR(tangal_bayar)='" & Tahun2 & "' and payment_type in ('Bank','Bank BRI') and bank='BRI' and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where agent = '" & CariAgentSql & "' and MONTH(depart_date)='" & Bulan & "' and YEAR(depart_date)='" & Tahun2 & "')  "
            ' BRI payments this month on tickets departing this month.
            Dim perintahTotalTerbayarBRI2 As New MySqlCommand(Sqls, ObjKoneksiMySQL2)
            ObjKoneksiMySQL2.Close()
            ObjKoneksiMySQL2.Open()
            Dim RTotalTerbayarBRI2 As MySqlDataReader = perintahTotalTerbayarBRI2.ExecuteReader

            If RTotalTerbayarBRI2.Read Then
                TotalTerbayar = RTotalTerbayarBRI2.Item(0)
            End If
            RTotalTerbayarBRI2.Close()
            ObjKoneksiMySQL2.Close()
            If TotalTerbayar > 0 Then

                QueryTambah5 = "update calvator_piutang_2021 set bri_sekarang ='" & TotalTerbayar & "' where nama_agent='" & CariAgentSql & "' and periode_bulan='" & Periode & "' and periode_tahun='" & TahunBuatan & "'"
                Call EksekusiQuery(QueryTambah5)
            End If

            '-------------konfirmasi--------------
            Sqls = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & Bulan & "' and YEAR(tangal_bayar)='" & Tahun2 & "' and payment_type='Cash' and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where agent = '" & CariAgentSql & "' and MONTH(depart_date)='" & Bulan & "' and YEAR(depart_date)='" & Tahun2 & "')  "
            ' Cash ACCOUNT payments this month on tickets departing this month.
            Dim perintahTotalTerbayarKonfirm2 As New MySqlCommand(Sqls, ObjKoneksiMySQL2)
            ObjKoneksiMySQL2.Close()
            ObjKoneksiMySQL2.Open()
            Dim RTotalTerbayarKonfirm2 As MySqlDataReader = perintahTotalTerbayarKonfirm2.ExecuteReader

            If RTotalTerbayarKonfirm2.Read Then
                TotalTerbayar = RTotalTerbayarKonfirm2.Item(0)
            End If
            RTotalTerbayarKonfirm2.Close()
            ObjKoneksiMySQL2.Close()
            If TotalTerbayar > 0 Then

                QueryTambah5 = "update calvator_piutang_2021 set cash_sekarang ='" & TotalTerbayar & "' where nama_agent='" & CariAgentSql & "' and periode_bulan='" & Periode & "' and periode_tahun='" & TahunBuatan & "'"
                Call EksekusiQuery(QueryTambah5)
            End If

            'piutang bulan ini
            QueryTambah5 = "update calvator_piutang_2021 set piutang_sekarang = sisa_piutang_sekarang + (bca_sekarang + bri_sekarang + cash_sekarang) where nama_agent='" & CariAgentSql & "' and periode_bulan='" & Periode & "' and periode_tahun='" & TahunBuatan & "'"
            ' Same add-back rule as the previous month. For example, sisa 300 plus (bca 100 + bri
            ' 50 + cash 0) gives piutang_sekarang 450.
            Call EksekusiQuery(QueryTambah5)

            'sisa komisi bulan ini
            Sqls = "select ifnull(sum(nominal_fee),0) as 'TotalInv' from sysoffice_pendapatan_piutang where agent = '" & CariAgentSql & "' and month(depart_date) = '" & Bulan & "' and year(depart_date) = '" & Tahun2 & "'"
            ' Fee sum for current-month departures, stored as sisa_komisi_sekarang.
            Dim perintah3 As New MySqlCommand(Sqls, ObjKoneksiMySQL2)
            ObjKoneksiMySQL2.Close()
            ObjKoneksiMySQL2.Open()
            Dim R3 As MySqlDataReader = perintah3.ExecuteReader
            While R3.Read
                CariTotalFee = R3.Item(0)

            End While
            R3.Close()
            ObjKoneksiMySQL2.Close()


            If CariTotalFee > 0 Then

                QueryTambah5 = "update calvator_piutang_2021 set sisa_komisi_sekarang ='" & CariTotalFee & "' where nama_agent='" & CariAgentSql & "' and periode_bulan='" & Periode & "' and periode_tahun='" & TahunBuatan & "'"
                Call EksekusiQuery(QueryTambah5)
            End If

            'pembayaran komisi bulan ini
            Sqls = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & Bulan & "' and YEAR(tangal_bayar)='" & Tahun2 & "'  and jenis_payment='Fee' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where agent = '" & CariAgentSql & "' and MONTH(depart_date)='" & Bulan & "' and YEAR(depart_date)='" & Tahun2 & "')  "
            ' Fee payments made this month on tickets that also depart this month.
            Dim perintahTotalTerbayarFeeSekarang As New MySqlCommand(Sqls, ObjKoneksiMySQL2)
            ObjKoneksiMySQL2.Close()
            ObjKoneksiMySQL2.Open()
            Dim RTotalTerbayarFeeSekarang As MySqlDataReader = perintahTotalTerbayarFeeSekarang.ExecuteReader

            If RTotalTerbayarFeeSekarang.Read Then
                CariTotalFee = RTotalTerbayarFeeSekarang.Item(0)
            End If
            RTotalTerbayarFeeSekarang.Close()
            ObjKoneksiMySQL2.Close()
            If CariTotalFee > 0 Then

                QueryTambah5 = "update calvator_piutang_2021 set pembayaran_komisi_sekarang ='" & CariTotalFee & "' where nama_agent='" & CariAgentSql & "' and periode_bulan='" & Periode & "' and periode_tahun='" & TahunBuatan & "'"
                Call EksekusiQuery(QueryTambah5)
            End If


            'komisi bulan ini
            QueryTambah5 = "update calvator_piutang_2021 set komisi_sekarang = (sisa_komisi_sekarang + pembayaran_komisi_sekarang) where nama_agent='" & CariAgentSql & "' and periode_bulan='" & Periode & "' and periode_tahun='" & TahunBuatan & "'"
            ' For example, sisa_komisi_sekarang 40 plus pembayaran_komisi_sekarang 10 gives
            ' komisi_sekarang 50.
            Call EksekusiQuery(QueryTambah5)
            'grand total pembayaran bulan ini
            QueryTambah5 = "update calvator_piutang_2021 set total_payment_sekarang = (bca_sekarang + bri_sekarang + cash_sekarang) where nama_agent='" & CariAgentSql & "' and periode_bulan='" & Periode & "' and periode_tahun='" & TahunBuatan & "'"
            ' Sum of the three account payment columns for the current month.
            Call EksekusiQuery(QueryTambah5)

            'grand total pembayaran komisi
            QueryTambah5 = "update calvator_piutang_2021 set grand_total_payment_komisi = (pembayaran_komisi_lalu + pembayaran_komisi_kemarin + pembayaran_komisi_sekarang) where nama_agent='" & CariAgentSql & "' and periode_bulan='" & Periode & "' and periode_tahun='" & TahunBuatan & "'"
            ' The grand totals read columns from all three windows, so they have to stay after
            ' every per-window update above.
            Call EksekusiQuery(QueryTambah5)

            'grand total sisa komisi
            QueryTambah5 = "update calvator_piutang_2021 set grand_total_sisa_komisi = (sisa_komisi_lalu + sisa_komisi_kemarin + sisa_komisi_sekarang) where nama_agent='" & CariAgentSql & "' and periode_bulan='" & Periode & "' and periode_tahun='" & TahunBuatan & "'"
            ' Adds the fee balance of the older window, the previous month and the current month.
            Call EksekusiQuery(QueryTambah5)

            'grand total payment piutang
            QueryTambah5 = "update calvator_piutang_2021 set grand_total_payment_piutang = (total_payment_lalu + total_payment_kemarin + total_payment_sekarang) where nama_agent='" & CariAgentSql & "' and periode_bulan='" & Periode & "' and periode_tahun='" & TahunBuatan & "'"
            ' Adds the three per-window payment totals. For example, 500, 300 and 150 give 950.
            Call EksekusiQuery(QueryTambah5)

            'grand total sisa piutang
            QueryTambah5 = "update calvator_piutang_2021 set grand_total_sisa_piutang = (sisa_piutang_lalu + sisa_piutang_kemarin + sisa_piutang_sekarang) where nama_agent='" & CariAgentSql & "' and periode_bulan='" & Periode & "' and periode_tahun='" & TahunBuatan & "'"
            ' Adds the three per-window balances. For example, sisa_piutang_lalu 1000,
            ' sisa_piutang_kemarin 500 and sisa_piutang_sekarang 300 give 1800.
            Call EksekusiQuery(QueryTambah5)

        Loop
        ' The reader is closed before its connection so ObjKoneksiMySQL is released. The next
        ' caller can then reopen it through the same Close and Open pattern.
        ReportDataxw.Close()
        ObjKoneksiMySQL.Close()


    End Sub

End Module
