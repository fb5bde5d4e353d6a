' Builds a collector income report for the month in cmbBulan and the year in cmbTahun, and shows
' it in GridData. IsiGrid assembles a two-part UNION query over sysoffice_pendapatan. It empties
' the scratch table sysoffice_pendapatan_kolektor, inserts the query result into it, recalculates
' TotalInvoice and TotalFee there, and then reads the table back into the grid. It relies on
' form-level state: objDataSet, sSql, sSqlLaporan, objDataAdapter and the shared ObjKoneksiMySQL
' connection. The steps must run in a fixed order: truncate, insert, updates, fill, bind, then
' SetGrid. The checkbox handler only switches the payment-date pickers on or off.
Imports MySql.Data.MySqlClient
Imports DevExpress.Utils

Partial Public Class frmPendapatanKolektor2021
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Checking "all payment dates" disables both payment-date pickers, and unchecking enables them
    ''' again, so the pickers are only editable when a date range is wanted.
    ''' </summary>
    Private Sub ckAllTanggalBayar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckAllTanggalBayar.CheckedChanged
        If ckAllTanggalBayar.Checked = True Then
            dtTanggalBayarAkhir.Enabled = False
            dtTanggalBayarAwal.Enabled = False
        Else
            dtTanggalBayarAkhir.Enabled = True
            dtTanggalBayarAwal.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Month filters use cmbBulan.SelectedIndex + 1, so list index 0 becomes month 1 and index 4
    ''' becomes month 5. The year is the escaped text of cmbTahun. Each per-ticket subquery sums
    ''' sysoffice_bayar_acc_fee.nominal for that month and year, split by jenis_payment,
    ''' payment_type and bank. The outer IFNULL turns a ticket with no matching payment into 0
    ''' instead of NULL.
    ''' </summary>
    Public Sub IsiGrid()
        ' A new DataSet on every call keeps Tables(0) holding only this run's rows; refilling an
        ' old one would merge in earlier results.
        objDataSet = New DataSet
        ' DataAdapter.Fill opens a closed connection and closes it again afterwards, so starting
        ' from a closed connection lets the Fill below leave it closed.
        ObjKoneksiMySQL.Close()

        '-----------------per bulan tiket berjalan-per tanggal bayar---------------------'

        sSql = " select id_laporan,depart_date,depart_from, depart_time,ticket_number,guest_name,wna_adult,wna_child,wni_adult,  wni_child,foc,guide,infant,cargo,type_trip,nationality,agent,nominal_boat," & _
           " nominal_activity ,nominal_hotel,nominal_cargo,nominal_extra_charge,nominal_additional,nominal_cancellatin_fee,nominal_total_price," & _
           " nominal_deposit,nominal_deposit_BCA,nominal_deposit_BRI,nominal_collect_cash,nominal_collect_BCA,nominal_collect_BRI," & _
           " nominal_account,nominal_fee,InvoicePrintDate,InvoicePrintBy,InvoiceNo," & _
           " ifnull((SELECT ifnull(sum(xx.nominal),0) as 'Jumlah'" & _
           "      FROM sysoffice_bayar_acc_fee xx" & _
           "     WHERE" & _
           "      Month(xx.tangal_bayar) = '" & cmbBulan.SelectedIndex + 1 & "' And" & _
           "      Year(xx.tangal_bayar) = '" & MySqlHelper.EscapeString(cmbTahun.Text) & "' And aa.ticket_number = xx.ticket_nomer" & _
           "     and xx.jenis_payment='ACCOUNT' and xx.payment_type='Cash'" & _
           "     GROUP by xx.ticket_nomer),0) as 'InvCash'," & _
           " ifnull((SELECT ifnull(sum(xx.nominal),0) as 'Jumlah'" & _
           "      FROM sysoffice_bayar_acc_fee xx" & _
           "     WHERE" & _
           "     Month(xx.tangal_bayar) = '" & cmbBulan.SelectedIndex + 1 & "' And" & _
           "     Year(xx.tangal_bayar) = '" & MySqlHelper.EscapeString(cmbTahun.Text) & "' And aa.ticket_number = xx.ticket_nomer" & _
           "     and xx.jenis_payment='ACCOUNT' and xx.payment_type in ('Bank','Bank BCA') and xx.bank='BCA'" & _
           "     GROUP by xx.ticket_nomer),0) as 'InvBCA'," & _
           "ifnull((SELECT ifnull(sum(xx.nominal),0) as 'Jumlah'" & _
           "      FROM sysoffice_bayar_acc_fee xx" & _
           "     WHERE" & _
           "      Month(xx.tangal_bayar) = '" & cmbBulan.SelectedIndex + 1 & "' And" & _
           "     Year(xx.tangal_bayar) = '" & MySqlHelper.EscapeString(cmbTahun.Text) & "' And aa.ticket_number = xx.ticket_nomer" & _
           "       and xx.jenis_payment='ACCOUNT' and xx.payment_type in ('Bank','Bank BRI') and xx.bank='BRI'" & _
           "      GROUP by xx.ticket_nomer),0) as 'InvBRI'," & _
           " PaidBy,PaidDate,AccountBalanceFee,AccountPaidBySaldo," & _
           " ifnull((SELECT ifnull(sum(xx.nominal),0) as 'Jumlah' " & _
           "      FROM sysoffice_bayar_acc_fee xx" & _
           "     WHERE" & _
           "     Month(xx.tangal_bayar) = '" & cmbBulan.SelectedIndex + 1 & "' And" & _
           "     Year(xx.tangal_bayar) = '" & MySqlHelper.EscapeString(cmbTahun.Text) & "' And aa.ticket_number = xx.ticket_nomer" & _
           "     and xx.jenis_payment='FEE' and xx.payment_type='Cash'" & _
           "      GROUP by xx.ticket_nomer),0) as 'FeePaidRP'," & _
           " ifnull((SELECT ifnull(sum(xx.nominal),0) as 'Jumlah' " & _
           "      FROM sysoffice_bayar_acc_fee xx" & _
           "     WHERE" & _
           "     Month(xx.tangal_bayar) = '" & cmbBulan.SelectedIndex + 1 & "' And" & _
           "     Year(xx.tangal_bayar) = '" & MySqlHelper.EscapeString(cmbTahun.Text) & "' And aa.ticket_number = xx.ticket_nomer" & _
           "     and xx.jenis_payment='FEE' and xx.payment_type='Bank BCA'" & _
           "      GROUP by xx.ticket_nomer),0) as 'FeePaidBCA'," & _
      " ifnull((SELECT ifnull(sum(xx.nominal),0) as 'Jumlah' " & _
           "      FROM sysoffice_bayar_acc_fee xx" & _
           "     WHERE" & _
           "     Month(xx.tangal_bayar) = '" & cmbBulan.SelectedIndex + 1 & "' And" & _
           "     Year(xx.tangal_bayar) = '" & MySqlHelper.EscapeString(cmbTahun.Text) & "' And aa.ticket_number = xx.ticket_nomer" & _
           "     and xx.jenis_payment='FEE' and xx.payment_type='Bank BRI'" & _
           "      GROUP by xx.ticket_nomer),0) as 'FeePaidBRI'," & _
           " FeePaidDate,TotalInvoice,TotalFee,periode_lock,lastUpdate,srcServer,booked_by" & _
           "  from sysoffice_pendapatan aa" & _
           "   where aa.depart_date <>'' AND" & _
           " aa.ticket_number in (SELECT ticket_nomer FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & cmbBulan.SelectedIndex + 1 & "' and YEAR(tangal_bayar)='" & MySqlHelper.EscapeString(cmbTahun.Text) & "') " & _
           " "
        ' The value "-" means no agent filter. Any other text is a prefix match, so "AB" also
        ' keeps rows whose agent is "ABX".
        If cmbFilterAgent.Text <> "-" Then
            sSql = sSql & " and aa.agent like '" & MySqlHelper.EscapeString(cmbFilterAgent.Text) & "%'"
        End If
        ' The departure range is inclusive at both ends and uses the pickers' display text, which
        ' must be in a format MySQL can compare with depart_date. A WHERE clause in a UNION
        ' belongs to one branch only, so the same filter is repeated for the second branch.
        If ckAllTanggalBerangkat.Checked = False Then
            sSql = sSql & " and depart_date between '" & MySqlHelper.EscapeString(dtTanggalBrangkatAwal.Text) & "' and '" & MySqlHelper.EscapeString(dtTanggalBrangkatAkhir.Text) & "' "
        End If
        ' The second branch takes rows with a positive nominal_account or nominal_fee, whether or
        ' not they had a payment in the chosen month; its payment subqueries still sum only that
        ' month, so they can be 0. UNION, unlike UNION ALL, drops rows that are identical across
        ' both branches. Because both branches select the same columns, a ticket that matches both
        ' appears once.
        sSql = sSql & "  UNION " & _
           " select id_laporan,depart_date,depart_from, depart_time,ticket_number,guest_name,wna_adult,wna_child,wni_adult,  wni_child,foc,guide,infant,cargo,type_trip,nationality,agent,nominal_boat," & _
           " nominal_activity ,nominal_hotel,nominal_cargo,nominal_extra_charge,nominal_additional,nominal_cancellatin_fee,nominal_total_price," & _
           " nominal_deposit,nominal_deposit_BCA,nominal_deposit_BRI,nominal_collect_cash,nominal_collect_BCA,nominal_collect_BRI," & _
           " nominal_account,nominal_fee,InvoicePrintDate,InvoicePrintBy,InvoiceNo," & _
           " ifnull((SELECT ifnull(sum(xx.nominal),0) as 'Jumlah'" & _
           "      FROM sysoffice_bayar_acc_fee xx" & _
           "     WHERE" & _
           "      Month(xx.tangal_bayar) = '" & cmbBulan.SelectedIndex + 1 & "' And" & _
           "      Year(xx.tangal_bayar) = '" & MySqlHelper.EscapeString(cmbTahun.Text) & "' And aa.ticket_number = xx.ticket_nomer" & _
           "     and xx.jenis_payment='ACCOUNT' and xx.payment_type='Cash'" & _
           "     GROUP by xx.ticket_nomer),0) as 'InvCash'," & _
           " ifnull((SELECT ifnull(sum(xx.nominal),0) as 'Jumlah'" & _
           "      FROM sysoffice_bayar_acc_fee xx" & _
           "     WHERE" & _
           "     Month(xx.tangal_bayar) = '" & cmbBulan.SelectedIndex + 1 & "' And" & _
           "     Year(xx.tangal_bayar) = '" & MySqlHelper.EscapeString(cmbTahun.Text) & "' And aa.ticket_number = xx.ticket_nomer" & _
           "     and xx.jenis_payment='ACCOUNT' and xx.payment_type in ('Bank','Bank BCA') and xx.bank='BCA'" & _
           "     GROUP by xx.ticket_nomer),0) as 'InvBCA'," & _
           "ifnull((SELECT ifnull(sum(xx.nominal),0) as 'Jumlah'" & _
           "      FROM sysoffice_bayar_acc_fee xx" & _
           "     WHERE" & _
           "      Month(xx.tangal_bayar) = '" & cmbBulan.SelectedIndex + 1 & "' And" & _
           "     Year(xx.tangal_bayar) = '" & MySqlHelper.EscapeString(cmbTahun.Text) & "' And aa.ticket_number = xx.ticket_nomer" & _
           "       and xx.jenis_payment='ACCOUNT' and xx.payment_type in ('Bank','Bank BRI') and xx.bank='BRI'" & _
           "      GROUP by xx.ticket_nomer),0) as 'InvBRI'," & _
           " PaidBy,PaidDate,AccountBalanceFee,AccountPaidBySaldo," & _
           " ifnull((SELECT ifnull(sum(xx.nominal),0) as 'Jumlah' " & _
           "      FROM sysoffice_bayar_acc_fee xx" & _
           "     WHERE" & _
           "     Month(xx.tangal_bayar) = '" & cmbBulan.SelectedIndex + 1 & "' And" & _
           "     Year(xx.tangal_bayar) = '" & MySqlHelper.EscapeString(cmbTahun.Text) & "' And aa.ticket_number = xx.ticket_nomer" & _
           "     and xx.jenis_payment='FEE' and xx.payment_type='Cash'" & _
           "      GROUP by xx.ticket_nomer),0) as 'FeePaidRP'," & _
           " ifnull((SELECT ifnull(sum(xx.nominal),0) as 'Jumlah' " & _
           "      FROM sysoffice_bayar_acc_fee xx" & _
           "     WHERE" & _
           "     Month(xx.tangal_bayar) = '" & cmbBulan.SelectedIndex + 1 & "' And" & _
           "     Year(xx.tangal_bayar) = '" & MySqlHelper.EscapeString(cmbTahun.Text) & "' And aa.ticket_number = xx.ticket_nomer" & _
           "     and xx.jenis_payment='FEE' and xx.payment_type='Bank BCA'" & _
           "      GROUP by xx.ticket_nomer),0) as 'FeePaidBCA'," & _
           " ifnull((SELECT ifnull(sum(xx.nominal),0) as 'Jumlah' " & _
           "      FROM sysoffice_bayar_acc_fee xx" & _
           "     WHERE" & _
           "     Month(xx.tangal_bayar) = '" & cmbBulan.SelectedIndex + 1 & "' And" & _
           "     Year(xx.tangal_bayar) = '" & MySqlHelper.EscapeString(cmbTahun.Text) & "' And aa.ticket_number = xx.ticket_nomer" & _
           "     and xx.jenis_payment='FEE' and xx.payment_type='Bank BRI'" & _
           "      GROUP by xx.ticket_nomer),0) as 'FeePaidBRI'," & _
           "FeePaidDate,TotalInvoice,TotalFee,periode_lock,lastUpdate,srcServer,booked_by" & _
           "  from sysoffice_pendapatan aa" & _
           "   where depart_date <>'' AND (nominal_account>0 or nominal_fee>0)"
        ' The agent filter repeated for the second UNION branch; it must match the first branch's
        ' filter or the two halves would cover different agents.
        If cmbFilterAgent.Text <> "-" Then
            sSql = sSql & " and aa.agent like '" & MySqlHelper.EscapeString(cmbFilterAgent.Text) & "%'"
        End If
        ' The departure-date filter repeated for the second branch.
        If ckAllTanggalBerangkat.Checked = False Then
            sSql = sSql & " and depart_date between '" & MySqlHelper.EscapeString(dtTanggalBrangkatAwal.Text) & "' and '" & MySqlHelper.EscapeString(dtTanggalBrangkatAkhir.Text) & "' "
        End If
        ' The ORDER BY applies to the combined UNION result, sorting by departure date and then
        ' departure time.
        sSql = sSql & " order by depart_date, depart_time"
        ' The scratch table is shared by every run, so it is emptied first; otherwise rows from
        ' earlier selections would pile up and be shown again.
        EksekusiQuery("truncate table sysoffice_pendapatan_kolektor")
        ' INSERT ... SELECT has no column list, so values land by position. The aliases InvCash,
        ' InvBCA, InvBRI and FeePaidRP do not name the target columns. The updates below read
        ' InvoicePayment_Cash, InvoicePayment_BCA, InvoicePayment_BRI and FeePaidRp, which receive
        ' those sums by position, so the select order must match the table's column order.
        sSqlLaporan = "INSERT INTO sysoffice_pendapatan_kolektor " & sSql & ";"
        EksekusiQuery(sSqlLaporan)

        ' Tickets whose number contains S or L always get a recalculated TotalInvoice. For
        ' example, nominal_account 500000 plus payments of Cash 100000, BCA 200000 and BRI 0 gives
        ' 800000.
        sSqlLaporan = "update sysoffice_pendapatan_kolektor set TotalInvoice = (nominal_account + InvoicePayment_Cash + InvoicePayment_BCA + InvoicePayment_BRI) where (ticket_number like '%S%' or ticket_number like '%L%')"
        EksekusiQuery(sSqlLaporan)

        ' For S or L tickets, TotalFee adds only the cash fee payments; the BCA and BRI fee sums
        ' are not part of it. For example, nominal_fee 50000 plus FeePaidRp 20000 gives 70000.
        sSqlLaporan = "update sysoffice_pendapatan_kolektor set TotalFee = (nominal_fee + FeePaidRp ) where (ticket_number like '%S%' or ticket_number like '%L%')"
        EksekusiQuery(sSqlLaporan)

        ' P tickets are recalculated only when nominal_account is positive; other P rows keep the
        ' TotalInvoice copied from sysoffice_pendapatan. A number containing both S and P is
        ' updated twice with the same result.
        sSqlLaporan = "update sysoffice_pendapatan_kolektor set TotalInvoice = (nominal_account + InvoicePayment_Cash + InvoicePayment_BCA + InvoicePayment_BRI) where nominal_account>0 and ticket_number like '%P%'"
        EksekusiQuery(sSqlLaporan)

        ' The fee total for P tickets follows the same rule, recalculated only where nominal_fee
        ' is positive.
        sSqlLaporan = "update sysoffice_pendapatan_kolektor set TotalFee = (nominal_fee + FeePaidRp ) where nominal_fee>0 and ticket_number like '%P%'"
        EksekusiQuery(sSqlLaporan)

        ' The grid shows the scratch table after the updates, not the raw UNION result, so the
        ' recalculated totals are visible.
        objDataAdapter = New MySqlDataAdapter("select * from sysoffice_pendapatan_kolektor", ObjKoneksiMySQL)
        objDataAdapter.Fill(objDataSet, "Data")
        ' The new DataSet holds only the "Data" table, so Tables(0) is this run's result.
        GridData.DataSource = objDataSet.Tables(0)
        ' Closes the shared connection again so later queries find it in a known state.
        ObjKoneksiMySQL.Close()
        ' Called last, once the grid is bound to this run's table.
        SetGrid()
    End Sub

End Class
