' Builds a per-agent receivables report for one chosen month by reading invoice, fee and payment
' rows from MySQL and writing summary figures into calvator_piutang_2021. The routine first counts
' agents to size the progress bar, then deletes the period's old rows. It then walks the distinct
' agent list on ObjKoneksiMySQL while running each per-agent aggregate query on ObjKoneksiMySQL2.
' Each figure is written with its own UPDATE, and later UPDATEs compute columns from earlier ones
' inside the database. The period globals (BulanLalu, TahunLalu, BulanSebelum, TahunSebelum,
' BulanBerjalan, TahunBerjalan) must already be set when it runs.
Imports MySql.Data.MySqlClient
Partial Public Class frmLaporanPiutang2021
   Inherits DevExpress.XtraEditors.XtraForm

   ''' <summary>
   ''' Rebuilds the rows of calvator_piutang_2021 for the month and year picked in cmbBulan and
   ''' cmbTahun. It makes one row per distinct agent in sysoffice_pendapatan_piutang, inserts the
   ''' contact fields, then fills the columns for the older, previous and current periods. Each
   ''' UPDATE that computes from other columns reads values written by earlier statements for the
   ''' same agent, so the order of the steps in the loop matters.
   ''' </summary>
   Sub GeneratePiutang2021()
      ' Starts at zero, so if the count query yields no row the progress bar gets a maximum of 0.
      Dim JumlahData As Integer = 0
      Dim TlpAgent As String = ""
      Dim NamaKolektor As String
      Dim CmdMaster As MySqlCommand
      Dim RdMaster As MySqlDataReader
      Dim NamaAgent As String
      Dim SQLCmd As String = ""
      Dim SQLCmd2 As String = ""

      Dim CmdDetail As MySqlCommand
      Dim rdDetail As MySqlDataReader

      Dim CmdDetailCount As MySqlCommand
      Dim rdDetailCount As MySqlDataReader

      ' Scratch total reused for several different invoice sums in turn. Each use reassigns it
      ' from a fresh query before it is read.
      Dim PiutangLama As Decimal

      Dim KomisiLama As Decimal
      Dim BayarAccFeeLalu As Decimal
      Dim BayarAccFeeLaluCash As Decimal
      Dim KomisiBCALalu As Decimal
      Dim KomisiBRILalu As Decimal

      Dim KomisiKemarinCash As Decimal
      Dim KomisiKemarinBRI As Decimal

      Dim BayarAccFeeSekarangCash As Decimal

      Dim PiutangKemarin As Decimal

      ' The current-month BRI payment total is kept in a String. The comparison with zero and the
      ' later subtraction rely on VB converting that string back to a number.
      Dim TotalBayarBRI As String

      Dim PembayaranEDCBCA As Decimal
      Dim PembayaranEDCBRI As Decimal

      Dim SaldoTotalLalu As Decimal

      Dim SaldoPiutangLalu As Decimal

      Dim PiutangLalu1 As Decimal

      ' The period text is escaped once here because it is placed inside single-quoted literals in
      ' every DELETE, INSERT and UPDATE below. A Nothing Text becomes an empty string instead.
      Dim PeriodeBulan As String = MySqlHelper.EscapeString(If(cmbBulan.Text, ""))
      Dim PeriodeTahun As String = MySqlHelper.EscapeString(If(cmbTahun.Text, ""))

      ' COUNT(DISTINCT agent) matches the number of rows the agent loop below will read, so the
      ' progress bar can advance by one per agent.
      sSql = "select count(distinct agent) as 'Jum' from sysoffice_pendapatan_piutang"
      CmdDetailCount = New MySqlCommand(sSql, ObjKoneksiMySQL)
      ' Closing before opening puts the shared connection into a known open state whatever it was
      ' left in. Calling Close on an already closed connection does not throw.
      ObjKoneksiMySQL.Close()
      ObjKoneksiMySQL.Open()
      rdDetailCount = CmdDetailCount.ExecuteReader
      If rdDetailCount.Read Then
         ' COUNT returns a 64-bit value, which is narrowed to Integer here by implicit conversion.
         JumlahData = rdDetailCount(0)
      End If
      rdDetailCount.Close()
      ObjKoneksiMySQL.Close()

      ProgressBar1.Minimum = 0
      ProgressBar1.Maximum = JumlahData

      ' Clears any rows already built for the same month and year, so running the report twice for
      ' one period does not leave duplicate agent rows. This must happen before the loop inserts.
      sSql = "delete from calvator_piutang_2021 where periode_bulan='" & PeriodeBulan & "' and periode_tahun='" & PeriodeTahun & "'"
      EksekusiQuery(sSql)

      ProgressBar1.Maximum = JumlahData

      NamaKolektor = ""

      sSql = "select distinct agent from sysoffice_pendapatan_piutang " & _
             " order by agent "

      CmdMaster = New MySqlCommand(sSql, ObjKoneksiMySQL)
      ObjKoneksiMySQL.Close()
      ObjKoneksiMySQL.Open()
      ' RdMaster stays open on ObjKoneksiMySQL for the whole loop. A MySqlConnection allows only
      ' one open reader at a time, so every per-agent read below uses ObjKoneksiMySQL2 instead.
      RdMaster = CmdMaster.ExecuteReader
      Do While RdMaster.Read
         ' The agent name is trimmed and then used both for the lookups and, after escaping, in
         ' every per-agent WHERE clause.
         NamaAgent = Trim(RdMaster(0).ToString)
         ' The INSERT below reads TelpAgentPiutang and SalesAgentPiutang right after this call
         ' returns. The call's own return value is not used.
         GetTelpAgent(NamaAgent)
         NamaKolektor = KolektorPiutang(NamaAgent)
         ' Escaping happens after the two lookups, so they receive the raw name and only the SQL
         ' text gets the escaped form.
         NamaAgent = MySqlHelper.EscapeString(NamaAgent)

         ' Creates the single row for this agent and period that every later UPDATE in the loop
         ' targets by nama_agent, periode_bulan and periode_tahun.
         SQLCmd = "insert into calvator_piutang_2021 (id_piutang,nama_agent, periode_bulan, periode_tahun,kolektor, tlp, sales) values ('','" & NamaAgent & "','" & PeriodeBulan & "','" & PeriodeTahun & "','" & MySqlHelper.EscapeString(If(NamaKolektor, "")) & "','" & MySqlHelper.EscapeString(If(TelpAgentPiutang, "")) & "','" & MySqlHelper.EscapeString(If(SalesAgentPiutang, "")) & "')"
         EksekusiQuery(SQLCmd)

         ' Older receivables are all invoices departing before the first day of month BulanLalu of
         ' TahunLalu. For example, TahunLalu 2021 and BulanLalu 3 give depart_date < '2021-3-01'.
         SQLCmd2 = "select ifnull(sum(TotalInvoice),0) as 'TotalInv' from sysoffice_pendapatan_piutang where agent = '" & NamaAgent & "' and depart_date < '" & TahunLalu & "-" & BulanLalu & "-01'"
         CmdDetail = New MySqlCommand(SQLCmd2, ObjKoneksiMySQL2)
         ObjKoneksiMySQL2.Close()
         ObjKoneksiMySQL2.Open()
         rdDetail = CmdDetail.ExecuteReader
         ' An aggregate with no GROUP BY always returns exactly one row, and IFNULL turns an empty
         ' sum into 0. So this loop runs once and always reassigns the variable, including for
         ' agents with no matching rows.
         Do While rdDetail.Read
            PiutangLama = rdDetail(0)
         Loop
         rdDetail.Close()
         ObjKoneksiMySQL2.Close()

         SaldoTotalLalu = 0

         PiutangLama = PiutangLama - SaldoTotalLalu

         ' A zero or negative total issues no UPDATE. The column then keeps whatever the INSERT
         ' left in it, and the arithmetic UPDATEs later read that value.
         If PiutangLama > 0 Then
            SQLCmd = "update calvator_piutang_2021 set piutang_lama='" & PiutangLama & "' where nama_agent='" & NamaAgent & "' and periode_bulan='" & PeriodeBulan & "' and periode_tahun='" & PeriodeTahun & "'"
            EksekusiQuery(SQLCmd)
         End If

         ' Invoices for the single month BulanLalu of TahunLalu, stored as piutang_lalu.
         SQLCmd2 = "select ifnull(sum(TotalInvoice),0) as 'TotalInv' from sysoffice_pendapatan_piutang where agent = '" & NamaAgent & "' and MONTH(depart_date) ='" & BulanLalu & "' and YEAR(depart_date) ='" & TahunLalu & "'"
         CmdDetail = New MySqlCommand(SQLCmd2, ObjKoneksiMySQL2)
         ObjKoneksiMySQL2.Close()
         ObjKoneksiMySQL2.Open()
         rdDetail = CmdDetail.ExecuteReader
         Do While rdDetail.Read
            PiutangLama = rdDetail(0)
         Loop
         rdDetail.Close()
         ObjKoneksiMySQL2.Close()

         If PiutangLama > 0 Then
            SQLCmd = "update calvator_piutang_2021 set piutang_lalu ='" & PiutangLama & "' where nama_agent='" & NamaAgent & "' and periode_bulan='" & PeriodeBulan & "' and periode_tahun='" & PeriodeTahun & "'"
            EksekusiQuery(SQLCmd)
         End If

         ' Runs after both piutang_lama and piutang_lalu have been written. For example, 2,000,000
         ' older plus 1,500,000 for the month gives piutang_lalu_total 3,500,000.
         SQLCmd = "update calvator_piutang_2021 set piutang_lalu_total = (piutang_lama + piutang_lalu) where nama_agent='" & NamaAgent & "' and periode_bulan='" & PeriodeBulan & "' and periode_tahun='" & PeriodeTahun & "'"
         EksekusiQuery(SQLCmd)

         ' Commission for the same older range, summed from nominal_fee instead of TotalInvoice.
         SQLCmd2 = "select ifnull(sum(nominal_fee),0) as 'TotalFee' from sysoffice_pendapatan_piutang where agent = '" & NamaAgent & "' and depart_date < '" & TahunLalu & "-" & BulanLalu & "-01'"
         CmdDetail = New MySqlCommand(SQLCmd2, ObjKoneksiMySQL2)
         ObjKoneksiMySQL2.Close()
         ObjKoneksiMySQL2.Open()
         rdDetail = CmdDetail.ExecuteReader
         Do While rdDetail.Read
            KomisiLama = rdDetail(0)
         Loop
         rdDetail.Close()
         ObjKoneksiMySQL2.Close()


         If KomisiLama > 0 Then
            SQLCmd = "update calvator_piutang_2021 set komisi_lama='" & KomisiLama & "' where nama_agent='" & NamaAgent & "' and periode_bulan='" & PeriodeBulan & "' and periode_tahun='" & PeriodeTahun & "' "
            EksekusiQuery(SQLCmd)
         End If


         ' Commission for month BulanLalu of TahunLalu, stored as komisi_lalu.
         SQLCmd2 = "select ifnull(sum(nominal_fee),0) as 'TotalFee' from sysoffice_pendapatan_piutang where agent = '" & NamaAgent & "' and YEAR(depart_date) ='" & TahunLalu & "' and MONTH(depart_date) ='" & BulanLalu & "'"
         CmdDetail = New MySqlCommand(SQLCmd2, ObjKoneksiMySQL2)
         ObjKoneksiMySQL2.Close()
         ObjKoneksiMySQL2.Open()
         rdDetail = CmdDetail.ExecuteReader
         Do While rdDetail.Read
            KomisiLama = rdDetail(0)
         Loop
         rdDetail.Close()
         ObjKoneksiMySQL2.Close()

         If KomisiLama > 0 Then
            SQLCmd = "update calvator_piutang_2021 set komisi_lalu='" & KomisiLama & "' where nama_agent='" & NamaAgent & "' and periode_bulan='" & PeriodeBulan & "' and periode_tahun='" & PeriodeTahun & "'"
            EksekusiQuery(SQLCmd)
         End If

         ' Counts account payments made through BCA in month BulanBerjalan of TahunBerjalan for
         ' this agent's tickets departing up to the end of month BulanLalu of TahunLalu.
         SQLCmd2 = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' and payment_type in ('Bank','Bank BCA') and bank='BCA' and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where agent = '" & NamaAgent & "' and (YEAR(depart_date)<'" & TahunLalu & "' or (YEAR(depart_date)='" & TahunLalu & "' and MONTH(depart_date)<='" & BulanLalu & "')))  "
         CmdDetail = New MySqlCommand(SQLCmd2, ObjKoneksiMySQL2)
         ObjKoneksiMySQL2.Close()
         ObjKoneksiMySQL2.Open()
         rdDetail = CmdDetail.ExecuteReader
         If rdDetail.Read Then
            BayarAccFeeLalu = rdDetail(0)
         End If
         rdDetail.Close()
         ObjKoneksiMySQL2.Close()
         If BayarAccFeeLalu > 0 Then
            SQLCmd = "update calvator_piutang_2021 set bca_lalu='" & BayarAccFeeLalu & "' where nama_agent='" & NamaAgent & "' and periode_bulan='" & PeriodeBulan & "' and periode_tahun='" & PeriodeTahun & "'"
            EksekusiQuery(SQLCmd)
         End If

         ' Same date windows as the BCA query above, matching bank 'BRI' and payment_type 'Bank'
         ' or 'Bank BRI'. The result goes to bri_lalu.
         SQLCmd2 = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' and payment_type in ('Bank','Bank BRI') and bank='BRI' and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where agent = '" & NamaAgent & "' and (YEAR(depart_date)<'" & TahunLalu & "' or (YEAR(depart_date)='" & TahunLalu & "' and MONTH(depart_date)<='" & BulanLalu & "')))  "
         CmdDetail = New MySqlCommand(SQLCmd2, ObjKoneksiMySQL2)
         ObjKoneksiMySQL2.Close()
         ObjKoneksiMySQL2.Open()
         rdDetail = CmdDetail.ExecuteReader
         If rdDetail.Read Then
            BayarAccFeeLalu = rdDetail(0)
         End If
         rdDetail.Close()
         ObjKoneksiMySQL2.Close()
         If BayarAccFeeLalu > 0 Then
            SQLCmd = "update calvator_piutang_2021 set bri_lalu='" & BayarAccFeeLalu & "' where nama_agent='" & NamaAgent & "' and periode_bulan='" & PeriodeBulan & "' and periode_tahun='" & PeriodeTahun & "'"
            EksekusiQuery(SQLCmd)
         End If

         ' Like the BCA and BRI queries, this one matches the agent exactly.
         SQLCmd2 = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' and payment_type='Cash' and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where agent = '" & NamaAgent & "' and (YEAR(depart_date)<'" & TahunLalu & "' or (YEAR(depart_date)='" & TahunLalu & "' and MONTH(depart_date)<='" & BulanLalu & "')))  "
         CmdDetail = New MySqlCommand(SQLCmd2, ObjKoneksiMySQL2)
         ObjKoneksiMySQL2.Close()
         ObjKoneksiMySQL2.Open()
         rdDetail = CmdDetail.ExecuteReader
         If rdDetail.Read Then
            BayarAccFeeLalu = rdDetail(0)
         End If
         rdDetail.Close()
         ObjKoneksiMySQL2.Close()
         If BayarAccFeeLalu > 0 Then
            SQLCmd = "update calvator_piutang_2021 set cash_lalu='" & BayarAccFeeLalu & "' where nama_agent='" & NamaAgent & "' and periode_bulan='" & PeriodeBulan & "' and periode_tahun='" & PeriodeTahun & "'"
            EksekusiQuery(SQLCmd)
         End If

         ' Needs piutang_lalu_total and the three payment columns written above. For example,
         ' 3,500,000 minus (1,000,000 BCA + 500,000 BRI + 0 cash) leaves 2,000,000.
         SQLCmd = "update calvator_piutang_2021 set sisa_piutang_lalu = piutang_lalu_total - (bca_lalu + bri_lalu + cash_lalu) where nama_agent='" & NamaAgent & "' and periode_bulan='" & PeriodeBulan & "' and periode_tahun='" & PeriodeTahun & "'"
         EksekusiQuery(SQLCmd)

         SQLCmd = "update calvator_piutang_2021 set sisa_piutang_lalu = piutang_lalu_total - (bca_lalu + bri_lalu + cash_lalu) where nama_agent='" & NamaAgent & "' and periode_bulan='" & PeriodeBulan & "' and periode_tahun='" & PeriodeTahun & "'"
         EksekusiQuery(SQLCmd)

         ' Fee payments made in the current month, paid in cash, for tickets departing before the
         ' first of BulanLalu. Unlike the ACCOUNT queries above, tickets from month BulanLalu
         ' itself are not included.
         SQLCmd2 = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' " & _
                             " and jenis_payment='Fee' and payment_type='Cash' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where agent = '" & NamaAgent & "' and depart_date < '" & TahunLalu & "-" & BulanLalu & "-01')  "
         CmdDetail = New MySqlCommand(SQLCmd2, ObjKoneksiMySQL2)
         ObjKoneksiMySQL2.Close()
         ObjKoneksiMySQL2.Open()
         rdDetail = CmdDetail.ExecuteReader
         If rdDetail.Read Then
            BayarAccFeeLaluCash = rdDetail(0)
         End If
         rdDetail.Close()
         ObjKoneksiMySQL2.Close()
         If BayarAccFeeLaluCash > 0 Then
            SQLCmd = "update calvator_piutang_2021 set pembayaran_komisi_lalu ='" & BayarAccFeeLaluCash & "' where nama_agent='" & NamaAgent & "' and periode_bulan='" & PeriodeBulan & "' and periode_tahun='" & PeriodeTahun & "'"
            EksekusiQuery(SQLCmd)
         End If

         ' The same fee window restricted to payment_type 'Bank BCA'. No bank column filter is
         ' applied here, unlike the ACCOUNT payment queries.
         SQLCmd2 = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' " & _
                             " and jenis_payment='Fee' and payment_type='Bank BCA' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where agent = '" & NamaAgent & "' and depart_date < '" & TahunLalu & "-" & BulanLalu & "-01')  "
         CmdDetail = New MySqlCommand(SQLCmd2, ObjKoneksiMySQL2)
         ObjKoneksiMySQL2.Close()
         ObjKoneksiMySQL2.Open()
         rdDetail = CmdDetail.ExecuteReader
         If rdDetail.Read Then
            KomisiBCALalu = rdDetail(0)
         End If
         rdDetail.Close()
         ObjKoneksiMySQL2.Close()
         If KomisiBCALalu > 0 Then
            SQLCmd = "update calvator_piutang_2021 set pembayaran_komisi_lalu_bca ='" & KomisiBCALalu & "' where nama_agent='" & NamaAgent & "' and periode_bulan='" & PeriodeBulan & "' and periode_tahun='" & PeriodeTahun & "'"
            EksekusiQuery(SQLCmd)
         End If

         ' The same fee window restricted to payment_type 'Bank BRI', stored as
         ' pembayaran_komisi_lalu_bri.
         SQLCmd2 = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' " & _
                             " and jenis_payment='Fee' and payment_type='Bank BRI' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where agent = '" & NamaAgent & "' and depart_date < '" & TahunLalu & "-" & BulanLalu & "-01')  "
         CmdDetail = New MySqlCommand(SQLCmd2, ObjKoneksiMySQL2)
         ObjKoneksiMySQL2.Close()
         ObjKoneksiMySQL2.Open()
         rdDetail = CmdDetail.ExecuteReader
         If rdDetail.Read Then
            KomisiBRILalu = rdDetail(0)
         End If
         rdDetail.Close()
         ObjKoneksiMySQL2.Close()
         If KomisiBRILalu > 0 Then
            SQLCmd = "update calvator_piutang_2021 set pembayaran_komisi_lalu_bri ='" & KomisiBRILalu & "' where nama_agent='" & NamaAgent & "' and periode_bulan='" & PeriodeBulan & "' and periode_tahun='" & PeriodeTahun & "'"
            EksekusiQuery(SQLCmd)
         End If

         ' Remaining older commission: komisi_lama plus komisi_lalu minus the three older
         ' commission payments stored just above.
         SQLCmd = "update calvator_piutang_2021 set sisa_komisi_lalu = (komisi_lama + komisi_lalu - pembayaran_komisi_lalu - pembayaran_komisi_lalu_bca - pembayaran_komisi_lalu_bri) where nama_agent='" & NamaAgent & "' and periode_bulan='" & PeriodeBulan & "' and periode_tahun='" & PeriodeTahun & "'"
         EksekusiQuery(SQLCmd)

         ' Sums the three older account-payment columns. grand_total_payment_piutang later adds
         ' this value to the other two periods.
         SQLCmd = "update calvator_piutang_2021 set total_payment_lalu = (bca_lalu + bri_lalu + cash_lalu) where nama_agent='" & NamaAgent & "' and periode_bulan='" & PeriodeBulan & "' and periode_tahun='" & PeriodeTahun & "'"
         EksekusiQuery(SQLCmd)
         'end bulan lalu
         'mulai bulan kemarin

         PiutangKemarin = 0
         ' The previous-month block draws on nominal_account for month BulanSebelum of
         ' TahunSebelum, not on TotalInvoice. PiutangKemarin is zeroed just before this query.
         SQLCmd2 = "select ifnull(sum(nominal_account),0) as 'TotalInv' from sysoffice_pendapatan_piutang where agent = '" & NamaAgent & "' and month(depart_date) = '" & BulanSebelum & "' and year(depart_date) = '" & TahunSebelum & "'"
         CmdDetail = New MySqlCommand(SQLCmd2, ObjKoneksiMySQL2)
         ObjKoneksiMySQL2.Close()
         ObjKoneksiMySQL2.Open()
         rdDetail = CmdDetail.ExecuteReader
         Do While rdDetail.Read
            PiutangKemarin = rdDetail(0)
         Loop
         rdDetail.Close()
         ObjKoneksiMySQL2.Close()


         SQLCmd2 = "select ifnull(sum(TotalInvoice),0) as 'TotalInv' from sysoffice_pendapatan_piutang where agent = '" & NamaAgent & "' and month(depart_date) = '" & BulanSebelum & "' and year(depart_date) = '" & TahunSebelum & "'"
         CmdDetail = New MySqlCommand(SQLCmd2, ObjKoneksiMySQL2)
         ObjKoneksiMySQL2.Close()
         ObjKoneksiMySQL2.Open()
         rdDetail = CmdDetail.ExecuteReader
         Do While rdDetail.Read
            PiutangLama = rdDetail(0)
         Loop
         rdDetail.Close()
         ObjKoneksiMySQL2.Close()
         ' The gross commission of month BulanSebelum is stored in sisa_komisi_kemarin.
         ' komisi_kemarin is derived from it further down.
         SQLCmd2 = "select ifnull(sum(nominal_fee),0) as 'TotalInv' from sysoffice_pendapatan_piutang where agent = '" & NamaAgent & "' and month(depart_date) = '" & BulanSebelum & "' and year(depart_date) = '" & TahunSebelum & "'"
         CmdDetail = New MySqlCommand(SQLCmd2, ObjKoneksiMySQL2)
         ObjKoneksiMySQL2.Close()
         ObjKoneksiMySQL2.Open()
         rdDetail = CmdDetail.ExecuteReader
         Do While rdDetail.Read
            KomisiLama = rdDetail(0)
         Loop
         rdDetail.Close()
         ObjKoneksiMySQL2.Close()
         If KomisiLama > 0 Then
            SQLCmd = "update calvator_piutang_2021 set sisa_komisi_kemarin ='" & KomisiLama & "' where nama_agent='" & NamaAgent & "' and periode_bulan='" & PeriodeBulan & "' and periode_tahun='" & PeriodeTahun & "'"
            EksekusiQuery(SQLCmd)
         End If

         ' Account payments made this month through BCA for tickets departing in month
         ' BulanSebelum. The total stays in BayarAccFeeLalu and is also added into piutang_kemarin
         ' below.
         SQLCmd2 = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' and payment_type in ('Bank','Bank BCA') and bank='BCA' and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where agent = '" & NamaAgent & "' and MONTH(depart_date)='" & BulanSebelum & "' and YEAR(depart_date)='" & TahunSebelum & "')  "
         CmdDetail = New MySqlCommand(SQLCmd2, ObjKoneksiMySQL2)
         ObjKoneksiMySQL2.Close()
         ObjKoneksiMySQL2.Open()
         rdDetail = CmdDetail.ExecuteReader
         If rdDetail.Read Then
            BayarAccFeeLalu = rdDetail(0)
         End If
         rdDetail.Close()
         ObjKoneksiMySQL2.Close()
         If BayarAccFeeLalu > 0 Then
            SQLCmd = "update calvator_piutang_2021 set bca_kemarin='" & BayarAccFeeLalu & "' where nama_agent='" & NamaAgent & "' and periode_bulan='" & PeriodeBulan & "' and periode_tahun='" & PeriodeTahun & "'"
            EksekusiQuery(SQLCmd)
         End If

         ' The BRI counterpart, held in KomisiKemarinBRI and written to bri_kemarin.
         SQLCmd2 = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' and payment_type in ('Bank','Bank BRI') and bank='BRI' and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where agent = '" & NamaAgent & "' and MONTH(depart_date)='" & BulanSebelum & "' and YEAR(depart_date)='" & TahunSebelum & "')  "
         CmdDetail = New MySqlCommand(SQLCmd2, ObjKoneksiMySQL2)
         ObjKoneksiMySQL2.Close()
         ObjKoneksiMySQL2.Open()
         rdDetail = CmdDetail.ExecuteReader
         If rdDetail.Read Then
            KomisiKemarinBRI = rdDetail(0)
         End If
         rdDetail.Close()
         ObjKoneksiMySQL2.Close()
         If KomisiKemarinBRI > 0 Then
            SQLCmd = "update calvator_piutang_2021 set bri_kemarin='" & KomisiKemarinBRI & "' where nama_agent='" & NamaAgent & "' and periode_bulan='" & PeriodeBulan & "' and periode_tahun='" & PeriodeTahun & "'"
            EksekusiQuery(SQLCmd)
         End If

         ' The cash counterpart, held in KomisiKemarinCash and written to cash_kemarin.
         SQLCmd2 = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' and payment_type='Cash' and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where agent = '" & NamaAgent & "' and MONTH(depart_date)='" & BulanSebelum & "' and YEAR(depart_date)='" & TahunSebelum & "')  "
         CmdDetail = New MySqlCommand(SQLCmd2, ObjKoneksiMySQL2)
         ObjKoneksiMySQL2.Close()
         ObjKoneksiMySQL2.Open()
         rdDetail = CmdDetail.ExecuteReader
         If rdDetail.Read Then
            KomisiKemarinCash = rdDetail(0)
         End If
         rdDetail.Close()
         ObjKoneksiMySQL2.Close()
         If KomisiKemarinCash > 0 Then
            SQLCmd = "update calvator_piutang_2021 set cash_kemarin='" & KomisiKemarinCash & "' where nama_agent='" & NamaAgent & "' and periode_bulan='" & PeriodeBulan & "' and periode_tahun='" & PeriodeTahun & "'"
            EksekusiQuery(SQLCmd)
         End If

         SaldoPiutangLalu = PiutangLama
         PiutangLama = PiutangLama - BayarAccFeeLalu - KomisiKemarinCash - KomisiKemarinBRI
         ' In VB, + binds tighter than &, so the four Decimals are summed before the result is
         ' appended to the SQL text. For example, 4,000,000 account plus 1,000,000 BCA plus
         ' 500,000 BRI plus 0 cash stores 5,500,000.
         SQLCmd = "update calvator_piutang_2021 set piutang_kemarin = '" & PiutangKemarin + BayarAccFeeLalu + KomisiKemarinCash + KomisiKemarinBRI & "' where nama_agent='" & NamaAgent & "' and periode_bulan='" & PeriodeBulan & "' and periode_tahun='" & PeriodeTahun & "'"
         EksekusiQuery(SQLCmd)

         ' Subtracts the same three payments that were just added into piutang_kemarin. In the
         ' example this returns to 4,000,000.
         SQLCmd = "update calvator_piutang_2021 set sisa_piutang_kemarin = (piutang_kemarin - bca_kemarin - bri_kemarin - cash_kemarin) where nama_agent='" & NamaAgent & "' and periode_bulan='" & PeriodeBulan & "' and periode_tahun='" & PeriodeTahun & "'"
         EksekusiQuery(SQLCmd)

         ' Cash fee payments this month for tickets departing in month BulanSebelum. KomisiLama is
         ' reused to hold the total.
         SQLCmd2 = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' " & _
                             " and payment_type='Cash' and jenis_payment='Fee' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where agent = '" & NamaAgent & "' and MONTH(depart_date)='" & BulanSebelum & "' and YEAR(depart_date)='" & TahunSebelum & "')  "
         CmdDetail = New MySqlCommand(SQLCmd2, ObjKoneksiMySQL2)
         ObjKoneksiMySQL2.Close()
         ObjKoneksiMySQL2.Open()
         rdDetail = CmdDetail.ExecuteReader
         If rdDetail.Read Then
            KomisiLama = rdDetail(0)
         End If
         rdDetail.Close()
         ObjKoneksiMySQL2.Close()
         If KomisiLama > 0 Then
            SQLCmd = "update calvator_piutang_2021 set pembayaran_komisi_kemarin ='" & KomisiLama & "' where nama_agent='" & NamaAgent & "' and periode_bulan='" & PeriodeBulan & "' and periode_tahun='" & PeriodeTahun & "'"
            EksekusiQuery(SQLCmd)
         End If

         SQLCmd2 = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' " & _
                             " and jenis_payment='Fee' and payment_type='Bank BCA' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where agent = '" & NamaAgent & "' and MONTH(depart_date)='" & BulanSebelum & "' and YEAR(depart_date)='" & TahunSebelum & "')  "
         CmdDetail = New MySqlCommand(SQLCmd2, ObjKoneksiMySQL2)
         ObjKoneksiMySQL2.Close()
         ObjKoneksiMySQL2.Open()
         rdDetail = CmdDetail.ExecuteReader
         If rdDetail.Read Then
            KomisiBCALalu = rdDetail(0)
         End If
         rdDetail.Close()
         ObjKoneksiMySQL2.Close()
         If KomisiBCALalu > 0 Then
            SQLCmd = "update calvator_piutang_2021 set pembayaran_komisi_kemarin_bca ='" & KomisiBCALalu & "' where nama_agent='" & NamaAgent & "' and periode_bulan='" & PeriodeBulan & "' and periode_tahun='" & PeriodeTahun & "'"
            EksekusiQuery(SQLCmd)
         End If

         SQLCmd2 = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' " & _
                             " and jenis_payment='Fee' and payment_type='Bank BRI' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where agent = '" & NamaAgent & "' and MONTH(depart_date)='" & BulanSebelum & "' and YEAR(depart_date)='" & TahunSebelum & "')  "
         CmdDetail = New MySqlCommand(SQLCmd2, ObjKoneksiMySQL2)
         ObjKoneksiMySQL2.Close()
         ObjKoneksiMySQL2.Open()
         rdDetail = CmdDetail.ExecuteReader
         If rdDetail.Read Then
            KomisiBRILalu = rdDetail(0)
         End If
         rdDetail.Close()
         ObjKoneksiMySQL2.Close()
         If KomisiBRILalu > 0 Then
            SQLCmd = "update calvator_piutang_2021 set pembayaran_komisi_kemarin_bri ='" & KomisiBRILalu & "' where nama_agent='" & NamaAgent & "' and periode_bulan='" & PeriodeBulan & "' and periode_tahun='" & PeriodeTahun & "'"
            EksekusiQuery(SQLCmd)
         End If


         ' Adds the three fee payments on top of the month's gross commission held in
         ' sisa_komisi_kemarin. For example, 800,000 plus 200,000 cash, 100,000 BCA and 0 BRI
         ' gives komisi_kemarin 1,100,000.
         SQLCmd = "update calvator_piutang_2021 set komisi_kemarin = (sisa_komisi_kemarin + pembayaran_komisi_kemarin+pembayaran_komisi_kemarin_bca+pembayaran_komisi_kemarin_bri) where nama_agent='" & NamaAgent & "' and periode_bulan='" & PeriodeBulan & "' and periode_tahun='" & PeriodeTahun & "'"
         EksekusiQuery(SQLCmd)

         SQLCmd = "update calvator_piutang_2021 set total_payment_kemarin = (bca_kemarin + bri_kemarin + cash_kemarin) where nama_agent='" & NamaAgent & "' and periode_bulan='" & PeriodeBulan & "' and periode_tahun='" & PeriodeTahun & "'"
         EksekusiQuery(SQLCmd)


         'Update / tambahan lagi tanggal 08 Juni 2015
         PembayaranEDCBCA = 0
         ' EDC settlements are read from sysoffice_pendapatan rows whose guest_name contains
         ' 'Settlement EDC', for month BulanSebelum.
         SQLCmd2 = " SELECT IFNULL(sum(InvoicePayment_BCA),0) as 'Jum' FROM sysoffice_pendapatan where  MONTH(depart_date)='" & BulanSebelum & "' and YEAR(depart_date)='" & TahunSebelum & "' and guest_name like '%Settlement EDC%' and agent='" & NamaAgent & "'"
         CmdDetail = New MySqlCommand(SQLCmd2, ObjKoneksiMySQL2)
         ObjKoneksiMySQL2.Close()
         ObjKoneksiMySQL2.Open()
         rdDetail = CmdDetail.ExecuteReader
         If rdDetail.Read Then
            PembayaranEDCBCA = rdDetail(0)
         End If
         rdDetail.Close()
         ObjKoneksiMySQL2.Close()
         If PembayaranEDCBCA > 0 Then
            ' Writes the BCA amount alone. If the BRI query below finds a positive sum,
            ' edc_kemarin is overwritten with the combined total.
            SQLCmd = "update calvator_piutang_2021 set edc_kemarin = '" & PembayaranEDCBCA & "' where nama_agent='" & NamaAgent & "' and periode_bulan='" & PeriodeBulan & "' and periode_tahun='" & PeriodeTahun & "'"
            EksekusiQuery(SQLCmd)

         End If


         PembayaranEDCBRI = 0
         SQLCmd2 = " SELECT IFNULL(sum(InvoicePayment_BRI),0) as 'Jum' FROM sysoffice_pendapatan where  MONTH(depart_date)='" & BulanSebelum & "' and YEAR(depart_date)='" & TahunSebelum & "' and guest_name like '%Settlement EDC%' and agent='" & NamaAgent & "'"
         CmdDetail = New MySqlCommand(SQLCmd2, ObjKoneksiMySQL2)
         ObjKoneksiMySQL2.Close()
         ObjKoneksiMySQL2.Open()
         rdDetail = CmdDetail.ExecuteReader
         If rdDetail.Read Then
            PembayaranEDCBRI = rdDetail(0)
         End If
         rdDetail.Close()
         ObjKoneksiMySQL2.Close()
         If PembayaranEDCBRI > 0 Then
            ' Stores BCA plus BRI. For example, 300,000 and 200,000 give 500,000. When BRI is
            ' zero, the earlier BCA-only value stays.
            SQLCmd = "update calvator_piutang_2021 set edc_kemarin = '" & PembayaranEDCBCA + PembayaranEDCBRI & "' where nama_agent='" & NamaAgent & "' and periode_bulan='" & PeriodeBulan & "' and periode_tahun='" & PeriodeTahun & "'"
            EksekusiQuery(SQLCmd)
         End If
         'bulan Sekarang

         SQLCmd2 = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' and payment_type in ('Bank','Bank BCA') and bank='BCA' and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where agent = '" & NamaAgent & "' and MONTH(depart_date)='" & BulanBerjalan & "' and YEAR(depart_date)='" & TahunBerjalan & "')  "
         CmdDetail = New MySqlCommand(SQLCmd2, ObjKoneksiMySQL2)
         ObjKoneksiMySQL2.Close()
         ObjKoneksiMySQL2.Open()
         rdDetail = CmdDetail.ExecuteReader
         If rdDetail.Read Then
            BayarAccFeeLalu = rdDetail(0)
         End If
         rdDetail.Close()
         ObjKoneksiMySQL2.Close()
         If BayarAccFeeLalu > 0 Then
            SQLCmd = "update calvator_piutang_2021 set bca_sekarang ='" & BayarAccFeeLalu & "' where nama_agent='" & NamaAgent & "' and periode_bulan='" & PeriodeBulan & "' and periode_tahun='" & PeriodeTahun & "'"
            EksekusiQuery(SQLCmd)
         End If

         TotalBayarBRI = 0
         SQLCmd2 = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' and payment_type in ('Bank','Bank BRI') and bank='BRI' and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where agent = '" & NamaAgent & "' and MONTH(depart_date)='" & BulanBerjalan & "' and YEAR(depart_date)='" & TahunBerjalan & "')  "
         CmdDetail = New MySqlCommand(SQLCmd2, ObjKoneksiMySQL2)
         ObjKoneksiMySQL2.Close()
         ObjKoneksiMySQL2.Open()
         rdDetail = CmdDetail.ExecuteReader
         If rdDetail.Read Then
            TotalBayarBRI = rdDetail(0)
         End If
         rdDetail.Close()
         ObjKoneksiMySQL2.Close()
         If TotalBayarBRI > 0 Then
            SQLCmd = "update calvator_piutang_2021 set bri_sekarang ='" & TotalBayarBRI & "' where nama_agent='" & NamaAgent & "' and periode_bulan='" & PeriodeBulan & "' and periode_tahun='" & PeriodeTahun & "'"
            EksekusiQuery(SQLCmd)
         End If
         ' Current-month cash account payments, kept in BayarAccFeeSekarangCash for the remainder
         ' below.
         SQLCmd2 = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' and payment_type='Cash' and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where agent = '" & NamaAgent & "' and MONTH(depart_date)='" & BulanBerjalan & "' and YEAR(depart_date)='" & TahunBerjalan & "')  "
         CmdDetail = New MySqlCommand(SQLCmd2, ObjKoneksiMySQL2)
         ObjKoneksiMySQL2.Close()
         ObjKoneksiMySQL2.Open()
         rdDetail = CmdDetail.ExecuteReader
         If rdDetail.Read Then
            BayarAccFeeSekarangCash = rdDetail(0)
         End If
         rdDetail.Close()
         ObjKoneksiMySQL2.Close()
         If BayarAccFeeSekarangCash > 0 Then
            SQLCmd = "update calvator_piutang_2021 set cash_sekarang ='" & BayarAccFeeSekarangCash & "' where nama_agent='" & NamaAgent & "' and periode_bulan='" & PeriodeBulan & "' and periode_tahun='" & PeriodeTahun & "'"
            EksekusiQuery(SQLCmd)
         End If

         ' Current-month invoice total before any payments are taken off.
         SQLCmd2 = "select ifnull(sum(TotalInvoice),0) as 'TotalInv' from sysoffice_pendapatan_piutang where agent = '" & NamaAgent & "' and month(depart_date) = '" & BulanBerjalan & "' and year(depart_date) = '" & TahunBerjalan & "'"
         CmdDetail = New MySqlCommand(SQLCmd2, ObjKoneksiMySQL2)
         ObjKoneksiMySQL2.Close()
         ObjKoneksiMySQL2.Open()
         rdDetail = CmdDetail.ExecuteReader
         Do While rdDetail.Read
            PiutangLama = rdDetail(0)
         Loop
         rdDetail.Close()
         ObjKoneksiMySQL2.Close()
         ' Takes the three current payments off the invoice total. For example, 5,000,000 minus
         ' 1,000,000 BCA, 500,000 cash and 250,000 BRI leaves 3,250,000, with 1,750,000 paid.
         PiutangLama = PiutangLama - BayarAccFeeLalu - BayarAccFeeSekarangCash - TotalBayarBRI

         ' Unlike the other guards, zero is written here too. A negative remainder leaves
         ' sisa_piutang_sekarang as the INSERT left it.
         If PiutangLama >= 0 Then
            SQLCmd = "update calvator_piutang_2021 set sisa_piutang_sekarang ='" & PiutangLama & "' where nama_agent='" & NamaAgent & "' and periode_bulan='" & PeriodeBulan & "' and periode_tahun='" & PeriodeTahun & "'"
            EksekusiQuery(SQLCmd)
         End If

         ' Adds the payments back to give the gross current amount: 3,250,000 + 1,750,000 =
         ' 5,000,000 in the example above. It uses the remainder computed above, so the sum holds
         ' even when that remainder is negative.
         SQLCmd = "update calvator_piutang_2021 set piutang_sekarang = '" & PiutangLama & "' + (bca_sekarang + bri_sekarang + cash_sekarang) where nama_agent='" & NamaAgent & "' and periode_bulan='" & PeriodeBulan & "' and periode_tahun='" & PeriodeTahun & "'"
         EksekusiQuery(SQLCmd)

         ' Current commission is summed from the TotalFee column, while the earlier periods use
         ' nominal_fee.
         SQLCmd2 = "select ifnull(sum(TotalFee),0) as 'TotalInv' from sysoffice_pendapatan_piutang where agent = '" & NamaAgent & "' and month(depart_date) = '" & BulanBerjalan & "' and year(depart_date) = '" & TahunBerjalan & "'"
         CmdDetail = New MySqlCommand(SQLCmd2, ObjKoneksiMySQL2)
         ObjKoneksiMySQL2.Close()
         ObjKoneksiMySQL2.Open()
         rdDetail = CmdDetail.ExecuteReader
         Do While rdDetail.Read
            KomisiLama = rdDetail(0)
         Loop
         rdDetail.Close()
         ObjKoneksiMySQL2.Close()
         If KomisiLama > 0 Then
            SQLCmd = "update calvator_piutang_2021 set komisi_sekarang ='" & KomisiLama & "' where nama_agent='" & NamaAgent & "' and periode_bulan='" & PeriodeBulan & "' and periode_tahun='" & PeriodeTahun & "'"
            EksekusiQuery(SQLCmd)
         End If

         ' Cash fee payments this month for tickets departing this month. KomisiLama is reassigned
         ' here after the commission total above has already been written.
         SQLCmd2 = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' " & _
                             " and jenis_payment='Fee' and payment_type='Cash' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where agent = '" & NamaAgent & "' and MONTH(depart_date)='" & BulanBerjalan & "' and YEAR(depart_date)='" & TahunBerjalan & "')  "
         CmdDetail = New MySqlCommand(SQLCmd2, ObjKoneksiMySQL2)
         ObjKoneksiMySQL2.Close()
         ObjKoneksiMySQL2.Open()
         rdDetail = CmdDetail.ExecuteReader
         If rdDetail.Read Then
            KomisiLama = rdDetail(0)
         End If
         rdDetail.Close()
         ObjKoneksiMySQL2.Close()
         If KomisiLama > 0 Then
            SQLCmd = "update calvator_piutang_2021 set pembayaran_komisi_sekarang ='" & KomisiLama & "' where nama_agent='" & NamaAgent & "' and periode_bulan='" & PeriodeBulan & "' and periode_tahun='" & PeriodeTahun & "'"
            EksekusiQuery(SQLCmd)
         End If

         ' The BCA fee counterpart, written to pembayaran_komisi_sekarang_bca.
         SQLCmd2 = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' " & _
                             " and jenis_payment='Fee' and payment_type='Bank BCA' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where agent = '" & NamaAgent & "' and MONTH(depart_date)='" & BulanBerjalan & "' and YEAR(depart_date)='" & TahunBerjalan & "')  "
         CmdDetail = New MySqlCommand(SQLCmd2, ObjKoneksiMySQL2)
         ObjKoneksiMySQL2.Close()
         ObjKoneksiMySQL2.Open()
         rdDetail = CmdDetail.ExecuteReader
         If rdDetail.Read Then
            KomisiBCALalu = rdDetail(0)
         End If
         rdDetail.Close()
         ObjKoneksiMySQL2.Close()
         If KomisiBCALalu > 0 Then
            SQLCmd = "update calvator_piutang_2021 set pembayaran_komisi_sekarang_bca ='" & KomisiBCALalu & "' where nama_agent='" & NamaAgent & "' and periode_bulan='" & PeriodeBulan & "' and periode_tahun='" & PeriodeTahun & "'"
            EksekusiQuery(SQLCmd)
         End If

         ' The BRI fee counterpart, written to pembayaran_komisi_sekarang_bri.
         SQLCmd2 = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' " & _
                             " and jenis_payment='Fee' and payment_type='Bank BRI' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where agent = '" & NamaAgent & "' and MONTH(depart_date)='" & BulanBerjalan & "' and YEAR(depart_date)='" & TahunBerjalan & "')  "
         CmdDetail = New MySqlCommand(SQLCmd2, ObjKoneksiMySQL2)
         ObjKoneksiMySQL2.Close()
         ObjKoneksiMySQL2.Open()
         rdDetail = CmdDetail.ExecuteReader
         If rdDetail.Read Then
            KomisiBRILalu = rdDetail(0)
         End If
         rdDetail.Close()
         ObjKoneksiMySQL2.Close()
         If KomisiBRILalu > 0 Then
            SQLCmd = "update calvator_piutang_2021 set pembayaran_komisi_sekarang_bri ='" & KomisiBRILalu & "' where nama_agent='" & NamaAgent & "' and periode_bulan='" & PeriodeBulan & "' and periode_tahun='" & PeriodeTahun & "'"
            EksekusiQuery(SQLCmd)
         End If

         ' Needs komisi_sekarang and the three fee payments above. For example, 900,000 minus
         ' 300,000 cash, 200,000 BCA and 0 BRI leaves 400,000.
         SQLCmd = "update calvator_piutang_2021 set sisa_komisi_sekarang = (komisi_sekarang - pembayaran_komisi_sekarang - pembayaran_komisi_sekarang_bca - pembayaran_komisi_sekarang_bri) where nama_agent='" & NamaAgent & "' and periode_bulan='" & PeriodeBulan & "' and periode_tahun='" & PeriodeTahun & "'"
         EksekusiQuery(SQLCmd)

         SQLCmd = "update calvator_piutang_2021 set total_payment_sekarang = (bca_sekarang + bri_sekarang + cash_sekarang) where nama_agent='" & NamaAgent & "' and periode_bulan='" & PeriodeBulan & "' and periode_tahun='" & PeriodeTahun & "'"
         EksekusiQuery(SQLCmd)


         ' Adds only the cash fee-payment columns of the three periods. The _bca and _bri
         ' fee-payment columns are not part of this total.
         SQLCmd = "update calvator_piutang_2021 set grand_total_payment_komisi = (pembayaran_komisi_lalu + pembayaran_komisi_kemarin + pembayaran_komisi_sekarang) where nama_agent='" & NamaAgent & "' and periode_bulan='" & PeriodeBulan & "' and periode_tahun='" & PeriodeTahun & "'"
         EksekusiQuery(SQLCmd)

         ' Reads sisa_komisi_lalu, sisa_komisi_kemarin and sisa_komisi_sekarang, so it must follow
         ' all three of the UPDATEs that set them.
         SQLCmd = "update calvator_piutang_2021 set grand_total_sisa_komisi = (sisa_komisi_lalu + sisa_komisi_kemarin + sisa_komisi_sekarang) where nama_agent='" & NamaAgent & "' and periode_bulan='" & PeriodeBulan & "' and periode_tahun='" & PeriodeTahun & "'"
         EksekusiQuery(SQLCmd)

         SQLCmd = "update calvator_piutang_2021 set grand_total_payment_piutang = (total_payment_lalu + total_payment_kemarin + total_payment_sekarang) where nama_agent='" & NamaAgent & "' and periode_bulan='" & PeriodeBulan & "' and periode_tahun='" & PeriodeTahun & "'"
         EksekusiQuery(SQLCmd)

         ' Combines the three remaining-receivable columns. It runs last so that each of them
         ' already holds this agent's values.
         SQLCmd = "update calvator_piutang_2021 set grand_total_sisa_piutang = (sisa_piutang_lalu + sisa_piutang_kemarin + sisa_piutang_sekarang) where nama_agent='" & NamaAgent & "' and periode_bulan='" & PeriodeBulan & "' and periode_tahun='" & PeriodeTahun & "'"
         EksekusiQuery(SQLCmd)

         ' Advances once per agent read, toward the maximum set from the distinct-agent count.
         ProgressBar1.Value += 1

      Loop
      ' The master reader is closed only after the loop, because it held ObjKoneksiMySQL for the
      ' whole run.
      RdMaster.Close()
      ObjKoneksiMySQL.Close()

   End Sub
End Class
