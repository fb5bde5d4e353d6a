' Builds the totals of a monthly receivables report and writes each one into a text box on the
' form. HitungTotalan runs a series of independent blocks; each one builds a SQL sum, opens the
' shared MySQL connection, reads the single aggregate row, writes the figure to a box and closes
' the connection again. Payments are always limited to those dated in BulanBerjalan/TahunBerjalan,
' and are then split by type (ACCOUNT or FEE), by payment channel (BCA, BRI, Cash) and by the
' departure month of the ticket they pay for (the current, "Sebelum" or "Lalu" period).
' Outstanding account and fee sums are read from sysoffice_pendapatan. The last steps parse the
' fee boxes back with CDbl and add them into per-channel, per-period and grand totals, so they
' depend on every fee query above having run first.
Imports MySql.Data.MySqlClient
Imports System.Data.OleDb
Imports DevExpress.XtraEditors

Partial Public Class frmLaporanPiutang2021
    Inherits XtraForm

    ''' <summary>
    ''' Needs the form-level period fields (BulanBerjalan, TahunBerjalan, BulanSebelum,
    ''' TahunSebelum, BulanLalu, TahunLalu) to be set before the call, and ObjKoneksiMySQL to be
    ''' closed, because every block calls Open on it. The shared sSql field is overwritten by each
    ''' block. A failing block shows its message and the method moves on to the next block, so one
    ''' bad query does not stop the rest of the report.
    ''' </summary>
    Sub HitungTotalan()
        ' Its text is placed inside the ticket subquery of every FEE payment query below. A
        ' condition put here would narrow the tickets for all nine fee payment sums at once, and
        ' not just for one of them.
        Dim tambahan As String = ""
        'untuk pencocokan begin
        Try
            ' Sums ACCOUNT payments made this month for tickets that also depart this month. A row
            ' whose payment_type is the generic 'Bank' is counted only when its bank column says
            ' BCA, so a 'Bank' payment to another bank stays out of this box.
            sSql = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' and payment_type in ('Bank','Bank BCA') and bank='BCA' and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where MONTH(depart_date)='" & BulanBerjalan & "' and YEAR(depart_date)='" & TahunBerjalan & "')  "

            Dim cmd2 As MySqlCommand
            Dim drc2 As MySqlDataReader
            ' Each block uses its own command and reader. The connection is opened just before
            ' executing and is closed in Finally, so it is never held open between blocks.
            cmd2 = New MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            drc2 = cmd2.ExecuteReader()
            ' SUM with IFNULL always returns one row, and that row holds 0 rather than NULL when
            ' nothing matches. The Else branch therefore only covers a reader that returns no row
            ' at all.
            If drc2.Read Then
                ' The aggregate value is converted implicitly to text with the current culture's
                ' number format. No CDbl parses this box later in this method.
                txtBCABerjalan.Text = drc2.Item("Jum")
            Else
                txtBCABerjalan.Text = "0"
            End If
            drc2.Close()
        Catch ex As Exception
            ' The error is only shown, and the box keeps whatever text it held before this call.
            MsgBox(ex.Message)
        Finally
            ' Closing here is needed even after an exception, because the next block calls Open on
            ' the same connection and could not open it if it were still open.
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' The rule is the same as the BCA block, with 'Bank' rows kept only when bank is BRI.
            sSql = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' and payment_type in ('Bank','Bank BRI') and bank='BRI' and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where MONTH(depart_date)='" & BulanBerjalan & "' and YEAR(depart_date)='" & TahunBerjalan & "')  "

            Dim cmd2 As MySqlCommand
            Dim drc2 As MySqlDataReader
            cmd2 = New MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            drc2 = cmd2.ExecuteReader()
            If drc2.Read Then
                txtBRIBerjalan.Text = drc2.Item("Jum")
            Else
                txtBRIBerjalan.Text = "0"
            End If
            drc2.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' Cash has no bank filter. Only payment_type 'Cash' is matched, so payments whose
            ' payment_type is neither Cash nor a BCA/BRI bank form fall into none of the three
            ' current-month boxes.
            sSql = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' and payment_type='Cash' and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where MONTH(depart_date)='" & BulanBerjalan & "' and YEAR(depart_date)='" & TahunBerjalan & "')  "

            Dim cmd2 As MySqlCommand
            Dim drc2 As MySqlDataReader
            cmd2 = New MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            drc2 = cmd2.ExecuteReader()
            If drc2.Read Then
                txtCashBerjalan.Text = drc2.Item("Jum")
            Else
                txtCashBerjalan.Text = "0"
            End If
            drc2.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        '=============== sebelumnya 7 januari 2015
        Try
            ' The payment window stays the current month. Only the ticket filter moves to
            ' BulanSebelum/TahunSebelum, so this box holds this month's collections on tickets
            ' that departed in that earlier month.
            sSql = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' and payment_type in ('Bank','Bank BCA') and bank='BCA' and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where MONTH(depart_date)='" & BulanSebelum & "' and YEAR(depart_date)='" & TahunSebelum & "')  "

            Dim cmd2 As MySqlCommand
            Dim drc2 As MySqlDataReader
            cmd2 = New MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            drc2 = cmd2.ExecuteReader()
            If drc2.Read Then
                txtBCASebelum.Text = drc2.Item("Jum")
            Else
                txtBCASebelum.Text = "0"
            End If
            drc2.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            sSql = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' and payment_type in ('Bank','Bank BRI') and bank='BRI' and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where MONTH(depart_date)='" & BulanSebelum & "' and YEAR(depart_date)='" & TahunSebelum & "')  "

            Dim cmd2 As MySqlCommand
            Dim drc2 As MySqlDataReader
            cmd2 = New MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            drc2 = cmd2.ExecuteReader()
            If drc2.Read Then
                txtBRISebelum.Text = drc2.Item("Jum")
            Else
                txtBRISebelum.Text = "0"
            End If
            drc2.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' This is the cash counterpart for the Sebelum period, and it has the same
            ' ticket-month filter as the two bank blocks before it.
            sSql = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' and payment_type='Cash'  and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where MONTH(depart_date)='" & BulanSebelum & "' and YEAR(depart_date)='" & TahunSebelum & "')  "

            Dim cmd2 As MySqlCommand
            Dim drc2 As MySqlDataReader
            cmd2 = New MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            drc2 = cmd2.ExecuteReader()
            If drc2.Read Then
                txtCashSebelum.Text = drc2.Item("Jum")
            Else
                txtCashSebelum.Text = "0"
            End If
            drc2.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try


        Try
            ' This block shows this month's BCA payments on tickets from the BulanLalu month,
            ' using the same 'Bank'/'Bank BCA' plus bank='BCA' rule as the current-month block.
            sSql = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' and payment_type in ('Bank','Bank BCA') and bank='BCA' and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where MONTH(depart_date)='" & BulanLalu & "' and YEAR(depart_date)='" & TahunLalu & "')  "

            Dim cmd2 As MySqlCommand
            Dim drc2 As MySqlDataReader
            cmd2 = New MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            drc2 = cmd2.ExecuteReader()
            If drc2.Read Then
                txtBCALalu.Text = drc2.Item("Jum")
            Else
                txtBCALalu.Text = "0"
            End If
            drc2.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            sSql = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' and payment_type in ('Bank','Bank BRI') and bank='BRI' and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where MONTH(depart_date)='" & BulanLalu & "' and YEAR(depart_date)='" & TahunLalu & "')  "

            Dim cmd2 As MySqlCommand
            Dim drc2 As MySqlDataReader
            cmd2 = New MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            drc2 = cmd2.ExecuteReader()
            If drc2.Read Then
                txtBriLalu.Text = drc2.Item("Jum")
            Else
                txtBriLalu.Text = "0"
            End If
            drc2.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' Like the BCA and BRI Lalu blocks above, this matches BulanLalu and TahunLalu
            ' exactly.
            sSql = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' and payment_type='Cash' and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where MONTH(depart_date)='" & BulanLalu & "' and YEAR(depart_date)='" & TahunLalu & "' )  "

            Dim cmd2 As MySqlCommand
            Dim drc2 As MySqlDataReader
            cmd2 = New MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            drc2 = cmd2.ExecuteReader()
            If drc2.Read Then
                txtCashLalu.Text = drc2.Item("Jum")
            Else
                txtCashLalu.Text = "0"
            End If
            drc2.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' This sum is cumulative. It adds nominal_account for every ticket departing on or
            ' before the cutoff literal, built as year-month-31 from TahunLalu and BulanLalu, and
            ' subtracts no payments. The BCA/BRI/Cash Lalu boxes above look at only the one
            ' BulanLalu month.
            sSql = "select ifnull(sum(nominal_account),0) as 'Jum' from sysoffice_pendapatan WHERE  depart_date <= '" & TahunLalu & "-" & BulanLalu & "-31' "

            Dim cmd2 As MySqlCommand
            Dim drc2 As MySqlDataReader
            cmd2 = New MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            drc2 = cmd2.ExecuteReader()
            If drc2.Read Then
                txtSisaPiutangLalu.Text = drc2.Item("Jum")
            Else
                txtSisaPiutangLalu.Text = "0"
            End If
            drc2.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' Unlike the Lalu balance, this one covers the single month BulanSebelum/TahunSebelum.
            sSql = "select ifnull(sum(nominal_account),0) as 'Jum' from sysoffice_pendapatan WHERE  MONTH(depart_date)='" & BulanSebelum & "' and YEAR(depart_date)='" & TahunSebelum & "' "

            Dim cmd2 As MySqlCommand
            Dim drc2 As MySqlDataReader
            cmd2 = New MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            drc2 = cmd2.ExecuteReader()
            If drc2.Read Then
                txtSisaPiutangSebelum.Text = drc2.Item("Jum")
            Else
                txtSisaPiutangSebelum.Text = "0"
            End If
            drc2.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        ' This holds the current month's invoiced total. It stays 0 if the query below fails, so
        ' the balance further down is then computed without it.
        Dim sisa1 As Decimal = 0
        Try
            ' The current-month figure sums TotalInvoice, while the Lalu and Sebelum balances
            ' above sum nominal_account.
            sSql = "select ifnull(sum(TotalInvoice),0) as 'Jum' from sysoffice_pendapatan WHERE  MONTH(depart_date)='" & BulanBerjalan & "' and YEAR(depart_date)='" & TahunBerjalan & "' "

            Dim cmd2 As MySqlCommand
            Dim drc2 As MySqlDataReader
            cmd2 = New MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            drc2 = cmd2.ExecuteReader()
            If drc2.Read Then
                sisa1 = drc2.Item("Jum")
            Else
                sisa1 = "0"
            End If
            drc2.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        ' This holds this month's ACCOUNT payments on this month's tickets. It is subtracted from
        ' sisa1 below.
        Dim sisa2 As Decimal = 0
        Try
            ' There is no payment_type filter here. Every ACCOUNT payment type is subtracted,
            ' including any type not counted in the BCA, BRI or Cash boxes. So sisa2 can be larger
            ' than the sum of those three boxes.
            sSql = "select ifnull(sum(nominal),0) as 'Jum' from sysoffice_bayar_acc_fee WHERE  MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' and jenis_payment='ACCOUNT' and ticket_nomer  in (select ticket_number from sysoffice_pendapatan WHERE  MONTH(depart_date )='" & BulanBerjalan & "' and YEAR(depart_date )='" & TahunBerjalan & "' )"

            Dim cmd2 As MySqlCommand
            Dim drc2 As MySqlDataReader
            cmd2 = New MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            drc2 = cmd2.ExecuteReader()
            If drc2.Read Then
                sisa2 = drc2.Item("Jum")
            Else
                sisa2 = "0"
            End If
            drc2.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        ' The current-month balance is sisa1 - sisa2, computed as Decimal and then turned into
        ' text. For example, invoices of 10,000,000 and payments of 4,000,000 show 6,000,000. The
        ' EDC sums are added by SimpleButton6_Click after the totals, once. If either query above
        ' fails, its variable stays 0 and the balance is computed without it; only the message box
        ' signals this.
        txtSisaPiutangBerjalan.Text = sisa1 - sisa2

        Try
            ' The cutoff is day 31 of BulanLalu, the same day the account balance above uses.
            sSql = "select ifnull(sum(nominal_fee),0) as 'Jum' from sysoffice_pendapatan WHERE depart_date <= '" & TahunLalu & "-" & BulanLalu & "-31' "

            Dim cmd2 As MySqlCommand
            Dim drc2 As MySqlDataReader
            cmd2 = New MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            drc2 = cmd2.ExecuteReader()
            If drc2.Read Then
                txtSisaFeeLalu.Text = drc2.Item("Jum")
            Else
                txtSisaFeeLalu.Text = "0"
            End If
            drc2.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' This is the fee balance for the single month BulanSebelum/TahunSebelum, parallel to
            ' the account balance for that month.
            sSql = "select ifnull(sum(nominal_fee),0) as 'Jum' from sysoffice_pendapatan WHERE  MONTH(depart_date)='" & BulanSebelum & "' and YEAR(depart_date)='" & TahunSebelum & "' "

            Dim cmd2 As MySqlCommand
            Dim drc2 As MySqlDataReader
            cmd2 = New MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            drc2 = cmd2.ExecuteReader()
            If drc2.Read Then
                txtSisaFeeSebelum.Text = drc2.Item("Jum")
            Else
                txtSisaFeeSebelum.Text = "0"
            End If
            drc2.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' This is the fee balance for tickets departing in the current month. Unlike the
            ' account balance, it is shown as the raw sum, and no payments are subtracted from it.
            sSql = "select ifnull(sum(nominal_fee),0) as 'Jum' from sysoffice_pendapatan WHERE  MONTH(depart_date)='" & BulanBerjalan & "' and YEAR(depart_date)='" & TahunBerjalan & "' "

            Dim cmd2 As MySqlCommand
            Dim drc2 As MySqlDataReader
            cmd2 = New MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            drc2 = cmd2.ExecuteReader()
            If drc2.Read Then
                txtSisaFeeBerjalan.Text = drc2.Item("Jum")
            Else
                txtSisaFeeBerjalan.Text = "0"
            End If
            drc2.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' This block sums FEE payments made this month in cash for tickets departing this
            ' month. Its box is later parsed with CDbl for the fee totals, so it must hold numeric
            ' text by then.
            sSql = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' and payment_type  in ('Cash')  and jenis_payment='FEE' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where MONTH(depart_date)='" & BulanBerjalan & "' and YEAR(depart_date)='" & TahunBerjalan & "'  " & tambahan & ")  "

            Dim cmd2 As MySqlCommand
            Dim drc2 As MySqlDataReader
            cmd2 = New MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            drc2 = cmd2.ExecuteReader()
            If drc2.Read Then
                txtPembayaranFeeBerjalanCash.Text = drc2.Item("Jum")
            Else
                txtPembayaranFeeBerjalanCash.Text = "0"
            End If
            drc2.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' The fee blocks match payment_type 'Bank BCA' or 'Bank BRI' only and do not check the
            ' bank column. A FEE row stored as the generic 'Bank' is therefore in none of the nine
            ' fee payment boxes.
            sSql = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' and payment_type  in ('Bank BCA')  and jenis_payment='FEE' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where MONTH(depart_date)='" & BulanBerjalan & "' and YEAR(depart_date)='" & TahunBerjalan & "'  " & tambahan & ")  "

            Dim cmd2 As MySqlCommand
            Dim drc2 As MySqlDataReader
            cmd2 = New MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            drc2 = cmd2.ExecuteReader()
            If drc2.Read Then
                txtPembayaranFeeBerjalanBCA.Text = drc2.Item("Jum")
            Else
                txtPembayaranFeeBerjalanBCA.Text = "0"
            End If
            drc2.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try


        Try
            ' The BRI counterpart uses payment_type 'Bank BRI' alone. Its result feeds both
            ' txtPembayaranFeeTotalBRI and txtTotalBulanBerjalanFee.
            sSql = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' and payment_type  in ('Bank BRI')  and jenis_payment='FEE' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where MONTH(depart_date)='" & BulanBerjalan & "' and YEAR(depart_date)='" & TahunBerjalan & "'  " & tambahan & ")  "

            Dim cmd2 As MySqlCommand
            Dim drc2 As MySqlDataReader
            cmd2 = New MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            drc2 = cmd2.ExecuteReader()
            If drc2.Read Then
                txtPembayaranFeeBerjalanBRI.Text = drc2.Item("Jum")
            Else
                txtPembayaranFeeBerjalanBRI.Text = "0"
            End If
            drc2.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try


        Try
            ' From here on the payment month stays current while the ticket month moves to
            ' BulanSebelum/TahunSebelum, giving the Sebelum row of the fee grid.
            sSql = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' and payment_type  in ('Cash')  and jenis_payment='FEE' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where MONTH(depart_date)='" & BulanSebelum & "' and YEAR(depart_date)='" & TahunSebelum & "'  " & tambahan & ")  "

            Dim cmd2 As MySqlCommand
            Dim drc2 As MySqlDataReader
            cmd2 = New MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            drc2 = cmd2.ExecuteReader()
            If drc2.Read Then
                txtPembayaranFeeSebelumCash.Text = drc2.Item("Jum")
            Else
                txtPembayaranFeeSebelumCash.Text = "0"
            End If
            drc2.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try


        Try
            ' Its result is one of the three terms of txtPembayaranFeeTotalBCA.
            sSql = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' and payment_type  in ('Bank BCA')  and jenis_payment='FEE' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where MONTH(depart_date)='" & BulanSebelum & "' and YEAR(depart_date)='" & TahunSebelum & "'  " & tambahan & ")  "

            Dim cmd2 As MySqlCommand
            Dim drc2 As MySqlDataReader
            cmd2 = New MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            drc2 = cmd2.ExecuteReader()
            If drc2.Read Then
                txtPembayaranFeeSebelumBCA.Text = drc2.Item("Jum")
            Else
                txtPembayaranFeeSebelumBCA.Text = "0"
            End If
            drc2.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' Its result is one of the three terms of txtPembayaranFeeTotalBRI.
            sSql = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' and payment_type  in ('Bank BRI')  and jenis_payment='FEE' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where MONTH(depart_date)='" & BulanSebelum & "' and YEAR(depart_date)='" & TahunSebelum & "'  " & tambahan & ")  "

            Dim cmd2 As MySqlCommand
            Dim drc2 As MySqlDataReader
            cmd2 = New MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            drc2 = cmd2.ExecuteReader()
            If drc2.Read Then
                txtPembayaranFeeSebelumBRI.Text = drc2.Item("Jum")
            Else
                txtPembayaranFeeSebelumBRI.Text = "0"
            End If
            drc2.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' The cutoff joins the year TahunSebelum with the month BulanSebelum at day 01. The same
            ' literal appears in the BCA and BRI blocks below, so change all three together.
            sSql = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' and payment_type in ('Cash') and jenis_payment='FEE' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where depart_date <='" & TahunSebelum & "-" & BulanSebelum & "-01'  " & tambahan & ")  "

            Dim cmd2 As MySqlCommand
            Dim drc2 As MySqlDataReader
            cmd2 = New MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            drc2 = cmd2.ExecuteReader()
            If drc2.Read Then
                txtPembayaranFeeLaluCash.Text = drc2.Item("Jum")
            Else
                txtPembayaranFeeLaluCash.Text = "0"
            End If
            drc2.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' The ticket filter here is an open-ended departure cutoff, not a single month. Older
            ' tickets of every earlier month land in this one Lalu box.
            sSql = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' and payment_type in ('Bank BCA') and jenis_payment='FEE' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where depart_date <='" & TahunSebelum & "-" & BulanSebelum & "-01'  " & tambahan & ")  "

            Dim cmd2 As MySqlCommand
            Dim drc2 As MySqlDataReader
            cmd2 = New MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            drc2 = cmd2.ExecuteReader()
            If drc2.Read Then
                txtPembayaranFeeLaluBCA.Text = drc2.Item("Jum")
            Else
                txtPembayaranFeeLaluBCA.Text = "0"
            End If
            drc2.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' This is the last fee query. The sums below read the boxes filled by the nine fee
            ' blocks, so they must stay after all of them.
            sSql = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' and payment_type in ('Bank BRI') and jenis_payment='FEE' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where depart_date <='" & TahunSebelum & "-" & BulanSebelum & "-01'  " & tambahan & ")  "

            Dim cmd2 As MySqlCommand
            Dim drc2 As MySqlDataReader
            cmd2 = New MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            drc2 = cmd2.ExecuteReader()
            If drc2.Read Then
                txtPembayaranFeeLaluBRI.Text = drc2.Item("Jum")
            Else
                txtPembayaranFeeLaluBRI.Text = "0"
            End If
            drc2.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        ' The per-channel total adds the three periods after parsing each box with CDbl. For
        ' example, a Lalu of 1500000, a Sebelum of 250000 and a Berjalan of 0 give 1750000. A box
        ' left holding non-numeric text makes CDbl throw here, and that exception is not caught
        ' inside this method.
        txtPembayaranFeeTotalBCA.Text = CDbl(txtPembayaranFeeLaluBCA.Text) + CDbl(txtPembayaranFeeSebelumBCA.Text) + CDbl(txtPembayaranFeeBerjalanBCA.Text)

        ' This is the same three-period sum for BRI. There is no cash per-channel total, so cash
        ' reaches the grand total only through the per-period totals.
        txtPembayaranFeeTotalBRI.Text = CDbl(txtPembayaranFeeLaluBRI.Text) + CDbl(txtPembayaranFeeSebelumBRI.Text) + CDbl(txtPembayaranFeeBerjalanBRI.Text)

        ' The per-period totals add the three channels for each period, one period per line.
        txtTotalBulanLaluFee.Text = CDbl(txtPembayaranFeeLaluCash.Text) + CDbl(txtPembayaranFeeLaluBCA.Text) + CDbl(txtPembayaranFeeLaluBRI.Text)
        txtTotalBulanSebelumFee.Text = CDbl(txtPembayaranFeeSebelumCash.Text) + CDbl(txtPembayaranFeeSebelumBCA.Text) + CDbl(txtPembayaranFeeSebelumBRI.Text)
        txtTotalBulanBerjalanFee.Text = CDbl(txtPembayaranFeeBerjalanCash.Text) + CDbl(txtPembayaranFeeBerjalanBCA.Text) + CDbl(txtPembayaranFeeBerjalanBRI.Text)
        ' This line reads the three per-period boxes written just above, so it has to run after
        ' them. Each channel and period is counted once, which makes the result equal the sum of
        ' all nine fee payment boxes.
        txtTotalGrandTotalFee.Text = CDbl(txtTotalBulanLaluFee.Text) + CDbl(txtTotalBulanSebelumFee.Text) + CDbl(txtTotalBulanBerjalanFee.Text)
    End Sub

End Class
