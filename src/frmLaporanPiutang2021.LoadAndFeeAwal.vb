' Builds a receivables report for a month chosen in two combo boxes. On load it preselects the
' current month and year. The button handler turns the selection into the chosen month plus four
' earlier month/year pairs, kept in class fields that FeeAwalBerjalan also reads. It then runs
' IsiGrid and HitungTotalan and adds up per-month and per-channel text boxes into totals.
' FeeAwalBerjalan asks MySQL for the chosen month's fee sum, which replaces the locally summed
' current-month fee.
Imports MySql.Data.MySqlClient
Partial Public Class frmLaporanPiutang2021
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        ' SelectedIndex is zero-based, so adding 1 gives months 1 to 12. The year is converted
        ' implicitly from the combo text.
        BulanBerjalan = cmbBulan.SelectedIndex + 1
        TahunBerjalan = cmbTahun.Text

        ' Each block steps back one month and wraps across the year. For January 2021 the periods
        ' are 12/2020, then 11/2020, 10/2020 and 9/2020.
        BulanSebelum = BulanBerjalan - 1
        If BulanSebelum <= 0 Then
            BulanSebelum = BulanSebelum + 12
            TahunSebelum = TahunBerjalan - 1
        Else
            TahunSebelum = TahunBerjalan
        End If

        BulanLalu = BulanSebelum - 1
        If BulanLalu <= 0 Then
            BulanLalu = BulanLalu + 12
            TahunLalu = TahunSebelum - 1
        Else
            TahunLalu = TahunSebelum
        End If

        BulanLama = BulanLalu - 1
        If BulanLama <= 0 Then
            BulanLama = BulanLama + 12
            TahunLama = TahunLalu - 1
        Else
            TahunLama = TahunLalu
        End If

        BulanDahulu = BulanLama - 1
        If BulanDahulu <= 0 Then
            BulanDahulu = BulanDahulu + 12
            TahunDahulu = TahunLama - 1
        Else
            TahunDahulu = TahunLama
        End If

        ' The sums below read the text boxes as they stand after these two calls, so the calls
        ' must come first.
        IsiGrid()
        HitungTotalan()
        '--HITUNG TOTALAN
        On Error Resume Next
        ' Because of On Error Resume Next, a statement whose box CDbl cannot convert, such as an
        ' empty one, is skipped. Its target keeps its old text and the next line still runs.
        txtTotalBulanBerjalan.Text = CDbl(txtBCABerjalan.Text) + CDbl(txtBRIBerjalan.Text) + CDbl(txtCashBerjalan.Text)
        txtTotalBulanSebelum.Text = CDbl(txtBCASebelum.Text) + CDbl(txtBRISebelum.Text) + CDbl(txtCashSebelum.Text)
        txtTotalBulanLalu.Text = CDbl(txtBCALalu.Text) + CDbl(txtBriLalu.Text) + CDbl(txtCashLalu.Text)
        txtBCATotal.Text = CDbl(txtBCALalu.Text) + CDbl(txtBCASebelum.Text) + CDbl(txtBCABerjalan.Text)
        txtBRITotal.Text = CDbl(txtBriLalu.Text) + CDbl(txtBRISebelum.Text) + CDbl(txtBRIBerjalan.Text)
        txtCashTotal.Text = CDbl(txtCashLalu.Text) + CDbl(txtCashSebelum.Text) + CDbl(txtCashBerjalan.Text)
        ' This reads the three column totals set just above, so it must stay after them.
        txtTotalGrandTotal.Text = CDbl(txtTotalBulanLalu.Text) + CDbl(txtTotalBulanSebelum.Text) + CDbl(txtTotalBulanBerjalan.Text)
        txtSisaPiutanGTotal.Text = CDbl(txtSisaPiutangLalu.Text) + CDbl(txtSisaPiutangSebelum.Text) + CDbl(txtSisaPiutangBerjalan.Text)
        txtSisaFeeTotal.Text = CDbl(txtSisaFeeLalu.Text) + CDbl(txtSisaFeeSebelum.Text) + CDbl(txtSisaFeeBerjalan.Text)
        txtPembayaranFeeTotalCash.Text = CDbl(txtPembayaranFeeLaluCash.Text) + CDbl(txtPembayaranFeeSebelumCash.Text) + CDbl(txtPembayaranFeeBerjalanCash.Text)
        ' Opening receivable per column is payments plus remaining receivable. For example, 100
        ' paid and 40 remaining gives 140.
        txtPiutangAwalBulanLalu.Text = CDbl(txtTotalBulanLalu.Text) + CDbl(txtSisaPiutangLalu.Text)
        txtPiutangAwalBulanSebelum.Text = CDbl(txtTotalBulanSebelum.Text) + CDbl(txtSisaPiutangSebelum.Text)
        txtPiutangAwalBulanBerjalan.Text = CDbl(txtTotalBulanBerjalan.Text) + CDbl(txtSisaPiutangBerjalan.Text)
        txtPiutangAwalGrandTotal.Text = CDbl(txtTotalGrandTotal.Text) + CDbl(txtSisaPiutanGTotal.Text)
        txtFeeAwalBulanLalu.Text = CDbl(txtPembayaranFeeLaluCash.Text) + CDbl(txtSisaFeeLalu.Text) + CDbl(txtPembayaranFeeLaluBCA.Text) + CDbl(txtPembayaranFeeLaluBRI.Text)
        txtFeeAwalBulanSebelum.Text = CDbl(txtPembayaranFeeSebelumCash.Text) + CDbl(txtSisaFeeSebelum.Text) + CDbl(txtPembayaranFeeSebelumBCA.Text) + CDbl(txtPembayaranFeeSebelumBRI.Text)
        txtFeeAwalBulanBerjalan.Text = CDbl(txtPembayaranFeeBerjalanCash.Text) + CDbl(txtSisaFeeBerjalan.Text) + CDbl(txtPembayaranFeeBerjalanBCA.Text) + CDbl(txtPembayaranFeeBerjalanBRI.Text)
        ' The grand fee total uses the combined cash and remaining totals plus each of the six
        ' BCA/BRI payment boxes separately. It is computed before the next line changes the
        ' current-month value.
        txtFeeAwalGrandTotal.Text = CDbl(txtPembayaranFeeTotalCash.Text) + CDbl(txtSisaFeeTotal.Text) + CDbl(txtPembayaranFeeLaluBCA.Text) + CDbl(txtPembayaranFeeSebelumBCA.Text) + CDbl(txtPembayaranFeeBerjalanBCA.Text) + CDbl(txtPembayaranFeeLaluBRI.Text) + CDbl(txtPembayaranFeeSebelumBRI.Text) + CDbl(txtPembayaranFeeBerjalanBRI.Text)
        ' Replaces the sum from two lines above with the database fee total for the selected
        ' month.
        txtFeeAwalBulanBerjalan.Text = FeeAwalBerjalan()
        ' Remaining receivable is the opening receivable from above minus the current month's
        ' payments. With the example figures, 140 minus 100 gives 40.
        txtSisaPiutangBerjalan.Text = CDbl(txtPiutangAwalBulanBerjalan.Text) - CDbl(txtTotalBulanBerjalan.Text)
    End Sub

    Public Function FeeAwalBerjalan() As Decimal
        Dim CMD As MySqlCommand
        ' A Decimal set to Nothing is 0, so 0 is returned when no usable value is read.
        Dim hasil As Decimal = Nothing
        Dim dr As MySqlDataReader
        sSql = "select sum(TotalFee) as 'Jum' from sysoffice_pendapatan_piutang where YEAR(depart_date)=@tahun and MONTH(depart_date)=@bulan "
        CMD = New MySqlCommand(sSql, ObjKoneksiMySQL)
        CMD.Parameters.AddWithValue("@tahun", TahunBerjalan)
        CMD.Parameters.AddWithValue("@bulan", BulanBerjalan)
        ' Closing first means Open succeeds whether the shared connection was left open or closed.
        ObjKoneksiMySQL.Close()
        ObjKoneksiMySQL.Open()
        dr = CMD.ExecuteReader
        ' SUM over no matching rows still returns one row, holding NULL, so both checks are
        ' needed.
        If dr.Read = True AndAlso Not IsDBNull(dr(0)) Then
            hasil = dr(0)
        End If
        dr.Close()
        ObjKoneksiMySQL.Close()
        Return hasil
    End Function

    Private Sub frmLaporanPiutang2021_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Users logged in with the Collector status cannot use SimpleButton6.
        If StatusUserLogin = "Collector" Then SimpleButton6.Enabled = False
        Dim CbBulan As Integer = Nothing
        ' The chain maps month n to combo index n - 1. For example, March ("3") selects index 2.
        Dim bulan As String = Today.Month
        If bulan = "1" Then
            CbBulan = 0
        ElseIf bulan = "2" Then
            CbBulan = 1
        ElseIf bulan = "3" Then
            CbBulan = 2
        ElseIf bulan = "4" Then
            CbBulan = 3
        ElseIf bulan = "5" Then
            CbBulan = 4
        ElseIf bulan = "6" Then
            CbBulan = 5
        ElseIf bulan = "7" Then
            CbBulan = 6
        ElseIf bulan = "8" Then
            CbBulan = 7
        ElseIf bulan = "9" Then
            CbBulan = 8
        ElseIf bulan = "10" Then
            CbBulan = 9
        ElseIf bulan = "11" Then
            CbBulan = 10
        ElseIf bulan = "12" Then
            CbBulan = 11
        End If
        cmbBulan.SelectedIndex = CbBulan
        ' Sets the year combo to the current four-digit year.
        cmbTahun.Text = Format(Now, "yyyy")
    End Sub

End Class
