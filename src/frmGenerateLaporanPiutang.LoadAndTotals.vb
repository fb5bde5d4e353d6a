' Holds the receivables-report screen's handlers: a recalculation trigger, grid export to Excel, a
' clean-up that sets negative remaining balances to zero, load-time period defaults, and
' thousands-separator formatting for the summary text boxes. Recalculation checks the month and
' year combos, asks for confirmation, then calls GeneratePiutang. The clean-up runs three UPDATE
' statements on calvator_piutang for the selected period and then calls IsiGrid, so the grid shows
' the changed rows. All SQL goes through the shared sSql field and EksekusiQuery. Every formatting
' handler follows one pattern: skip empty or non-numeric text, convert to Long, write back with
' group separators and move the caret to the end.
Imports System.Data.Odbc
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraEditors

Partial Public Class frmGenerateLaporanPiutang
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Starts a full receivables recalculation for the period chosen in cmbBulan and cmbTahun, but
    ''' only after both are filled and the user confirms.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click

        ' Month is checked before year, so with both empty only the month warning appears. Each
        ' failed check returns before the dialog, and GeneratePiutang is not reached.
        If cmbBulan.Text = "" Then
            Peringatan("Silahkan pilih periode bulan")
            Exit Sub
        End If

        If cmbTahun.Text = "" Then
            Peringatan("Silahkan pilih periode tahun")
            Exit Sub
        End If

        ' GeneratePiutang runs only on Yes; No closes the dialog and nothing changes.
        If XtraMessageBox.Show("Apakah yakin untuk Hitung ulang piutang? (Membutuhkan waktu cukup lama)", "Konfirmasi Piutang", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then

            GeneratePiutang()
        End If
    End Sub

    ''' <summary>
    ''' Saves the current GridData contents to an Excel file. The last character of the chosen path
    ''' picks the format.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim fd As SaveFileDialog = New SaveFileDialog()

        ' Two filter entries, one for .xlsx and one for .xls; the extension the dialog adds
        ' follows the entry the user picks.
        fd.Filter = "Excell Workbook (*.xlsx)|*.xlsx|Excell Workbook 97-2003 (*.xls)|*.xls"
        fd.FilterIndex = 0
        fd.RestoreDirectory = True

        If fd.ShowDialog() = DialogResult.OK Then
            ' "report.xlsx" ends in "x" and goes to ExportToXlsx; "report.xls" ends in "s" and
            ' goes to ExportToXls. The comparison is case-sensitive, so a name ending in "X" or
            ' "S", or in any other character, matches neither branch and no file is written.
            If fd.FileName.Substring(fd.FileName.Length - 1, 1) = "x" Then
                GridData.ExportToXlsx(fd.FileName)
            ElseIf fd.FileName.Substring(fd.FileName.Length - 1, 1) = "s" Then
                GridData.ExportToXls(fd.FileName)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets negative values in the three sisa_piutang_bulan columns to zero for the selected
    ''' period, then reloads the grid.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' EscapeString escapes quotes and other special characters in the combo text before it is
        ' placed inside the quoted literals of the statements below.
        Dim bulan As String = MySqlHelper.EscapeString(cmbBulan.Text)
        Dim tahun As String = MySqlHelper.EscapeString(cmbTahun.Text)

        ' Each column is updated by its own statement, and the WHERE clause touches only negative
        ' values. A row holding -250000 in sisa_piutang_bulan0 becomes 0, while rows holding 0 or
        ' positive amounts are left as they are. A row negative in all three columns is changed by
        ' all three statements.
        sSql = "update calvator_piutang set sisa_piutang_bulan0 = 0 where sisa_piutang_bulan0 < 0 and periode_bulan='" & bulan & "' and periode_tahun='" & tahun & "'"
        EksekusiQuery(sSql)

        sSql = "update calvator_piutang set sisa_piutang_bulan1 = 0 where sisa_piutang_bulan1 < 0 and periode_bulan='" & bulan & "' and periode_tahun='" & tahun & "'"
        EksekusiQuery(sSql)

        sSql = "update calvator_piutang set sisa_piutang_bulan2 = 0 where sisa_piutang_bulan2 < 0 and periode_bulan='" & bulan & "' and periode_tahun='" & tahun & "'"
        EksekusiQuery(sSql)

        PesanProses("Update Piutang sukses")

        ' The grid is reloaded after all three updates, so the zeroed balances show without
        ' reopening the form.
        IsiGrid()
    End Sub

    ''' <summary>
    ''' Sets the period fields read by other code in this class, then preselects the current month
    ''' and year in the combos.
    ''' </summary>
    Private Sub frmGenerateLaporanPiutang_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' These are fixed values and do not depend on the current date. They step back one month
        ' at a time: 2, 1, 12, 11. The year falls by one between the second and third pair, where
        ' month 1 rolls back to month 12.
        bulanjalan = 2
        bulansebelum = 1
        bulanlalu = 12
        bulanlalusekali = 11
        tahunjalan = 2021
        tahunsebelum = 2021
        tahunlalu = 2020
        tahunlalusekali = 2020

        ' Format(Now, "MM") gives a two-digit month such as "03"; CInt turns that into 3, and
        ' subtracting 1 gives index 2, the third item. This relies on cmbBulan listing its twelve
        ' months in calendar order.
        cmbBulan.SelectedIndex = CInt(Format(Now, "MM")) - 1
        ' Setting Text instead of SelectedIndex puts the year string into the combo even if the
        ' list does not contain that year.
        cmbTahun.Text = Format(Now, "yyyy")

    End Sub

    ''' <summary>
    ''' Regroups whatever is typed or set into this box. Input of 1234567 is shown as "1,234,567"
    ''' under a culture that groups with commas.
    ''' </summary>
    Private Sub txtBCALalu_EditValueChanged(sender As Object, e As EventArgs) Handles txtBCALalu.EditValueChanged
        ' Empty or non-numeric text is left alone, so a partly typed entry such as "-" stays in
        ' the box without an exception.
        If txtBCALalu.Text = "" Or IsNumeric(txtBCALalu.Text) = False Then
            Exit Sub
        End If
        Dim a As Long
        ' Implicit conversion to Long. A decimal that passes IsNumeric is rounded to the nearest
        ' even integer on a tie: "12.5" becomes 12 and "12.6" becomes 13. Text that is numeric but
        ' outside the Long range throws an OverflowException.
        a = txtBCALalu.Text
        ' The trailing 0 in the pattern keeps zero as "0" instead of empty; a negative value keeps
        ' its sign, as in "-1,500". Writing Text back changes the editor value, which can raise
        ' this event again on the formatted string.
        txtBCALalu.Text = Format(a, "##,##0")
        ' Rewriting Text moves the caret; putting it back at the end lets typing continue after
        ' the digits.
        txtBCALalu.SelectionStart = Len(txtBCALalu.Text)
    End Sub

    ''' <summary>
    ''' Same regrouping for the previous-period BCA box.
    ''' </summary>
    Private Sub txtBCASebelum_EditValueChanged(sender As Object, e As EventArgs) Handles txtBCASebelum.EditValueChanged
        If txtBCASebelum.Text = "" Or IsNumeric(txtBCASebelum.Text) = False Then
            Exit Sub
        End If
        Dim a As Long
        a = txtBCASebelum.Text
        txtBCASebelum.Text = Format(a, "##,##0")
        txtBCASebelum.SelectionStart = Len(txtBCASebelum.Text)
    End Sub

    Private Sub txtBCABerjalan_EditValueChanged(sender As Object, e As EventArgs) Handles txtBCABerjalan.EditValueChanged
        If txtBCABerjalan.Text = "" Or IsNumeric(txtBCABerjalan.Text) = False Then
            Exit Sub
        End If
        Dim a As Long
        a = txtBCABerjalan.Text
        txtBCABerjalan.Text = Format(a, "##,##0")
        txtBCABerjalan.SelectionStart = Len(txtBCABerjalan.Text)
    End Sub

    ''' <summary>
    ''' The BCA total box gets the same formatting, so any value written into it, by typing or by
    ''' code, is regrouped the same way.
    ''' </summary>
    Private Sub txtBCATotal_EditValueChanged(sender As Object, e As EventArgs) Handles txtBCATotal.EditValueChanged
        If txtBCATotal.Text = "" Or IsNumeric(txtBCATotal.Text) = False Then
            Exit Sub
        End If
        Dim a As Long
        a = txtBCATotal.Text
        txtBCATotal.Text = Format(a, "##,##0")
        txtBCATotal.SelectionStart = Len(txtBCATotal.Text)
    End Sub

    ''' <summary>
    ''' The BRI boxes repeat the pattern for each period and the total.
    ''' </summary>
    Private Sub txtBriLalu_EditValueChanged(sender As Object, e As EventArgs) Handles txtBriLalu.EditValueChanged
        If txtBriLalu.Text = "" Or IsNumeric(txtBriLalu.Text) = False Then
            Exit Sub
        End If
        Dim a As Long
        a = txtBriLalu.Text
        txtBriLalu.Text = Format(a, "##,##0")
        txtBriLalu.SelectionStart = Len(txtBriLalu.Text)
    End Sub

    Private Sub txtBRISebelum_EditValueChanged(sender As Object, e As EventArgs) Handles txtBRISebelum.EditValueChanged
        If txtBRISebelum.Text = "" Or IsNumeric(txtBRISebelum.Text) = False Then
            Exit Sub
        End If
        Dim a As Long
        a = txtBRISebelum.Text
        txtBRISebelum.Text = Format(a, "##,##0")
        txtBRISebelum.SelectionStart = Len(txtBRISebelum.Text)
    End Sub

    Private Sub txtBRIBerjalan_EditValueChanged(sender As Object, e As EventArgs) Handles txtBRIBerjalan.EditValueChanged
        If txtBRIBerjalan.Text = "" Or IsNumeric(txtBRIBerjalan.Text) = False Then
            Exit Sub
        End If
        Dim a As Long
        a = txtBRIBerjalan.Text
        txtBRIBerjalan.Text = Format(a, "##,##0")
        txtBRIBerjalan.SelectionStart = Len(txtBRIBerjalan.Text)
    End Sub

    Private Sub txtBRITotal_EditValueChanged(sender As Object, e As EventArgs) Handles txtBRITotal.EditValueChanged
        If txtBRITotal.Text = "" Or IsNumeric(txtBRITotal.Text) = False Then
            Exit Sub
        End If
        Dim a As Long
        a = txtBRITotal.Text
        txtBRITotal.Text = Format(a, "##,##0")
        txtBRITotal.SelectionStart = Len(txtBRITotal.Text)
    End Sub

    ''' <summary>
    ''' The cash boxes repeat the pattern for each period and the total.
    ''' </summary>
    Private Sub txtCashLalu_EditValueChanged(sender As Object, e As EventArgs) Handles txtCashLalu.EditValueChanged
        If txtCashLalu.Text = "" Or IsNumeric(txtCashLalu.Text) = False Then
            Exit Sub
        End If
        Dim a As Long
        a = txtCashLalu.Text
        txtCashLalu.Text = Format(a, "##,##0")
        txtCashLalu.SelectionStart = Len(txtCashLalu.Text)
    End Sub

    Private Sub txtCashSebelum_EditValueChanged(sender As Object, e As EventArgs) Handles txtCashSebelum.EditValueChanged
        If txtCashSebelum.Text = "" Or IsNumeric(txtCashSebelum.Text) = False Then
            Exit Sub
        End If
        Dim a As Long
        a = txtCashSebelum.Text
        txtCashSebelum.Text = Format(a, "##,##0")
        txtCashSebelum.SelectionStart = Len(txtCashSebelum.Text)
    End Sub

    Private Sub txtCashBerjalan_EditValueChanged(sender As Object, e As EventArgs) Handles txtCashBerjalan.EditValueChanged
        If txtCashBerjalan.Text = "" Or IsNumeric(txtCashBerjalan.Text) = False Then
            Exit Sub
        End If
        Dim a As Long
        a = txtCashBerjalan.Text
        txtCashBerjalan.Text = Format(a, "##,##0")
        txtCashBerjalan.SelectionStart = Len(txtCashBerjalan.Text)
    End Sub

    Private Sub txtCashTotal_EditValueChanged(sender As Object, e As EventArgs) Handles txtCashTotal.EditValueChanged
        If txtCashTotal.Text = "" Or IsNumeric(txtCashTotal.Text) = False Then
            Exit Sub
        End If
        Dim a As Long
        a = txtCashTotal.Text
        txtCashTotal.Text = Format(a, "##,##0")
        txtCashTotal.SelectionStart = Len(txtCashTotal.Text)
    End Sub

    ''' <summary>
    ''' The remaining-receivables boxes use the same steps. A value beyond the Long range still
    ''' throws here, as in the other handlers.
    ''' </summary>
    Private Sub txtSisaPiutangLalu_EditValueChanged(sender As Object, e As EventArgs) Handles txtSisaPiutangLalu.EditValueChanged
        If txtSisaPiutangLalu.Text = "" Or IsNumeric(txtSisaPiutangLalu.Text) = False Then
            Exit Sub
        End If
        Dim a As Long
        a = txtSisaPiutangLalu.Text
        txtSisaPiutangLalu.Text = Format(a, "##,##0")
        txtSisaPiutangLalu.SelectionStart = Len(txtSisaPiutangLalu.Text)
    End Sub

    Private Sub txtSisaPiutangSebelum_EditValueChanged(sender As Object, e As EventArgs) Handles txtSisaPiutangSebelum.EditValueChanged
        If txtSisaPiutangSebelum.Text = "" Or IsNumeric(txtSisaPiutangSebelum.Text) = False Then
            Exit Sub
        End If
        Dim a As Long
        a = txtSisaPiutangSebelum.Text
        txtSisaPiutangSebelum.Text = Format(a, "##,##0")
        txtSisaPiutangSebelum.SelectionStart = Len(txtSisaPiutangSebelum.Text)
    End Sub

    Private Sub txtSisaPiutangBerjalan_EditValueChanged(sender As Object, e As EventArgs) Handles txtSisaPiutangBerjalan.EditValueChanged
        If txtSisaPiutangBerjalan.Text = "" Or IsNumeric(txtSisaPiutangBerjalan.Text) = False Then
            Exit Sub
        End If
        Dim a As Long
        a = txtSisaPiutangBerjalan.Text
        txtSisaPiutangBerjalan.Text = Format(a, "##,##0")
        txtSisaPiutangBerjalan.SelectionStart = Len(txtSisaPiutangBerjalan.Text)
    End Sub

    Private Sub txtSisaPiutanGTotal_EditValueChanged(sender As Object, e As EventArgs) Handles txtSisaPiutanGTotal.EditValueChanged
        If txtSisaPiutanGTotal.Text = "" Or IsNumeric(txtSisaPiutanGTotal.Text) = False Then
            Exit Sub
        End If
        Dim a As Long
        a = txtSisaPiutanGTotal.Text
        txtSisaPiutanGTotal.Text = Format(a, "##,##0")
        txtSisaPiutanGTotal.SelectionStart = Len(txtSisaPiutanGTotal.Text)
    End Sub

    ''' <summary>
    ''' The fee-payment boxes repeat the pattern, including the rounding of decimal input to a whole
    ''' number.
    ''' </summary>
    Private Sub txtPembayaranFeeLalu_EditValueChanged(sender As Object, e As EventArgs) Handles txtPembayaranFeeLalu.EditValueChanged
        If txtPembayaranFeeLalu.Text = "" Or IsNumeric(txtPembayaranFeeLalu.Text) = False Then
            Exit Sub
        End If
        Dim a As Long
        a = txtPembayaranFeeLalu.Text
        txtPembayaranFeeLalu.Text = Format(a, "##,##0")
        txtPembayaranFeeLalu.SelectionStart = Len(txtPembayaranFeeLalu.Text)
    End Sub

    Private Sub txtPembayaranFeeSebelum_EditValueChanged(sender As Object, e As EventArgs) Handles txtPembayaranFeeSebelum.EditValueChanged
        If txtPembayaranFeeSebelum.Text = "" Or IsNumeric(txtPembayaranFeeSebelum.Text) = False Then
            Exit Sub
        End If
        Dim a As Long
        a = txtPembayaranFeeSebelum.Text
        txtPembayaranFeeSebelum.Text = Format(a, "##,##0")
        txtPembayaranFeeSebelum.SelectionStart = Len(txtPembayaranFeeSebelum.Text)
    End Sub

    Private Sub txtPembayaranFeeBerjalan_EditValueChanged(sender As Object, e As EventArgs) Handles txtPembayaranFeeBerjalan.EditValueChanged
        If txtPembayaranFeeBerjalan.Text = "" Or IsNumeric(txtPembayaranFeeBerjalan.Text) = False Then
            Exit Sub
        End If
        Dim a As Long
        a = txtPembayaranFeeBerjalan.Text
        txtPembayaranFeeBerjalan.Text = Format(a, "##,##0")
        txtPembayaranFeeBerjalan.SelectionStart = Len(txtPembayaranFeeBerjalan.Text)
    End Sub

    Private Sub txtPembayaranFeeTotal_EditValueChanged(sender As Object, e As EventArgs) Handles txtPembayaranFeeTotal.EditValueChanged
        If txtPembayaranFeeTotal.Text = "" Or IsNumeric(txtPembayaranFeeTotal.Text) = False Then
            Exit Sub
        End If
        Dim a As Long
        a = txtPembayaranFeeTotal.Text
        txtPembayaranFeeTotal.Text = Format(a, "##,##0")
        txtPembayaranFeeTotal.SelectionStart = Len(txtPembayaranFeeTotal.Text)
    End Sub

    ''' <summary>
    ''' The remaining-fee boxes repeat the pattern for each period and the total.
    ''' </summary>
    Private Sub txtSisaFeeLalu_EditValueChanged(sender As Object, e As EventArgs) Handles txtSisaFeeLalu.EditValueChanged
        If txtSisaFeeLalu.Text = "" Or IsNumeric(txtSisaFeeLalu.Text) = False Then
            Exit Sub
        End If
        Dim a As Long
        a = txtSisaFeeLalu.Text
        txtSisaFeeLalu.Text = Format(a, "##,##0")
        txtSisaFeeLalu.SelectionStart = Len(txtSisaFeeLalu.Text)
    End Sub

    Private Sub txtSisaFeeSebelum_EditValueChanged(sender As Object, e As EventArgs) Handles txtSisaFeeSebelum.EditValueChanged
        If txtSisaFeeSebelum.Text = "" Or IsNumeric(txtSisaFeeSebelum.Text) = False Then
            Exit Sub
        End If
        Dim a As Long
        a = txtSisaFeeSebelum.Text
        txtSisaFeeSebelum.Text = Format(a, "##,##0")
        txtSisaFeeSebelum.SelectionStart = Len(txtSisaFeeSebelum.Text)
    End Sub

    Private Sub txtSisaFeeBerjalan_EditValueChanged(sender As Object, e As EventArgs) Handles txtSisaFeeBerjalan.EditValueChanged
        If txtSisaFeeBerjalan.Text = "" Or IsNumeric(txtSisaFeeBerjalan.Text) = False Then
            Exit Sub
        End If
        Dim a As Long
        a = txtSisaFeeBerjalan.Text
        txtSisaFeeBerjalan.Text = Format(a, "##,##0")
        txtSisaFeeBerjalan.SelectionStart = Len(txtSisaFeeBerjalan.Text)
    End Sub

    Private Sub txtSisaFeeTotal_EditValueChanged(sender As Object, e As EventArgs) Handles txtSisaFeeTotal.EditValueChanged
        If txtSisaFeeTotal.Text = "" Or IsNumeric(txtSisaFeeTotal.Text) = False Then
            Exit Sub
        End If
        Dim a As Long
        a = txtSisaFeeTotal.Text
        txtSisaFeeTotal.Text = Format(a, "##,##0")
        txtSisaFeeTotal.SelectionStart = Len(txtSisaFeeTotal.Text)
    End Sub

    ''' <summary>
    ''' The monthly total boxes repeat the pattern; empty text is skipped, so a cleared box stays
    ''' empty instead of showing "0".
    ''' </summary>
    Private Sub txtTotalBulanLalu_EditValueChanged(sender As Object, e As EventArgs) Handles txtTotalBulanLalu.EditValueChanged
        If txtTotalBulanLalu.Text = "" Or IsNumeric(txtTotalBulanLalu.Text) = False Then
            Exit Sub
        End If
        Dim a As Long
        a = txtTotalBulanLalu.Text
        txtTotalBulanLalu.Text = Format(a, "##,##0")
        txtTotalBulanLalu.SelectionStart = Len(txtTotalBulanLalu.Text)
    End Sub

    Private Sub txtTotalBulanSebelum_EditValueChanged(sender As Object, e As EventArgs) Handles txtTotalBulanSebelum.EditValueChanged
        If txtTotalBulanSebelum.Text = "" Or IsNumeric(txtTotalBulanSebelum.Text) = False Then
            Exit Sub
        End If
        Dim a As Long
        a = txtTotalBulanSebelum.Text
        txtTotalBulanSebelum.Text = Format(a, "##,##0")
        txtTotalBulanSebelum.SelectionStart = Len(txtTotalBulanSebelum.Text)
    End Sub

    Private Sub txtTotalBulanBerjalan_EditValueChanged(sender As Object, e As EventArgs) Handles txtTotalBulanBerjalan.EditValueChanged
        If txtTotalBulanBerjalan.Text = "" Or IsNumeric(txtTotalBulanBerjalan.Text) = False Then
            Exit Sub
        End If
        Dim a As Long
        a = txtTotalBulanBerjalan.Text
        txtTotalBulanBerjalan.Text = Format(a, "##,##0")
        txtTotalBulanBerjalan.SelectionStart = Len(txtTotalBulanBerjalan.Text)
    End Sub

    ''' <summary>
    ''' The grand-total box is the last to use the pattern and is reformatted whenever its value
    ''' changes.
    ''' </summary>
    Private Sub txtTotalGrandTotal_EditValueChanged(sender As Object, e As EventArgs) Handles txtTotalGrandTotal.EditValueChanged
        If txtTotalGrandTotal.Text = "" Or IsNumeric(txtTotalGrandTotal.Text) = False Then
            Exit Sub
        End If
        Dim a As Long
        a = txtTotalGrandTotal.Text
        txtTotalGrandTotal.Text = Format(a, "##,##0")
        txtTotalGrandTotal.SelectionStart = Len(txtTotalGrandTotal.Text)
    End Sub

End Class
