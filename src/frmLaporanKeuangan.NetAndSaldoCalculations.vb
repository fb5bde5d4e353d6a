' Reads monthly totals from the MySQL tables behind a financial report form. Every method writes a
' parameterized SELECT into the shared sSql field, opens the shared ObjKoneksiMySQL connection,
' reads one aggregate row and closes the connection in Finally, so the calls must run one after
' another and never overlap on that connection. The Decimal functions filter on the month and year
' picked in cmbBulan and cmbTahun and return the sum, or 0 after showing any error in a message
' box. The two Subs instead write per-channel sums (BCA, BRI, cash) of account payments into text
' boxes and then add those boxes into a total box.
Imports MySql.Data.MySqlClient
Partial Public Class frmLaporanKeuangan
    Inherits DevExpress.XtraEditors.XtraForm

#Region "PENDAPATAN BRUTO"

    ''' <summary>
    ''' Sums nominal_total_price for rows whose depart_date falls in the selected month and year.
    ''' SUM over no matching rows gives NULL, which IFNULL turns into 0, so an empty month returns 0
    ''' instead of failing the Decimal assignment.
    ''' </summary>
    Public Function HitungNet() As Decimal

        Dim jum As Decimal = 0
        Try
            sSql = "select ifnull(sum(nominal_total_price),0) as 'Jum' from sysoffice_pendapatan where MONTH(depart_date) = @bulan and YEAR(depart_date)=@tahun"
            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            ' The combo index is zero-based, so the first item (index 0) maps to month 1 and the
            ' twelfth item to month 12. The year goes in as the combo's text and is compared
            ' against YEAR(depart_date).
            cmd.Parameters.AddWithValue("@bulan", cmbBulan.SelectedIndex + 1)
            cmd.Parameters.AddWithValue("@tahun", cmbTahun.Text)
            ' Open is inside the Try, so a failed open is reported by the Catch and the method
            ' still returns its starting value of 0.
            ObjKoneksiMySQL.Open()

            Dim dr As MySqlDataReader = cmd.ExecuteReader

            ' An aggregate with no GROUP BY yields exactly one row, so the loop body runs once.
            ' The Object from Item(0) is converted implicitly to Decimal.
            While dr.Read
                jum = dr.Item(0)
            End While
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing in Finally frees the shared connection even after an error, so the next
            ' method's Open does not find it still open.
            ObjKoneksiMySQL.Close()
        End Try
        Return jum
    End Function

    ''' <summary>
    ''' Adds nominal_fee and FeePaidRp per row before summing. If either column is NULL in a row,
    ''' that row's addition is NULL and SUM skips it, so the row adds nothing rather than just its
    ''' non-null part.
    ''' </summary>
    Public Function HitungKomisiAwal() As Decimal
        Dim Komisi As Decimal = 0
        Try
            sSql = "select ifnull(sum(nominal_fee + FeePaidRp),0) as 'Jum' from sysoffice_pendapatan where MONTH(depart_date) = @bulan and YEAR(depart_date)=@tahun"
            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@bulan", cmbBulan.SelectedIndex + 1)
            cmd.Parameters.AddWithValue("@tahun", cmbTahun.Text)
            ObjKoneksiMySQL.Open()

            Dim dr As MySqlDataReader = cmd.ExecuteReader

            While dr.Read
                Komisi = dr.Item(0)
            End While
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        Return Komisi
    End Function

    ''' <summary>
    ''' Sums ten payment columns per row for the selected month: deposits, collections and invoice
    ''' payments across cash, BCA and BRI, plus nominal_account. For example, a row with
    ''' nominal_deposit 100, nominal_collect_cash 50 and zeros elsewhere adds 150. A NULL in any one
    ''' of the ten columns drops that whole row from the total.
    ''' </summary>
    Public Function HitungBruto() As Decimal
        Dim Bruto As Decimal = 0
        Try
            sSql = "select IFNULL(sum(nominal_deposit + nominal_deposit_BCA + nominal_deposit_BRI + nominal_collect_cash + nominal_collect_BCA + nominal_collect_BRI + nominal_account  + InvoicePayment_Cash + InvoicePayment_BCA + InvoicePayment_BRI),0) as 'Jum' from sysoffice_pendapatan where MONTH(depart_date) = @bulan and YEAR(depart_date)=@tahun "
            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@bulan", cmbBulan.SelectedIndex + 1)
            cmd.Parameters.AddWithValue("@tahun", cmbTahun.Text)
            ObjKoneksiMySQL.Open()

            Dim dr As MySqlDataReader = cmd.ExecuteReader

            While dr.Read
                Bruto = dr.Item(0)
            End While
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        Return Bruto
    End Function

#End Region

#Region "POSISI PIUTANG"

    ''' <summary>
    ''' Returns only the nominal_account part of the month's rows, the same column that HitungBruto
    ''' already counts inside its ten-column sum.
    ''' </summary>
    Public Function HitungSisaPiutang() As Decimal
        Dim Piutang As Decimal = 0
        Try
            sSql = "select ifnull(sum(nominal_account),0) as 'Jum' from sysoffice_pendapatan where MONTH(depart_date) = @bulan and YEAR(depart_date)=@tahun"
            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@bulan", cmbBulan.SelectedIndex + 1)
            cmd.Parameters.AddWithValue("@tahun", cmbTahun.Text)
            ObjKoneksiMySQL.Open()
            Dim dr As MySqlDataReader = cmd.ExecuteReader
            While dr.Read
                Piutang = dr.Item(0)
            End While
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        Return Piutang
    End Function

#End Region

#Region "PEMBAYARAN PIUTANG"



    ''' <summary>
    ''' Uses the same depart_date month filter as the functions above, summing the
    ''' AccountPaidBySaldo column.
    ''' </summary>
    Public Function HitungPaidBySaldo() As Decimal
        Dim SaldoPiutang As Decimal = 0
        Try
            sSql = "select ifnull(sum(AccountPaidBySaldo),0) as 'Jum' from sysoffice_pendapatan where MONTH(depart_date) = @bulan and YEAR(depart_date)=@tahun"
            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@bulan", cmbBulan.SelectedIndex + 1)
            cmd.Parameters.AddWithValue("@tahun", cmbTahun.Text)
            ObjKoneksiMySQL.Open()
            Dim dr As MySqlDataReader = cmd.ExecuteReader
            While dr.Read
                SaldoPiutang = dr.Item(0)
            End While
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        Return SaldoPiutang
    End Function

    ''' <summary>
    ''' Reads a different table, sysoffice_history_topup, and filters on its tanggal column instead
    ''' of depart_date. The month still comes from the combo index plus one.
    ''' </summary>
    Public Function HitungSaldoBCA() As Decimal
        Dim Saldobca As Decimal = 0
        Try
            sSql = "select ifnull(sum(topup_bca),0) as 'Jum' from sysoffice_history_topup where MONTH(tanggal) = @bulan and YEAR(tanggal)=@tahun"
            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@bulan", cmbBulan.SelectedIndex + 1)
            cmd.Parameters.AddWithValue("@tahun", cmbTahun.Text)
            ObjKoneksiMySQL.Open()

            Dim dr As MySqlDataReader = cmd.ExecuteReader

            While dr.Read
                Saldobca = dr.Item(0)
            End While
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        Return Saldobca
    End Function
    ''' <summary>
    ''' Same top-up query as HitungSaldoBCA, summing the topup_bri column for the same month.
    ''' </summary>
    Public Function HitungSaldoBRI() As Decimal
        Dim Saldobri As Decimal = 0
        Try
            sSql = "select ifnull(sum(topup_bri),0) as 'Jum' from sysoffice_history_topup where MONTH(tanggal) = @bulan and YEAR(tanggal)=@tahun"
            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@bulan", cmbBulan.SelectedIndex + 1)
            cmd.Parameters.AddWithValue("@tahun", cmbTahun.Text)
            ObjKoneksiMySQL.Open()

            Dim dr As MySqlDataReader = cmd.ExecuteReader

            While dr.Read
                Saldobri = dr.Item(0)
            End While
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        Return Saldobri
    End Function
    ''' <summary>
    ''' Same top-up query again, summing the topup_cash column.
    ''' </summary>
    Public Function HitungSaldoCash() As Decimal
        Dim Saldocash As Decimal = 0
        Try
            sSql = "select ifnull(sum(topup_cash),0) as 'Jum' from sysoffice_history_topup where MONTH(tanggal) = @bulan and YEAR(tanggal)=@tahun"
            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@bulan", cmbBulan.SelectedIndex + 1)
            cmd.Parameters.AddWithValue("@tahun", cmbTahun.Text)
            ObjKoneksiMySQL.Open()

            Dim dr As MySqlDataReader = cmd.ExecuteReader

            While dr.Read
                Saldocash = dr.Item(0)
            End While
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        Return Saldocash
    End Function

#Region "Bulan Sebelunya Tahun berjalan"
    ''' <summary>
    ''' Fills the three boxes with ACCOUNT payments made in the chosen month whose tickets departed
    ''' on or before month BulanLalu of year TahunLalu. The subquery keeps a departure when its year
    ''' is before TahunLalu, or equal to it with a month of at most BulanLalu. With BulanLalu = 3,
    ''' every earlier year counts, and within TahunLalu months 1 to 3 count while month 4 does not.
    ''' BulanLalu and TahunLalu must be set before this is called.
    ''' </summary>
    Public Sub Hitung3Bulan()
        Try
            ' A payment counts for BCA only when payment_type is 'Bank' or 'Bank BCA' and the bank
            ' column is 'BCA' as well, so both columns must match.
            sSql = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)=@bulan and YEAR(tangal_bayar)=@tahun and payment_type in ('Bank','Bank BCA') and bank='BCA' and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where (YEAR(depart_date)<@tahunLalu or (YEAR(depart_date)=@tahunLalu and MONTH(depart_date)<=@bulanLalu)))  "
            Dim cmd2 As New MySqlCommand(sSql, ObjKoneksiMySQL)
            ' This first query takes its payment month and year from the combos, whereas the BRI
            ' and cash queries below take them from BulanBerjalan and TahunBerjalan.
            cmd2.Parameters.AddWithValue("@bulan", cmbBulan.SelectedIndex + 1)
            cmd2.Parameters.AddWithValue("@tahun", cmbTahun.Text)
            cmd2.Parameters.AddWithValue("@bulanLalu", BulanLalu)
            cmd2.Parameters.AddWithValue("@tahunLalu", TahunLalu)
            ObjKoneksiMySQL.Open()
            Dim drw2 As MySqlDataReader = cmd2.ExecuteReader
            ' The aggregate always yields a row, so the "0" branch is only a guard. If the query
            ' throws, the error is shown and the box is set to 0 for the total below.
            If drw2.Read Then
                ' Assigning the Decimal to Text turns it into a string using the current culture.
                ' CDbl at the end parses it back with that same culture.
                txt3BulanSebelumBCA.Text = drw2.Item("Jum")
            Else
                txt3BulanSebelumBCA.Text = "0"

            End If
            drw2.Close()
        Catch ex As Exception
            txt3BulanSebelumBCA.Text = "0"
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try


        Try
            ' Mirrors the BCA query with 'Bank BRI' and bank='BRI'. It shares the departure cutoff
            ' but reads the payment month from BulanBerjalan and TahunBerjalan.
            sSql = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)=@bulan and YEAR(tangal_bayar)=@tahun and payment_type  in ('Bank','Bank BRI')and bank='BRI' and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where (YEAR(depart_date)<@tahunLalu or (YEAR(depart_date)=@tahunLalu and MONTH(depart_date)<=@bulanLalu))  )  "
            Dim cmd2 As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd2.Parameters.AddWithValue("@bulan", BulanBerjalan)
            cmd2.Parameters.AddWithValue("@tahun", TahunBerjalan)
            cmd2.Parameters.AddWithValue("@bulanLalu", BulanLalu)
            cmd2.Parameters.AddWithValue("@tahunLalu", TahunLalu)
            ObjKoneksiMySQL.Open()
            Dim drw2 As MySqlDataReader = cmd2.ExecuteReader
            If drw2.Read Then
                txt3BulanSebelumBRI.Text = drw2.Item("Jum")
            Else
                txt3BulanSebelumBRI.Text = "0"

            End If
            drw2.Close()
        Catch ex As Exception
            txt3BulanSebelumBRI.Text = "0"
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' The cash query has no bank filter: any ACCOUNT payment whose payment_type is 'Cash'
            ' counts, whatever its bank column holds.
            sSql = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)=@bulan and YEAR(tangal_bayar)=@tahun and payment_type='Cash' and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where (YEAR(depart_date)<@tahunLalu or (YEAR(depart_date)=@tahunLalu and MONTH(depart_date)<=@bulanLalu)) )  "
            Dim cmd2 As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd2.Parameters.AddWithValue("@bulan", BulanBerjalan)
            cmd2.Parameters.AddWithValue("@tahun", TahunBerjalan)
            cmd2.Parameters.AddWithValue("@bulanLalu", BulanLalu)
            cmd2.Parameters.AddWithValue("@tahunLalu", TahunLalu)
            ObjKoneksiMySQL.Open()
            Dim drw2 As MySqlDataReader = cmd2.ExecuteReader
            If drw2.Read Then
                txt3BulanSebelumCash.Text = drw2.Item("Jum")
            Else
                txt3BulanSebelumCash.Text = "0"

            End If
            drw2.Close()
        Catch ex As Exception
            txt3BulanSebelumCash.Text = "0"
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        ' Each box holds either its query's sum or the "0" written on failure, so CDbl has numeric
        ' text to parse. For example, 1500, 0 and 250 give a total of 1750.
        txt3BulanSebelumTotal.Text = CDbl(txt3BulanSebelumBCA.Text) + CDbl(txt3BulanSebelumBRI.Text) + CDbl(txt3BulanSebelumCash.Text)
    End Sub

    ''' <summary>
    ''' Uses the same three-channel split as Hitung3Bulan, but the subquery keeps only tickets that
    ''' departed in exactly month BulanSebelum of year TahunSebelum. All three payment queries take
    ''' the payment month from BulanBerjalan and TahunBerjalan. A payment made in the current period
    ''' for a ticket from that one earlier month lands here. The four fields must be set before the
    ''' call.
    ''' </summary>
    Public Sub HitungBulanSebelum()
        Try


            ' The departure filter is an exact month and year match, unlike the on-or-before
            ' cutoff in Hitung3Bulan, so only one month's tickets qualify.
            sSql = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)=@bulan and YEAR(tangal_bayar)=@tahun and payment_type  in ('Bank','Bank BCA') and bank='BCA' and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where MONTH(depart_date)=@bulanSebelum and YEAR(depart_date)=@tahunSebelum )  "
            Dim cmd2 As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd2.Parameters.AddWithValue("@bulan", BulanBerjalan)
            cmd2.Parameters.AddWithValue("@tahun", TahunBerjalan)
            cmd2.Parameters.AddWithValue("@bulanSebelum", BulanSebelum)
            cmd2.Parameters.AddWithValue("@tahunSebelum", TahunSebelum)
            ObjKoneksiMySQL.Open()
            Dim drw2 As MySqlDataReader = cmd2.ExecuteReader
            If drw2.Read Then
                txtBulanSebelumnyaBCA.Text = drw2.Item("Jum")
            Else
                txtBulanSebelumnyaBCA.Text = "0"

            End If
            drw2.Close()
        Catch ex As Exception
            txtBulanSebelumnyaBCA.Text = "0"
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try

            ' BRI variant: payment_type must be 'Bank' or 'Bank BRI' and bank must be 'BRI'.
            sSql = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)=@bulan and YEAR(tangal_bayar)=@tahun and payment_type in ('Bank','Bank BRI') and bank='BRI' and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where MONTH(depart_date)=@bulanSebelum and YEAR(depart_date)=@tahunSebelum  )  "
            Dim cmd2 As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd2.Parameters.AddWithValue("@bulan", BulanBerjalan)
            cmd2.Parameters.AddWithValue("@tahun", TahunBerjalan)
            cmd2.Parameters.AddWithValue("@bulanSebelum", BulanSebelum)
            cmd2.Parameters.AddWithValue("@tahunSebelum", TahunSebelum)
            ObjKoneksiMySQL.Open()
            Dim drw2 As MySqlDataReader = cmd2.ExecuteReader
            If drw2.Read Then
                txtBulanSebelumnyaBRI.Text = drw2.Item("Jum")
            Else
                txtBulanSebelumnyaBRI.Text = "0"

            End If
            drw2.Close()
        Catch ex As Exception
            txtBulanSebelumnyaBRI.Text = "0"
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        Try
            ' Cash variant: only payment_type 'Cash' is checked, with no bank condition.
            sSql = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)=@bulan and YEAR(tangal_bayar)=@tahun and payment_type='Cash'  and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where MONTH(depart_date)=@bulanSebelum and YEAR(depart_date)=@tahunSebelum )  "
            Dim cmd2 As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd2.Parameters.AddWithValue("@bulan", BulanBerjalan)
            cmd2.Parameters.AddWithValue("@tahun", TahunBerjalan)
            cmd2.Parameters.AddWithValue("@bulanSebelum", BulanSebelum)
            cmd2.Parameters.AddWithValue("@tahunSebelum", TahunSebelum)
            ObjKoneksiMySQL.Open()
            Dim drw2 As MySqlDataReader = cmd2.ExecuteReader
            If drw2.Read Then
                txtBulanSebelumnyaCash.Text = drw2.Item("Jum")
            Else
                txtBulanSebelumnyaCash.Text = "0"

            End If
            drw2.Close()
        Catch ex As Exception
            ' Writing "0" on error keeps the box numeric, so the CDbl total below still runs after
            ' a failed query.
            txtBulanSebelumnyaCash.Text = "0"
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        ' Adds the three boxes as Doubles and writes the result back as text into the total box,
        ' the same way Hitung3Bulan builds its total.
        txtBulanSebelumnyaTotal.Text = CDbl(txtBulanSebelumnyaBCA.Text) + CDbl(txtBulanSebelumnyaBRI.Text) + CDbl(txtBulanSebelumnyaCash.Text)
    End Sub
#End Region
#End Region



End Class
