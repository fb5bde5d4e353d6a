' Keeps the money input boxes on this form showing whole numbers with digit grouping as their
' values change. Each handler works only on its own control: it skips empty or non-numeric text,
' converts the text to a Long, writes it back through Format with "##,##0", then moves the caret
' to the end. The handlers share no state. Writing Text changes the value again, so a handler can
' run a second time on its own output, and that output must still pass IsNumeric.
Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms
Imports System.Data.OleDb
Partial Public Class frmLaporanKeuangan
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' For input "1234567" the box becomes "1,234,567" where the current culture groups digits with
    ''' commas, because the comma in the pattern is replaced by the culture's group separator.
    ''' </summary>
    Private Sub txtSaldoBCA_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtSaldoBCA.EditValueChanged
        ' Or evaluates both sides, so IsNumeric also runs on empty text. Blank or half-typed text
        ' such as "-" is left untouched, so the user can keep typing.
        If txtSaldoBCA.Text = "" Or Not IsNumeric(txtSaldoBCA.Text) Then Exit Sub
        ' The implicit conversion rounds away any fraction, so "12.6" is written back as "13".
        ' Numeric text beyond the Long range raises an OverflowException out of the handler.
        Dim str_edit As Long = txtSaldoBCA.Text
        ' Text that is already grouped, such as "1,234", converts back to 1234 under a
        ' comma-grouping culture, so formatting the handler's own output gives the same string.
        txtSaldoBCA.Text = Format(str_edit, "##,##0")
        ' Replacing the text moves the caret, so it is placed after the last character to let
        ' digits keep being added at the end.
        txtSaldoBCA.SelectionStart = Len(txtSaldoBCA.Text)
    End Sub

    Private Sub txtSaldoBRI_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtSaldoBRI.EditValueChanged
        If txtSaldoBRI.Text = "" Or Not IsNumeric(txtSaldoBRI.Text) Then Exit Sub
        Dim str_edit As Long = txtSaldoBRI.Text
        txtSaldoBRI.Text = Format(str_edit, "##,##0")
        txtSaldoBRI.SelectionStart = Len(txtSaldoBRI.Text)
    End Sub

    Private Sub txtSaldoCash_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtSaldoCash.EditValueChanged
        If txtSaldoCash.Text = "" Or Not IsNumeric(txtSaldoCash.Text) Then Exit Sub
        Dim str_edit As Long = txtSaldoCash.Text
        txtSaldoCash.Text = Format(str_edit, "##,##0")
        txtSaldoCash.SelectionStart = Len(txtSaldoCash.Text)
    End Sub

    ''' <summary>
    ''' Anything written to the total box is reformatted by the same rule, and a negative value
    ''' keeps its sign, so -5000 becomes "-5,000".
    ''' </summary>
    Private Sub txtTotalSaldo_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtTotalSaldo.EditValueChanged
        If txtTotalSaldo.Text = "" Or Not IsNumeric(txtTotalSaldo.Text) Then Exit Sub
        Dim str_edit As Long = txtTotalSaldo.Text
        txtTotalSaldo.Text = Format(str_edit, "##,##0")
        txtTotalSaldo.SelectionStart = Len(txtTotalSaldo.Text)
    End Sub

    Private Sub txt3BulanSebelumBCA_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txt3BulanSebelumBCA.EditValueChanged
        If txt3BulanSebelumBCA.Text = "" Or Not IsNumeric(txt3BulanSebelumBCA.Text) Then Exit Sub
        Dim str_edit As Long = txt3BulanSebelumBCA.Text
        txt3BulanSebelumBCA.Text = Format(str_edit, "##,##0")
        txt3BulanSebelumBCA.SelectionStart = Len(txt3BulanSebelumBCA.Text)
    End Sub

    Private Sub txt3BulanSebelumBRI_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txt3BulanSebelumBRI.EditValueChanged
        If txt3BulanSebelumBRI.Text = "" Or Not IsNumeric(txt3BulanSebelumBRI.Text) Then Exit Sub
        Dim str_edit As Long = txt3BulanSebelumBRI.Text
        txt3BulanSebelumBRI.Text = Format(str_edit, "##,##0")
        txt3BulanSebelumBRI.SelectionStart = Len(txt3BulanSebelumBRI.Text)
    End Sub

    Private Sub txt3BulanSebelumCash_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txt3BulanSebelumCash.EditValueChanged
        If txt3BulanSebelumCash.Text = "" Or Not IsNumeric(txt3BulanSebelumCash.Text) Then Exit Sub
        Dim str_edit As Long = txt3BulanSebelumCash.Text
        txt3BulanSebelumCash.Text = Format(str_edit, "##,##0")
        txt3BulanSebelumCash.SelectionStart = Len(txt3BulanSebelumCash.Text)
    End Sub

    ''' <summary>
    ''' Zero stays visible as "0" because the last placeholder in the pattern is 0 rather than #.
    ''' </summary>
    Private Sub txt3BulanSebelumTotal_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txt3BulanSebelumTotal.EditValueChanged
        If txt3BulanSebelumTotal.Text = "" Or Not IsNumeric(txt3BulanSebelumTotal.Text) Then Exit Sub
        Dim str_edit As Long = txt3BulanSebelumTotal.Text
        txt3BulanSebelumTotal.Text = Format(str_edit, "##,##0")
        txt3BulanSebelumTotal.SelectionStart = Len(txt3BulanSebelumTotal.Text)
    End Sub

    Private Sub txtBulanSebelumnyaBCA_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtBulanSebelumnyaBCA.EditValueChanged
        If txtBulanSebelumnyaBCA.Text = "" Or Not IsNumeric(txtBulanSebelumnyaBCA.Text) Then Exit Sub
        Dim str_edit As Long = txtBulanSebelumnyaBCA.Text
        txtBulanSebelumnyaBCA.Text = Format(str_edit, "##,##0")
        txtBulanSebelumnyaBCA.SelectionStart = Len(txtBulanSebelumnyaBCA.Text)
    End Sub

    Private Sub txtBulanSebelumnyaBRI_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtBulanSebelumnyaBRI.EditValueChanged
        If txtBulanSebelumnyaBRI.Text = "" Or Not IsNumeric(txtBulanSebelumnyaBRI.Text) Then Exit Sub
        Dim str_edit As Long = txtBulanSebelumnyaBRI.Text
        txtBulanSebelumnyaBRI.Text = Format(str_edit, "##,##0")
        txtBulanSebelumnyaBRI.SelectionStart = Len(txtBulanSebelumnyaBRI.Text)
    End Sub

    Private Sub txtBulanSebelumnyaCash_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtBulanSebelumnyaCash.EditValueChanged
        If txtBulanSebelumnyaCash.Text = "" Or Not IsNumeric(txtBulanSebelumnyaCash.Text) Then Exit Sub
        Dim str_edit As Long = txtBulanSebelumnyaCash.Text
        txtBulanSebelumnyaCash.Text = Format(str_edit, "##,##0")
        txtBulanSebelumnyaCash.SelectionStart = Len(txtBulanSebelumnyaCash.Text)
    End Sub

    ''' <summary>
    ''' Leading zeros typed in, as in "007", disappear once the value is written back as "7".
    ''' </summary>
    Private Sub txtBulanSebelumnyaTotal_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtBulanSebelumnyaTotal.EditValueChanged
        If txtBulanSebelumnyaTotal.Text = "" Or Not IsNumeric(txtBulanSebelumnyaTotal.Text) Then Exit Sub
        Dim str_edit As Long = txtBulanSebelumnyaTotal.Text
        txtBulanSebelumnyaTotal.Text = Format(str_edit, "##,##0")
        txtBulanSebelumnyaTotal.SelectionStart = Len(txtBulanSebelumnyaTotal.Text)
    End Sub

    ''' <summary>
    ''' Text containing letters, such as "12a", fails IsNumeric and is left exactly as typed.
    ''' </summary>
    Private Sub TotalPiutangBCA_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles TotalPiutangBCA.EditValueChanged
        If TotalPiutangBCA.Text = "" Or Not IsNumeric(TotalPiutangBCA.Text) Then Exit Sub
        Dim str_edit As Long = TotalPiutangBCA.Text
        TotalPiutangBCA.Text = Format(str_edit, "##,##0")
        TotalPiutangBCA.SelectionStart = Len(TotalPiutangBCA.Text)
    End Sub

    Private Sub TotalPiutangBRI_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles TotalPiutangBRI.EditValueChanged
        If TotalPiutangBRI.Text = "" Or Not IsNumeric(TotalPiutangBRI.Text) Then Exit Sub
        Dim str_edit As Long = TotalPiutangBRI.Text
        TotalPiutangBRI.Text = Format(str_edit, "##,##0")
        TotalPiutangBRI.SelectionStart = Len(TotalPiutangBRI.Text)
    End Sub

    ''' <summary>
    ''' Only this control's own text is read and changed, so editing one box never reformats
    ''' another.
    ''' </summary>
    Private Sub TotalPiutangCash_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles TotalPiutangCash.EditValueChanged
        If TotalPiutangCash.Text = "" Or Not IsNumeric(TotalPiutangCash.Text) Then Exit Sub
        Dim str_edit As Long = TotalPiutangCash.Text
        TotalPiutangCash.Text = Format(str_edit, "##,##0")
        TotalPiutangCash.SelectionStart = Len(TotalPiutangCash.Text)
    End Sub
End Class
