' Computes the summary totals shown on this form: payments received in the current month by
' channel, and account and fee amounts, each split into three departure periods (current, previous
' and a cumulative "Lalu" period). HitungTotalan builds one optional filter fragment from the
' agent combo and the departure-date checkbox, then runs a series of independent scalar SUM
' queries against MySQL, each filling one text box. TambahParameterFilter binds the placeholders
' that fragment may reference, and every query calls it so the same agent and date filter applies
' throughout. All queries share the ObjKoneksiMySQL connection and the sSql field, opening and
' closing the connection around each query, so they run strictly one after another. Period
' boundaries come from BulanBerjalan/TahunBerjalan, BulanSebelum/TahunSebelum and
' BulanLalu/TahunLalu, which this code reads but never sets.
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports System.Net.Mail
Imports DevExpress.XtraGrid.Views.BandedGrid
Partial Public Class frmPendapatanKolektor2021
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Binds all three filter parameters on every command, whether or not the sWhere fragment built
    ''' in HitungTotalan actually references them, so each query block can call it the same way.
    ''' </summary>
    Private Sub TambahParameterFilter(cmd As MySqlCommand)
        ' The trailing "%" turns the LIKE into a prefix match: combo text "AB" becomes "AB%",
        ' which matches agents "AB" and "ABC" but not "XAB".
        cmd.Parameters.AddWithValue("@agent", cmbFilterAgent.Text & "%")
        ' The range bounds are passed as the date editors' display text, so the BETWEEN comparison
        ' depends on MySQL being able to compare that text with depart_date.
        cmd.Parameters.AddWithValue("@tglAwal", dtTanggalBrangkatAwal.Text)
        cmd.Parameters.AddWithValue("@tglAkhir", dtTanggalBrangkatAkhir.Text)
    End Sub

    ''' <summary>
    ''' Fills every total box on the form, one query per box; the blocks are independent, so their
    ''' order only matters in that they reuse the same connection and sSql field.
    ''' </summary>
    Public Sub HitungTotalan()
        Dim sWhere As String = ""
        ' A combo value of "-" means no agent filter; any other value, including empty text, adds
        ' the prefix match on agent.
        If cmbFilterAgent.Text <> "-" Then
            sWhere = " and agent like @agent"
        End If
        ' The fragment starts with " and" because every query it is appended to already has at
        ' least one WHERE condition before it. BETWEEN is inclusive of both bounds, and this range
        ' is combined with each query's own month condition, so a range outside that month yields
        ' 0.
        If ckAllTanggalBerangkat.Checked = False Then
            sWhere = sWhere & " and depart_date between @tglAwal and @tglAkhir "
        End If

        Try
            ' Sums BCA bank payments of type ACCOUNT whose payment date falls in the current
            ' month, counting only payments for tickets that departed in the current month. sWhere
            ' sits inside the subquery, so the agent and date filter restricts which tickets
            ' count, not which payment rows count.
            sSql = " SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "'  and payment_type in ('Bank','Bank BCA') and bank='BCA' and jenis_payment='ACCOUNT'  and ticket_nomer in (select ticket_number from sysoffice_pendapatan where MONTH(depart_date)='" & BulanBerjalan & "' and YEAR(depart_date)='" & TahunBerjalan & "' " & sWhere & ")  "

            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            TambahParameterFilter(cmd)
            ' Each block opens the shared connection itself and closes it in Finally; calling Open
            ' on a connection that is already open would throw, so the close is what lets the next
            ' block run.
            ObjKoneksiMySQL.Open()
            Dim rd As MySqlDataReader = cmd.ExecuteReader()
            If rd.Read Then
                ' IFNULL turns the NULL sum of an empty match set into 0, so the value assigned
                ' here is never DBNull; the numeric result is converted implicitly to text.
                txtBCABerjalan.Text = rd.Item("Jum")
            Else
                txtBCABerjalan.Text = "0"
            End If

            rd.Close()

        Catch ex As Exception
            ' A failing query only shows its message; the method goes on to the next block and
            ' this box keeps whatever it showed before.
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' Same as the BCA query above but for BRI: payment type "Bank" or "Bank BRI" with bank
            ' BRI, paid this month, for tickets departing this month.
            sSql = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' and payment_type in ('Bank','Bank BRI') and bank='BRI' and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where MONTH(depart_date)='" & BulanBerjalan & "' and YEAR(depart_date)='" & TahunBerjalan & "'  " & sWhere & ")  "

            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            TambahParameterFilter(cmd)
            ObjKoneksiMySQL.Open()
            Dim rd As MySqlDataReader = cmd.ExecuteReader()
            If rd.Read Then
                txtBRIBerjalan.Text = rd.Item("Jum")
            Else
                txtBRIBerjalan.Text = "0"
            End If

            rd.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' Cash ACCOUNT payments have no bank condition; only payment_type "Cash" is matched.
            sSql = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' and payment_type='Cash' and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where MONTH(depart_date)='" & BulanBerjalan & "' and YEAR(depart_date)='" & TahunBerjalan & "'  " & sWhere & ")  "

            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            TambahParameterFilter(cmd)
            ObjKoneksiMySQL.Open()
            Dim rd As MySqlDataReader = cmd.ExecuteReader()
            If rd.Read Then
                txtCashBerjalan.Text = rd.Item("Jum")
            Else
                txtCashBerjalan.Text = "0"
            End If

            rd.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try


        Try
            ' The payment date is still the current month; only the ticket side moves to the
            ' previous departure period, giving BCA money received now for tickets that departed
            ' in BulanSebelum/TahunSebelum.
            sSql = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' and payment_type  in ('Bank','Bank BCA') and bank='BCA' and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where MONTH(depart_date)='" & BulanSebelum & "' and YEAR(depart_date)='" & TahunSebelum & "'  " & sWhere & ")  "

            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            TambahParameterFilter(cmd)
            ObjKoneksiMySQL.Open()
            Dim rd As MySqlDataReader = cmd.ExecuteReader()
            If rd.Read Then
                txtBCASebelum.Text = rd.Item("Jum")
            Else
                txtBCASebelum.Text = "0"
            End If

            rd.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' BRI payments received this month for tickets of the previous departure period.
            sSql = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' and payment_type in ('Bank','Bank BRI') and bank='BRI' and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where MONTH(depart_date)='" & BulanSebelum & "' and YEAR(depart_date)='" & TahunSebelum & "'  " & sWhere & ")  "

            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            TambahParameterFilter(cmd)
            ObjKoneksiMySQL.Open()
            Dim rd As MySqlDataReader = cmd.ExecuteReader()
            If rd.Read Then
                txtBRISebelum.Text = rd.Item("Jum")
            Else
                txtBRISebelum.Text = "0"
            End If

            rd.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' Cash ACCOUNT payments received this month for tickets of the previous departure
            ' period.
            sSql = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' and payment_type='Cash'  and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where MONTH(depart_date)='" & BulanSebelum & "' and YEAR(depart_date)='" & TahunSebelum & "'  " & sWhere & ")  "

            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            TambahParameterFilter(cmd)
            ObjKoneksiMySQL.Open()
            Dim rd As MySqlDataReader = cmd.ExecuteReader()
            If rd.Read Then
                txtCashSebelum.Text = rd.Item("Jum")
            Else
                txtCashSebelum.Text = "0"
            End If

            rd.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        'Lalu

        Try
            ' Year*12+month gives each month a single increasing number, so one comparison spans
            ' year boundaries: year Y month 12 gives Y*12+12, and year Y+1 month 1 gives Y*12+13.
            ' The <= makes the period cumulative, covering every departure up to and including
            ' TahunLalu/BulanLalu. MySQL converts the quoted operands to numbers for the
            ' arithmetic.
            sSql = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' and payment_type in ('Bank','Bank BCA') and bank='BCA' and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where (YEAR(depart_date)*12+MONTH(depart_date))<=('" & TahunLalu & "'*12+'" & BulanLalu & "')  " & sWhere & ")  "

            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            TambahParameterFilter(cmd)
            ObjKoneksiMySQL.Open()
            Dim rd As MySqlDataReader = cmd.ExecuteReader()
            If rd.Read Then
                txtBCALalu.Text = rd.Item("Jum")
            Else
                txtBCALalu.Text = "0"
            End If

            rd.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' BRI payments received this month for tickets in the cumulative Lalu departure
            ' period.
            sSql = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' and payment_type  in ('Bank','Bank BRI')and bank='BRI' and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where (YEAR(depart_date)*12+MONTH(depart_date))<=('" & TahunLalu & "'*12+'" & BulanLalu & "')  " & sWhere & ")  "

            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            TambahParameterFilter(cmd)
            ObjKoneksiMySQL.Open()
            Dim rd As MySqlDataReader = cmd.ExecuteReader()
            If rd.Read Then
                txtBriLalu.Text = rd.Item("Jum")
            Else
                txtBriLalu.Text = "0"
            End If

            rd.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' Cash ACCOUNT payments received this month for tickets in the cumulative Lalu
            ' departure period.
            sSql = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' and payment_type='Cash' and jenis_payment='ACCOUNT' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where (YEAR(depart_date)*12+MONTH(depart_date))<=('" & TahunLalu & "'*12+'" & BulanLalu & "')  " & sWhere & ")  "

            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            TambahParameterFilter(cmd)
            ObjKoneksiMySQL.Open()
            Dim rd As MySqlDataReader = cmd.ExecuteReader()
            If rd.Read Then
                txtCashLalu.Text = rd.Item("Jum")
            Else
                txtCashLalu.Text = "0"
            End If

            rd.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        'Piutang
        Try
            ' Reads nominal_account straight from the ticket table with no join to the payment
            ' table, so this box shows the stored account amount for the cumulative period. sWhere
            ' is appended at the top level here rather than inside a subquery.
            sSql = "select IFNULL(sum(nominal_account),0) as 'Jum' from sysoffice_pendapatan WHERE  (YEAR(depart_date)*12+MONTH(depart_date))<=('" & TahunLalu & "'*12+'" & BulanLalu & "')  " & sWhere & ""

            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            TambahParameterFilter(cmd)
            ObjKoneksiMySQL.Open()
            Dim rd As MySqlDataReader = cmd.ExecuteReader()
            If rd.Read Then
                txtSisaPiutangLalu.Text = rd.Item("Jum")
            Else
                txtSisaPiutangLalu.Text = "0"
            End If

            rd.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' Stored account amount for tickets departing in the previous period.
            sSql = "select IFNULL(sum(nominal_account),0) as 'Jum' from sysoffice_pendapatan WHERE  MONTH(depart_date)='" & BulanSebelum & "' and YEAR(depart_date)='" & TahunSebelum & "'  " & sWhere & ""

            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            TambahParameterFilter(cmd)
            ObjKoneksiMySQL.Open()
            Dim rd As MySqlDataReader = cmd.ExecuteReader()
            If rd.Read Then
                txtSisaPiutangSebelum.Text = rd.Item("Jum")
            Else
                txtSisaPiutangSebelum.Text = "0"
            End If

            rd.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' Stored account amount for tickets departing in the current period.
            sSql = "select IFNULL(sum(nominal_account),0) as 'Jum' from sysoffice_pendapatan WHERE  MONTH(depart_date)='" & BulanBerjalan & "' and YEAR(depart_date)='" & TahunBerjalan & "'  " & sWhere & ""

            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            TambahParameterFilter(cmd)
            ObjKoneksiMySQL.Open()
            Dim rd As MySqlDataReader = cmd.ExecuteReader()
            If rd.Read Then
                txtSisaPiutangBerjalan.Text = rd.Item("Jum")
            Else
                txtSisaPiutangBerjalan.Text = "0"
            End If

            rd.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try


        ' Hutang Fee

        Try
            ' Same cumulative period test as the account query above, but summing nominal_fee.
            sSql = "select IFNULL(sum(nominal_fee),0) as 'Jum' from sysoffice_pendapatan WHERE (YEAR(depart_date)*12+MONTH(depart_date))<=('" & TahunLalu & "'*12+'" & BulanLalu & "')  " & sWhere & ""

            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            TambahParameterFilter(cmd)
            ObjKoneksiMySQL.Open()
            Dim rd As MySqlDataReader = cmd.ExecuteReader()
            If rd.Read Then
                txtSisaFeeLalu.Text = rd.Item("Jum")
            Else
                txtSisaFeeLalu.Text = "0"
            End If

            rd.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try


        Try
            ' Stored fee amount for tickets departing in the previous period.
            sSql = "select IFNULL(sum(nominal_fee),0) as 'Jum' from sysoffice_pendapatan WHERE  MONTH(depart_date)='" & BulanSebelum & "' and YEAR(depart_date)='" & TahunSebelum & "'  " & sWhere & ""

            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            TambahParameterFilter(cmd)
            ObjKoneksiMySQL.Open()
            Dim rd As MySqlDataReader = cmd.ExecuteReader()
            If rd.Read Then
                txtSisaFeeSebelum.Text = rd.Item("Jum")
            Else
                txtSisaFeeSebelum.Text = "0"
            End If

            rd.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' Stored fee amount for tickets departing in the current period.
            sSql = "select IFNULL(sum(nominal_fee),0) as 'Jum' from sysoffice_pendapatan WHERE  MONTH(depart_date)='" & BulanBerjalan & "' and YEAR(depart_date)='" & TahunBerjalan & "'  " & sWhere & ""

            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            TambahParameterFilter(cmd)
            ObjKoneksiMySQL.Open()
            Dim rd As MySqlDataReader = cmd.ExecuteReader()
            If rd.Read Then
                txtSisaFeeBerjalan.Text = rd.Item("Jum")
            Else
                txtSisaFeeBerjalan.Text = "0"
            End If

            rd.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' Unlike the other payment queries, this one sums FeePaidRp from the ticket table. A
            ' ticket counts if it has at least one payment row of any type dated in the current
            ' month and also departed in the current month. Because the payment table is only used
            ' through IN, a ticket with several payments this month is still counted once.
            sSql = "select IFNULL(sum(FeePaidRp),0) as 'Jum' from sysoffice_pendapatan where  ticket_number in (SELECT ticket_nomer FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "') and YEAR(depart_date) = '" & TahunBerjalan & "' and MONTH(depart_date)='" & BulanBerjalan & "'  " & sWhere & ""

            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            TambahParameterFilter(cmd)
            ObjKoneksiMySQL.Open()
            Dim rd As MySqlDataReader = cmd.ExecuteReader()
            If rd.Read Then
                txtPembayaranFeeBerjalan.Text = rd.Item("Jum")
            Else
                txtPembayaranFeeBerjalan.Text = "0"
            End If

            rd.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' Sums cash payments marked FEE rather than ACCOUNT that were received this month for
            ' tickets of the previous departure period. No current-period counterpart is computed
            ' this way; that box comes from the FeePaidRp query above.
            sSql = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' and payment_type  in ('Cash')  and jenis_payment='FEE' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where MONTH(depart_date)='" & BulanSebelum & "' and YEAR(depart_date)='" & TahunSebelum & "'  " & sWhere & ")  "

            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            TambahParameterFilter(cmd)
            ObjKoneksiMySQL.Open()
            Dim rd As MySqlDataReader = cmd.ExecuteReader()
            If rd.Read Then
                txtPembayaranFeeSebelum.Text = rd.Item("Jum")
            Else
                txtPembayaranFeeSebelum.Text = "0"
            End If

            rd.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        'Lalu

        Try
            ' Cash FEE payments received this month for tickets in the cumulative Lalu departure
            ' period, using the same year*12+month test.
            sSql = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "' and payment_type in ('Cash') and jenis_payment='FEE' and ticket_nomer in (select ticket_number from sysoffice_pendapatan where (YEAR(depart_date)*12+MONTH(depart_date))<=('" & TahunLalu & "'*12+'" & BulanLalu & "')  " & sWhere & ")  "

            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            TambahParameterFilter(cmd)
            ObjKoneksiMySQL.Open()
            Dim rd As MySqlDataReader = cmd.ExecuteReader()
            If rd.Read Then
                txtPembayaranFeeLalu.Text = rd.Item("Jum")
            Else
                txtPembayaranFeeLalu.Text = "0"
            End If

            rd.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

    End Sub

End Class
