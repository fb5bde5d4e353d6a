' Fills the form's summary boxes with sums from the sysoffice_pendapatan table for the chosen
' departure date range, and reformats those boxes with thousands separators whenever their value
' changes. HitungResume applies the full filter set (time, agent prefix, payment status) on top of
' a rule that a row must have a positive nominal_account or nominal_fee; HitungResumeAll sums the
' collection columns with only the date and time filters. ckAllLunas switches between the two,
' refilling the grid before recomputing totals. Every query block reuses the shared sSql string
' and the shared ObjKoneksiMySQL connection, opening it before the read and closing it in Finally
' so the next block can open it again. The buttons and the grid double-click open other dialogs
' after setting a label, a caption or xTicketNumber.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports MySql.Data.MySqlClient
Partial Public Class frmPendapatanKolektor
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs five independent sum queries, each in its own Try, so an error in one shows a message
    ''' box and the remaining totals are still computed. Results go to txtPembayaranBCA,
    ''' txtPembayaranBRI, txtPembayaranCash, txtTotalFee and txtSisaFee, in that order.
    ''' </summary>
    Public Sub HitungResume()
        Try
            ' The base condition keeps only rows with a positive nominal_account or nominal_fee.
            ' BETWEEN includes both end dates, so a range of the same day on both pickers covers
            ' that whole date.
            sSql = "select sum(InvoicePayment_BCA) as 'Jum' from sysoffice_pendapatan where depart_date between @tglAwal and @tglAkhir and (nominal_account > 0 or nominal_fee > 0) "
            ' "All" drops the time filter. Any other text, including an empty box, adds an exact
            ' match on depart_time.
            If cmbTimeDepartFilter.Text <> "All" Then
                sSql = sSql & " and depart_time=@jam"
            End If
            ' An agent filter is added only when the box is neither blank nor "-". VB's And
            ' evaluates both comparisons, which is harmless here.
            If cmbFilterAgent.Text <> "" And cmbFilterAgent.Text <> "-" Then
                sSql = sSql & " and agent like @agent"
            End If
            ' "Piutang" narrows to rows with nominal_account > 0 and "Fee" to rows with
            ' nominal_fee > 0. Any other status text adds nothing, so the base OR rule alone
            ' decides.
            If cmbFilterStatusPayment.Text <> "" And cmbFilterStatusPayment.Text <> "-" Then
                If cmbFilterStatusPayment.Text = "Piutang" Then
                    sSql = sSql & " and nominal_account > 0"
                Else
                    If cmbFilterStatusPayment.Text = "Fee" Then
                        sSql = sSql & " and nominal_fee > 0"
                    End If
                End If
            End If
            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            ' The dates are bound as the editors' display text, not as Date values. All four
            ' parameters are added whatever placeholders the SQL ended up containing.
            cmd.Parameters.AddWithValue("@tglAwal", dtDateDepartFilter.Text)
            cmd.Parameters.AddWithValue("@tglAkhir", dtDateDepartFilterAkhir.Text)
            cmd.Parameters.AddWithValue("@jam", cmbTimeDepartFilter.Text)
            ' The appended % makes LIKE a prefix match: typing "AB" matches agents "AB" and "ABC".
            ' A % or _ typed by the user also acts as a wildcard.
            cmd.Parameters.AddWithValue("@agent", cmbFilterAgent.Text & "%")
            ObjKoneksiMySQL.Open()
            Dim rs As MySqlDataReader = cmd.ExecuteReader
            ' An aggregate without GROUP BY always returns one row, but SUM over no matching rows
            ' is NULL. That case shows "0" instead of failing on the conversion.
            If rs.Read AndAlso Not IsDBNull(rs.Item("Jum")) Then
                ' Setting Text fires the box's EditValueChanged handler below, which turns a raw
                ' sum such as 1500000 into "1,500,000".
                txtPembayaranBCA.Text = rs.Item("Jum")
            Else
                txtPembayaranBCA.Text = "0"
            End If
            rs.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing in Finally runs on success and on error alike, so the connection is closed
            ' before the next block calls Open.
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' Same filters as above, summing InvoicePayment_BRI into txtPembayaranBRI.
            sSql = "select sum(InvoicePayment_BRI) as 'Jum' from sysoffice_pendapatan where depart_date between @tglAwal and @tglAkhir and (nominal_account > 0 or nominal_fee > 0) "
            If cmbTimeDepartFilter.Text <> "All" Then
                sSql = sSql & " and depart_time=@jam"
            End If
            If cmbFilterAgent.Text <> "" And cmbFilterAgent.Text <> "-" Then
                sSql = sSql & " and agent like @agent"
            End If
            If cmbFilterStatusPayment.Text <> "" And cmbFilterStatusPayment.Text <> "-" Then
                If cmbFilterStatusPayment.Text = "Piutang" Then
                    sSql = sSql & " and nominal_account > 0"
                Else
                    If cmbFilterStatusPayment.Text = "Fee" Then
                        sSql = sSql & " and nominal_fee > 0"
                    End If
                End If
            End If

            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@tglAwal", dtDateDepartFilter.Text)
            cmd.Parameters.AddWithValue("@tglAkhir", dtDateDepartFilterAkhir.Text)
            cmd.Parameters.AddWithValue("@jam", cmbTimeDepartFilter.Text)
            cmd.Parameters.AddWithValue("@agent", cmbFilterAgent.Text & "%")
            ObjKoneksiMySQL.Open()
            Dim rs As MySqlDataReader = cmd.ExecuteReader
            If rs.Read AndAlso Not IsDBNull(rs.Item("Jum")) Then
                txtPembayaranBRI.Text = rs.Item("Jum")
            Else
                txtPembayaranBRI.Text = "0"
            End If
            rs.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' Same filters, summing InvoicePayment_Cash into txtPembayaranCash.
            sSql = "select sum(InvoicePayment_Cash) as 'Jum' from sysoffice_pendapatan where depart_date between @tglAwal and @tglAkhir and (nominal_account > 0 or nominal_fee > 0) "
            If cmbTimeDepartFilter.Text <> "All" Then
                sSql = sSql & " and depart_time=@jam"
            End If
            If cmbFilterAgent.Text <> "" And cmbFilterAgent.Text <> "-" Then
                sSql = sSql & " and agent like @agent"
            End If
            If cmbFilterStatusPayment.Text <> "" And cmbFilterStatusPayment.Text <> "-" Then
                If cmbFilterStatusPayment.Text = "Piutang" Then
                    sSql = sSql & " and nominal_account > 0"
                Else
                    If cmbFilterStatusPayment.Text = "Fee" Then
                        sSql = sSql & " and nominal_fee > 0"
                    End If
                End If
            End If
            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@tglAwal", dtDateDepartFilter.Text)
            cmd.Parameters.AddWithValue("@tglAkhir", dtDateDepartFilterAkhir.Text)
            cmd.Parameters.AddWithValue("@jam", cmbTimeDepartFilter.Text)
            cmd.Parameters.AddWithValue("@agent", cmbFilterAgent.Text & "%")
            ObjKoneksiMySQL.Open()
            Dim rs As MySqlDataReader = cmd.ExecuteReader
            If rs.Read AndAlso Not IsDBNull(rs.Item("Jum")) Then
                txtPembayaranCash.Text = rs.Item("Jum")
            Else
                txtPembayaranCash.Text = "0"
            End If
            rs.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' Same filters, summing TotalFee into txtTotalFee.
            sSql = "select sum(TotalFee) as 'Jum' from sysoffice_pendapatan where depart_date between @tglAwal and @tglAkhir and (nominal_account > 0 or nominal_fee > 0)  "
            If cmbTimeDepartFilter.Text <> "All" Then
                sSql = sSql & " and depart_time=@jam"
            End If
            If cmbFilterAgent.Text <> "" And cmbFilterAgent.Text <> "-" Then
                sSql = sSql & " and agent like @agent"
            End If
            If cmbFilterStatusPayment.Text <> "" And cmbFilterStatusPayment.Text <> "-" Then
                If cmbFilterStatusPayment.Text = "Piutang" Then
                    sSql = sSql & " and nominal_account > 0"
                Else
                    If cmbFilterStatusPayment.Text = "Fee" Then
                        sSql = sSql & " and nominal_fee > 0"
                    End If
                End If
            End If

            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@tglAwal", dtDateDepartFilter.Text)
            cmd.Parameters.AddWithValue("@tglAkhir", dtDateDepartFilterAkhir.Text)
            cmd.Parameters.AddWithValue("@jam", cmbTimeDepartFilter.Text)
            cmd.Parameters.AddWithValue("@agent", cmbFilterAgent.Text & "%")
            ObjKoneksiMySQL.Open()
            Dim rs As MySqlDataReader = cmd.ExecuteReader
            If rs.Read AndAlso Not IsDBNull(rs.Item("Jum")) Then
                txtTotalFee.Text = rs.Item("Jum")
            Else
                txtTotalFee.Text = "0"
            End If
            rs.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' Same filters, summing nominal_fee into txtSisaFee. txtSisaFee therefore shows the
            ' fee total for the filtered rows, not a difference between two values.
            sSql = "select sum(nominal_fee) as 'Jum' from sysoffice_pendapatan where depart_date between @tglAwal and @tglAkhir and (nominal_account > 0 or nominal_fee > 0) "
            If cmbTimeDepartFilter.Text <> "All" Then
                sSql = sSql & " and depart_time=@jam"
            End If
            If cmbFilterAgent.Text <> "" And cmbFilterAgent.Text <> "-" Then
                sSql = sSql & " and agent like @agent"
            End If
            If cmbFilterStatusPayment.Text <> "" And cmbFilterStatusPayment.Text <> "-" Then
                If cmbFilterStatusPayment.Text = "Piutang" Then
                    sSql = sSql & " and nominal_account > 0"
                Else
                    If cmbFilterStatusPayment.Text = "Fee" Then
                        sSql = sSql & " and nominal_fee > 0"
                    End If
                End If
            End If
            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@tglAwal", dtDateDepartFilter.Text)
            cmd.Parameters.AddWithValue("@tglAkhir", dtDateDepartFilterAkhir.Text)
            cmd.Parameters.AddWithValue("@jam", cmbTimeDepartFilter.Text)
            cmd.Parameters.AddWithValue("@agent", cmbFilterAgent.Text & "%")
            ObjKoneksiMySQL.Open()
            Dim rs As MySqlDataReader = cmd.ExecuteReader
            If rs.Read AndAlso Not IsDBNull(rs.Item("Jum")) Then
                txtSisaFee.Text = rs.Item("Jum")
            Else
                txtSisaFee.Text = "0"
            End If
            rs.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Sets the label on frmCetakInvoice before ShowDialog, so the text is in place when the modal
    ''' form appears. This button uses the plain invoice caption.
    ''' </summary>
    Private Sub SimpleButton5_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton5.Click
        frmCetakInvoice.lblStatusKontrol.Text = "Form Cetak Invoice"
        frmCetakInvoice.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same as the other print button, but with the PIUTANG caption on the label.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton4.Click
        frmCetakInvoice.lblStatusKontrol.Text = "Form Cetak Invoice (PIUTANG)"
        frmCetakInvoice.ShowDialog()
    End Sub

    ''' <summary>
    ''' Unchecked restores the filtered view through IsiGrid("Normal", "") and HitungResume. Checked
    ''' shows everything through IsiGridSemuaData and HitungResumeAll. In both cases the grid is
    ''' refilled before the totals are recomputed.
    ''' </summary>
    Private Sub ckAllLunas_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ckAllLunas.CheckedChanged
        If ckAllLunas.Checked = False Then
            IsiGrid("Normal", "")
            HitungResume()
        Else
            IsiGridSemuaData()
            HitungResumeAll()
        End If
    End Sub
    ''' <summary>
    ''' Sums the nominal_collect_* columns instead of the InvoicePayment_* columns, with no
    ''' positive-amount rule and no agent or status filter. It writes only the three payment boxes,
    ''' so txtTotalFee and txtSisaFee keep whatever values they last held.
    ''' </summary>
    Public Sub HitungResumeAll()
        Try
            ' Only the date range constrains the query here. Rows with zero nominal_account and
            ' zero nominal_fee are included, unlike in HitungResume.
            sSql = "select sum(nominal_collect_BCA) as 'Jum' from sysoffice_pendapatan where depart_date between @tglAwal and @tglAkhir "
            If cmbTimeDepartFilter.Text <> "All" Then
                sSql = sSql & " and depart_time=@jam"
            End If
            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@tglAwal", dtDateDepartFilter.Text)
            cmd.Parameters.AddWithValue("@tglAkhir", dtDateDepartFilterAkhir.Text)
            ' @jam is bound even when "All" left it out of the SQL.
            cmd.Parameters.AddWithValue("@jam", cmbTimeDepartFilter.Text)
            ObjKoneksiMySQL.Open()
            Dim rs As MySqlDataReader = cmd.ExecuteReader
            If rs.Read AndAlso Not IsDBNull(rs.Item("Jum")) Then
                txtPembayaranBCA.Text = rs.Item("Jum")
            Else
                txtPembayaranBCA.Text = "0"
            End If
            rs.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' Same date and time filters, summing nominal_collect_BRI into txtPembayaranBRI.
            sSql = "select sum(nominal_collect_BRI) as 'Jum' from sysoffice_pendapatan where depart_date between @tglAwal and @tglAkhir "
            If cmbTimeDepartFilter.Text <> "All" Then
                sSql = sSql & " and depart_time=@jam"
            End If

            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@tglAwal", dtDateDepartFilter.Text)
            cmd.Parameters.AddWithValue("@tglAkhir", dtDateDepartFilterAkhir.Text)
            cmd.Parameters.AddWithValue("@jam", cmbTimeDepartFilter.Text)
            ObjKoneksiMySQL.Open()
            Dim rs As MySqlDataReader = cmd.ExecuteReader
            If rs.Read AndAlso Not IsDBNull(rs.Item("Jum")) Then
                txtPembayaranBRI.Text = rs.Item("Jum")
            Else
                txtPembayaranBRI.Text = "0"
            End If
            rs.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' Same date and time filters, summing nominal_collect_cash into txtPembayaranCash.
            sSql = "select sum(nominal_collect_cash) as 'Jum' from sysoffice_pendapatan where depart_date between @tglAwal and @tglAkhir "
            If cmbTimeDepartFilter.Text <> "All" Then
                sSql = sSql & " and depart_time=@jam"
            End If
            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@tglAwal", dtDateDepartFilter.Text)
            cmd.Parameters.AddWithValue("@tglAkhir", dtDateDepartFilterAkhir.Text)
            cmd.Parameters.AddWithValue("@jam", cmbTimeDepartFilter.Text)
            ObjKoneksiMySQL.Open()
            Dim rs As MySqlDataReader = cmd.ExecuteReader
            If rs.Read AndAlso Not IsDBNull(rs.Item("Jum")) Then
                txtPembayaranCash.Text = rs.Item("Jum")
            Else
                txtPembayaranCash.Text = "0"
            End If
            rs.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Sub

    Private Sub txtTotalFee_EditValueChanged(sender As System.Object, e As System.EventArgs)
        ' Blank or non-numeric text leaves the box as it is. Otherwise the text becomes a Long and
        ' is written back with group separators.
        Dim xVal As Long
        If txtTotalFee.Text = "" Or Not IsNumeric(txtTotalFee.Text) Then
            Exit Sub
        End If
        xVal = CLng(txtTotalFee.Text)
        txtTotalFee.Text = Format(xVal, "##,##0")
        txtTotalFee.SelectionStart = Len(txtTotalFee.Text)
    End Sub

    Private Sub txtSisaFee_EditValueChanged(sender As System.Object, e As System.EventArgs)
        Dim xVal As Long
        If txtSisaFee.Text = "" Or Not IsNumeric(txtSisaFee.Text) Then
            Exit Sub
        End If
        xVal = CLng(txtSisaFee.Text)
        txtSisaFee.Text = Format(xVal, "##,##0")
        txtSisaFee.SelectionStart = Len(txtSisaFee.Text)
    End Sub

    ''' <summary>
    ''' Formatting pattern shared by every handler below. Empty or non-numeric text exits early;
    ''' otherwise CLng converts the text and Format with "##,##0" writes it back. For example,
    ''' "2500000" becomes "2,500,000" and "0" stays "0", because the final 0 in the pattern forces
    ''' at least one digit.
    ''' </summary>
    Private Sub txtTotalAccount_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtTotalAccount.EditValueChanged
        Dim xVal As Long
        If txtTotalAccount.Text = "" Or Not IsNumeric(txtTotalAccount.Text) Then
            Exit Sub
        End If
        ' CLng rounds rather than truncates. A sum of "12.6" becomes 13, and the fractional part
        ' is lost from the displayed value.
        xVal = CLng(txtTotalAccount.Text)
        txtTotalAccount.Text = Format(xVal, "##,##0")
        ' Replacing Text moves the caret, so it is put back after the last character. That way
        ' typing continues at the end.
        txtTotalAccount.SelectionStart = Len(txtTotalAccount.Text)
    End Sub

    ''' <summary>
    ''' Same reformatting for the BCA payment total written by HitungResume or HitungResumeAll.
    ''' </summary>
    Private Sub txtPembayaranBCA_EditValueChanged_1(sender As System.Object, e As System.EventArgs) Handles txtPembayaranBCA.EditValueChanged
        Dim xVal As Long
        If txtPembayaranBCA.Text = "" Or Not IsNumeric(txtPembayaranBCA.Text) Then
            Exit Sub
        End If
        xVal = CLng(txtPembayaranBCA.Text)
        txtPembayaranBCA.Text = Format(xVal, "##,##0")
        txtPembayaranBCA.SelectionStart = Len(txtPembayaranBCA.Text)
    End Sub

    ''' <summary>
    ''' Same reformatting for the BRI payment total.
    ''' </summary>
    Private Sub txtPembayaranBRI_EditValueChanged_1(sender As System.Object, e As System.EventArgs) Handles txtPembayaranBRI.EditValueChanged
        Dim xVal As Long
        If txtPembayaranBRI.Text = "" Or Not IsNumeric(txtPembayaranBRI.Text) Then
            Exit Sub
        End If
        xVal = CLng(txtPembayaranBRI.Text)
        txtPembayaranBRI.Text = Format(xVal, "##,##0")
        txtPembayaranBRI.SelectionStart = Len(txtPembayaranBRI.Text)
    End Sub

    ''' <summary>
    ''' Same reformatting for the cash payment total.
    ''' </summary>
    Private Sub txtPembayaranCash_EditValueChanged_1(sender As System.Object, e As System.EventArgs) Handles txtPembayaranCash.EditValueChanged
        Dim xVal As Long
        If txtPembayaranCash.Text = "" Or Not IsNumeric(txtPembayaranCash.Text) Then
            Exit Sub
        End If
        xVal = CLng(txtPembayaranCash.Text)
        txtPembayaranCash.Text = Format(xVal, "##,##0")
        txtPembayaranCash.SelectionStart = Len(txtPembayaranCash.Text)
    End Sub

    ''' <summary>
    ''' Same reformatting for txtTotalPiutangAwal, a box neither resume routine in this part fills.
    ''' </summary>
    Private Sub txtTotalPiutangAwal_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtTotalPiutangAwal.EditValueChanged
        Dim xVal As Long
        If txtTotalPiutangAwal.Text = "" Or Not IsNumeric(txtTotalPiutangAwal.Text) Then
            Exit Sub
        End If
        xVal = CLng(txtTotalPiutangAwal.Text)
        txtTotalPiutangAwal.Text = Format(xVal, "##,##0")
        txtTotalPiutangAwal.SelectionStart = Len(txtTotalPiutangAwal.Text)
    End Sub

    ''' <summary>
    ''' The handler bound to txtTotalFee by Handles. It reformats the TotalFee sum written in
    ''' HitungResume.
    ''' </summary>
    Private Sub txtTotalFee_EditValueChanged_1(sender As System.Object, e As System.EventArgs) Handles txtTotalFee.EditValueChanged
        Dim xVal As Long
        If txtTotalFee.Text = "" Or Not IsNumeric(txtTotalFee.Text) Then
            Exit Sub
        End If
        xVal = CLng(txtTotalFee.Text)
        txtTotalFee.Text = Format(xVal, "##,##0")
        txtTotalFee.SelectionStart = Len(txtTotalFee.Text)
    End Sub

    ''' <summary>
    ''' Same reformatting for txtPembayaranFee, which the resume routines here do not set.
    ''' </summary>
    Private Sub txtPembayaranFee_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtPembayaranFee.EditValueChanged
        Dim xVal As Long
        If txtPembayaranFee.Text = "" Or Not IsNumeric(txtPembayaranFee.Text) Then
            Exit Sub
        End If
        xVal = CLng(txtPembayaranFee.Text)
        txtPembayaranFee.Text = Format(xVal, "##,##0")
        txtPembayaranFee.SelectionStart = Len(txtPembayaranFee.Text)
    End Sub

    ''' <summary>
    ''' The handler bound to txtSisaFee by Handles. It reformats the nominal_fee sum.
    ''' </summary>
    Private Sub txtSisaFee_EditValueChanged_1(sender As System.Object, e As System.EventArgs) Handles txtSisaFee.EditValueChanged
        Dim xVal As Long
        If txtSisaFee.Text = "" Or Not IsNumeric(txtSisaFee.Text) Then
            Exit Sub
        End If
        xVal = CLng(txtSisaFee.Text)
        txtSisaFee.Text = Format(xVal, "##,##0")
        txtSisaFee.SelectionStart = Len(txtSisaFee.Text)
    End Sub


    Private Sub GridData_DoubleClick(sender As Object, e As System.EventArgs) Handles GridData.DoubleClick
        ' Reads the focused row's value from the column at index 4 of GridView1's Columns
        ' collection. Reordering or inserting columns in the grid would change which field ends up
        ' in xTicketNumber.
        xTicketNumber = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(4))
        ' The caption is set and xTicketNumber assigned before the modal dialog opens, so both are
        ' in place once frmKonfirmAccounting appears.
        frmKonfirmAccounting.Text = "Pendapatan Kolektor"
        frmKonfirmAccounting.ShowDialog()
    End Sub
End Class
