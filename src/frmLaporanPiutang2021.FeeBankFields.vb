Partial Public Class frmLaporanPiutang2021
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Rewrites the typed amount as a whole number with thousands separators, e.g. 1234567 becomes
    ''' "1,234,567" and -1500 becomes "-1,500". The separator follows the current culture.
    ''' </summary>
    Private Sub txtPembayaranFeeBerjalanBCA_EditValueChanged(sender As Object, e As EventArgs) Handles txtPembayaranFeeBerjalanBCA.EditValueChanged

        ' Empty or non-numeric text is left exactly as typed. IsNumeric accepts text that already
        ' contains group separators, so the formatted value written back can be parsed again.
        If txtPembayaranFeeBerjalanBCA.Text = "" Or IsNumeric(txtPembayaranFeeBerjalanBCA.Text) = False Then
            ' Because Or evaluates both sides, IsNumeric still runs on empty text; either test
            ' being true skips formatting and leaves the caret where the user put it.
            Exit Sub
        End If

        ' CLng rounds a fraction to the nearest even whole number, so "12.5" becomes 12 and "13.5"
        ' becomes 14.
        Dim pValue As Long = CLng(txtPembayaranFeeBerjalanBCA.Text)
        ' Assigning Text raises EditValueChanged again. That second pass sees the already
        ' formatted string and formats it to the same text.
        txtPembayaranFeeBerjalanBCA.Text = Format(pValue, "##,##0")
        ' Places the caret after the last character so the next digit typed lands at the end of
        ' the number.
        txtPembayaranFeeBerjalanBCA.SelectionStart = Len(txtPembayaranFeeBerjalanBCA.Text)

    End Sub

    ''' <summary>
    ''' Follows the same steps as txtPembayaranFeeBerjalanBCA_EditValueChanged, but only on its own
    ''' editor. No handler here reads or sums another field, so each box is formatted independently
    ''' of the others.
    ''' </summary>
    Private Sub txtPembayaranFeeTotalBCA_EditValueChanged(sender As Object, e As EventArgs) Handles txtPembayaranFeeTotalBCA.EditValueChanged
        ' Text such as "abc" or "12a" fails IsNumeric and stays unformatted until it becomes
        ' numeric again.
        If txtPembayaranFeeTotalBCA.Text = "" Or IsNumeric(txtPembayaranFeeTotalBCA.Text) = False Then
            Exit Sub
        End If

        ' IsNumeric accepts digit strings longer than a Long can hold, such as twenty nines, and
        ' CLng then throws OverflowException out of this handler.
        Dim pValue As Long = CLng(txtPembayaranFeeTotalBCA.Text)
        ' "##,##0" keeps at least one digit, so zero shows as "0". "12,345.5" is accepted, rounds
        ' to the even 12346 and is shown as "12,346".
        txtPembayaranFeeTotalBCA.Text = Format(pValue, "##,##0")
        ' Len counts the separators too, so "1,234" puts the caret at position 5, after the final
        ' digit.
        txtPembayaranFeeTotalBCA.SelectionStart = Len(txtPembayaranFeeTotalBCA.Text)
    End Sub

    ''' <summary>
    ''' Same formatting applied to the BRI last-month payment field. Any fraction typed here is
    ''' dropped on the first pass, so the box never holds decimals.
    ''' </summary>
    Private Sub txtPembayaranFeeLaluBRI_EditValueChanged(sender As Object, e As EventArgs) Handles txtPembayaranFeeLaluBRI.EditValueChanged
        If txtPembayaranFeeLaluBRI.Text = "" Or IsNumeric(txtPembayaranFeeLaluBRI.Text) = False Then
            Exit Sub
        End If

        ' The value is kept only long enough to reformat the text. Code reading this field later
        ' gets the grouped string, not pValue.
        Dim pValue As Long = CLng(txtPembayaranFeeLaluBRI.Text)
        txtPembayaranFeeLaluBRI.Text = Format(pValue, "##,##0")
        txtPembayaranFeeLaluBRI.SelectionStart = Len(txtPembayaranFeeLaluBRI.Text)
    End Sub

    ''' <summary>
    ''' Same formatting for the BRI earlier-period payment field, with identical handling of empty,
    ''' non-numeric and oversized input.
    ''' </summary>
    Private Sub txtPembayaranFeeSebelumBRI_EditValueChanged(sender As Object, e As EventArgs) Handles txtPembayaranFeeSebelumBRI.EditValueChanged
        If txtPembayaranFeeSebelumBRI.Text = "" Or IsNumeric(txtPembayaranFeeSebelumBRI.Text) = False Then
            Exit Sub
        End If

        Dim pValue As Long = CLng(txtPembayaranFeeSebelumBRI.Text)
        txtPembayaranFeeSebelumBRI.Text = Format(pValue, "##,##0")
        txtPembayaranFeeSebelumBRI.SelectionStart = Len(txtPembayaranFeeSebelumBRI.Text)
    End Sub

    ''' <summary>
    ''' Same formatting for the BRI running-period payment field.
    ''' </summary>
    Private Sub txtPembayaranFeeBerjalanBRI_EditValueChanged(sender As Object, e As EventArgs) Handles txtPembayaranFeeBerjalanBRI.EditValueChanged
        If txtPembayaranFeeBerjalanBRI.Text = "" Or IsNumeric(txtPembayaranFeeBerjalanBRI.Text) = False Then
            Exit Sub
        End If

        Dim pValue As Long = CLng(txtPembayaranFeeBerjalanBRI.Text)
        txtPembayaranFeeBerjalanBRI.Text = Format(pValue, "##,##0")
        txtPembayaranFeeBerjalanBRI.SelectionStart = Len(txtPembayaranFeeBerjalanBRI.Text)
    End Sub

    ''' <summary>
    ''' Same formatting for the BRI total payment field. No total is computed here, only the display
    ''' of whatever value reaches the box.
    ''' </summary>
    Private Sub txtPembayaranFeeTotalBRI_EditValueChanged(sender As Object, e As EventArgs) Handles txtPembayaranFeeTotalBRI.EditValueChanged
        If txtPembayaranFeeTotalBRI.Text = "" Or IsNumeric(txtPembayaranFeeTotalBRI.Text) = False Then
            Exit Sub
        End If

        Dim pValue As Long = CLng(txtPembayaranFeeTotalBRI.Text)
        txtPembayaranFeeTotalBRI.Text = Format(pValue, "##,##0")
        txtPembayaranFeeTotalBRI.SelectionStart = Len(txtPembayaranFeeTotalBRI.Text)
    End Sub

    ''' <summary>
    ''' The four total fee fields below use the same steps, so a value set from code, not only one
    ''' typed by the user, is also rounded and grouped.
    ''' </summary>
    Private Sub txtTotalBulanLaluFee_EditValueChanged(sender As Object, e As EventArgs) Handles txtTotalBulanLaluFee.EditValueChanged
        If txtTotalBulanLaluFee.Text = "" Or IsNumeric(txtTotalBulanLaluFee.Text) = False Then
            Exit Sub
        End If

        Dim pValue As Long = CLng(txtTotalBulanLaluFee.Text)
        txtTotalBulanLaluFee.Text = Format(pValue, "##,##0")
        txtTotalBulanLaluFee.SelectionStart = Len(txtTotalBulanLaluFee.Text)
    End Sub

    ''' <summary>
    ''' Same formatting for the earlier-months total fee field.
    ''' </summary>
    Private Sub txtTotalBulanSebelumFee_EditValueChanged(sender As Object, e As EventArgs) Handles txtTotalBulanSebelumFee.EditValueChanged
        If txtTotalBulanSebelumFee.Text = "" Or IsNumeric(txtTotalBulanSebelumFee.Text) = False Then
            Exit Sub
        End If

        Dim pValue As Long = CLng(txtTotalBulanSebelumFee.Text)
        txtTotalBulanSebelumFee.Text = Format(pValue, "##,##0")
        txtTotalBulanSebelumFee.SelectionStart = Len(txtTotalBulanSebelumFee.Text)
    End Sub

    ''' <summary>
    ''' Same formatting for the running-month total fee field.
    ''' </summary>
    Private Sub txtTotalBulanBerjalanFee_EditValueChanged(sender As Object, e As EventArgs) Handles txtTotalBulanBerjalanFee.EditValueChanged
        If txtTotalBulanBerjalanFee.Text = "" Or IsNumeric(txtTotalBulanBerjalanFee.Text) = False Then
            Exit Sub
        End If

        Dim pValue As Long = CLng(txtTotalBulanBerjalanFee.Text)
        txtTotalBulanBerjalanFee.Text = Format(pValue, "##,##0")
        txtTotalBulanBerjalanFee.SelectionStart = Len(txtTotalBulanBerjalanFee.Text)
    End Sub

    ''' <summary>
    ''' Same formatting for the grand total fee field. A negative grand total is kept with its sign,
    ''' e.g. -2500 shows as "-2,500".
    ''' </summary>
    Private Sub txtTotalGrandTotalFee_EditValueChanged(sender As Object, e As EventArgs) Handles txtTotalGrandTotalFee.EditValueChanged
        If txtTotalGrandTotalFee.Text = "" Or IsNumeric(txtTotalGrandTotalFee.Text) = False Then
            Exit Sub
        End If

        Dim pValue As Long = CLng(txtTotalGrandTotalFee.Text)
        txtTotalGrandTotalFee.Text = Format(pValue, "##,##0")
        txtTotalGrandTotalFee.SelectionStart = Len(txtTotalGrandTotalFee.Text)
    End Sub

End Class
