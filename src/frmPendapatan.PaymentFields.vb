' Keeps the form's amount boxes showing whole numbers with thousands grouping. Each box's
' EditValueChanged handler does the same steps: skip blank or non-numeric text, round the text to
' a Long with CLng, write back the "##,##0" string, then move the caret to the end. GridView1's
' RowStyle handler tints a whole row by the display text of the sixth column, picking one colour
' for rows starting "PIUTANG EDC" and another for rows starting "Settlement". Several buttons and
' a picture double-click open other forms modally through their default instances. One filter
' button first copies the form's filter selections into shared Module1 fields.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Partial Public Class frmPendapatan
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Blank or non-numeric text is left untouched, so a half-typed entry such as "12a" stays as
    ''' typed and nothing is thrown. Otherwise CLng rounds to a whole number (12.6 becomes 13, 12.5
    ''' becomes 12 by round-half-to-even). Format then groups the digits with the culture's
    ''' separator, so 1234567 becomes 1,234,567 where that separator is a comma.
    ''' </summary>
    Private Sub txtPembayaranCash_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPembayaranCash.EditValueChanged
        If txtPembayaranCash.Text = "" Or Not IsNumeric(txtPembayaranCash.Text) Then
            Exit Sub
        End If
        Dim currency As Long
        ' IsNumeric accepts anything that parses as a Double, so a value beyond the Long range
        ' passes the check above, but CLng then raises an OverflowException that this handler does
        ' not catch.
        currency = CLng(txtPembayaranCash.Text)
        ' Assigning Text can raise EditValueChanged again. The grouped string still passes
        ' IsNumeric and parses back to the same Long, so the second pass writes identical text.
        txtPembayaranCash.Text = Format(currency, "##,##0")
        ' Format adds separators, so the new text is longer than what was typed. The caret is
        ' placed after the last character so that typing continues at the end of the number.
        txtPembayaranCash.SelectionStart = Len(txtPembayaranCash.Text)
    End Sub

    ''' <summary>
    ''' Same rule as the cash box. A negative entry keeps its sign, so -2500 shows as -2,500.
    ''' </summary>
    Private Sub txtSisaFee_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSisaFee.EditValueChanged

        If txtSisaFee.Text = "" Or Not IsNumeric(txtSisaFee.Text) Then
            Exit Sub
        End If
        Dim currency As Long
        currency = CLng(txtSisaFee.Text)
        txtSisaFee.Text = Format(currency, "##,##0")
        txtSisaFee.SelectionStart = Len(txtSisaFee.Text)
    End Sub

    ''' <summary>
    ''' Same rule. The # placeholders drop leading zeros, so 000150 becomes 150. The final 0
    ''' placeholder forces one digit, so 0 stays 0 rather than turning blank.
    ''' </summary>
    Private Sub txtPembayaranBCA_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPembayaranBCA.EditValueChanged
        If txtPembayaranBCA.Text = "" Or Not IsNumeric(txtPembayaranBCA.Text) Then
            Exit Sub
        End If
        Dim currency As Long
        currency = CLng(txtPembayaranBCA.Text)
        txtPembayaranBCA.Text = Format(currency, "##,##0")
        txtPembayaranBCA.SelectionStart = Len(txtPembayaranBCA.Text)

    End Sub

    ''' <summary>
    ''' Same rule. Grouping starts only at the fourth digit, so 999 stays 999 and 1000 becomes
    ''' 1,000.
    ''' </summary>
    Private Sub txtPembayaranBRI_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPembayaranBRI.EditValueChanged
        If txtPembayaranBRI.Text = "" Or Not IsNumeric(txtPembayaranBRI.Text) Then
            Exit Sub
        End If
        Dim currency As Long
        currency = CLng(txtPembayaranBRI.Text)
        txtPembayaranBRI.Text = Format(currency, "##,##0")
        txtPembayaranBRI.SelectionStart = Len(txtPembayaranBRI.Text)

    End Sub

    ''' <summary>
    ''' Same rule. An emptied box stays blank rather than being reset to 0, because blank text exits
    ''' before any conversion.
    ''' </summary>
    Private Sub txtPembayaranFee_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPembayaranFee.EditValueChanged
        If txtPembayaranFee.Text = "" Or Not IsNumeric(txtPembayaranFee.Text) Then
            Exit Sub
        End If
        Dim currency As Long
        currency = CLng(txtPembayaranFee.Text)
        txtPembayaranFee.Text = Format(currency, "##,##0")
        txtPembayaranFee.SelectionStart = Len(txtPembayaranFee.Text)

    End Sub

    ''' <summary>
    ''' The same grouping applies to this field, so a fractional entry such as 2.4 is rounded down
    ''' to 2 by CLng.
    ''' </summary>
    Private Sub txtJumlahPenumpang_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtJumlahPenumpang.EditValueChanged
        If txtJumlahPenumpang.Text = "" Or Not IsNumeric(txtJumlahPenumpang.Text) Then
            Exit Sub
        End If
        Dim currency As Long
        currency = CLng(txtJumlahPenumpang.Text)
        txtJumlahPenumpang.Text = Format(currency, "##,##0")
        txtJumlahPenumpang.SelectionStart = Len(txtJumlahPenumpang.Text)
    End Sub

    ''' <summary>
    ''' Same rule as the handler above. 3.5 rounds to 4 and 2.5 to 2 under CLng's round-half-to-even
    ''' rule.
    ''' </summary>
    Private Sub txtJumlahPenumpangInfant_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtJumlahPenumpangInfant.EditValueChanged

        If txtJumlahPenumpangInfant.Text = "" Or Not IsNumeric(txtJumlahPenumpangInfant.Text) Then
            Exit Sub
        End If
        Dim currency As Long
        currency = CLng(txtJumlahPenumpangInfant.Text)
        txtJumlahPenumpangInfant.Text = Format(currency, "##,##0")
        txtJumlahPenumpangInfant.SelectionStart = Len(txtJumlahPenumpangInfant.Text)

    End Sub

    ''' <summary>
    ''' The four filter values are stored as text in Module1's shared fields before the modal form
    ''' opens. Whatever reads them there therefore sees the selections current at the moment of the
    ''' click. The date editors supply their displayed text, not a DateTime, so the stored format
    ''' follows their display settings. ShowDialog blocks this handler until the dialog closes.
    ''' </summary>
    Private Sub SimpleButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton6.Click
        Module1.StatusFeePiutang = cmbFilterStatusPayment.Text
        Module1.TanggalCetakMulai = dtDateDepartFilter.Text
        Module1.TanggalCetakSelesai = dtDateDepartFilterAkhir.Text
        Module1.NamaAgentCetak = cmbFilterAgent.Text
        frmFilterTanggalBayarFeePiutang.ShowDialog()
    End Sub

    Private Sub GridView1_RowCellStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles GridView1.RowCellStyle

    End Sub

    ''' <summary>
    ''' Runs for each row as the grid styles it, so the tint follows the current display text rather
    ''' than anything stored on the row. Rows matching neither prefix keep the grid's default
    ''' appearance.
    ''' </summary>
    Private Sub GridView1_RowStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles GridView1.RowStyle

        ' Execution continues with the next statement after any error. A failed lookup, for
        ' example on a grid with fewer than six columns, therefore leaves the status text
        ' unmatched and the row uncoloured.
        On Error Resume Next

        Dim WarnaStatusFee As String

        Dim View As GridView = CType(sender, GridView)
        ' Columns(5) is the sixth column by position in the Columns collection, not necessarily
        ' the sixth visible one. Because display text is read, any display formatting on that
        ' column affects the match below.
        WarnaStatusFee = View.GetRowCellDisplayText(e.RowHandle, View.Columns(5))

        ' Only the start of the text is compared. "PIUTANG EDC" is 11 characters and "Settlement"
        ' is 10, so "PIUTANG EDC BCA" and "Settlement 2" both match, while text with leading
        ' spaces does not.
        If Mid(WarnaStatusFee, 1, 11) = "PIUTANG EDC" Then
            e.Appearance.BackColor = Color.FromArgb(255, 204, 51)
            ' BackColor2 is the appearance's second gradient colour. Both statuses share the same
            ' second colour and differ only in BackColor.
            e.Appearance.BackColor2 = Color.FromArgb(&HFFE6E5E5)
        ElseIf Mid(WarnaStatusFee, 1, 10) = "Settlement" Then
            e.Appearance.BackColor = Color.DeepSkyBlue
            e.Appearance.BackColor2 = Color.FromArgb(&HFFE6E5E5)
        End If

    End Sub


    ''' <summary>
    ''' Same grouping rule for this box. Typing 25000 shows 25,000 with the caret after the last
    ''' zero.
    ''' </summary>
    Private Sub txtCargo_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCargo.EditValueChanged

        If txtCargo.Text = "" Or Not IsNumeric(txtCargo.Text) Then
            Exit Sub
        End If
        Dim currency As Long
        currency = CLng(txtCargo.Text)
        txtCargo.Text = Format(currency, "##,##0")
        txtCargo.SelectionStart = Len(txtCargo.Text)

    End Sub

    ''' <summary>
    ''' Opens the default instance of frmHitungUlangCargo modally. ShowDialog returns only after
    ''' that form closes, and its result is not inspected here.
    ''' </summary>
    Private Sub SimpleButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton7.Click
        frmHitungUlangCargo.ShowDialog()

    End Sub

    ''' <summary>
    ''' fixAgent is shown the same way, through its default instance and without checking the dialog
    ''' result.
    ''' </summary>
    Private Sub SimpleButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton8.Click
        fixAgent.ShowDialog()
    End Sub

    Private Sub SimpleButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton9.Click
        frmBalanceAccFee.ShowDialog()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub SimpleButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton10.Click
        frmReprintInvoice.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same rule. Text that is already grouped, such as 1,500, parses back to 1500 and is rewritten
    ''' unchanged.
    ''' </summary>
    Private Sub txtBruto2_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBruto2.EditValueChanged
        If txtBruto2.Text = "" Or Not IsNumeric(txtBruto2.Text) Then
            Exit Sub
        End If
        Dim currency As Long
        currency = CLng(txtBruto2.Text)
        txtBruto2.Text = Format(currency, "##,##0")
        txtBruto2.SelectionStart = Len(txtBruto2.Text)

    End Sub

    ''' <summary>
    ''' Same rule. A decimal entry such as 750.75 is rounded to 751 before grouping.
    ''' </summary>
    Private Sub txtCollectDPCash_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCollectDPCash.EditValueChanged
        If txtCollectDPCash.Text = "" Or Not IsNumeric(txtCollectDPCash.Text) Then
            Exit Sub
        End If
        Dim currency As Long
        currency = CLng(txtCollectDPCash.Text)
        txtCollectDPCash.Text = Format(currency, "##,##0")
        txtCollectDPCash.SelectionStart = Len(txtCollectDPCash.Text)
    End Sub

    Private Sub txtCollectDPBCA_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCollectDPBCA.EditValueChanged
        If txtCollectDPBCA.Text = "" Or Not IsNumeric(txtCollectDPBCA.Text) Then
            Exit Sub
        End If
        Dim currency As Long
        currency = CLng(txtCollectDPBCA.Text)
        txtCollectDPBCA.Text = Format(currency, "##,##0")
        txtCollectDPBCA.SelectionStart = Len(txtCollectDPBCA.Text)
    End Sub

    Private Sub txtCollectDPBRI_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCollectDPBRI.EditValueChanged
        If txtCollectDPBRI.Text = "" Or Not IsNumeric(txtCollectDPBRI.Text) Then
            Exit Sub
        End If
        Dim currency As Long
        currency = CLng(txtCollectDPBRI.Text)
        txtCollectDPBRI.Text = Format(currency, "##,##0")
        txtCollectDPBRI.SelectionStart = Len(txtCollectDPBRI.Text)

    End Sub

    ''' <summary>
    ''' Same rule for this box. Formatting is purely visual, and the box's text is the only place
    ''' the rounded number is kept.
    ''' </summary>
    Private Sub txtCollectDPTotal_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCollectDPTotal.EditValueChanged
        If txtCollectDPTotal.Text = "" Or Not IsNumeric(txtCollectDPTotal.Text) Then
            Exit Sub
        End If
        Dim currency As Long
        currency = CLng(txtCollectDPTotal.Text)
        txtCollectDPTotal.Text = Format(currency, "##,##0")
        txtCollectDPTotal.SelectionStart = Len(txtCollectDPTotal.Text)
    End Sub

    ''' <summary>
    ''' Same rule. A value typed with a leading plus sign, such as +800, passes IsNumeric and is
    ''' shown as 800.
    ''' </summary>
    Private Sub txtCollectCash_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCollectCash.EditValueChanged
        If txtCollectCash.Text = "" Or Not IsNumeric(txtCollectCash.Text) Then
            Exit Sub
        End If
        Dim currency As Long
        currency = CLng(txtCollectCash.Text)
        txtCollectCash.Text = Format(currency, "##,##0")
        txtCollectCash.SelectionStart = Len(txtCollectCash.Text)

    End Sub

    Private Sub txtCollectBCA_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCollectBCA.EditValueChanged
        If txtCollectBCA.Text = "" Or Not IsNumeric(txtCollectBCA.Text) Then
            Exit Sub
        End If
        Dim currency As Long
        currency = CLng(txtCollectBCA.Text)
        txtCollectBCA.Text = Format(currency, "##,##0")
        txtCollectBCA.SelectionStart = Len(txtCollectBCA.Text)
    End Sub

    Private Sub txtCollectBRI_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCollectBRI.EditValueChanged
        If txtCollectBRI.Text = "" Or Not IsNumeric(txtCollectBRI.Text) Then
            Exit Sub
        End If
        Dim currency As Long
        currency = CLng(txtCollectBRI.Text)
        txtCollectBRI.Text = Format(currency, "##,##0")
        txtCollectBRI.SelectionStart = Len(txtCollectBRI.Text)

    End Sub

    ''' <summary>
    ''' Same rule. Text with a trailing letter fails IsNumeric and is kept exactly as typed until it
    ''' becomes numeric again.
    ''' </summary>
    Private Sub txtCollectTotal_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCollectTotal.EditValueChanged
        If txtCollectTotal.Text = "" Or Not IsNumeric(txtCollectTotal.Text) Then
            Exit Sub
        End If
        Dim currency As Long
        currency = CLng(txtCollectTotal.Text)
        txtCollectTotal.Text = Format(currency, "##,##0")
        txtCollectTotal.SelectionStart = Len(txtCollectTotal.Text)
    End Sub

    ''' <summary>
    ''' Same rule. Every edit is handled, so each keystroke re-groups the whole number: typing 1, 2,
    ''' 3, 4 ends as 1,234.
    ''' </summary>
    Private Sub txtInvoiceCash_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtInvoiceCash.EditValueChanged
        If txtInvoiceCash.Text = "" Or Not IsNumeric(txtInvoiceCash.Text) Then
            Exit Sub
        End If
        Dim currency As Long
        currency = CLng(txtInvoiceCash.Text)
        txtInvoiceCash.Text = Format(currency, "##,##0")
        txtInvoiceCash.SelectionStart = Len(txtInvoiceCash.Text)
    End Sub

    Private Sub txtInvoiceBCA_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtInvoiceBCA.EditValueChanged
        If txtInvoiceBCA.Text = "" Or Not IsNumeric(txtInvoiceBCA.Text) Then
            Exit Sub
        End If
        Dim currency As Long
        currency = CLng(txtInvoiceBCA.Text)
        txtInvoiceBCA.Text = Format(currency, "##,##0")
        txtInvoiceBCA.SelectionStart = Len(txtInvoiceBCA.Text)
    End Sub

    Private Sub txtInvoiceBRI_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtInvoiceBRI.EditValueChanged
        If txtInvoiceBRI.Text = "" Or Not IsNumeric(txtInvoiceBRI.Text) Then
            Exit Sub
        End If
        Dim currency As Long
        currency = CLng(txtInvoiceBRI.Text)
        txtInvoiceBRI.Text = Format(currency, "##,##0")
        txtInvoiceBRI.SelectionStart = Len(txtInvoiceBRI.Text)
    End Sub

    ''' <summary>
    ''' Same rule. A value near the Long limit still groups normally, but one past it makes CLng
    ''' throw.
    ''' </summary>
    Private Sub txtInvoiceTotal_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtInvoiceTotal.EditValueChanged
        If txtInvoiceTotal.Text = "" Or Not IsNumeric(txtInvoiceTotal.Text) Then
            Exit Sub
        End If
        Dim currency As Long
        currency = CLng(txtInvoiceTotal.Text)
        txtInvoiceTotal.Text = Format(currency, "##,##0")
        txtInvoiceTotal.SelectionStart = Len(txtInvoiceTotal.Text)
    End Sub

    ''' <summary>
    ''' Same rule. Spaces around the number pass IsNumeric, so " 500 " is rewritten as 500.
    ''' </summary>
    Private Sub txtPaidbySaldo_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPaidbySaldo.EditValueChanged
        If txtPaidbySaldo.Text = "" Or Not IsNumeric(txtPaidbySaldo.Text) Then
            Exit Sub
        End If
        Dim currency As Long
        currency = CLng(txtPaidbySaldo.Text)
        txtPaidbySaldo.Text = Format(currency, "##,##0")
        txtPaidbySaldo.SelectionStart = Len(txtPaidbySaldo.Text)
    End Sub

    ''' <summary>
    ''' Same rule. 10000000 is shown as 10,000,000, three groups after the leading digits.
    ''' </summary>
    Private Sub txtTotalBerjalanCash_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotalBerjalanCash.EditValueChanged
        If txtTotalBerjalanCash.Text = "" Or Not IsNumeric(txtTotalBerjalanCash.Text) Then
            Exit Sub
        End If
        Dim currency As Long
        currency = CLng(txtTotalBerjalanCash.Text)
        txtTotalBerjalanCash.Text = Format(currency, "##,##0")
        txtTotalBerjalanCash.SelectionStart = Len(txtTotalBerjalanCash.Text)
    End Sub

    Private Sub txtTotalBerjalanBCA_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotalBerjalanBCA.EditValueChanged
        If txtTotalBerjalanBCA.Text = "" Or Not IsNumeric(txtTotalBerjalanBCA.Text) Then
            Exit Sub
        End If
        Dim currency As Long
        currency = CLng(txtTotalBerjalanBCA.Text)
        txtTotalBerjalanBCA.Text = Format(currency, "##,##0")
        txtTotalBerjalanBCA.SelectionStart = Len(txtTotalBerjalanBCA.Text)

    End Sub

    Private Sub txtTotalBerjalanBRI_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotalBerjalanBRI.EditValueChanged
        If txtTotalBerjalanBRI.Text = "" Or Not IsNumeric(txtTotalBerjalanBRI.Text) Then
            Exit Sub
        End If
        Dim currency As Long
        currency = CLng(txtTotalBerjalanBRI.Text)
        txtTotalBerjalanBRI.Text = Format(currency, "##,##0")
        txtTotalBerjalanBRI.SelectionStart = Len(txtTotalBerjalanBRI.Text)
    End Sub

    ''' <summary>
    ''' Same rule. Like its sibling boxes, it rounds any fraction, so 99.5 becomes 100 and 98.5
    ''' becomes 98.
    ''' </summary>
    Private Sub txtTotalBerjalanTotal_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotalBerjalanTotal.EditValueChanged
        If txtTotalBerjalanTotal.Text = "" Or Not IsNumeric(txtTotalBerjalanTotal.Text) Then
            Exit Sub
        End If
        Dim currency As Long
        currency = CLng(txtTotalBerjalanTotal.Text)
        txtTotalBerjalanTotal.Text = Format(currency, "##,##0")
        txtTotalBerjalanTotal.SelectionStart = Len(txtTotalBerjalanTotal.Text)

    End Sub

    ''' <summary>
    ''' Opens frmBayarFeegabung modally through its default instance. This handler waits until that
    ''' form closes.
    ''' </summary>
    Private Sub btnBayarFeeGabung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBayarFeeGabung.Click
        frmBayarFeegabung.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same rule. 0.4 rounds to 0 and is shown as 0 because of the final forced digit.
    ''' </summary>
    Private Sub txtFeeCash_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFeeCash.EditValueChanged
        If txtFeeCash.Text = "" Or Not IsNumeric(txtFeeCash.Text) Then
            Exit Sub
        End If
        Dim currency As Long
        currency = CLng(txtFeeCash.Text)
        txtFeeCash.Text = Format(currency, "##,##0")
        txtFeeCash.SelectionStart = Len(txtFeeCash.Text)
    End Sub

    Private Sub txtFeeBCA_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFeeBCA.EditValueChanged
        If txtFeeBCA.Text = "" Or Not IsNumeric(txtFeeBCA.Text) Then
            Exit Sub
        End If
        Dim currency As Long
        currency = CLng(txtFeeBCA.Text)
        txtFeeBCA.Text = Format(currency, "##,##0")
        txtFeeBCA.SelectionStart = Len(txtFeeBCA.Text)

    End Sub

    Private Sub txtFeeBRI_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFeeBRI.EditValueChanged
        If txtFeeBRI.Text = "" Or Not IsNumeric(txtFeeBRI.Text) Then
            Exit Sub
        End If
        Dim currency As Long
        currency = CLng(txtFeeBRI.Text)
        txtFeeBRI.Text = Format(currency, "##,##0")
        txtFeeBRI.SelectionStart = Len(txtFeeBRI.Text)
    End Sub

    ''' <summary>
    ''' Same rule. A negative total such as -12345 is shown as -12,345.
    ''' </summary>
    Private Sub txtFeeOutTotal_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFeeOutTotal.EditValueChanged
        If txtFeeOutTotal.Text = "" Or Not IsNumeric(txtFeeOutTotal.Text) Then
            Exit Sub
        End If
        Dim currency As Long
        currency = CLng(txtFeeOutTotal.Text)
        txtFeeOutTotal.Text = Format(currency, "##,##0")
        txtFeeOutTotal.SelectionStart = Len(txtFeeOutTotal.Text)
    End Sub

    Private Sub PictureEdit1_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureEdit1.EditValueChanged

    End Sub

    ''' <summary>
    ''' Double-clicking the picture opens frmMonitoringAcc modally through its default instance.
    ''' </summary>
    Private Sub PictureEdit1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureEdit1.DoubleClick
        frmMonitoringAcc.ShowDialog()
    End Sub
End Class
