' Fills a receivables summary on the form: the button refreshes the grid through IsiGrid, then
' HitungResume fills a block of text boxes. HitungResume sums six columns of sysoffice_pendapatan,
' each for three months: the month in bulanlalu/tahunlalu, the month in bulansebelum/tahunsebelum,
' and the server's current month. All queries share the sSql field and the ObjKoneksiMySQL
' connection, which is opened and closed around each reader, so the connection must be closed when
' HitungResume starts. Row and column totals are computed by reading the numbers back out of the
' text boxes, so each box must be filled before any total that reads it.
Partial Public Class frmGenerateLaporanPiutang
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Refreshes the grid first, then recomputes the summary; HitungResume uses the month and year
    ''' fields as they stand when it is reached.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton3.Click
        IsiGrid()
        HitungResume()
    End Sub
    ''' <summary>
    ''' Works as a table of text boxes: rows for BCA, BRI, Cash, SisaPiutang, PembayaranFee and
    ''' SisaFee, and columns Lalu, Sebelum, Berjalan and Total. Each row is three single-value
    ''' queries followed by its Total, and the four TotalBulan/GrandTotal boxes at the end add up
    ''' the first three rows only.
    ''' </summary>
    Public Sub HitungResume()

        ' The year filter uses =. With @bulan = 3 and @tahun = Y, the sum covers March of
        ' Y only. The same applies to every parameterised
        ' query below.
        sSql = "select ifnull(sum(InvoicePayment_BCA),0) as 'BCALalu' from sysoffice_pendapatan where month(depart_date) = @bulan and year(depart_date) = @tahun "
        Dim myCmd9 = New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL)
        myCmd9.Parameters.AddWithValue("@bulan", bulanlalu)
        myCmd9.Parameters.AddWithValue("@tahun", tahunlalu)
        ' Open fails if the connection is already open, so each block must close its reader and
        ' the connection before the next block opens it again.
        ObjKoneksiMySQL.Open()
        Dim dtFromMySQL9 = myCmd9.ExecuteReader
        ' An aggregate query without GROUP BY returns exactly one row, and ifnull turns the NULL
        ' sum of an empty month into 0, so Read succeeds and the Else branch is only a fallback.
        If dtFromMySQL9.Read Then
            ' The value is read by ordinal, so the column alias in the SQL does not matter. It is
            ' converted implicitly to a String in the current culture's number format, and the
            ' later CDbl calls parse it back.
            txtBCALalu.Text = dtFromMySQL9(0)
        Else
            txtBCALalu.Text = 0
        End If
        dtFromMySQL9.Close()
        ObjKoneksiMySQL.Close()

        ' The SQL text is the same as in the previous query and only the parameters change. If
        ' bulansebelum/tahunsebelum name the same month as bulanlalu/tahunlalu, both boxes show
        ' the same sum and the row total counts that month twice.
        sSql = "select ifnull(sum(InvoicePayment_BCA),0) as 'BCALalu' from sysoffice_pendapatan where month(depart_date) = @bulan and year(depart_date) = @tahun "
        Dim myCmd10 = New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL)
        myCmd10.Parameters.AddWithValue("@bulan", bulansebelum)
        myCmd10.Parameters.AddWithValue("@tahun", tahunsebelum)
        ObjKoneksiMySQL.Open()
        Dim dtFromMySQL10 = myCmd10.ExecuteReader
        If dtFromMySQL10.Read Then
            txtBCASebelum.Text = dtFromMySQL10(0)
        Else
            txtBCASebelum.Text = 0
        End If
        dtFromMySQL10.Close()
        ObjKoneksiMySQL.Close()

        ' The current-month column uses the MySQL server's now(), not the client clock. Near a
        ' month boundary it can name a different month than the client does. The year filter is
        ' again =, so it covers this month of the current year only.
        sSql = "select ifnull(sum(InvoicePayment_BCA),0) as 'BCALalu' from sysoffice_pendapatan where month(depart_date) = month(now()) and year(depart_date) = year(now()) "
        ' Takes no parameters because the month and year come from now() inside the SQL.
        Dim myCmd11 = New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL)
        ObjKoneksiMySQL.Open()
        Dim dtFromMySQL11 = myCmd11.ExecuteReader
        If dtFromMySQL11.Read Then
            txtBCABerjalan.Text = dtFromMySQL11(0)
        Else
            txtBCABerjalan.Text = 0
        End If
        dtFromMySQL11.Close()
        ObjKoneksiMySQL.Close()
        ' Adds the three boxes parsed as Double, for example Lalu 1500 + Sebelum 2000 + Berjalan
        ' 500 gives BCA Total 4000. A box holding text that CDbl cannot parse raises an exception
        ' here.
        txtBCATotal.Text = CDbl(txtBCALalu.Text) + CDbl(txtBCASebelum.Text) + CDbl(txtBCABerjalan.Text)


        ' Repeats the BCA pattern for the InvoicePayment_BRI column: the same two parameter pairs,
        ' then the current server month.
        sSql = "select ifnull(sum(InvoicePayment_BRI),0) as 'BRILalu' from sysoffice_pendapatan where month(depart_date) = @bulan and year(depart_date) = @tahun "
        Dim myCmd12 = New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL)
        myCmd12.Parameters.AddWithValue("@bulan", bulanlalu)
        myCmd12.Parameters.AddWithValue("@tahun", tahunlalu)
        ObjKoneksiMySQL.Open()
        Dim dtFromMySQL12 = myCmd12.ExecuteReader
        If dtFromMySQL12.Read Then
            txtBriLalu.Text = dtFromMySQL12(0)
        Else
            txtBriLalu.Text = 0
        End If
        dtFromMySQL12.Close()
        ObjKoneksiMySQL.Close()

        sSql = "select ifnull(sum(InvoicePayment_BRI),0) as 'BRILalu' from sysoffice_pendapatan where month(depart_date) = @bulan and year(depart_date) = @tahun "
        Dim myCmd13 = New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL)
        myCmd13.Parameters.AddWithValue("@bulan", bulansebelum)
        myCmd13.Parameters.AddWithValue("@tahun", tahunsebelum)
        ObjKoneksiMySQL.Open()
        Dim dtFromMySQL13 = myCmd13.ExecuteReader
        If dtFromMySQL13.Read Then
            txtBRISebelum.Text = dtFromMySQL13(0)
        Else
            txtBRISebelum.Text = 0
        End If
        dtFromMySQL13.Close()
        ObjKoneksiMySQL.Close()

        sSql = "select ifnull(sum(InvoicePayment_BRI),0) as 'BRILalu' from sysoffice_pendapatan where month(depart_date) = month(now()) and year(depart_date) = year(now()) "
        Dim myCmd14 = New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL)
        ObjKoneksiMySQL.Open()
        Dim dtFromMySQL14 = myCmd14.ExecuteReader
        If dtFromMySQL14.Read Then
            txtBRIBerjalan.Text = dtFromMySQL14(0)
        Else
            txtBRIBerjalan.Text = 0
        End If
        dtFromMySQL14.Close()
        ObjKoneksiMySQL.Close()
        ' Built the same way as the BCA total, from the three BRI boxes filled just above.
        txtBRITotal.Text = CDbl(txtBriLalu.Text) + CDbl(txtBRISebelum.Text) + CDbl(txtBRIBerjalan.Text)


        ' Same three-month pattern for InvoicePayment_Cash. These boxes feed both the Cash row
        ' total and the bottom column totals.
        sSql = "select ifnull(sum(InvoicePayment_Cash),0) as 'CashLalu' from sysoffice_pendapatan where month(depart_date) = @bulan and year(depart_date) = @tahun "
        Dim myCmd15 = New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL)
        myCmd15.Parameters.AddWithValue("@bulan", bulanlalu)
        myCmd15.Parameters.AddWithValue("@tahun", tahunlalu)
        ObjKoneksiMySQL.Open()
        Dim dtFromMySQL15 = myCmd15.ExecuteReader
        If dtFromMySQL15.Read Then
            txtCashLalu.Text = dtFromMySQL15(0)
        Else
            txtCashLalu.Text = 0
        End If
        dtFromMySQL15.Close()
        ObjKoneksiMySQL.Close()

        sSql = "select ifnull(sum(InvoicePayment_Cash),0) as 'CashLalu' from sysoffice_pendapatan where month(depart_date) = @bulan and year(depart_date) = @tahun "
        Dim myCmd16 = New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL)
        myCmd16.Parameters.AddWithValue("@bulan", bulansebelum)
        myCmd16.Parameters.AddWithValue("@tahun", tahunsebelum)
        ObjKoneksiMySQL.Open()
        Dim dtFromMySQL16 = myCmd16.ExecuteReader
        If dtFromMySQL16.Read Then
            txtCashSebelum.Text = dtFromMySQL16(0)
        Else
            txtCashSebelum.Text = 0
        End If
        dtFromMySQL16.Close()
        ObjKoneksiMySQL.Close()

        sSql = "select ifnull(sum(InvoicePayment_Cash),0) as 'CashLalu' from sysoffice_pendapatan where month(depart_date) = month(now()) and year(depart_date) = year(now()) "
        Dim myCmd17 = New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL)
        ObjKoneksiMySQL.Open()
        Dim dtFromMySQL17 = myCmd17.ExecuteReader
        If dtFromMySQL17.Read Then
            txtCashBerjalan.Text = dtFromMySQL17(0)
        Else
            txtCashBerjalan.Text = 0
        End If
        dtFromMySQL17.Close()
        ObjKoneksiMySQL.Close()
        txtCashTotal.Text = CDbl(txtCashLalu.Text) + CDbl(txtCashSebelum.Text) + CDbl(txtCashBerjalan.Text)


        ' Sums nominal_account for the SisaPiutang row. This row only gets its own Total and is
        ' left out of the bottom column totals.
        sSql = "select ifnull(sum(nominal_account),0) as 'Jum' from sysoffice_pendapatan where month(depart_date) = @bulan and year(depart_date) = @tahun "
        Dim myCmd18 = New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL)
        myCmd18.Parameters.AddWithValue("@bulan", bulanlalu)
        myCmd18.Parameters.AddWithValue("@tahun", tahunlalu)
        ObjKoneksiMySQL.Open()
        Dim dtFromMySQL18 = myCmd18.ExecuteReader
        If dtFromMySQL18.Read Then
            txtSisaPiutangLalu.Text = dtFromMySQL18(0)
        Else
            txtSisaPiutangLalu.Text = 0
        End If
        dtFromMySQL18.Close()
        ObjKoneksiMySQL.Close()

        sSql = "select ifnull(sum(nominal_account),0) as 'Jum' from sysoffice_pendapatan where month(depart_date) = @bulan and year(depart_date) = @tahun "
        Dim myCmd19 = New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL)
        myCmd19.Parameters.AddWithValue("@bulan", bulansebelum)
        myCmd19.Parameters.AddWithValue("@tahun", tahunsebelum)
        ObjKoneksiMySQL.Open()
        Dim dtFromMySQL19 = myCmd19.ExecuteReader
        If dtFromMySQL19.Read Then
            txtSisaPiutangSebelum.Text = dtFromMySQL19(0)
        Else
            txtSisaPiutangSebelum.Text = 0
        End If
        dtFromMySQL19.Close()
        ObjKoneksiMySQL.Close()

        ' The current-month nominal_account sum has the same server-clock dependence as the other
        ' now() queries.
        sSql = "select ifnull(sum(nominal_account),0) as 'Jum' from sysoffice_pendapatan where month(depart_date) = month(now()) and year(depart_date) = year(now()) "
        Dim myCmd20 = New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL)
        ObjKoneksiMySQL.Open()
        Dim dtFromMySQL20 = myCmd20.ExecuteReader
        If dtFromMySQL20.Read Then
            txtSisaPiutangBerjalan.Text = dtFromMySQL20(0)
        Else
            txtSisaPiutangBerjalan.Text = 0
        End If
        dtFromMySQL20.Close()
        ObjKoneksiMySQL.Close()
        ' The SisaPiutang total is built the same way, from the three boxes just filled.
        txtSisaPiutanGTotal.Text = CDbl(txtSisaPiutangLalu.Text) + CDbl(txtSisaPiutangSebelum.Text) + CDbl(txtSisaPiutangBerjalan.Text)

        ' Sums FeePaidRp for the PembayaranFee row. Like SisaPiutang, this row has its own Total
        ' only and does not reach the bottom totals.
        sSql = "select ifnull(sum(FeePaidRp),0) as 'Jum' from sysoffice_pendapatan where month(depart_date) = @bulan and year(depart_date) = @tahun "
        Dim myCmd21 = New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL)
        myCmd21.Parameters.AddWithValue("@bulan", bulanlalu)
        myCmd21.Parameters.AddWithValue("@tahun", tahunlalu)
        ObjKoneksiMySQL.Open()
        Dim dtFromMySQL21 = myCmd21.ExecuteReader
        If dtFromMySQL21.Read Then
            txtPembayaranFeeLalu.Text = dtFromMySQL21(0)
        Else
            txtPembayaranFeeLalu.Text = 0
        End If
        dtFromMySQL21.Close()
        ObjKoneksiMySQL.Close()

        sSql = "select ifnull(sum(FeePaidRp),0) as 'Jum' from sysoffice_pendapatan where month(depart_date) = @bulan and year(depart_date) = @tahun "
        Dim myCmd22 = New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL)
        myCmd22.Parameters.AddWithValue("@bulan", bulansebelum)
        myCmd22.Parameters.AddWithValue("@tahun", tahunsebelum)
        ObjKoneksiMySQL.Open()
        Dim dtFromMySQL22 = myCmd22.ExecuteReader
        If dtFromMySQL22.Read Then
            txtPembayaranFeeSebelum.Text = dtFromMySQL22(0)
        Else
            txtPembayaranFeeSebelum.Text = 0
        End If
        dtFromMySQL22.Close()
        ObjKoneksiMySQL.Close()

        sSql = "select ifnull(sum(FeePaidRp),0) as 'Jum' from sysoffice_pendapatan where month(depart_date) = month(now()) and year(depart_date) = year(now()) "
        Dim myCmd23 = New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL)
        ObjKoneksiMySQL.Open()
        Dim dtFromMySQL23 = myCmd23.ExecuteReader
        If dtFromMySQL23.Read Then
            txtPembayaranFeeBerjalan.Text = dtFromMySQL23(0)
        Else
            txtPembayaranFeeBerjalan.Text = 0
        End If
        dtFromMySQL23.Close()
        ObjKoneksiMySQL.Close()
        txtPembayaranFeeTotal.Text = CDbl(txtPembayaranFeeLalu.Text) + CDbl(txtPembayaranFeeSebelum.Text) + CDbl(txtPembayaranFeeBerjalan.Text)

        ' Sums nominal_fee for the SisaFee row, again over the same three months as every other
        ' row.
        sSql = "select ifnull(sum(nominal_fee),0) as 'Jum' from sysoffice_pendapatan where month(depart_date) = @bulan and year(depart_date) = @tahun "
        Dim myCmd24 = New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL)
        myCmd24.Parameters.AddWithValue("@bulan", bulanlalu)
        myCmd24.Parameters.AddWithValue("@tahun", tahunlalu)
        ObjKoneksiMySQL.Open()
        Dim dtFromMySQL24 = myCmd24.ExecuteReader
        If dtFromMySQL24.Read Then
            txtSisaFeeLalu.Text = dtFromMySQL24(0)
        Else
            txtSisaFeeLalu.Text = 0
        End If
        dtFromMySQL24.Close()
        ObjKoneksiMySQL.Close()

        sSql = "select ifnull(sum(nominal_fee),0) as 'Jum' from sysoffice_pendapatan where month(depart_date) = @bulan and year(depart_date) = @tahun "
        Dim myCmd25 = New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL)
        myCmd25.Parameters.AddWithValue("@bulan", bulansebelum)
        myCmd25.Parameters.AddWithValue("@tahun", tahunsebelum)
        ObjKoneksiMySQL.Open()
        Dim dtFromMySQL25 = myCmd25.ExecuteReader
        If dtFromMySQL25.Read Then
            txtSisaFeeSebelum.Text = dtFromMySQL25(0)
        Else
            txtSisaFeeSebelum.Text = 0
        End If
        dtFromMySQL25.Close()
        ObjKoneksiMySQL.Close()

        sSql = "select ifnull(sum(nominal_fee),0) as 'Jum' from sysoffice_pendapatan where month(depart_date) = month(now()) and year(depart_date) = year(now()) "
        Dim myCmd26 = New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL)
        ObjKoneksiMySQL.Open()
        Dim dtFromMySQL26 = myCmd26.ExecuteReader
        If dtFromMySQL26.Read Then
            txtSisaFeeBerjalan.Text = dtFromMySQL26(0)
        Else
            txtSisaFeeBerjalan.Text = 0
        End If
        dtFromMySQL26.Close()
        ObjKoneksiMySQL.Close()
        ' Last row total; only the BCA, BRI and Cash boxes are read after this point.
        txtSisaFeeTotal.Text = CDbl(txtSisaFeeLalu.Text) + CDbl(txtSisaFeeSebelum.Text) + CDbl(txtSisaFeeBerjalan.Text)


        ' Each column total adds only the BCA, BRI and Cash boxes of that column; SisaPiutang,
        ' PembayaranFee and SisaFee are not included. For example, BCA 1500, BRI 700 and Cash 300
        ' in the Lalu column give 2500.
        txtTotalBulanLalu.Text = CDbl(txtBCALalu.Text) + CDbl(txtBriLalu.Text) + CDbl(txtCashLalu.Text)
        txtTotalBulanSebelum.Text = CDbl(txtBCASebelum.Text) + CDbl(txtBRISebelum.Text) + CDbl(txtCashSebelum.Text)
        txtTotalBulanBerjalan.Text = CDbl(txtBCABerjalan.Text) + CDbl(txtBRIBerjalan.Text) + CDbl(txtCashBerjalan.Text)
        ' Adds the three row totals rather than the three column totals. Both give the same sum,
        ' apart from Double rounding: with row totals 4000, 1200 and 800, the grand total is 6000.
        txtTotalGrandTotal.Text = CDbl(txtBCATotal.Text) + CDbl(txtBRITotal.Text) + CDbl(txtCashTotal.Text)
    End Sub
End Class
