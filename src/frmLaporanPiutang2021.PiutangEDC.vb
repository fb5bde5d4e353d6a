' Builds the receivable totals for the month picked in cmbBulan and cmbTahun. The click handler
' turns that choice into shared month and year fields for the current period and the ones before
' it. On confirmation it regenerates the data and records the month's EDC receivable sum as a new
' row, then fills the per-bank EDC sums and adds up every text-box total. HitungPiutangEDC and
' TotalanEDC read BulanBerjalan and TahunBerjalan, so the handler must set those first. TotalanEDC
' leaves BCAEDC and BRIEDC for the handler's final step, and all queries share ObjKoneksiMySQL and
' sSql.
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraEditors
Partial Public Class frmLaporanPiutang2021
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub SimpleButton6_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton6.Click
        ProgressBar1.Value = 0
        ' SelectedIndex is zero-based, so index 0 is month 1. Each earlier month wraps past zero
        ' into the year before: month 1 gives Sebelum 12, Lalu 11 and Lama 10, all in the year
        ' before TahunBerjalan.
        BulanBerjalan = cmbBulan.SelectedIndex + 1
        TahunBerjalan = cmbTahun.Text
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

        ' The current period and the two before it are derived again with the same wrap rule.
        ' BulanLama and TahunLama keep the values set above.
        BulanBerjalan = cmbBulan.SelectedIndex + 1
        TahunBerjalan = cmbTahun.Text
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
        sSql = "insert into sysoffice_pendapatan_piutang " & _
            " select * from sysoffice_pendapatan where depart_date <>'' " & _
            "AND ticket_number in (SELECT ticket_nomer FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' " & _
            "and YEAR(tangal_bayar)='" & TahunBerjalan & "')  " & _
            "UNION  select * from sysoffice_pendapatan where depart_date <>'' AND (nominal_account>0 or nominal_fee>0) " & _
            "order by depart_date, depart_time"

        sSql = "insert into sysoffice_pendapatan_piutang " & _
           " select * from sysoffice_pendapatan where ticket_number in (SELECT SUBSTRING_INDEX(ticketnumber, ' - ', 1) " & _
           "FROM sysoffice_piutang_edc WHERE MONTH(tanggal)= MONTH(now())-1) and ticket_number not in (select ticket_number from sysoffice_pendapatan_piutang) "
        ' Only a Yes answer regenerates the data. An exception from these two calls ends the
        ' handler, because On Error Resume Next takes effect only further down.
        If XtraMessageBox.Show("Apakah yakin untuk Hitung ulang piutang? (Membutuhkan waktu cukup lama)", "Konfirmasi Piutang", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            GeneratePiutang2021()
            HitungPiutangEDC()
        End If
        ' These run on every click, whichever answer was given.
        HitungTotalan()
        TotalanEDC()
        ' From here on, a failing conversion, such as a blank or non-numeric box, skips only that
        ' statement. The target box keeps its old text, and later sums read that old value.
        On Error Resume Next
        'Total Masing-Masing
        txtTotalBulanBerjalan.Text = CDbl(txtBCABerjalan.Text) + CDbl(txtBRIBerjalan.Text) + CDbl(txtCashBerjalan.Text)
        txtTotalBulanSebelum.Text = CDbl(txtBCASebelum.Text) + CDbl(txtBRISebelum.Text) + CDbl(txtCashSebelum.Text)
        txtTotalBulanLalu.Text = CDbl(txtBCALalu.Text) + CDbl(txtBriLalu.Text) + CDbl(txtCashLalu.Text)
        'Debit Per Bank
        txtBCATotal.Text = CDbl(txtBCALalu.Text) + CDbl(txtBCASebelum.Text) + CDbl(txtBCABerjalan.Text)
        txtBRITotal.Text = CDbl(txtBriLalu.Text) + CDbl(txtBRISebelum.Text) + CDbl(txtBRIBerjalan.Text)
        txtCashTotal.Text = CDbl(txtCashLalu.Text) + CDbl(txtCashSebelum.Text) + CDbl(txtCashBerjalan.Text)
        'GrandTotal
        txtTotalGrandTotal.Text = CDbl(txtTotalBulanLalu.Text) + CDbl(txtTotalBulanSebelum.Text) + CDbl(txtTotalBulanBerjalan.Text)
        txtSisaPiutanGTotal.Text = CDbl(txtSisaPiutangLalu.Text) + CDbl(txtSisaPiutangSebelum.Text) + CDbl(txtSisaPiutangBerjalan.Text)
        txtSisaFeeTotal.Text = CDbl(txtSisaFeeLalu.Text) + CDbl(txtSisaFeeSebelum.Text) + CDbl(txtSisaFeeBerjalan.Text)
        txtPembayaranFeeTotalCash.Text = CDbl(txtPembayaranFeeLaluCash.Text) + CDbl(txtPembayaranFeeSebelumCash.Text) + CDbl(txtPembayaranFeeBerjalanCash.Text)
        'Piutang Awal Bulan
        'Piutang Awal Bulan Lalu
        txtPiutangAwalBulanLalu.Text = CDbl(txtTotalBulanLalu.Text) + CDbl(txtSisaPiutangLalu.Text)
        'Piutang Awal Bulan Sebelum
        txtPiutangAwalBulanSebelum.Text = CDbl(txtTotalBulanSebelum.Text) + CDbl(txtSisaPiutangSebelum.Text)
        'Piutang Awal Bulan Ini
        txtPiutangAwalBulanBerjalan.Text = CDbl(txtTotalBulanBerjalan.Text) + CDbl(txtSisaPiutangBerjalan.Text)
        'Piutang Grand Total
        txtPiutangAwalGrandTotal.Text = CDbl(txtTotalGrandTotal.Text) + CDbl(txtSisaPiutanGTotal.Text)
        'FEE
        txtFeeAwalBulanLalu.Text = CDbl(txtPembayaranFeeLaluCash.Text) + CDbl(txtSisaFeeLalu.Text) + CDbl(txtPembayaranFeeLaluBCA.Text) + CDbl(txtPembayaranFeeLaluBRI.Text)
        ' Each fee opening figure is the remaining fee plus the cash, BCA and BRI fee payments for
        ' that same period.
        txtFeeAwalBulanSebelum.Text = CDbl(txtPembayaranFeeSebelumCash.Text) + CDbl(txtSisaFeeSebelum.Text) + CDbl(txtPembayaranFeeSebelumBCA.Text) + CDbl(txtPembayaranFeeSebelumBRI.Text)
        txtFeeAwalBulanBerjalan.Text = CDbl(txtPembayaranFeeBerjalanCash.Text) + CDbl(txtSisaFeeBerjalan.Text) + CDbl(txtPembayaranFeeBerjalanBCA.Text) + CDbl(txtPembayaranFeeBerjalanBRI.Text)
        ' This equals the sum of the three period fee opening figures. It depends on
        ' txtPembayaranFeeTotalCash being computed first.
        txtFeeAwalGrandTotal.Text = CDbl(txtPembayaranFeeTotalCash.Text) + CDbl(txtSisaFeeTotal.Text) + CDbl(txtPembayaranFeeLaluBCA.Text) + CDbl(txtPembayaranFeeSebelumBCA.Text) + CDbl(txtPembayaranFeeBerjalanBCA.Text) + CDbl(txtPembayaranFeeLaluBRI.Text) + CDbl(txtPembayaranFeeSebelumBRI.Text) + CDbl(txtPembayaranFeeBerjalanBRI.Text)
        IsiGrid()
        ' This runs after the opening-receivable figures, so txtPiutangAwalBulanBerjalan and
        ' txtPiutangAwalGrandTotal do not include the EDC amounts. A BCAEDC or BRIEDC left at
        ' Nothing converts to 0.
        txtSisaPiutangBerjalan.Text = CDbl(txtSisaPiutangBerjalan.Text) + Convert.ToDouble(BCAEDC) + Convert.ToDouble(BRIEDC)

    End Sub

    ''' <summary>
    ''' Sums all EDC receivables dated in the selected month and year and stores the sum as one new
    ''' 'PIUTANG EDC' row. This method does not look for an existing row, so each confirmed run
    ''' inserts another one.
    ''' </summary>
    Sub HitungPiutangEDC()

        Dim cmd As MySqlCommand
        Dim rd As MySqlDataReader
        Dim Jumlah As Decimal
        Jumlah = Nothing
        sSql = " SELECT ifnull(sum(nominal),0) as 'Jum' FROM sysoffice_piutang_edc WHERE MONTH(tanggal)= '" & BulanBerjalan & "' and YEAR(tanggal)= '" & TahunBerjalan & "' "
        cmd = New MySqlCommand(sSql, ObjKoneksiMySQL)
        ' Closing first lets the Open below succeed even if the shared connection was left open.
        ' There is no Catch, so a query error reaches the click handler.
        ObjKoneksiMySQL.Close()
        Try
            ObjKoneksiMySQL.Open()
            rd = cmd.ExecuteReader
            Try
                ' The aggregate returns exactly one row. IFNULL turns a month with no EDC rows
                ' into 0 instead of NULL.
                While rd.Read
                    Jumlah = rd.Item(0)
                End While
            Finally
                rd.Close()
            End Try
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        ' The same sum goes into both the EDC and remaining-receivable columns. The period is
        ' stored as the combo texts, not the numeric month.
        sSql = "insert into calvator_piutang_2021 (id_piutang,nama_agent,piutang_edc_sekarang,sisa_piutang_sekarang, periode_bulan,periode_tahun) values ('','PIUTANG EDC','" & Jumlah & "','" & Jumlah & "','" & MySqlHelper.EscapeString(cmbBulan.Text) & "','" & MySqlHelper.EscapeString(cmbTahun.Text) & "')"
        EksekusiQuery(sSql)
    End Sub
    ''' <summary>
    ''' Gets the selected month's EDC sums for BCA and for BRI separately. Each sum is added to the
    ''' matching Sebelum box and also kept in a shared field for the click handler.
    ''' </summary>
    Sub TotalanEDC()
        Try
            Dim cmd As MySqlCommand
            Dim rd As MySqlDataReader
            BCAEDC = Nothing
            ' Because this sum is added to txtBCASebelum, it later flows into
            ' txtTotalBulanSebelum, txtBCATotal and the grand totals in the handler.
            sSql = " SELECT ifnull(sum(nominal),0) as 'EDC' FROM sysoffice_piutang_edc WHERE MONTH(tanggal)= '" & BulanBerjalan & "' and YEAR(tanggal)= '" & TahunBerjalan & "' and bank='BCA' "
            cmd = New MySqlCommand(sSql, ObjKoneksiMySQL)
            ' There is no Close before this Open. If the connection is still open, the error is
            ' shown and BCAEDC stays 0.
            ObjKoneksiMySQL.Open()
            rd = cmd.ExecuteReader
            If rd.Read Then
                BCAEDC = rd.Item(0)
            Else
                BCAEDC = Nothing
            End If
            rd.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        ' This runs even after a failed query, which then adds 0.
        txtBCASebelum.Text = CDbl(txtBCASebelum.Text) + Convert.ToDouble(BCAEDC)

        Try
            Dim cmd1 As MySqlCommand
            Dim rd1 As MySqlDataReader
            BRIEDC = Nothing
            sSql = " SELECT ifnull(sum(nominal),0) as 'Jum' FROM sysoffice_piutang_edc WHERE MONTH(tanggal)= '" & BulanBerjalan & "' and YEAR(tanggal)= '" & TahunBerjalan & "' and bank='BRI' "
            cmd1 = New MySqlCommand(sSql, ObjKoneksiMySQL)
            ' The Finally of the BCA block has already closed the connection, so this Open starts
            ' from a closed state.
            ObjKoneksiMySQL.Open()
            rd1 = cmd1.ExecuteReader
            If rd1.Read Then
                BRIEDC = rd1.Item(0)
            Else
                BRIEDC = Nothing
            End If
            rd1.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        ' BRIEDC follows the same rule as BCAEDC: on failure, 0 is added.
        txtBRISebelum.Text = CDbl(txtBRISebelum.Text) + Convert.ToDouble(BRIEDC)
    End Sub

End Class
