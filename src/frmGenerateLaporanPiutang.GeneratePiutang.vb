' Builds per-agent receivable report rows for one chosen period. An open reader over
' sysoffice_agent runs alongside a second connection that executes one aggregate SELECT per
' figure. Each agent's figures fall into three blocks stored in columns suffixed bulan2, bulan1
' and bulan0. The bulan2 block is keyed by bulanlalu and tahunlalu together with everything before
' it, the bulan1 block by the single month bulansebelum of tahunsebelum, and the bulan0 block by
' the database server's current month. Later UPDATE statements combine the stored sums into
' balances, payment totals and grand totals, while ProgressBar1 and lblKeterangan report progress
' per agent.
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraEditors

Partial Public Class frmGenerateLaporanPiutang
    Inherits XtraForm

    ''' <summary>
    ''' Rebuilds calvator_piutang for the period chosen in cmbBulan/cmbTahun: it deletes that
    ''' period, inserts one row per agent, fills in the figures for active agents, then refreshes
    ''' the grid. Each figure is first summed in C# from sysoffice_pendapatan and then written back,
    ''' and the derived columns are computed in SQL from values already stored, so the order of the
    ''' updates below matters.
    ''' </summary>
    Sub GeneratePiutang()

        ' cmd and Rd walk the agent list on ObjKoneksiMySQL for the whole loop. cmd2 and Rd2 run
        ' the per-figure sums on ObjKoneksiMySQL2, because a MySqlDataReader keeps its connection
        ' busy until it is closed.
        Dim cmd As MySqlCommand
        Dim cmdJum As MySqlCommand
        Dim Rd As MySqlDataReader
        Dim RdJum As MySqlDataReader
        Dim Kondisi As String = ""


        Dim namaagent As String
        Dim sales As String
        Dim agentSql As String
        Dim salesSql As String
        Dim bulanSql As String
        Dim tahunSql As String
        Dim cmd2 As MySqlCommand
        Dim Rd2 As MySqlDataReader
        Dim sSqlUpdate As String = ""
        Dim sSql2 As String = ""
        ' These totals are reused across agents and across figures: TotPiutangSebelum also carries
        ' commission sums, and TotBCA also carries the BRI and cash sums. Each is reassigned from
        ' a fresh one-row aggregate before it is written, so no value carries over from the
        ' previous agent.
        Dim TotPiutangSebelum As Decimal
        Dim TotKomisiSebelum As Decimal
        Dim TotBCA As Decimal
        Dim TotBRI As Decimal
        Dim TotCash As Decimal
        Dim TotPayKomisi As Decimal


        Dim bulanini As Integer = Month(Now())


        'ambil jumlah agent
        Dim counterAgent As Integer = 0
        '1 ambil counter jumlah agent
        sSql = "select count(nama_agent) as 'Jum' from sysoffice_agent"
        ' COUNT(nama_agent) counts only non-null names, the same rows the agent query below keeps
        ' with its is-not-null filter, so the count matches the number of rows that loop can read.
        cmdJum = New MySqlCommand(sSql, ObjKoneksiMySQL)
        ' Closing before opening lets Open succeed even if an earlier step left the connection
        ' open, since opening an already open MySqlConnection throws. The same Close/Open pair
        ' comes before every reader in this method.
        ObjKoneksiMySQL.Close()
        ObjKoneksiMySQL.Open()
        RdJum = cmdJum.ExecuteReader
        ' An aggregate without GROUP BY returns exactly one row, so this loop runs once. On an
        ' empty agent table the count is 0 and the bar gets a Maximum of 0.
        While RdJum.Read
            counterAgent = CInt(RdJum.Item(0))
        End While
        RdJum.Close()
        ObjKoneksiMySQL.Close()

        ' Value is incremented once per agent row below, and LIMIT caps the rows at counterAgent,
        ' so the bar never passes Maximum. If no agents change between the two queries, it ends
        ' exactly full.
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = counterAgent
        ProgressBar1.Value = 0

        ' The combo texts are escaped and stored as text in periode_bulan and periode_tahun. Every
        ' DELETE and UPDATE below filters on these same strings, so an agent's row is found only
        ' when the texts match exactly.
        bulanSql = MySqlHelper.EscapeString(cmbBulan.Text)
        tahunSql = MySqlHelper.EscapeString(cmbTahun.Text)

        'HAPUS DULU DATA PIUTANG PERIODE INI
        sSql = "delete from calvator_piutang where periode_bulan='" & bulanSql & "' and periode_tahun='" & tahunSql & "'"
        ' Deleting first makes the run repeatable. Regenerating a period replaces its rows instead
        ' of adding a second set, and agents no longer in sysoffice_agent drop out of that period.
        EksekusiQuery(sSql)

        '******************************PROSES GENERATE************************************

        ProgressBar1.Maximum = counterAgent 'jumlah aktif agent

        ' LIMIT counterAgent keeps the row count within ProgressBar1.Maximum. Ordering by the
        ' first column processes agents by nama_agent in ascending order, which also sets the
        ' order of the progress messages.
        sSql = "select nama_agent, nama_sales from sysoffice_agent where nama_agent is not null order by 1 asc limit " & counterAgent
        cmd = New MySqlCommand(sSql, ObjKoneksiMySQL)
        ObjKoneksiMySQL.Close()
        ObjKoneksiMySQL.Open()
        ' Rd stays open on ObjKoneksiMySQL until the loop ends, so every read inside the loop goes
        ' through ObjKoneksiMySQL2 instead.
        Rd = cmd.ExecuteReader
        While Rd.Read

            namaagent = Rd(0).ToString
            sales = Rd(1).ToString
            ' The escaped copies go inside SQL literals. The raw namaagent goes to CekAktifAgent
            ' and to the progress label.
            agentSql = MySqlHelper.EscapeString(namaagent)
            salesSql = MySqlHelper.EscapeString(sales)
            ' A row is inserted for every agent, active or not, holding only the names and the
            ' period; for an inactive agent the figure columns keep whatever the insert gives
            ' them. agent_kanan receives the same value as nama_agent. If sysoffice_agent lists a
            ' name twice, two rows are inserted, and each UPDATE below, filtering by name and
            ' period, writes both.
            sSqlUpdate = "insert into calvator_piutang (id_piutang,nama_agent,periode_bulan,periode_tahun, agent_kanan, sales) values ('','" & agentSql & "','" & bulanSql & "','" & tahunSql & "','" & agentSql & "','" & salesSql & "')"
            EksekusiQuery(sSqlUpdate)
            '----------------------ini diaktifkan untuk menggunakan agent active -----------------------------------------
            If CekAktifAgent(namaagent) = True Then
                '-------TAMPILKAN SALDO BULAN SEBELUMNYA JUMLAH piutang_bulan_sebelum &  komisi_bulan_sebelum --------------------
                '-------------------- proses query untuk menghitung saldo bulan sebelumnya piutang_bulan_sebelum --------------------

                sSql2 = "select ifnull(sum(nominal_account),0) as 'TotalInv' from sysoffice_pendapatan where agent like '%" & agentSql & "%' and (year(depart_date) < " & tahunlalu & " or (year(depart_date) = " & tahunlalu & " and month(depart_date) < " & bulanlalu & ")) and (nominal_account > 0 or nominal_fee > 0) "
                ' Sums nominal_account for rows whose depart_date falls in an earlier year than
                ' tahunlalu, or in an earlier month of tahunlalu. With bulanlalu = 3 that means
                ' every earlier year plus months 1 and 2. The agent test is a substring LIKE, and,
                ' as in every sum here, rows where neither nominal_account nor nominal_fee is
                ' positive are left out.
                cmd2 = New MySqlCommand(sSql2, ObjKoneksiMySQL2)
                ObjKoneksiMySQL2.Close()
                ObjKoneksiMySQL2.Open()
                Rd2 = cmd2.ExecuteReader
                ' IFNULL turns a SUM over no matching rows into 0, so Item(0) is never DBNull. The
                ' implicit conversion to Decimal therefore succeeds even for an agent with no
                ' history.
                While Rd2.Read
                    TotPiutangSebelum = Rd2.Item(0)
                End While
                Rd2.Close()
                ObjKoneksiMySQL2.Close()

                ' The Decimal is turned into text with the invariant culture, so the decimal
                ' separator is always '.'.
                sSqlUpdate = "update calvator_piutang set piutang_bulan_sebelum='" & TotPiutangSebelum.ToString(System.Globalization.CultureInfo.InvariantCulture) & "' where nama_agent='" & agentSql & "' and periode_bulan='" & bulanSql & "' and periode_tahun='" & tahunSql & "'"
                ' Each figure is stored right after it is read, because the derived columns below
                ' are computed by SQL from the stored row, not from these local variables.
                EksekusiQuery(sSqlUpdate)


                '------------------------------------------Piutang   2 bulan lalu---------------------------------------------------

                sSql2 = "select ifnull(sum(nominal_account),0) as 'TotalInv' from sysoffice_pendapatan where agent like '%" & agentSql & "%' and month(depart_date) = " & bulanlalu & " and year(depart_date) = " & tahunlalu & " and (nominal_account > 0 or nominal_fee > 0) "
                ' This sum covers only the bulanlalu month of tahunlalu, which is exactly the
                ' month left out of piutang_bulan_sebelum, so the two figures never count the same
                ' row.
                cmd2 = New MySqlCommand(sSql2, ObjKoneksiMySQL2)
                ObjKoneksiMySQL2.Close()
                ObjKoneksiMySQL2.Open()
                Rd2 = cmd2.ExecuteReader
                While Rd2.Read
                    TotPiutangSebelum = Rd2.Item(0)

                End While
                Rd2.Close()
                ObjKoneksiMySQL2.Close()

                sSqlUpdate = "update calvator_piutang set piutang_bulan2='" & TotPiutangSebelum.ToString(System.Globalization.CultureInfo.InvariantCulture) & "' where nama_agent='" & agentSql & "' and periode_bulan='" & bulanSql & "' and periode_tahun='" & tahunSql & "'"
                EksekusiQuery(sSqlUpdate)


                'total  piutang_bulan2
                sSqlUpdate = "update calvator_piutang set total_piutang_bulan2 = (piutang_bulan_sebelum  + piutang_bulan2) where nama_agent='" & agentSql & "' and periode_bulan='" & bulanSql & "' and periode_tahun='" & tahunSql & "'"
                ' This must run after both piutang_bulan_sebelum and piutang_bulan2 are written.
                ' Example: 500 owed before plus 300 in the bulanlalu month gives
                ' total_piutang_bulan2 = 800.
                EksekusiQuery(sSqlUpdate)


                '------------------------------------------Komisi   sebelum 2 bulan lalu---------------------------------------------------

                sSql2 = "select ifnull(sum(nominal_fee),0) as 'TotalFee' from sysoffice_pendapatan where agent like '%" & agentSql & "%' and (year(depart_date) < " & tahunlalu & " or (year(depart_date) = " & tahunlalu & " and month(depart_date) < " & bulanlalu & ")) and (nominal_account > 0 or nominal_fee > 0) "
                ' Uses the same earlier-than-bulanlalu window as piutang_bulan_sebelum, but sums
                ' nominal_fee instead of nominal_account.
                cmd2 = New MySqlCommand(sSql2, ObjKoneksiMySQL2)
                ObjKoneksiMySQL2.Close()
                ObjKoneksiMySQL2.Open()
                Rd2 = cmd2.ExecuteReader
                While Rd2.Read
                    TotKomisiSebelum = Rd2.Item(0)
                End While
                Rd2.Close()
                ObjKoneksiMySQL2.Close()

                sSqlUpdate = "update calvator_piutang set komisi_bulan_sebelum='" & TotKomisiSebelum.ToString(System.Globalization.CultureInfo.InvariantCulture) & "' where nama_agent='" & agentSql & "' and periode_bulan='" & bulanSql & "' and periode_tahun='" & tahunSql & "'"
                EksekusiQuery(sSqlUpdate)

                '------------------------------------------Komisi   2 bulan lalu---------------------------------------------------

                sSql2 = "select ifnull(sum(nominal_fee),0) as 'TotalFee' from sysoffice_pendapatan where agent like '%" & agentSql & "%' and month(depart_date) = " & bulanlalu & " and year(depart_date) = " & tahunlalu & " and (nominal_account > 0 or nominal_fee > 0) "
                ' nominal_fee for the bulanlalu month alone. It pairs with komisi_bulan_sebelum
                ' the way piutang_bulan2 pairs with piutang_bulan_sebelum.
                cmd2 = New MySqlCommand(sSql2, ObjKoneksiMySQL2)
                ObjKoneksiMySQL2.Close()
                ObjKoneksiMySQL2.Open()
                Rd2 = cmd2.ExecuteReader
                While Rd2.Read
                    TotKomisiSebelum = Rd2.Item(0)
                End While
                Rd2.Close()
                ObjKoneksiMySQL2.Close()


                sSqlUpdate = "update calvator_piutang set komisi_bulan2='" & TotKomisiSebelum.ToString(System.Globalization.CultureInfo.InvariantCulture) & "' where nama_agent='" & agentSql & "' and periode_bulan='" & bulanSql & "' and periode_tahun='" & tahunSql & "'"
                EksekusiQuery(sSqlUpdate)

                ' Depends on both commission columns written above. Example: 40 before plus 10 in
                ' the month gives total_komisi_bulan2 = 50.
                sSqlUpdate = "update calvator_piutang set total_komisi_bulan2 = (komisi_bulan2  + komisi_bulan_sebelum) where nama_agent='" & agentSql & "'  and periode_bulan='" & bulanSql & "' and periode_tahun='" & tahunSql & "'"
                EksekusiQuery(sSqlUpdate)

                '------------------------------------------PEMBAYARAN   2 bulan lalu : BCA BRI CASH---------------------------------------------------

                sSql2 = "select ifnull(sum(InvoicePayment_BCA),0) as 'TotalFee' from sysoffice_pendapatan where agent like '%" & agentSql & "%' and (year(depart_date) < " & tahunlalu & " or (year(depart_date) = " & tahunlalu & " and month(depart_date) <= " & bulanlalu & ")) and (nominal_account > 0 or nominal_fee > 0) "
                ' The BCA, BRI and Cash sums run up to and including the bulanlalu month of
                ' tahunlalu, so they cover both the earlier months and the bulanlalu month itself,
                ' the same span as total_piutang_bulan2.
                cmd2 = New MySqlCommand(sSql2, ObjKoneksiMySQL2)
                ObjKoneksiMySQL2.Close()
                ObjKoneksiMySQL2.Open()
                Rd2 = cmd2.ExecuteReader
                While Rd2.Read
                    TotBCA = Rd2.Item(0)
                End While
                Rd2.Close()
                ObjKoneksiMySQL2.Close()


                ' bca_bulan2, bri_bulan2 and cash_bulan2 must all be stored before
                ' sisa_piutang_bulan2 and total_payment_bulan2 read them.
                sSqlUpdate = "update calvator_piutang set bca_bulan2='" & TotBCA.ToString(System.Globalization.CultureInfo.InvariantCulture) & "' where nama_agent='" & agentSql & "' and periode_bulan='" & bulanSql & "' and periode_tahun='" & tahunSql & "'"
                EksekusiQuery(sSqlUpdate)

                '------------------------------------------BRI    2 bulan lalu------------------------------------------------------
                sSql2 = "select ifnull(sum(InvoicePayment_BRI),0) as 'TotalFee' from sysoffice_pendapatan where agent like '%" & agentSql & "%' and (year(depart_date) < " & tahunlalu & " or (year(depart_date) = " & tahunlalu & " and month(depart_date) <= " & bulanlalu & ")) and (nominal_account > 0 or nominal_fee > 0) "
                cmd2 = New MySqlCommand(sSql2, ObjKoneksiMySQL2)
                ObjKoneksiMySQL2.Close()
                ObjKoneksiMySQL2.Open()
                Rd2 = cmd2.ExecuteReader
                While Rd2.Read
                    TotBRI = Rd2.Item(0)
                End While
                Rd2.Close()
                ObjKoneksiMySQL2.Close()


                sSqlUpdate = "update calvator_piutang set bri_bulan2='" & TotBRI.ToString(System.Globalization.CultureInfo.InvariantCulture) & "' where nama_agent='" & agentSql & "' and periode_bulan='" & bulanSql & "' and periode_tahun='" & tahunSql & "'"
                EksekusiQuery(sSqlUpdate)
                '------------------------------------------CASH    2 bulan lalu---------------------------------------------------
                sSql2 = "select ifnull(sum(InvoicePayment_Cash),0) as 'TotalFee' from sysoffice_pendapatan where agent like '%" & agentSql & "%' and (year(depart_date) < " & tahunlalu & " or (year(depart_date) = " & tahunlalu & " and month(depart_date) <= " & bulanlalu & ")) and (nominal_account > 0 or nominal_fee > 0) "
                cmd2 = New MySqlCommand(sSql2, ObjKoneksiMySQL2)
                ObjKoneksiMySQL2.Close()
                ObjKoneksiMySQL2.Open()
                Rd2 = cmd2.ExecuteReader
                While Rd2.Read
                    TotCash = Rd2.Item(0)
                End While
                Rd2.Close()
                ObjKoneksiMySQL2.Close()


                sSqlUpdate = "update calvator_piutang set cash_bulan2 ='" & TotCash.ToString(System.Globalization.CultureInfo.InvariantCulture) & "' where nama_agent='" & agentSql & "' and periode_bulan='" & bulanSql & "' and periode_tahun='" & tahunSql & "'"
                EksekusiQuery(sSqlUpdate)

                ' Runs only after the three payment columns are written. Continuing the example,
                ' 800 - 200 - 100 - 50 leaves sisa_piutang_bulan2 = 450. This balance subtracts no
                ' commission and adds no EDC column, whereas the bulan1 and bulan0 balances do
                ' both.
                sSqlUpdate = "update calvator_piutang set sisa_piutang_bulan2 = total_piutang_bulan2 - bca_bulan2 - bri_bulan2 - cash_bulan2 where nama_agent='" & agentSql & "' and periode_bulan='" & bulanSql & "' and periode_tahun='" & tahunSql & "'"
                EksekusiQuery(sSqlUpdate)

                '------------------------------------------Payment   2 bulan lalu---------------------------------------------------

                sSql2 = "select ifnull(sum(FeePaidRp),0) as 'TotalFee' from sysoffice_pendapatan where agent like '%" & agentSql & "%' and month(depart_date) = " & bulanlalu & " and year(depart_date) = " & tahunlalu & " and (nominal_account > 0 or nominal_fee > 0) "
                ' FeePaidRp is summed for the bulanlalu month only, while the bank payment sums
                ' above reach back through all earlier months.
                cmd2 = New MySqlCommand(sSql2, ObjKoneksiMySQL2)
                ObjKoneksiMySQL2.Close()
                ObjKoneksiMySQL2.Open()
                Rd2 = cmd2.ExecuteReader
                While Rd2.Read
                    TotPayKomisi = Rd2.Item(0)
                End While
                Rd2.Close()
                ObjKoneksiMySQL2.Close()


                'pembayaran komisi 2 bulan sebelumnya
                sSqlUpdate = "update calvator_piutang set pembayaran_komisi_bulan2 ='" & TotPayKomisi.ToString(System.Globalization.CultureInfo.InvariantCulture) & "' where nama_agent='" & agentSql & "' and periode_bulan='" & bulanSql & "' and periode_tahun='" & tahunSql & "'"
                EksekusiQuery(sSqlUpdate)

                'sisa pembayaran komisi 2 bulan sebelumnya
                sSqlUpdate = "update calvator_piutang set sisa_komisi_bulan2  = total_komisi_bulan2 - pembayaran_komisi_bulan2 where nama_agent='" & agentSql & "' and periode_bulan='" & bulanSql & "' and periode_tahun='" & tahunSql & "'"
                ' Needs total_komisi_bulan2 and pembayaran_komisi_bulan2 already stored. Example:
                ' 50 owed with 20 paid leaves sisa_komisi_bulan2 = 30.
                EksekusiQuery(sSqlUpdate)

                sSqlUpdate = "update calvator_piutang set total_payment_bulan2  = bca_bulan2 + bri_bulan2 + cash_bulan2 where nama_agent='" & agentSql & "' and periode_bulan='" & bulanSql & "' and periode_tahun='" & tahunSql & "'"
                ' Adds the same three bank columns that sisa_piutang_bulan2 subtracts, so
                ' total_payment_bulan2 equals total_piutang_bulan2 minus sisa_piutang_bulan2. In
                ' the example, 200 + 100 + 50 = 350 = 800 - 450.
                EksekusiQuery(sSqlUpdate)


                '--------------------1 BULAN LALU PIUTANG
                sSql2 = "select ifnull(sum(nominal_account),0) as 'TotalInv' from sysoffice_pendapatan where agent like '%" & agentSql & "%' and month(depart_date) = " & bulansebelum & " and year(depart_date) = " & tahunsebelum & " and (nominal_account > 0 or nominal_fee > 0) "
                ' The bulan1 block is keyed by bulansebelum and tahunsebelum. Every figure in it,
                ' payments included, covers that one month only, with no carry-over from earlier
                ' months.
                cmd2 = New MySqlCommand(sSql2, ObjKoneksiMySQL2)
                ObjKoneksiMySQL2.Close()
                ObjKoneksiMySQL2.Open()
                Rd2 = cmd2.ExecuteReader
                While Rd2.Read
                    TotPiutangSebelum = Rd2.Item(0)

                End While
                Rd2.Close()
                ObjKoneksiMySQL2.Close()

                sSqlUpdate = "update calvator_piutang set piutang_bulan1='" & TotPiutangSebelum.ToString(System.Globalization.CultureInfo.InvariantCulture) & "' where nama_agent='" & agentSql & "' and periode_bulan='" & bulanSql & "' and periode_tahun='" & tahunSql & "'"
                EksekusiQuery(sSqlUpdate)


                '------------------------------------------Komisi   1 bulan lalu---------------------------------------------------

                sSql2 = "select ifnull(sum(nominal_fee),0) as 'TotalFee' from sysoffice_pendapatan where agent like '%" & agentSql & "%' and month(depart_date) = " & bulansebelum & " and year(depart_date) = " & tahunsebelum & " and (nominal_account > 0 or nominal_fee > 0) "
                cmd2 = New MySqlCommand(sSql2, ObjKoneksiMySQL2)
                ObjKoneksiMySQL2.Close()
                ObjKoneksiMySQL2.Open()
                Rd2 = cmd2.ExecuteReader
                While Rd2.Read
                    TotPiutangSebelum = Rd2.Item(0)
                End While
                Rd2.Close()
                ObjKoneksiMySQL2.Close()

                sSqlUpdate = "update calvator_piutang set komisi_bulan1='" & TotPiutangSebelum.ToString(System.Globalization.CultureInfo.InvariantCulture) & "' where nama_agent='" & agentSql & "' and periode_bulan='" & bulanSql & "' and periode_tahun='" & tahunSql & "'"
                EksekusiQuery(sSqlUpdate)
                '------------------------------------------PEMBAYARAN    BULAN LALU : BCA BRI CASH---------------------------------------------------

                sSql2 = "select ifnull(sum(InvoicePayment_BCA),0) as 'TotalFee' from sysoffice_pendapatan where agent like '%" & agentSql & "%' and month(depart_date) = " & bulansebelum & " and year(depart_date) = " & tahunsebelum & " and (nominal_account > 0 or nominal_fee > 0) "
                ' The BCA, BRI and cash sums of this block all pass through TotBCA. Each is
                ' written to its own column before the next query overwrites the variable.
                cmd2 = New MySqlCommand(sSql2, ObjKoneksiMySQL2)
                ObjKoneksiMySQL2.Close()
                ObjKoneksiMySQL2.Open()
                Rd2 = cmd2.ExecuteReader
                While Rd2.Read
                    TotBCA = Rd2.Item(0)
                End While
                Rd2.Close()
                ObjKoneksiMySQL2.Close()


                sSqlUpdate = "update calvator_piutang set bca_bulan1='" & TotBCA.ToString(System.Globalization.CultureInfo.InvariantCulture) & "' where nama_agent='" & agentSql & "' and periode_bulan='" & bulanSql & "' and periode_tahun='" & tahunSql & "'"
                EksekusiQuery(sSqlUpdate)

                '------------------------------------------BRI    BULAN LALU------------------------------------------------------
                sSql2 = "select ifnull(sum(InvoicePayment_BRI),0) as 'TotalFee' from sysoffice_pendapatan where agent like '%" & agentSql & "%' and month(depart_date) = " & bulansebelum & " and year(depart_date) = " & tahunsebelum & " and (nominal_account > 0 or nominal_fee > 0) "
                cmd2 = New MySqlCommand(sSql2, ObjKoneksiMySQL2)
                ObjKoneksiMySQL2.Close()
                ObjKoneksiMySQL2.Open()
                Rd2 = cmd2.ExecuteReader
                While Rd2.Read
                    TotBCA = Rd2.Item(0)
                End While
                Rd2.Close()
                ObjKoneksiMySQL2.Close()


                sSqlUpdate = "update calvator_piutang set bri_bulan1='" & TotBCA.ToString(System.Globalization.CultureInfo.InvariantCulture) & "' where nama_agent='" & agentSql & "' and periode_bulan='" & bulanSql & "' and periode_tahun='" & tahunSql & "'"
                EksekusiQuery(sSqlUpdate)
                '------------------------------------------CASH    BULAN LALU---------------------------------------------------
                sSql2 = "select ifnull(sum(InvoicePayment_Cash),0) as 'TotalFee' from sysoffice_pendapatan where agent like '%" & agentSql & "%' and month(depart_date) = " & bulansebelum & " and year(depart_date) = " & tahunsebelum & " and (nominal_account > 0 or nominal_fee > 0) "
                cmd2 = New MySqlCommand(sSql2, ObjKoneksiMySQL2)
                ObjKoneksiMySQL2.Close()
                ObjKoneksiMySQL2.Open()
                Rd2 = cmd2.ExecuteReader
                While Rd2.Read
                    TotBCA = Rd2.Item(0)
                End While
                Rd2.Close()
                ObjKoneksiMySQL2.Close()


                sSqlUpdate = "update calvator_piutang set cash_bulan1='" & TotBCA.ToString(System.Globalization.CultureInfo.InvariantCulture) & "' where nama_agent='" & agentSql & "' and periode_bulan='" & bulanSql & "' and periode_tahun='" & tahunSql & "'"
                EksekusiQuery(sSqlUpdate)

                'sisa piutang bulan lalu harus sertakan Piutang EDC
                sSqlUpdate = "update calvator_piutang set sisa_piutang_bulan1 = (piutang_bulan1 + piutang_edc_bulan1 - komisi_bulan1 - bca_bulan1 - bri_bulan1 - cash_bulan1)  where nama_agent='" & agentSql & "' and periode_bulan='" & bulanSql & "' and periode_tahun='" & tahunSql & "'"
                ' piutang_edc_bulan1 is not written in this method, so the balance uses whatever
                ' the inserted row holds for it. Example: 1000 invoiced + 200 EDC - 100 commission
                ' - 300 BCA - 0 BRI - 50 cash gives sisa_piutang_bulan1 = 750.
                EksekusiQuery(sSqlUpdate)


                ' total_komisi_bulan1 is a plain copy of komisi_bulan1, because this block has no
                ' earlier-month commission to add.
                sSqlUpdate = "update calvator_piutang set total_komisi_bulan1 = komisi_bulan1   where nama_agent='" & agentSql & "' and periode_bulan='" & bulanSql & "' and periode_tahun='" & tahunSql & "'"
                EksekusiQuery(sSqlUpdate)

                sSqlUpdate = "update calvator_piutang set total_komisi_bulan1 = komisi_bulan1   where nama_agent='" & agentSql & "' and periode_bulan='" & bulanSql & "' and periode_tahun='" & tahunSql & "'"
                EksekusiQuery(sSqlUpdate)

                ' total_payment_bulan1 reads the three bank columns stored above, so it has to
                ' come after them. In the example, 300 + 0 + 50 = 350.
                sSqlUpdate = "update calvator_piutang set total_payment_bulan1 = bca_bulan1 + bri_bulan1 + cash_bulan1   where nama_agent='" & agentSql & "' and periode_bulan='" & bulanSql & "' and periode_tahun='" & tahunSql & "'"
                EksekusiQuery(sSqlUpdate)
                sSqlUpdate = "update calvator_piutang set total_payment_bulan1 = bca_bulan1 + bri_bulan1 + cash_bulan1   where nama_agent='" & agentSql & "' and periode_bulan='" & bulanSql & "' and periode_tahun='" & tahunSql & "'"
                EksekusiQuery(sSqlUpdate)
                '---------------------BULAN SAAT INI untuk INVOICING---------------------------------------
                sSql2 = "select ifnull(sum(nominal_account),0) as 'TotalInv' from sysoffice_pendapatan where agent like '%" & agentSql & "%' and month(depart_date) = month(now()) and year(depart_date) = year(now()) and (nominal_account > 0 or nominal_fee > 0) "
                ' The current month is taken from the database server clock, month(now()) and
                ' year(now()), not from cmbBulan/cmbTahun, so regenerating an older period still
                ' fills bulan0 with the server's current month. The year must match exactly here,
                ' as in the one-month figures of the earlier periods.
                cmd2 = New MySqlCommand(sSql2, ObjKoneksiMySQL2)
                ObjKoneksiMySQL2.Close()
                ObjKoneksiMySQL2.Open()
                Rd2 = cmd2.ExecuteReader
                While Rd2.Read
                    TotPiutangSebelum = Rd2.Item(0)

                End While
                Rd2.Close()
                ObjKoneksiMySQL2.Close()

                sSqlUpdate = "update calvator_piutang set piutang_bulan0='" & TotPiutangSebelum.ToString(System.Globalization.CultureInfo.InvariantCulture) & "' where nama_agent='" & agentSql & "' and periode_bulan='" & bulanSql & "' and periode_tahun='" & tahunSql & "'"
                EksekusiQuery(sSqlUpdate)

                '------------------------------------------Komisi   bulan ini---------------------------------------------------

                sSql2 = "select ifnull(sum(nominal_fee),0) as 'TotalFee' from sysoffice_pendapatan where agent like '%" & agentSql & "%' and month(depart_date) = month(now()) and year(depart_date) = year(now()) and (nominal_account > 0 or nominal_fee > 0) "
                ' Commission for the server's current month. It is stored as komisi_bulan0,
                ' subtracted in sisa_piutang_bulan0 and copied into total_komisi_bulan0 below.
                cmd2 = New MySqlCommand(sSql2, ObjKoneksiMySQL2)
                ObjKoneksiMySQL2.Close()
                ObjKoneksiMySQL2.Open()
                Rd2 = cmd2.ExecuteReader
                While Rd2.Read
                    TotPiutangSebelum = Rd2.Item(0)
                End While
                Rd2.Close()
                ObjKoneksiMySQL2.Close()

                sSqlUpdate = "update calvator_piutang set komisi_bulan0='" & TotPiutangSebelum.ToString(System.Globalization.CultureInfo.InvariantCulture) & "' where nama_agent='" & agentSql & "' and periode_bulan='" & bulanSql & "' and periode_tahun='" & tahunSql & "'"
                EksekusiQuery(sSqlUpdate)

                '------------------------------------------PEMBAYARAN    BULATN INI : BCA BRI CASH---------------------------------------------------

                sSql2 = "select ifnull(sum(InvoicePayment_BCA),0) as 'TotalFee' from sysoffice_pendapatan where agent like '%" & agentSql & "%' and month(depart_date) = month(now()) and year(depart_date) = year(now()) and (nominal_account > 0 or nominal_fee > 0) "
                ' Like the bulan1 payment sums, the bulan0 payment sums cover that single month
                ' only.
                cmd2 = New MySqlCommand(sSql2, ObjKoneksiMySQL2)
                ObjKoneksiMySQL2.Close()
                ObjKoneksiMySQL2.Open()
                Rd2 = cmd2.ExecuteReader
                While Rd2.Read
                    TotBCA = Rd2.Item(0)
                End While
                Rd2.Close()
                ObjKoneksiMySQL2.Close()


                sSqlUpdate = "update calvator_piutang set bca_bulan0='" & TotBCA.ToString(System.Globalization.CultureInfo.InvariantCulture) & "' where nama_agent='" & agentSql & "' and periode_bulan='" & bulanSql & "' and periode_tahun='" & tahunSql & "'"
                EksekusiQuery(sSqlUpdate)

                '------------------------------------------BRI    BULATN INI------------------------------------------------------
                sSql2 = "select ifnull(sum(InvoicePayment_BRI),0) as 'TotalFee' from sysoffice_pendapatan where agent like '%" & agentSql & "%' and month(depart_date) = month(now()) and year(depart_date) = year(now()) and (nominal_account > 0 or nominal_fee > 0) "
                cmd2 = New MySqlCommand(sSql2, ObjKoneksiMySQL2)
                ObjKoneksiMySQL2.Close()
                ObjKoneksiMySQL2.Open()
                Rd2 = cmd2.ExecuteReader
                While Rd2.Read
                    TotBCA = Rd2.Item(0)
                End While
                Rd2.Close()
                ObjKoneksiMySQL2.Close()


                sSqlUpdate = "update calvator_piutang set bri_bulan0='" & TotBCA.ToString(System.Globalization.CultureInfo.InvariantCulture) & "' where nama_agent='" & agentSql & "' and periode_bulan='" & bulanSql & "' and periode_tahun='" & tahunSql & "'"
                EksekusiQuery(sSqlUpdate)
                '------------------------------------------CASH    BULATN INI---------------------------------------------------
                sSql2 = "select ifnull(sum(InvoicePayment_Cash),0) as 'TotalFee' from sysoffice_pendapatan where agent like '%" & agentSql & "%' and month(depart_date) = month(now()) and year(depart_date) = year(now()) and (nominal_account > 0 or nominal_fee > 0) "
                cmd2 = New MySqlCommand(sSql2, ObjKoneksiMySQL2)
                ObjKoneksiMySQL2.Close()
                ObjKoneksiMySQL2.Open()
                Rd2 = cmd2.ExecuteReader
                While Rd2.Read
                    TotBCA = Rd2.Item(0)
                End While
                Rd2.Close()
                ObjKoneksiMySQL2.Close()


                sSqlUpdate = "update calvator_piutang set cash_bulan0='" & TotBCA.ToString(System.Globalization.CultureInfo.InvariantCulture) & "' where nama_agent='" & agentSql & "' and periode_bulan='" & bulanSql & "' and periode_tahun='" & tahunSql & "'"
                EksekusiQuery(sSqlUpdate)

                'sisa piutang bulan ini harus sertakan Piutang EDC
                sSqlUpdate = "update calvator_piutang set sisa_piutang_bulan0 = (piutang_bulan0 + piutang_edc_bulan0 - komisi_bulan0 - bca_bulan0 - bri_bulan0 - cash_bulan0)  where nama_agent='" & agentSql & "' and periode_bulan='" & bulanSql & "' and periode_tahun='" & tahunSql & "'"
                ' Applies the sisa_piutang_bulan1 formula to the bulan0 columns.
                ' piutang_edc_bulan0 is likewise not set in this method.
                EksekusiQuery(sSqlUpdate)


                ' total_komisi_bulan0 copies komisi_bulan0 and total_payment_bulan0 adds the three
                ' bulan0 bank columns, mirroring the bulan1 block. Both need the bulan0 figures
                ' stored first.
                sSqlUpdate = "update calvator_piutang set total_komisi_bulan0 = komisi_bulan0   where nama_agent='" & agentSql & "' and periode_bulan='" & bulanSql & "' and periode_tahun='" & tahunSql & "'"
                EksekusiQuery(sSqlUpdate)
                sSqlUpdate = "update calvator_piutang set total_komisi_bulan0 = komisi_bulan0   where nama_agent='" & agentSql & "' and periode_bulan='" & bulanSql & "' and periode_tahun='" & tahunSql & "'"
                EksekusiQuery(sSqlUpdate)
                sSqlUpdate = "update calvator_piutang set total_payment_bulan0 = bca_bulan0 + bri_bulan0 + cash_bulan0   where nama_agent='" & agentSql & "' and periode_bulan='" & bulanSql & "' and periode_tahun='" & tahunSql & "'"
                EksekusiQuery(sSqlUpdate)
                sSqlUpdate = "update calvator_piutang set total_payment_bulan0 = bca_bulan0 + bri_bulan0 + cash_bulan0   where nama_agent='" & agentSql & "' and periode_bulan='" & bulanSql & "' and periode_tahun='" & tahunSql & "'"
                EksekusiQuery(sSqlUpdate)

                '--------------------untuk GRAND TOTAL---------------------------------
                'grandotal Sisa Fee
                sSqlUpdate = "update calvator_piutang set GrandTotalSisaFee = (sisa_komisi_bulan2 + sisa_komisi_bulan1 + sisa_komisi_bulan0)  where nama_agent='" & agentSql & "' and periode_bulan='" & bulanSql & "' and periode_tahun='" & tahunSql & "'"
                ' The grand totals run last because they read derived columns from all three
                ' blocks. sisa_komisi_bulan1 and sisa_komisi_bulan0 are read here but not written
                ' in this method, so they contribute whatever the inserted row holds for them.
                EksekusiQuery(sSqlUpdate)

                'grandotal pembayaran Fee
                sSqlUpdate = "update calvator_piutang set GrandTotalPembayaranFee = (komisi_bulan2 + komisi_bulan1 + komisi_bulan0)  where nama_agent='" & agentSql & "' and periode_bulan='" & bulanSql & "' and periode_tahun='" & tahunSql & "'"
                ' Adds the three stored commission columns komisi_bulan2, komisi_bulan1 and
                ' komisi_bulan0. komisi_bulan_sebelum is not part of this sum.
                EksekusiQuery(sSqlUpdate)

                'grandotal pembayaran piutang
                sSqlUpdate = "update calvator_piutang set GrandTotalPembayaranPiutang = (bca_bulan2 + bri_bulan2 + cash_bulan2 + bca_bulan1 + bri_bulan1 + cash_bulan1 + bca_bulan0 + bri_bulan0 + cash_bulan0)  where nama_agent='" & agentSql & "' and periode_bulan='" & bulanSql & "' and periode_tahun='" & tahunSql & "'"
                ' Adds nine bank columns across the three blocks. bca_bulan2, bri_bulan2 and
                ' cash_bulan2 already include every month up to bulanlalu, while the other six are
                ' single months.
                EksekusiQuery(sSqlUpdate)

                'grandotal sisa piutang
                sSqlUpdate = "update calvator_piutang set GrandTotalSisaPiutang = (sisa_piutang_bulan2 + sisa_piutang_bulan1 + sisa_piutang_bulan0)  where nama_agent='" & agentSql & "' and periode_bulan='" & bulanSql & "' and periode_tahun='" & tahunSql & "'"
                ' Sum of the three stored balances. With the examples above and a bulan0 balance
                ' of 0, 450 + 750 + 0 gives 1200.
                EksekusiQuery(sSqlUpdate)

            End If


            ' Advances once per agent row read, active or not, so the bar counts all agents rather
            ' than only the active ones.
            ProgressBar1.Value = ProgressBar1.Value + 1
            lblKeterangan.Text = "Proses hitung Piutang --> " & namaagent
            ' Update forces the label to repaint now, so the current agent's name shows while this
            ' long loop is still running.
            lblKeterangan.Update()
        End While
        ' The reader and connection are closed only once every agent has been processed, so
        ' IsiGrid runs after all rows for the period are written.
        Rd.Close()
        ObjKoneksiMySQL.Close()

        IsiGrid()

    End Sub

End Class
