Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Tile
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.BandedGrid.ViewInfo
Imports DevExpress.XtraGrid.Columns
Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms
Partial Public Class frmPendapatan
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Reads money totals from sysoffice_pendapatan for a departure-date range and a set of
    ''' departure times, writes each sum into its own text box, then adds the cash, BCA and BRI
    ''' boxes into a total box. Each sum is a separate query on the shared ObjKoneksiMySQL
    ''' connection: it is opened before reading and closed in Finally, so it must be closed whenever
    ''' a block starts. The filters come from the two date pickers and the Result string, which is
    ''' spliced into an IN list; only the fee sums also apply the agent and payment-status combos.
    ''' The other handlers toggle the date controls with CKAll, open a confirmation dialog for the
    ''' double-clicked grid row, and regroup digits in the total boxes.
    ''' </summary>
    Public Sub HitungTotalanFee()
        Try
            ' The fee total is built from three queries, one per channel column: FeePaidRp here,
            ' then FeePaidBCA and FeePaidBRI. An aggregate without GROUP BY returns one row, and
            ' IFNULL turns a sum over no matching rows into 0.
            sSql = "select IFNULL(sum(FeePaidRp),0) as 'Jum' from sysoffice_pendapatan where depart_date between @TglAwal and @TglAkhir "
            ' Result is concatenated into the SQL text rather than bound, so it must already be a
            ' comma-separated list of values that is valid inside IN (...). An empty Result gives
            ' "in ()", which MySQL rejects; the error is shown by the Catch and the box keeps its
            ' previous text.
            sSql = sSql & " and depart_time in (" & Result & ")"

            ' An empty or "-" agent selection adds no condition. Any other text becomes a prefix
            ' match through the "%" appended to @Agent below.
            If cmbFilterAgent.Text <> "" And cmbFilterAgent.Text <> "-" Then
                sSql = sSql & " and agent like @Agent"
            End If

            ' "Piutang" keeps only rows with a positive nominal_account and "Fee" keeps only rows
            ' with a positive nominal_fee. Any other status text adds no condition.
            If cmbFilterStatusPayment.Text <> "" And cmbFilterStatusPayment.Text <> "-" Then
                If cmbFilterStatusPayment.Text = "Piutang" Then
                    sSql = sSql & " and nominal_account > 0"
                ElseIf cmbFilterStatusPayment.Text = "Fee" Then
                    sSql = sSql & " and nominal_fee > 0"
                End If
            End If

            Dim scmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            ' The pickers are bound by their display Text, so the server must read that string as
            ' a date. BETWEEN includes both the start and the end date.
            scmd.Parameters.AddWithValue("@TglAwal", dtDateDepartFilter.Text)
            scmd.Parameters.AddWithValue("@TglAkhir", dtDateDepartFilterAkhir.Text)
            ' @Agent is bound even when the agent clause was not appended, and its value only
            ' matters when it was. For example, "PT" becomes "PT%", which matches every agent
            ' whose name starts with PT.
            scmd.Parameters.AddWithValue("@Agent", cmbFilterAgent.Text & "%")
            ' Calling Open on a connection that is already open throws. That exception lands in
            ' this block's Catch, so the box keeps its old value.
            ObjKoneksiMySQL.Open()

            Dim sdr As MySqlDataReader
            sdr = scmd.ExecuteReader

            If sdr.Read Then
                ' The numeric sum is converted implicitly to text for the box. The Else branch
                ' sets "0" when no row is read.
                txtFeeCash.Text = sdr!Jum
            Else
                txtFeeCash.Text = "0"
            End If
            sdr.Close()
        Catch ex As Exception
            ' The error is shown and swallowed, so the next channel query still runs and this box
            ' keeps whatever it held before.
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' Same filters as the cash query above, summing FeePaidBCA.
            sSql = "select IFNULL(sum(FeePaidBCA),0) as 'Jum' from sysoffice_pendapatan where depart_date between @TglAwal and @TglAkhir "
            sSql = sSql & " and depart_time in (" & Result & ")"

            If cmbFilterAgent.Text <> "" And cmbFilterAgent.Text <> "-" Then
                sSql = sSql & " and agent like @Agent"
            End If

            If cmbFilterStatusPayment.Text <> "" And cmbFilterStatusPayment.Text <> "-" Then
                If cmbFilterStatusPayment.Text = "Piutang" Then
                    sSql = sSql & " and nominal_account > 0"
                ElseIf cmbFilterStatusPayment.Text = "Fee" Then
                    sSql = sSql & " and nominal_fee > 0"
                End If
            End If

            Dim scmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            scmd.Parameters.AddWithValue("@TglAwal", dtDateDepartFilter.Text)
            scmd.Parameters.AddWithValue("@TglAkhir", dtDateDepartFilterAkhir.Text)
            scmd.Parameters.AddWithValue("@Agent", cmbFilterAgent.Text & "%")
            ObjKoneksiMySQL.Open()

            Dim sdr As MySqlDataReader
            sdr = scmd.ExecuteReader

            If sdr.Read Then
                txtFeeBCA.Text = sdr!Jum
            Else
                txtFeeBCA.Text = "0"
            End If
            sdr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' Same filters again, summing FeePaidBRI.
            sSql = "select IFNULL(sum(FeePaidBRI),0) as 'Jum' from sysoffice_pendapatan where depart_date between @TglAwal and @TglAkhir "
            sSql = sSql & " and depart_time in (" & Result & ")"

            If cmbFilterAgent.Text <> "" And cmbFilterAgent.Text <> "-" Then
                sSql = sSql & " and agent like @Agent"
            End If

            If cmbFilterStatusPayment.Text <> "" And cmbFilterStatusPayment.Text <> "-" Then
                If cmbFilterStatusPayment.Text = "Piutang" Then
                    sSql = sSql & " and nominal_account > 0"
                ElseIf cmbFilterStatusPayment.Text = "Fee" Then
                    sSql = sSql & " and nominal_fee > 0"
                End If
            End If

            Dim scmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            scmd.Parameters.AddWithValue("@TglAwal", dtDateDepartFilter.Text)
            scmd.Parameters.AddWithValue("@TglAkhir", dtDateDepartFilterAkhir.Text)
            scmd.Parameters.AddWithValue("@Agent", cmbFilterAgent.Text & "%")
            ObjKoneksiMySQL.Open()

            Dim sdr As MySqlDataReader
            sdr = scmd.ExecuteReader

            If sdr.Read Then
                txtFeeBRI.Text = sdr!Jum
            Else
                txtFeeBRI.Text = "0"
            End If
            sdr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        ' The total re-parses the three boxes with CDbl: 150000 + 250000 + 0 gives 400000. This
        ' line is outside every Try, so non-numeric text in any of the boxes raises the exception
        ' to the caller.
        txtFeeOutTotal.Text = CDbl(txtFeeCash.Text) + CDbl(txtFeeBCA.Text) + CDbl(txtFeeBRI.Text)
    End Sub

    ''' <summary>
    ''' Sums AccountPaidBySaldo using only the date range and departure times; the agent and status
    ''' filters are not applied here.
    ''' </summary>
    Public Sub HitungPaidBySaldo()
        Dim Jum As Decimal = 0
        Try
            sSql = "select ifnull(sum(AccountPaidBySaldo),0) as 'Jum' from sysoffice_pendapatan where depart_date between @TglAwal and @TglAkhir"
            sSql = sSql & " and depart_time in (" & Result & ")"
            Dim scmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            scmd.Parameters.AddWithValue("@TglAwal", dtDateDepartFilter.Text)
            scmd.Parameters.AddWithValue("@TglAkhir", dtDateDepartFilterAkhir.Text)
            ObjKoneksiMySQL.Open()
            Dim sdr As MySqlDataReader
            sdr = scmd.ExecuteReader
            If sdr.Read Then
                ' sdr(0) reads the single column by position. The aggregate always returns a row,
                ' so the box is always overwritten when the query succeeds.
                txtPaidbySaldo.Text = sdr(0)
            End If

            sdr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Sums the deposit amounts per channel from nominal_deposit, nominal_deposit_BCA and
    ''' nominal_deposit_BRI, filtered only by date range and departure times, then adds the three
    ''' results into txtCollectDPTotal.
    ''' </summary>
    Public Sub HitungCollectDP()
        Dim Jum As Decimal = 0

        Try
            sSql = "select ifnull(sum(nominal_deposit),0) as 'Jum' from  sysoffice_pendapatan where depart_date between @TglAwal and @TglAkhir"
            sSql = sSql & " and depart_time in (" & Result & ")"

            Dim scmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            scmd.Parameters.AddWithValue("@TglAwal", dtDateDepartFilter.Text)
            scmd.Parameters.AddWithValue("@TglAkhir", dtDateDepartFilterAkhir.Text)
            ObjKoneksiMySQL.Open()
            Dim sdr As MySqlDataReader
            sdr = scmd.ExecuteReader
            If sdr.Read Then
                ' If this query fails, txtCollectDPCash keeps its old text, and that old text
                ' feeds the total at the end.
                txtCollectDPCash.Text = sdr(0)
            End If

            sdr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' BCA deposit column, with the same filters as the cash deposit query.
            sSql = "select ifnull(sum(nominal_deposit_BCA),0) as 'Jum' from  sysoffice_pendapatan where depart_date between @TglAwal and @TglAkhir"
            sSql = sSql & " and depart_time in (" & Result & ")"

            Dim scmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            scmd.Parameters.AddWithValue("@TglAwal", dtDateDepartFilter.Text)
            scmd.Parameters.AddWithValue("@TglAkhir", dtDateDepartFilterAkhir.Text)
            ObjKoneksiMySQL.Open()
            Dim sdr As MySqlDataReader
            sdr = scmd.ExecuteReader
            If sdr.Read Then
                txtCollectDPBCA.Text = sdr(0)
            End If

            sdr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' BRI deposit column, with the same filters.
            sSql = "select ifnull(sum(nominal_deposit_BRI),0) as 'Jum' from  sysoffice_pendapatan where depart_date between @TglAwal and @TglAkhir"
            sSql = sSql & " and depart_time in (" & Result & ")"

            Dim scmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            scmd.Parameters.AddWithValue("@TglAwal", dtDateDepartFilter.Text)
            scmd.Parameters.AddWithValue("@TglAkhir", dtDateDepartFilterAkhir.Text)
            ObjKoneksiMySQL.Open()
            Dim sdr As MySqlDataReader
            sdr = scmd.ExecuteReader
            If sdr.Read Then
                txtCollectDPBRI.Text = sdr(0)
            End If

            sdr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        ' For example, deposits of 100000 cash, 0 BCA and 50000 BRI give 150000. CDbl throws here
        ' if any of the boxes holds non-numeric text.
        txtCollectDPTotal.Text = CDbl(txtCollectDPCash.Text) + CDbl(txtCollectDPBCA.Text) + CDbl(txtCollectDPBRI.Text)
    End Sub
    ''' <summary>
    ''' Sums the collected amounts per channel from nominal_collect_cash, nominal_collect_BCA and
    ''' nominal_collect_BRI over the date range and departure times, then adds them into
    ''' txtCollectTotal.
    ''' </summary>
    Public Sub HitungCollect()
        Dim Jum As Decimal = 0

        Try
            sSql = "select ifnull(sum(nominal_collect_cash),0) as 'Jum' from  sysoffice_pendapatan where depart_date between @TglAwal and @TglAkhir"
            sSql = sSql & " and depart_time in (" & Result & ")"

            Dim scmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            scmd.Parameters.AddWithValue("@TglAwal", dtDateDepartFilter.Text)
            scmd.Parameters.AddWithValue("@TglAkhir", dtDateDepartFilterAkhir.Text)
            ObjKoneksiMySQL.Open()
            Dim sdr As MySqlDataReader
            sdr = scmd.ExecuteReader
            If sdr.Read Then
                txtCollectCash.Text = sdr(0)
            End If

            sdr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' BCA collect column, with the same filters as the cash query.
            sSql = "select ifnull(sum(nominal_collect_BCA),0) as 'Jum' from  sysoffice_pendapatan where depart_date between @TglAwal and @TglAkhir"
            sSql = sSql & " and depart_time in (" & Result & ")"

            Dim scmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            scmd.Parameters.AddWithValue("@TglAwal", dtDateDepartFilter.Text)
            scmd.Parameters.AddWithValue("@TglAkhir", dtDateDepartFilterAkhir.Text)
            ObjKoneksiMySQL.Open()
            Dim sdr As MySqlDataReader
            sdr = scmd.ExecuteReader
            If sdr.Read Then
                txtCollectBCA.Text = sdr(0)
            End If

            sdr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' BRI collect column, with the same filters.
            sSql = "select ifnull(sum(nominal_collect_BRI),0) as 'Jum' from  sysoffice_pendapatan where depart_date between @TglAwal and @TglAkhir"
            sSql = sSql & " and depart_time in (" & Result & ")"

            Dim scmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            scmd.Parameters.AddWithValue("@TglAwal", dtDateDepartFilter.Text)
            scmd.Parameters.AddWithValue("@TglAkhir", dtDateDepartFilterAkhir.Text)
            ObjKoneksiMySQL.Open()
            Dim sdr As MySqlDataReader
            sdr = scmd.ExecuteReader
            If sdr.Read Then
                txtCollectBRI.Text = sdr(0)
            End If

            sdr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        ' The total is built from the boxes, not from the query results, so a failed query adds
        ' that box's previous value.
        txtCollectTotal.Text = CDbl(txtCollectCash.Text) + CDbl(txtCollectBCA.Text) + CDbl(txtCollectBRI.Text)
    End Sub

    ''' <summary>
    ''' Sums invoice payments per channel from InvoicePayment_Cash, InvoicePayment_BCA and
    ''' InvoicePayment_BRI over the date range and departure times, then adds them into
    ''' txtInvoiceTotal.
    ''' </summary>
    Public Sub HitungCollectInvoice()
        Dim Jum As Decimal = 0

        Try
            sSql = "select ifnull(sum(InvoicePayment_Cash),0) as 'Jum' from  sysoffice_pendapatan where depart_date between @TglAwal and @TglAkhir"
            sSql = sSql & " and depart_time in (" & Result & ")"

            Dim scmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            scmd.Parameters.AddWithValue("@TglAwal", dtDateDepartFilter.Text)
            scmd.Parameters.AddWithValue("@TglAkhir", dtDateDepartFilterAkhir.Text)
            ObjKoneksiMySQL.Open()
            Dim sdr As MySqlDataReader
            sdr = scmd.ExecuteReader
            If sdr.Read Then
                txtInvoiceCash.Text = sdr(0)
            End If

            sdr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' BCA invoice column, with the same filters as the cash query.
            sSql = "select ifnull(sum(InvoicePayment_BCA),0) as 'Jum' from  sysoffice_pendapatan where depart_date between @TglAwal and @TglAkhir"
            sSql = sSql & " and depart_time in (" & Result & ")"

            Dim scmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            scmd.Parameters.AddWithValue("@TglAwal", dtDateDepartFilter.Text)
            scmd.Parameters.AddWithValue("@TglAkhir", dtDateDepartFilterAkhir.Text)
            ObjKoneksiMySQL.Open()
            Dim sdr As MySqlDataReader
            sdr = scmd.ExecuteReader
            If sdr.Read Then
                txtInvoiceBCA.Text = sdr(0)
            End If

            sdr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' BRI invoice column, with the same filters.
            sSql = "select ifnull(sum(InvoicePayment_BRI),0) as 'Jum' from  sysoffice_pendapatan where depart_date between @TglAwal and @TglAkhir"
            sSql = sSql & " and depart_time in (" & Result & ")"

            Dim scmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            scmd.Parameters.AddWithValue("@TglAwal", dtDateDepartFilter.Text)
            scmd.Parameters.AddWithValue("@TglAkhir", dtDateDepartFilterAkhir.Text)
            ObjKoneksiMySQL.Open()
            Dim sdr As MySqlDataReader
            sdr = scmd.ExecuteReader
            If sdr.Read Then
                txtInvoiceBRI.Text = sdr(0)
            End If

            sdr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        ' Three successful queries returning 200000, 300000 and 0 give 500000.
        txtInvoiceTotal.Text = CDbl(txtInvoiceCash.Text) + CDbl(txtInvoiceBCA.Text) + CDbl(txtInvoiceBRI.Text)
    End Sub

    ''' <summary>
    ''' Checking CKAll disables both date pickers and cmbTimeNew and sets StatusAll to True;
    ''' unchecking reverses all four. These always change together, so the flag never disagrees with
    ''' the enabled state of the controls.
    ''' </summary>
    Private Sub CKAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CKAll.CheckedChanged
        If CKAll.Checked = True Then
            dtDateDepartFilter.Enabled = False
            cmbTimeNew.Enabled = False
            dtDateDepartFilterAkhir.Enabled = False
            StatusAll = True
        Else
            dtDateDepartFilter.Enabled = True
            cmbTimeNew.Enabled = True
            dtDateDepartFilterAkhir.Enabled = True
            StatusAll = False
        End If
    End Sub


    Private Sub GridData_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridData.DoubleClick
        ' With Resume Next, a failure on the next line (for example when no row is focused) skips
        ' the assignment. xTicketNumber then keeps its previous value, and the dialog still opens.
        On Error Resume Next
        ' Columns(4) is the fifth column by position, so reordering the grid's columns changes
        ' which cell is read. The value reaches the dialog only through xTicketNumber, so it must
        ' be set before ShowDialog.
        xTicketNumber = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(4))
        frmKonfirmAccounting.ShowDialog()
    End Sub

    ''' <summary>
    ''' Regroups digits while the user types: "1234567" becomes 1234567 and is formatted as
    ''' "1,234,567", with separators taken from the current culture. Assigning Text raises this
    ''' handler again, and the formatted text parses back to the same number.
    ''' </summary>
    Private Sub txtTotalBoat_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotalBoat.EditValueChanged
        ' Empty or non-numeric text is left untouched, for example a partly typed "-" or "abc".
        If txtTotalBoat.Text = "" Or IsNumeric(txtTotalBoat.Text) = False Then
            Exit Sub
        End If

        ' CLng rounds fractional input half to even: "12.6" becomes 13 and "12.5" becomes 12. The
        ' decimals are dropped from the box.
        Dim noSkrg As Long = CLng(txtTotalBoat.Text)

        txtTotalBoat.Text = Format(noSkrg, "##,##0")
        ' Replacing Text would move the caret, so it is put back at the end and typing continues
        ' after the last digit.
        txtTotalBoat.SelectionStart = Len(txtTotalBoat.Text)
    End Sub

    ''' <summary>
    ''' Same digit grouping and caret handling for txtTotalActivity.
    ''' </summary>
    Private Sub txtTotalActivity_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotalActivity.EditValueChanged
        If txtTotalActivity.Text = "" Or IsNumeric(txtTotalActivity.Text) = False Then
            Exit Sub
        End If

        Dim noSkrg As Long = CLng(txtTotalActivity.Text)

        txtTotalActivity.Text = Format(noSkrg, "##,##0")
        txtTotalActivity.SelectionStart = Len(txtTotalActivity.Text)
    End Sub

    ''' <summary>
    ''' Same digit grouping and caret handling for txtTotalBroto.
    ''' </summary>
    Private Sub txtTotalBroto_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotalBroto.EditValueChanged
        If txtTotalBroto.Text = "" Or IsNumeric(txtTotalBroto.Text) = False Then
            Exit Sub
        End If

        Dim noSkrg As Long = CLng(txtTotalBroto.Text)

        txtTotalBroto.Text = Format(noSkrg, "##,##0")
        txtTotalBroto.SelectionStart = Len(txtTotalBroto.Text)
    End Sub

    ''' <summary>
    ''' Same digit grouping and caret handling for txtTotalNet.
    ''' </summary>
    Private Sub txtTotalNet_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotalNet.EditValueChanged
        If txtTotalNet.Text = "" Or IsNumeric(txtTotalNet.Text) = False Then
            Exit Sub
        End If

        Dim noSkrg As Long = CLng(txtTotalNet.Text)

        txtTotalNet.Text = Format(noSkrg, "##,##0")
        txtTotalNet.SelectionStart = Len(txtTotalNet.Text)
    End Sub

    ''' <summary>
    ''' Same digit grouping and caret handling for txtTotalAccount.
    ''' </summary>
    Private Sub txtTotalAccount_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotalAccount.EditValueChanged
        If txtTotalAccount.Text = "" Or IsNumeric(txtTotalAccount.Text) = False Then
            Exit Sub
        End If

        Dim noSkrg As Long = CLng(txtTotalAccount.Text)

        txtTotalAccount.Text = Format(noSkrg, "##,##0")
        txtTotalAccount.SelectionStart = Len(txtTotalAccount.Text)
    End Sub

    ''' <summary>
    ''' Same digit grouping and caret handling for txtTotalFee. A value beyond the Long range makes
    ''' CLng throw, because this handler has no Try.
    ''' </summary>
    Private Sub txtTotalFee_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotalFee.EditValueChanged
        If txtTotalFee.Text = "" Or IsNumeric(txtTotalFee.Text) = False Then
            Exit Sub
        End If

        Dim noSkrg As Long = CLng(txtTotalFee.Text)

        txtTotalFee.Text = Format(noSkrg, "##,##0")
        txtTotalFee.SelectionStart = Len(txtTotalFee.Text)
    End Sub

End Class
