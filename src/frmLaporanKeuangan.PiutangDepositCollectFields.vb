' Reformats the numeric text boxes of a financial report form and fills them for a chosen month
' and year. On load, the month and year pickers are set to today's date. Clicking SimpleButton3
' works out the two prior periods from those pickers, fills fields from the Hitung calls, then
' builds column and grand totals by parsing text already written to other fields. Each write to a
' field that has an EditValueChanged handler here is at once rewritten with thousands grouping, so
' later sums parse grouped text such as "1,500".
Partial Public Class frmLaporanKeuangan
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Same pattern as every handler that follows: skip empty or non-numeric text, convert to Long,
    ''' rewrite with thousands grouping and move the caret to the end. For example, "1234567"
    ''' becomes "1,234,567", and "1234.6" is rounded by the Long conversion and shown as "1,235". A
    ''' value outside the Long range throws at the conversion, since no error handling is set in
    ''' this handler.
    ''' </summary>
    Private Sub TotalPiutangTotal_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles TotalPiutangTotal.EditValueChanged
        ' Partial input such as "-" or letters fails IsNumeric, so the text is left untouched and
        ' the user can keep typing.
        If TotalPiutangTotal.Text = "" Or Not IsNumeric(TotalPiutangTotal.Text) Then Exit Sub
        Dim s As Long = TotalPiutangTotal.Text
        ' Writing Text raises EditValueChanged again. The grouped text re-parses to the same
        ' number, so the repeat writes the same string.
        TotalPiutangTotal.Text = Format(s, "##,##0")
        ' After the text is replaced, the caret is put at the end so typing continues after the
        ' last digit, and each keystroke is regrouped.
        TotalPiutangTotal.SelectionStart = Len(TotalPiutangTotal.Text)
    End Sub
    Private Sub txtDepositBerjalanBCA_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtDepositBerjalanBCA.EditValueChanged
        If txtDepositBerjalanBCA.Text = "" Or Not IsNumeric(txtDepositBerjalanBCA.Text) Then Exit Sub
        Dim s As Long = txtDepositBerjalanBCA.Text
        txtDepositBerjalanBCA.Text = Format(s, "##,##0")
        txtDepositBerjalanBCA.SelectionStart = Len(txtDepositBerjalanBCA.Text)
    End Sub
    Private Sub txtDepositBerjalanBRI_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtDepositBerjalanBRI.EditValueChanged
        If txtDepositBerjalanBRI.Text = "" Or Not IsNumeric(txtDepositBerjalanBRI.Text) Then Exit Sub
        Dim s As Long = txtDepositBerjalanBRI.Text
        txtDepositBerjalanBRI.Text = Format(s, "##,##0")
        txtDepositBerjalanBRI.SelectionStart = Len(txtDepositBerjalanBRI.Text)
    End Sub
    Private Sub txtDepositBerjalanCash_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtDepositBerjalanCash.EditValueChanged
        If txtDepositBerjalanCash.Text = "" Or Not IsNumeric(txtDepositBerjalanCash.Text) Then Exit Sub
        Dim s As Long = txtDepositBerjalanCash.Text
        txtDepositBerjalanCash.Text = Format(s, "##,##0")
        txtDepositBerjalanCash.SelectionStart = Len(txtDepositBerjalanCash.Text)
    End Sub
    ''' <summary>
    ''' The click handler writes the sum of the three deposit columns here, so this handler regroups
    ''' that sum.
    ''' </summary>
    Private Sub txtDepositBerjalanTotal_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtDepositBerjalanTotal.EditValueChanged
        If txtDepositBerjalanTotal.Text = "" Or Not IsNumeric(txtDepositBerjalanTotal.Text) Then Exit Sub
        Dim s As Long = txtDepositBerjalanTotal.Text
        txtDepositBerjalanTotal.Text = Format(s, "##,##0")
        txtDepositBerjalanTotal.SelectionStart = Len(txtDepositBerjalanTotal.Text)
    End Sub
    Private Sub txtCollectBCA_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtCollectBCA.EditValueChanged
        If txtCollectBCA.Text = "" Or Not IsNumeric(txtCollectBCA.Text) Then Exit Sub
        Dim s As Long = txtCollectBCA.Text
        txtCollectBCA.Text = Format(s, "##,##0")
        txtCollectBCA.SelectionStart = Len(txtCollectBCA.Text)
    End Sub
    Private Sub txtCollectBRI_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtCollectBRI.EditValueChanged
        If txtCollectBRI.Text = "" Or Not IsNumeric(txtCollectBRI.Text) Then Exit Sub
        Dim s As Long = txtCollectBRI.Text
        txtCollectBRI.Text = Format(s, "##,##0")
        txtCollectBRI.SelectionStart = Len(txtCollectBRI.Text)
    End Sub
    Private Sub txtCollectCash_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtCollectCash.EditValueChanged
        If txtCollectCash.Text = "" Or Not IsNumeric(txtCollectCash.Text) Then Exit Sub
        Dim s As Long = txtCollectCash.Text
        txtCollectCash.Text = Format(s, "##,##0")
        txtCollectCash.SelectionStart = Len(txtCollectCash.Text)
    End Sub
    ''' <summary>
    ''' The click handler writes the summed collect value here, and this handler gives it grouping.
    ''' </summary>
    Private Sub txtCollectTotal_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtCollectTotal.EditValueChanged
        If txtCollectTotal.Text = "" Or Not IsNumeric(txtCollectTotal.Text) Then Exit Sub
        Dim s As Long = txtCollectTotal.Text
        txtCollectTotal.Text = Format(s, "##,##0")
        txtCollectTotal.SelectionStart = Len(txtCollectTotal.Text)
    End Sub
    Private Sub txtInvoiceBCA_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtInvoiceBCA.EditValueChanged
        If txtInvoiceBCA.Text = "" Or Not IsNumeric(txtInvoiceBCA.Text) Then Exit Sub
        Dim s As Long = txtInvoiceBCA.Text
        txtInvoiceBCA.Text = Format(s, "##,##0")
        txtInvoiceBCA.SelectionStart = Len(txtInvoiceBCA.Text)
    End Sub
    Private Sub txtInvoiceBRI_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtInvoiceBRI.EditValueChanged
        If txtInvoiceBRI.Text = "" Or Not IsNumeric(txtInvoiceBRI.Text) Then Exit Sub
        Dim s As Long = txtInvoiceBRI.Text
        txtInvoiceBRI.Text = Format(s, "##,##0")
        txtInvoiceBRI.SelectionStart = Len(txtInvoiceBRI.Text)
    End Sub
    Private Sub txtInvoiceCash_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtInvoiceCash.EditValueChanged
        If txtInvoiceCash.Text = "" Or Not IsNumeric(txtInvoiceCash.Text) Then Exit Sub
        Dim s As Long = txtInvoiceCash.Text
        txtInvoiceCash.Text = Format(s, "##,##0")
        txtInvoiceCash.SelectionStart = Len(txtInvoiceCash.Text)
    End Sub
    ''' <summary>
    ''' The click handler reads the invoice fields but never writes them, so this grouping applies
    ''' to what the user enters.
    ''' </summary>
    Private Sub txtInvoiceTotal_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtInvoiceTotal.EditValueChanged
        If txtInvoiceTotal.Text = "" Or Not IsNumeric(txtInvoiceTotal.Text) Then Exit Sub
        Dim s As Long = txtInvoiceTotal.Text
        txtInvoiceTotal.Text = Format(s, "##,##0")
        txtInvoiceTotal.SelectionStart = Len(txtInvoiceTotal.Text)
    End Sub
    Private Sub txtTotalBerjalanBCA_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtTotalBerjalanBCA.EditValueChanged
        If txtTotalBerjalanBCA.Text = "" Or Not IsNumeric(txtTotalBerjalanBCA.Text) Then Exit Sub
        Dim s As Long = txtTotalBerjalanBCA.Text
        txtTotalBerjalanBCA.Text = Format(s, "##,##0")
        txtTotalBerjalanBCA.SelectionStart = Len(txtTotalBerjalanBCA.Text)
    End Sub
    Private Sub txtTotalBerjalanBRI_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtTotalBerjalanBRI.EditValueChanged
        If txtTotalBerjalanBRI.Text = "" Or Not IsNumeric(txtTotalBerjalanBRI.Text) Then Exit Sub
        Dim s As Long = txtTotalBerjalanBRI.Text
        txtTotalBerjalanBRI.Text = Format(s, "##,##0")
        txtTotalBerjalanBRI.SelectionStart = Len(txtTotalBerjalanBRI.Text)
    End Sub
    Private Sub txtTotalBerjalanCash_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtTotalBerjalanCash.EditValueChanged
        If txtTotalBerjalanCash.Text = "" Or Not IsNumeric(txtTotalBerjalanCash.Text) Then Exit Sub
        Dim s As Long = txtTotalBerjalanCash.Text
        txtTotalBerjalanCash.Text = Format(s, "##,##0")
        txtTotalBerjalanCash.SelectionStart = Len(txtTotalBerjalanCash.Text)
    End Sub
    Private Sub txtTotalBerjalanTotal_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtTotalBerjalanTotal.EditValueChanged
        If txtTotalBerjalanTotal.Text = "" Or Not IsNumeric(txtTotalBerjalanTotal.Text) Then Exit Sub
        Dim s As Long = txtTotalBerjalanTotal.Text
        txtTotalBerjalanTotal.Text = Format(s, "##,##0")
        txtTotalBerjalanTotal.SelectionStart = Len(txtTotalBerjalanTotal.Text)
    End Sub
    ''' <summary>
    ''' The grand-total fields are the last column values the click handler writes, so this grouped
    ''' text is their final display form.
    ''' </summary>
    Private Sub txtGrandTotalBCA_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtGrandTotalBCA.EditValueChanged
        If txtGrandTotalBCA.Text = "" Or Not IsNumeric(txtGrandTotalBCA.Text) Then Exit Sub
        Dim s As Long = txtGrandTotalBCA.Text
        txtGrandTotalBCA.Text = Format(s, "##,##0")
        txtGrandTotalBCA.SelectionStart = Len(txtGrandTotalBCA.Text)
    End Sub
    Private Sub txtGrandTotalBRI_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtGrandTotalBRI.EditValueChanged
        If txtGrandTotalBRI.Text = "" Or Not IsNumeric(txtGrandTotalBRI.Text) Then Exit Sub
        Dim s As Long = txtGrandTotalBRI.Text
        txtGrandTotalBRI.Text = Format(s, "##,##0")
        txtGrandTotalBRI.SelectionStart = Len(txtGrandTotalBRI.Text)
    End Sub
    Private Sub txtGrandTotalCash_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtGrandTotalCash.EditValueChanged
        If txtGrandTotalCash.Text = "" Or Not IsNumeric(txtGrandTotalCash.Text) Then Exit Sub
        Dim s As Long = txtGrandTotalCash.Text
        txtGrandTotalCash.Text = Format(s, "##,##0")
        txtGrandTotalCash.SelectionStart = Len(txtGrandTotalCash.Text)
    End Sub
    Private Sub txtGrandTotalTotal_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtGrandTotalTotal.EditValueChanged
        If txtGrandTotalTotal.Text = "" Or Not IsNumeric(txtGrandTotalTotal.Text) Then Exit Sub
        Dim s As Long = txtGrandTotalTotal.Text
        txtGrandTotalTotal.Text = Format(s, "##,##0")
        txtGrandTotalTotal.SelectionStart = Len(txtGrandTotalTotal.Text)
    End Sub
    Private Sub txtPaidBySaldo_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtPaidBySaldo.EditValueChanged
        If txtPaidBySaldo.Text = "" Or Not IsNumeric(txtPaidBySaldo.Text) Then Exit Sub
        Dim s As Long = txtPaidBySaldo.Text
        txtPaidBySaldo.Text = Format(s, "##,##0")
        txtPaidBySaldo.SelectionStart = Len(txtPaidBySaldo.Text)
    End Sub
    Private Sub txtSisaPiutang_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtSisaPiutang.EditValueChanged
        If txtSisaPiutang.Text = "" Or Not IsNumeric(txtSisaPiutang.Text) Then Exit Sub
        Dim s As Long = txtSisaPiutang.Text
        txtSisaPiutang.Text = Format(s, "##,##0")
        txtSisaPiutang.SelectionStart = Len(txtSisaPiutang.Text)
    End Sub
    ''' <summary>
    ''' Receives HitungBruto's result from the click handler. A negative value keeps its sign, so
    ''' -2500 becomes "-2,500".
    ''' </summary>
    Private Sub txtBruto_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtBruto.EditValueChanged
        If txtBruto.Text = "" Or Not IsNumeric(txtBruto.Text) Then Exit Sub
        Dim s As Long = txtBruto.Text
        txtBruto.Text = Format(s, "##,##0")
        txtBruto.SelectionStart = Len(txtBruto.Text)
    End Sub
    Private Sub txtTotalKomisiAwal_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtTotalKomisiAwal.EditValueChanged
        If txtTotalKomisiAwal.Text = "" Or Not IsNumeric(txtTotalKomisiAwal.Text) Then Exit Sub
        Dim s As Long = txtTotalKomisiAwal.Text
        txtTotalKomisiAwal.Text = Format(s, "##,##0")
        txtTotalKomisiAwal.SelectionStart = Len(txtTotalKomisiAwal.Text)
    End Sub
    Private Sub txtNet_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtNet.EditValueChanged
        ' With Resume Next, an out-of-range value makes the Long conversion fail and s stays 0, so
        ' the field is rewritten as "0". Any other failing step is skipped instead of raising.
        On Error Resume Next
        If txtNet.Text = "" Or Not IsNumeric(txtNet.Text) Then Exit Sub
        Dim s As Long = txtNet.Text
        txtNet.Text = Format(s, "##,##0")
        txtNet.SelectionStart = Len(txtNet.Text)
    End Sub

    ''' <summary>
    ''' Computes every report field for the month and year in the pickers. Order matters: the period
    ''' variables come first, then the values from the Hitung calls, then sums that parse those
    ''' fields' text with CDbl.
    ''' </summary>
    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click

        ' Menghitung 3bulan sebelumnya
        BulanBerjalan = cmbBulan.SelectedIndex + 1
        TahunBerjalan = cmbTahun.Text

        ' Previous month, wrapping January back to December of the prior year. Month 1 of 2024
        ' gives 0, which becomes 12 in 2023.
        BulanSebelum = BulanBerjalan - 1
        If BulanSebelum <= 0 Then
            BulanSebelum = BulanSebelum + 12
            TahunSebelum = TahunBerjalan - 1
        Else
            TahunSebelum = TahunBerjalan
        End If

        ' The month before that, wrapped the same way from the already wrapped values. March 2024
        ' gives 2/2024 and then 1/2024, while February 2024 gives 1/2024 and then 12/2023.
        BulanLalu = BulanSebelum - 1
        If BulanLalu <= 0 Then
            BulanLalu = BulanLalu + 12
            TahunLalu = TahunSebelum - 1
        Else
            TahunLalu = TahunSebelum
        End If

        ' These calls run after the period variables are set, and each result is regrouped by its
        ' field's handler.
        txtNet.Text = HitungNet()
        txtTotalKomisiAwal.Text = HitungKomisiAwal()
        txtBruto.Text = HitungBruto()
        txtSisaPiutang.Text = HitungSisaPiutang()
        txtPaidBySaldo.Text = HitungPaidBySaldo()

        txtSaldoBCA.Text = HitungSaldoBCA()
        txtSaldoBRI.Text = HitungSaldoBRI()
        txtSaldoCash.Text = HitungSaldoCash()
        ' Calls the three saldo functions a second time instead of reading the fields just
        ' written.
        txtTotalSaldo.Text = HitungSaldoBCA() + HitungSaldoBRI() + HitungSaldoCash()

        ' The next four lines parse the txt3BulanSebelum and txtBulanSebelumnya boxes with CDbl,
        ' so those boxes must hold numeric text once these calls return. CDbl on an empty box
        ' throws.
        Hitung3Bulan()
        HitungBulanSebelum()
        HitungBulanBerjalan()
        ' CDbl accepts grouped text in the current culture's format. For example, "1,200" + "300"
        ' gives 1500.
        TotalPiutangBCA.Text = CDbl(txt3BulanSebelumBCA.Text) + CDbl(txtBulanSebelumnyaBCA.Text)
        TotalPiutangBRI.Text = CDbl(txt3BulanSebelumBRI.Text) + CDbl(txtBulanSebelumnyaBRI.Text)
        TotalPiutangCash.Text = CDbl(txt3BulanSebelumCash.Text) + CDbl(txtBulanSebelumnyaCash.Text)
        TotalPiutangTotal.Text = CDbl(txt3BulanSebelumTotal.Text) + CDbl(txtBulanSebelumnyaTotal.Text)

        txtCollectBCA.Text = HitungCollectBCA()
        txtCollectBRI.Text = HitungCollectBRI()
        txtCollectCash.Text = HitungCollectCash()
        ' Sums the already grouped column fields. "1,500" + "2,000" + "0" gives 3500, which the
        ' handler shows as "3,500".
        txtCollectTotal.Text = CDbl(txtCollectBCA.Text) + CDbl(txtCollectBRI.Text) + CDbl(txtCollectCash.Text)

        txtDepositBerjalanBCA.Text = HitungDepositBCA()
        txtDepositBerjalanBRI.Text = HitungDepositBRI()
        txtDepositBerjalanCash.Text = HitungDepositCash()
        txtDepositBerjalanTotal.Text = CDbl(txtDepositBerjalanBCA.Text) + CDbl(txtDepositBerjalanBRI.Text) + CDbl(txtDepositBerjalanCash.Text)

        txtCollectDP.Text = HitungCollectDP()

        ' The invoice boxes are not written in this method, so they must already hold numeric text
        ' when the button is clicked.
        txtTotalBerjalanBCA.Text = CDbl(txtCollectBCA.Text) + CDbl(txtInvoiceBCA.Text)
        txtTotalBerjalanBRI.Text = CDbl(txtCollectBRI.Text) + CDbl(txtInvoiceBRI.Text)
        txtTotalBerjalanCash.Text = CDbl(txtCollectCash.Text) + CDbl(txtInvoiceCash.Text)
        txtTotalBerjalanTotal.Text = CDbl(txtCollectTotal.Text) + CDbl(txtInvoiceTotal.Text)

        ' For each column: saldo + total piutang + total berjalan + deposit. For example, 1,000 +
        ' 2,500 + 3,000 + 500 = 7,000. The Total row uses txtTotalSaldo as its saldo term.
        txtGrandTotalBCA.Text = CDbl(txtSaldoBCA.Text) + CDbl(TotalPiutangBCA.Text) + CDbl(txtTotalBerjalanBCA.Text) + CDbl(txtDepositBerjalanBCA.Text)
        txtGrandTotalBRI.Text = CDbl(txtSaldoBRI.Text) + CDbl(TotalPiutangBRI.Text) + CDbl(txtTotalBerjalanBRI.Text) + CDbl(txtDepositBerjalanBRI.Text)
        txtGrandTotalCash.Text = CDbl(txtSaldoCash.Text) + CDbl(TotalPiutangCash.Text) + CDbl(txtTotalBerjalanCash.Text) + CDbl(txtDepositBerjalanCash.Text)
        txtGrandTotalTotal.Text = CDbl(txtTotalSaldo.Text) + CDbl(TotalPiutangTotal.Text) + CDbl(txtTotalBerjalanTotal.Text) + CDbl(txtDepositBerjalanTotal.Text)

        ' Net plus the initial commission. "9,000" + "1,000" gives 10000.
        txtTotal.Text = CDbl(txtNet.Text) + CDbl(txtTotalKomisiAwal.Text)

    End Sub

    ''' <summary>
    ''' Preselects the current month and year, so a click without changes reports on today's period.
    ''' </summary>
    Private Sub frmLaporanKeuangan_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim n As String
        ' Today.Month (1 to 12) is stored as text and matched against each month string. Every
        ' possible value hits one branch, so b is always the month minus one.
        n = Today.Month
        Dim b As Integer
        If n = "1" Then
            b = 0
        ElseIf n = "2" Then
            b = 1
        ElseIf n = "3" Then
            b = 2
        ElseIf n = "4" Then
            b = 3
        ElseIf n = "5" Then
            b = 4
        ElseIf n = "6" Then
            b = 5
        ElseIf n = "7" Then
            b = 6
        ElseIf n = "8" Then
            b = 7
        ElseIf n = "9" Then
            b = 8
        ElseIf n = "10" Then
            b = 9
        ElseIf n = "11" Then
            b = 10
        ElseIf n = "12" Then
            b = 11
        End If
        ' The click handler reads the month as this index plus one. July gives "7", then index 6,
        ' and the click turns that back into 7.
        cmbBulan.SelectedIndex = b

        ' The current four-digit year as text, which the click handler reads into TahunBerjalan.
        cmbTahun.Text = Format(Now(), "yyyy")
    End Sub

End Class
