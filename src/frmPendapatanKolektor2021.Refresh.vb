' Handles a button click that reads a month and year from the combo boxes, derives the two
' preceding months with year rollover, and stores all six values in form members. It then calls
' IsiGrid and HitungTotalan, and afterwards fills the summary text boxes. Those boxes hold sums,
' by month and by channel, of the values the other text boxes contain at that point.
Partial Public Class frmPendapatanKolektor2021
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub SimpleButton3_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton3.Click
        ' tanggal sekarang 
        BulanBerjalan = cmbBulan.SelectedIndex + 1
        TahunBerjalan = cmbTahun.Text

        BulanSebelum = BulanBerjalan - 1
        ' A zero or negative month wraps into the previous year, for example month 1 of 2021 gives
        ' month 12 of 2020.
        If BulanSebelum <= 0 Then
            BulanSebelum = BulanSebelum + 12
            TahunSebelum = TahunBerjalan - 1
        Else
            TahunSebelum = TahunBerjalan
        End If

        BulanLalu = BulanSebelum - 1
        ' The wrap is applied again from the already-wrapped month, so February 2021 gives month
        ' 12 of 2020.
        If BulanLalu <= 0 Then
            BulanLalu = BulanLalu + 12
            TahunLalu = TahunSebelum - 1
        Else
            TahunLalu = TahunSebelum
        End If

        IsiGrid()
        HitungTotalan()
        ' Any failing CDbl, such as one on an empty or non-numeric box, skips only that assignment
        ' and leaves the target's old text.
        On Error Resume Next

        txtTotalBulanBerjalan.Text = CDbl(txtBCABerjalan.Text) + CDbl(txtBRIBerjalan.Text) + CDbl(txtCashBerjalan.Text)
        txtTotalBulanSebelum.Text = CDbl(txtBCASebelum.Text) + CDbl(txtBRISebelum.Text) + CDbl(txtCashSebelum.Text)
        txtTotalBulanLalu.Text = CDbl(txtBCALalu.Text) + CDbl(txtBriLalu.Text) + CDbl(txtCashLalu.Text)

        txtBCATotal.Text = CDbl(txtBCALalu.Text) + CDbl(txtBCASebelum.Text) + CDbl(txtBCABerjalan.Text)
        txtBRITotal.Text = CDbl(txtBriLalu.Text) + CDbl(txtBRISebelum.Text) + CDbl(txtBRIBerjalan.Text)
        txtCashTotal.Text = CDbl(txtCashLalu.Text) + CDbl(txtCashSebelum.Text) + CDbl(txtCashBerjalan.Text)

        ' Depends on the monthly totals written above, so those lines must run first.
        txtTotalGrandTotal.Text = CDbl(txtTotalBulanLalu.Text) + CDbl(txtTotalBulanSebelum.Text) + CDbl(txtTotalBulanBerjalan.Text)
        txtSisaPiutanGTotal.Text = CDbl(txtSisaPiutangLalu.Text) + CDbl(txtSisaPiutangSebelum.Text) + CDbl(txtSisaPiutangBerjalan.Text)
        txtSisaFeeTotal.Text = CDbl(txtSisaFeeLalu.Text) + CDbl(txtSisaFeeSebelum.Text) + CDbl(txtSisaFeeBerjalan.Text)
        txtPembayaranFeeTotal.Text = CDbl(txtPembayaranFeeLalu.Text) + CDbl(txtPembayaranFeeSebelum.Text) + CDbl(txtPembayaranFeeBerjalan.Text)

        ' Each opening receivable is that month's total plus its remaining receivable, for example
        ' 100 plus 50 gives 150.
        txtPiutangAwalBulanLalu.Text = CDbl(txtTotalBulanLalu.Text) + CDbl(txtSisaPiutangLalu.Text)
        txtPiutangAwalBulanSebelum.Text = CDbl(txtTotalBulanSebelum.Text) + CDbl(txtSisaPiutangSebelum.Text)
        txtPiutangAwalBulanBerjalan.Text = CDbl(txtTotalBulanBerjalan.Text) + CDbl(txtSisaPiutangBerjalan.Text)
        txtPiutangAwalGrandTotal.Text = CDbl(txtTotalGrandTotal.Text) + CDbl(txtSisaPiutanGTotal.Text)

        ' Each opening fee is the fee paid plus the remaining fee for the same column.
        txtFeeAwalBulanLalu.Text = CDbl(txtPembayaranFeeLalu.Text) + CDbl(txtSisaFeeLalu.Text)
        txtFeeAwalBulanSebelum.Text = CDbl(txtPembayaranFeeSebelum.Text) + CDbl(txtSisaFeeSebelum.Text)
        txtFeeAwalBulanBerjalan.Text = CDbl(txtPembayaranFeeBerjalan.Text) + CDbl(txtSisaFeeBerjalan.Text)
        txtFeeAwalGrandTotal.Text = CDbl(txtPembayaranFeeTotal.Text) + CDbl(txtSisaFeeTotal.Text)
    End Sub

End Class
