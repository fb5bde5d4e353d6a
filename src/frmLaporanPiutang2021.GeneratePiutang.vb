' Rebuilds the calvator_piutang rows for the month and year picked in cmbBulan and cmbTahun.
' GeneratePiutang counts the agents outside the three excluded names to size ProgressBar1, deletes
' that period's rows, then walks the agent list on ObjKoneksiMySQL while every per-agent aggregate
' reads through ObjKoneksiMySQL2, because a MySqlConnection serves only one open reader at a time.
' For each agent that CekAktifAgent accepts, it inserts one row and fills it column by column:
' sums from sysoffice_pendapatan_piutang, payments from sysoffice_bayar_acc_fee, then totals
' computed in SQL from columns already written. IsiGrid is called once the loop ends.
Imports System.Data.SqlClient
Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports System.Math
Partial Public Class frmLaporanPiutang2021
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Only cmbBulan and cmbTahun key the rows; the source periods come from the form's
    ''' BulanBerjalan/TahunBerjalan, BulanLalu/TahunLalu, BulanSebelum/TahunSebelum,
    ''' BulanLama/TahunLama and BulanDahulu/TahunDahulu, read as they stand and never derived from
    ''' the combo boxes here. Exceptions are not caught, so a failing query propagates to the
    ''' caller.
    ''' </summary>
    Sub GeneratePiutang()
        Dim JumAgent As Integer = 0
        Dim AgentOnNow As String = ""
        Dim cmdJumAgent As MySqlCommand
        Dim ReadJumAgent As MySqlDataReader
        Dim Sqlnya As String = ""
        Dim sqlnyas As String = ""
        ' The same three-name exclusion is repeated in the agent list query below, so the count
        ' and the list stay in step; change both together.
        Module1.sSql = "select count(nama_agent) as 'Jum' from sysoffice_agent where nama_agent not in ('Direct','KLP','Semaya One')"
        cmdJumAgent = New MySqlCommand(Module1.sSql, Module1.ObjKoneksiMySQL)
        ' Open throws on a MySqlConnection that is already open, so each block closes first and
        ' then opens.
        Module1.ObjKoneksiMySQL.Close()
        Module1.ObjKoneksiMySQL.Open()
        ReadJumAgent = cmdJumAgent.ExecuteReader
        Do While ReadJumAgent.Read
            ' COUNT returns exactly one row, and its value is converted implicitly to Integer
            ' here.
            JumAgent = ReadJumAgent(0)
        Loop
        ReadJumAgent.Close()
        Module1.ObjKoneksiMySQL.Close()
        Me.ProgressBar1.Minimum = 0
        ' Value goes up by one for each listed agent, inactive ones included, so the bar ends
        ' exactly at this Maximum.
        Me.ProgressBar1.Maximum = JumAgent
        Me.ProgressBar1.Value = 0
        ' The escaped text goes inside single-quoted literals; together with nama_agent, these two
        ' values key every row written and updated below.
        Dim BulanAman As String = MySqlHelper.EscapeString(Me.cmbBulan.Text)
        Dim TahunAman As String = MySqlHelper.EscapeString(Me.cmbTahun.Text)
        'Mulai dari hapus
        Module1.sSql = "delete from calvator_piutang where periode_bulan='" & BulanAman & "' and periode_tahun='" & TahunAman & "'"
        ' Deleting first makes the run repeatable: a second run for the same period replaces the
        ' rows instead of adding a second set, which every keyed update below would then touch as
        ' well.
        Module1.EksekusiQuery(Module1.sSql)
        'End of Hapus
        Dim cmdAgent As MySqlCommand
        Dim ReadAgent As MySqlDataReader
        Dim Agent As String
        Dim Sales As String
        Me.ProgressBar1.Maximum = JumAgent
        ' LIMIT JumAgent caps the list at the earlier count, so an agent added between the two
        ' queries is skipped and Value cannot pass Maximum, which a ProgressBar would reject.
        Module1.sSql = "select nama_agent, nama_sales from sysoffice_agent  where nama_agent not in ('Direct','KLP','Semaya One') order by 1 asc" & " limit " & JumAgent
        cmdAgent = New MySqlCommand(Module1.sSql, Module1.ObjKoneksiMySQL)
        Module1.ObjKoneksiMySQL.Close()
        Module1.ObjKoneksiMySQL.Open()
        ' This reader stays open for the whole loop and holds ObjKoneksiMySQL, so every nested
        ' read in the loop goes through ObjKoneksiMySQL2.
        ReadAgent = cmdAgent.ExecuteReader
        Do While ReadAgent.Read
            ' Every query below matches agent on this exact name, so an agent whose name starts
            ' with it is not counted too.
            Agent = Trim(ReadAgent(0).ToString)
            Sales = ReadAgent(1).ToString
            If Module1.CekAktifAgent(Agent) = True Then
                Dim AgentAman As String = MySqlHelper.EscapeString(Agent)
                Dim SalesAman As String = MySqlHelper.EscapeString(Sales)
                ' The row starts with only its key and sales fields; each later update finds it by
                ' nama_agent, periode_bulan and periode_tahun, so those three values must match
                ' this insert exactly.
                Sqlnya = "insert into calvator_piutang (id_piutang,nama_agent,periode_bulan,periode_tahun, agent_kanan, sales) values ('','" & AgentAman & "','" & BulanAman & "','" & TahunAman & "','" & AgentAman & "','" & SalesAman & "')"
                Module1.EksekusiQuery(Sqlnya)

                'update Piutang dulu
                'Piutang Bulan Berjalan.
                Dim cmdPiutang As MySqlCommand
                Dim ReadPiutang As MySqlDataReader
                Dim Nomnom As Decimal
                '============PIUTANG Bulan SEBELUM BERJALAN ========================================================
                sqlnyas = "select ifnull(sum(nominal_account),0) as 'TotalInv' from sysoffice_pendapatan_piutang where agent = '" & AgentAman & "' and depart_date <= last_day('" & TahunDahulu & "-" & BulanDahulu & "-01')"
                cmdPiutang = New MySqlCommand(sqlnyas, Module1.ObjKoneksiMySQL2)
                Module1.ObjKoneksiMySQL2.Close()
                Module1.ObjKoneksiMySQL2.Open()
                ReadPiutang = cmdPiutang.ExecuteReader
                ' An aggregate without GROUP BY returns exactly one row, and IFNULL turns an empty
                ' sum into 0, so Nomnom is overwritten here for every agent and carries nothing
                ' over from the previous one.
                Do While ReadPiutang.Read
                    Nomnom = ReadPiutang(0)
                Loop
                ReadPiutang.Close()
                Module1.ObjKoneksiMySQL2.Close()

                ' Only a positive sum is written; for zero or a negative sum the column keeps what
                ' the insert left. The same guard applies to each amount column below.
                If Nomnom > 0 Then
                    ' The Decimal is turned into text using the invariant culture, so a fractional
                    ' amount is written with a period as the decimal separator.
                    Sqlnya = "update calvator_piutang set piutang_bulan_sebelum='" & Nomnom.ToString(System.Globalization.CultureInfo.InvariantCulture) & "' where nama_agent='" & AgentAman & "' and periode_bulan='" & BulanAman & "' and periode_tahun='" & TahunAman & "'"
                    Module1.EksekusiQuery(Sqlnya)
                End If



                'PIUTANG BULAN2
                sqlnyas = "select ifnull(sum(nominal_account),0) as 'TotalInv' from sysoffice_pendapatan_piutang where agent = '" & AgentAman & "' and month(depart_date) = " & BulanLama & " and year(depart_date) = " & TahunLama
                cmdPiutang = New MySqlCommand(sqlnyas, Module1.ObjKoneksiMySQL2)
                Module1.ObjKoneksiMySQL2.Close()
                Module1.ObjKoneksiMySQL2.Open()
                ReadPiutang = cmdPiutang.ExecuteReader
                Do While ReadPiutang.Read
                    Nomnom = ReadPiutang(0)
                Loop
                ReadPiutang.Close()
                Module1.ObjKoneksiMySQL2.Close()

                If Nomnom > 0 Then
                    Sqlnya = "update calvator_piutang set piutang_bulan2='" & Nomnom.ToString(System.Globalization.CultureInfo.InvariantCulture) & "' where nama_agent='" & AgentAman & "' and periode_bulan='" & BulanAman & "' and periode_tahun='" & TahunAman & "'"
                    Module1.EksekusiQuery(Sqlnya)
                End If

                ' Must run after both updates above because it reads their columns. Example:
                ' piutang_bulan_sebelum 1000 and piutang_bulan2 500 give total_piutang_bulan2
                ' 1500. In SQL, a NULL in either column makes the sum NULL.
                Sqlnya = "update calvator_piutang set total_piutang_bulan2 = (piutang_bulan_sebelum  + piutang_bulan2) where nama_agent='" & AgentAman & "' and periode_bulan='" & BulanAman & "' and periode_tahun='" & TahunAman & "'"
                Module1.EksekusiQuery(Sqlnya)

                'update Komisi dulu
                Dim cmdKomisi As MySqlCommand
                Dim ReadKomisi As MySqlDataReader
                Dim NomKomisi As Decimal

                'KOMISI SEBELUM BULAN 2
                sqlnyas = "select ifnull(sum(nominal_fee),0) as 'TotalFee' from sysoffice_pendapatan_piutang where agent = '" & AgentAman & "' and depart_date <'" & TahunLalu & "-" & BulanLalu & "-01' "
                cmdKomisi = New MySqlCommand(sqlnyas, Module1.ObjKoneksiMySQL2)
                Module1.ObjKoneksiMySQL2.Close()
                Module1.ObjKoneksiMySQL2.Open()
                ReadKomisi = cmdKomisi.ExecuteReader
                Do While ReadKomisi.Read
                    NomKomisi = ReadKomisi(0)
                Loop
                ReadKomisi.Close()
                Module1.ObjKoneksiMySQL2.Close()
                If NomKomisi > 0 Then
                    Sqlnya = "update calvator_piutang set komisi_bulan_sebelum='" & NomKomisi.ToString(System.Globalization.CultureInfo.InvariantCulture) & "' where nama_agent='" & AgentAman & "' and periode_bulan='" & BulanAman & "' and periode_tahun='" & TahunAman & "'"
                    Module1.EksekusiQuery(Sqlnya)
                End If

                'komisi bulan 2
                sqlnyas = "select ifnull(sum(nominal_fee + FeePaidRp),0) as 'TotalFee' from sysoffice_pendapatan_piutang where agent = '" & AgentAman & "' and month(depart_date) = " & BulanLalu & " and year(depart_date) = " & TahunLalu
                cmdKomisi = New MySqlCommand(sqlnyas, Module1.ObjKoneksiMySQL2)
                Module1.ObjKoneksiMySQL2.Close()
                Module1.ObjKoneksiMySQL2.Open()
                ReadKomisi = cmdKomisi.ExecuteReader
                Do While ReadKomisi.Read
                    NomKomisi = ReadKomisi(0)
                Loop
                ReadKomisi.Close()
                Module1.ObjKoneksiMySQL2.Close()
                If NomKomisi > 0 Then
                    Sqlnya = "update calvator_piutang set total_komisi_bulan2='" & NomKomisi.ToString(System.Globalization.CultureInfo.InvariantCulture) & "' where nama_agent='" & AgentAman & "' and periode_bulan='" & BulanAman & "' and periode_tahun='" & TahunAman & "'"
                    Module1.EksekusiQuery(Sqlnya)
                End If
                ' Reads both columns written just above. Example: total_komisi_bulan2 400 plus
                ' komisi_bulan_sebelum 50 gives komisi_bulan2 450.
                Sqlnya = "update calvator_piutang set komisi_bulan2 = (total_komisi_bulan2  + komisi_bulan_sebelum) where nama_agent='" & AgentAman & "'  and periode_bulan='" & BulanAman & "' and periode_tahun='" & TahunAman & "'"
                Module1.EksekusiQuery(Sqlnya)



                'update pembayaran dulu
                'Bulan Bayar BCA Bulan 2
                sqlnyas = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' and payment_type='Bank' and bank='BCA' and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where agent = '" & AgentAman & "' and MONTH(depart_date)='" & BulanLalu & "' and YEAR(depart_date)='" & TahunLalu & "')  "
                Dim cmd As MySqlCommand
                Dim ReadNom As MySqlDataReader
                ' NomBCA, NomBRI and NomCash stay in these locals after their columns are written
                ' because the NomBayar guard below adds them again.
                Dim NomBCA As Decimal
                cmd = New MySqlCommand(sqlnyas, Module1.ObjKoneksiMySQL2)
                Module1.ObjKoneksiMySQL2.Close()
                Module1.ObjKoneksiMySQL2.Open()
                ReadNom = cmd.ExecuteReader
                Do While ReadNom.Read
                    NomBCA = ReadNom(0)
                Loop
                ReadNom.Close()
                Module1.ObjKoneksiMySQL2.Close()
                If NomBCA > 0 Then
                    Sqlnya = "update calvator_piutang set bca_bulan2='" & NomBCA.ToString(System.Globalization.CultureInfo.InvariantCulture) & "' where nama_agent='" & AgentAman & "' and periode_bulan='" & BulanAman & "' and periode_tahun='" & TahunAman & "'"
                    Module1.EksekusiQuery(Sqlnya)
                End If


                sqlnyas = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' and payment_type='Bank' and bank='BRI' and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where agent = '" & AgentAman & "' and MONTH(depart_date)='" & BulanLalu & "' and YEAR(depart_date)='" & TahunLalu & "')  "
                Dim NomBRI As Decimal
                cmd = New MySqlCommand(sqlnyas, Module1.ObjKoneksiMySQL2)
                Module1.ObjKoneksiMySQL2.Close()
                Module1.ObjKoneksiMySQL2.Open()
                ReadNom = cmd.ExecuteReader
                Do While ReadNom.Read
                    NomBRI = ReadNom(0)
                Loop
                ReadNom.Close()
                Module1.ObjKoneksiMySQL2.Close()
                If NomBRI > 0 Then
                    Sqlnya = "update calvator_piutang set bri_bulan2='" & NomBRI.ToString(System.Globalization.CultureInfo.InvariantCulture) & "' where nama_agent='" & AgentAman & "' and periode_bulan='" & BulanAman & "' and periode_tahun='" & TahunAman & "'"
                    Module1.EksekusiQuery(Sqlnya)
                End If

                Dim NomCash As Decimal
                sqlnyas = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' and payment_type='Cash' and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where agent = '" & AgentAman & "' and MONTH(depart_date)='" & BulanLalu & "' and YEAR(depart_date)='" & TahunLalu & "')  "
                cmd = New MySqlCommand(sqlnyas, Module1.ObjKoneksiMySQL2)
                Module1.ObjKoneksiMySQL2.Close()
                Module1.ObjKoneksiMySQL2.Open()
                ReadNom = cmd.ExecuteReader
                Do While ReadNom.Read
                    NomCash = ReadNom(0)
                Loop
                ReadNom.Close()
                Module1.ObjKoneksiMySQL2.Close()
                If NomCash > 0 Then
                    Sqlnya = "update calvator_piutang set cash_bulan2 ='" & NomCash.ToString(System.Globalization.CultureInfo.InvariantCulture) & "' where nama_agent='" & AgentAman & "' and periode_bulan='" & BulanAman & "' and periode_tahun='" & TahunAman & "'"
                    Module1.EksekusiQuery(Sqlnya)
                End If
                ' Must follow the total and the three payment updates. Example: 1500 minus (300 +
                ' 200 + 100) gives sisa_piutang_bulan2 900.
                Sqlnya = "update calvator_piutang set sisa_piutang_bulan2 = total_piutang_bulan2 - (bca_bulan2 + bri_bulan2 + cash_bulan2) where nama_agent='" & AgentAman & "' and periode_bulan='" & BulanAman & "' and periode_tahun='" & TahunAman & "'"
                Module1.EksekusiQuery(Sqlnya)


                '============PEMBAYARAN BULAN 2============================================================== 
                Dim NomBayar As Decimal
                ' NomBayar, or any bank or cash payment, decides whether the update below runs.
                ' The stored amount is bank plus cash, not NomBayar.
                sqlnyas = "select IFNULL(sum(FeePaidRp),0) as 'Jum' from sysoffice_pendapatan_piutang where  agent = '" & AgentAman & "' and  ticket_number in (SELECT ticket_nomer FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "') and month(depart_date) = " & BulanLalu & " and year(depart_date) = " & TahunLalu & " "
                cmdPiutang = New MySqlCommand(sqlnyas, Module1.ObjKoneksiMySQL2)
                Module1.ObjKoneksiMySQL2.Close()
                Module1.ObjKoneksiMySQL2.Open()
                ReadPiutang = cmdPiutang.ExecuteReader
                Do While ReadPiutang.Read
                    NomBayar = ReadPiutang(0)
                Loop
                ReadPiutang.Close()
                Module1.ObjKoneksiMySQL2.Close()
                If NomBayar > 0 Or NomBCA + NomBRI + NomCash > 0 Then
                    Sqlnya = "update calvator_piutang set pembayaran_piutang_bulan2 = (bca_bulan2 + bri_bulan2 + cash_bulan2) where nama_agent='" & AgentAman & "' and periode_bulan='" & BulanAman & "' and periode_tahun='" & TahunAman & "'"
                    Module1.EksekusiQuery(Sqlnya)
                End If
                ' Reads pembayaran_piutang_bulan2 as written above, or as inserted when that
                ' update was skipped. Example: total_komisi_bulan2 400 minus payments 600 gives
                ' -200; nothing clamps it at zero.
                Sqlnya = "update calvator_piutang set sisa_komisi_bulan2  = total_komisi_bulan2 - pembayaran_piutang_bulan2 where nama_agent='" & AgentAman & "' and periode_bulan='" & BulanAman & "' and periode_tahun='" & TahunAman & "'"
                Module1.EksekusiQuery(Sqlnya)
                ' Depends on komisi_bulan2 and sisa_komisi_bulan2 already being set. Continuing
                ' the example: 450 minus -200 gives total_payment_bulan2 650.
                Sqlnya = "update calvator_piutang set total_payment_bulan2  = komisi_bulan2 - sisa_komisi_bulan2 where nama_agent='" & AgentAman & "' and periode_bulan='" & BulanAman & "' and periode_tahun='" & TahunAman & "'"
                Module1.EksekusiQuery(Sqlnya)


                '============================PIUTANG================
                'BULAN SEBELUM - BULAN AKAN GENERATE ======================================================================
                Dim NomnomX As Decimal = 0
                sqlnyas = "select ifnull(sum(nominal_account),0) as 'TotalInv' from sysoffice_pendapatan_piutang where agent = '" & AgentAman & "' and month(depart_date) = " & BulanSebelum & " and year(depart_date) = " & TahunSebelum
                cmdPiutang = New MySqlCommand(sqlnyas, Module1.ObjKoneksiMySQL2)
                Module1.ObjKoneksiMySQL2.Close()
                Module1.ObjKoneksiMySQL2.Open()
                ReadPiutang = cmdPiutang.ExecuteReader
                Do While ReadPiutang.Read
                    NomnomX = ReadPiutang(0)
                Loop
                ReadPiutang.Close()
                Module1.ObjKoneksiMySQL2.Close()
                ' Reuses Nomnom for the BulanSebelum fee sum, using the same nominal_fee +
                ' FeePaidRp form as the BulanLalu fee query, and writes it to komisi_bulan1.
                sqlnyas = "select ifnull(sum(nominal_fee + FeePaidRp),0) as 'TotalFee' from sysoffice_pendapatan_piutang where agent = '" & AgentAman & "' and month(depart_date) = " & BulanSebelum & " and year(depart_date) = " & TahunSebelum
                cmdKomisi = New MySqlCommand(sqlnyas, Module1.ObjKoneksiMySQL2)
                Module1.ObjKoneksiMySQL2.Close()
                Module1.ObjKoneksiMySQL2.Open()
                ReadKomisi = cmdKomisi.ExecuteReader
                Do While ReadKomisi.Read
                    Nomnom = ReadKomisi(0)
                Loop
                ReadKomisi.Close()
                Module1.ObjKoneksiMySQL2.Close()
                If Nomnom > 0 Then

                    Sqlnya = "update calvator_piutang set komisi_bulan1='" & Nomnom.ToString(System.Globalization.CultureInfo.InvariantCulture) & "' where nama_agent='" & AgentAman & "' and periode_bulan='" & BulanAman & "' and periode_tahun='" & TahunAman & "'"
                    Module1.EksekusiQuery(Sqlnya)
                End If

                ' NomnomA, NomnomB and NomnomC repeat the BCA, BRI and Cash payment filters for
                ' tickets that departed in BulanSebelum/TahunSebelum. Their values stay in locals
                ' for the piutang_bulan1 sum.
                Dim NomnomA As Decimal = 0
                sqlnyas = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' and payment_type='Bank' and bank='BCA' and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where agent = '" & AgentAman & "' and MONTH(depart_date)='" & BulanSebelum & "' and YEAR(depart_date)='" & TahunSebelum & "')  "
                cmd = New MySqlCommand(sqlnyas, Module1.ObjKoneksiMySQL2)
                Module1.ObjKoneksiMySQL2.Close()
                Module1.ObjKoneksiMySQL2.Open()
                ReadNom = cmd.ExecuteReader
                Do While ReadNom.Read
                    NomnomA = ReadNom(0)
                Loop
                ReadNom.Close()
                Module1.ObjKoneksiMySQL2.Close()
                If NomnomA > 0 Then
                    Sqlnya = "update calvator_piutang set bca_bulan1='" & NomnomA.ToString(System.Globalization.CultureInfo.InvariantCulture) & "' where nama_agent='" & AgentAman & "' and periode_bulan='" & BulanAman & "' and periode_tahun='" & TahunAman & "'"
                    Module1.EksekusiQuery(Sqlnya)
                End If

                Dim NomnomB As Decimal

                sqlnyas = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' and payment_type='Bank' and bank='BRI' and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where agent = '" & AgentAman & "' and MONTH(depart_date)='" & BulanSebelum & "' and YEAR(depart_date)='" & TahunSebelum & "')  "
                cmd = New MySqlCommand(sqlnyas, Module1.ObjKoneksiMySQL2)
                Module1.ObjKoneksiMySQL2.Close()
                Module1.ObjKoneksiMySQL2.Open()
                ReadNom = cmd.ExecuteReader
                Do While ReadNom.Read
                    NomnomB = ReadNom(0)
                Loop
                ReadNom.Close()
                Module1.ObjKoneksiMySQL2.Close()
                If NomnomB > 0 Then
                    Sqlnya = "update calvator_piutang set bri_bulan1='" & NomnomB.ToString(System.Globalization.CultureInfo.InvariantCulture) & "' where nama_agent='" & AgentAman & "' and periode_bulan='" & BulanAman & "' and periode_tahun='" & TahunAman & "'"
                    Module1.EksekusiQuery(Sqlnya)
                End If

                Dim NomnomC As Decimal

                sqlnyas = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' and payment_type='Cash' and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where agent = '" & AgentAman & "' and MONTH(depart_date)='" & BulanSebelum & "' and YEAR(depart_date)='" & TahunSebelum & "')  "
                cmd = New MySqlCommand(sqlnyas, Module1.ObjKoneksiMySQL2)
                Module1.ObjKoneksiMySQL2.Close()
                Module1.ObjKoneksiMySQL2.Open()
                ReadNom = cmd.ExecuteReader
                Do While ReadNom.Read
                    NomnomC = ReadNom(0)
                Loop
                ReadNom.Close()
                Module1.ObjKoneksiMySQL2.Close()
                If NomnomC > 0 Then
                    Sqlnya = "update calvator_piutang set cash_bulan1 ='" & NomnomC.ToString(System.Globalization.CultureInfo.InvariantCulture) & "' where nama_agent='" & AgentAman & "' and periode_bulan='" & BulanAman & "' and periode_tahun='" & TahunAman & "'"
                    Module1.EksekusiQuery(Sqlnya)
                End If

                ' Unlike the guarded updates, this one always runs, and it is computed in VB from
                ' the locals. Example: NomnomX 800, NomnomA 100, NomnomB 50 and NomnomC 0 give
                ' piutang_bulan1 950.
                Sqlnya = "update calvator_piutang set piutang_bulan1='" & (NomnomX + NomnomA + NomnomB + NomnomC).ToString(System.Globalization.CultureInfo.InvariantCulture) & "' where nama_agent='" & AgentAman & "' and periode_bulan='" & BulanAman & "' and periode_tahun='" & TahunAman & "'"
                Module1.EksekusiQuery(Sqlnya)

                'update sisa
                Sqlnya = "update calvator_piutang set sisa_piutang_bulan1 = piutang_bulan1 - (bca_bulan1 + bri_bulan1 + cash_bulan1) where nama_agent='" & AgentAman & "' and periode_bulan='" & BulanAman & "' and periode_tahun='" & TahunAman & "'"
                Module1.EksekusiQuery(Sqlnya)


                '============END OF BULAN SEBELUM BERJALAN ========================================================

            End If
            ' Runs for every listed agent, including those CekAktifAgent rejected, so the bar
            ' tracks rows read rather than rows written.
            Me.ProgressBar1.Value += 1
        Loop
        ' The agent reader is closed only after the loop, which frees ObjKoneksiMySQL again.
        ReadAgent.Close()
        Module1.ObjKoneksiMySQL.Close()

        ' Reached only after every listed agent has been processed and both connections are
        ' closed.
        Call IsiGrid()
    End Sub


End Class
