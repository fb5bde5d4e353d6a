' Drives the collector-income grid's interactions. Double-clicking the grid stores the focused
' row's fifth-column value in xTicketNumber, then titles and opens frmKonfirmKolektor modally, so
' that value is set before the dialog shows. Two buttons open the reprint and balance dialogs
' modally. RowStyle colours each row from its display text: a sixth column starting with "PIUTANG
' EDC" gets an amber-to-grey gradient, and one starting with "Settlement" gets sky blue. An
' invoice number containing "BL" is checked last, so its pink overrides either colour, and On
' Error Resume Next skips any failure while styling.
Partial Public Class frmPendapatanKolektor2021
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub GridData_DoubleClick(sender As Object, e As EventArgs) Handles GridData.DoubleClick
        xTicketNumber = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(4))
        frmKonfirmKolektor.Text = "Pendapatan Kolektor"
        frmKonfirmKolektor.ShowDialog()
    End Sub

    Private Sub SimpleButton10_Click(sender As Object, e As EventArgs) Handles SimpleButton10.Click
        frmReprintInvoice.ShowDialog()
    End Sub

    Private Sub SimpleButton9_Click(sender As Object, e As EventArgs) Handles SimpleButton9.Click
        frmBalanceAccFee.ShowDialog()
    End Sub

    Private Sub GridView1_RowStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles GridView1.RowStyle
        On Error Resume Next
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        Dim category As String = view.GetRowCellDisplayText(e.RowHandle, view.Columns(5))
        Dim InvoiceNo As String = ""

        InvoiceNo = view.GetRowCellDisplayText(e.RowHandle, view.Columns(4))

        If Mid(category, 1, 11) = "PIUTANG EDC" Then
            e.Appearance.BackColor = Color.FromArgb(255, 204, 51)
            e.Appearance.BackColor2 = Color.FromArgb(230, 229, 229)
        ElseIf Mid(category, 1, 10) = "Settlement" Then
            e.Appearance.BackColor = Color.DeepSkyBlue
            e.Appearance.BackColor2 = Color.FromArgb(230, 229, 229)
        End If

        If InvoiceNo.Contains("BL") Then
            e.Appearance.BackColor = Color.FromArgb(255, 153, 255)
            e.Appearance.BackColor2 = Color.FromArgb(255, 153, 255)
        End If
    End Sub

    Private Sub GridData_Click(sender As Object, e As EventArgs) Handles GridData.Click

    End Sub
End Class
