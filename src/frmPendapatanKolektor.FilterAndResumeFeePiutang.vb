' Computes the fee and receivable summary totals for the collector income form from MySQL and
' shows them in text boxes. The search button runs two sum queries on sysoffice_pendapatan, then
' HitungResumeFeePiutang runs four more, and finally derives the initial receivable and remaining
' fee from those six boxes. Every query applies the same filters, built from the form's combo
' boxes and bound through IsiParameterFilter. All queries share the field sSql and the connection
' ObjKoneksiMySQL, which each block opens and then closes in Finally before the next block runs.
Imports MySql.Data.MySqlClient

Partial Public Class frmPendapatanKolektor
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Checking "all" locks the date and time pickers and sets StatusAll, while unchecking unlocks
    ''' them; the date range parameters are still read from the pickers either way.
    ''' </summary>
    Private Sub CKAll_CheckedChanged(sender As Object, e As EventArgs) Handles CKAll.CheckedChanged
        If CKAll.Checked = True Then
            dtDateDepartFilter.Enabled = False
            cmbTimeDepartFilter.Enabled = False
            dtDateDepartFilterAkhir.Enabled = False
            ' Setting the time combo to "All" makes every query builder below leave out the
            ' depart_time condition.
            cmbTimeDepartFilter.Text = "All"
            StatusAll = True
        Else
            dtDateDepartFilter.Enabled = True
            cmbTimeDepartFilter.Enabled = True
            dtDateDepartFilterAkhir.Enabled = True
            StatusAll = False

        End If
    End Sub

    ''' <summary>
    ''' Binds the same four parameters on every command, whether or not the built SQL text
    ''' references each one, so that all six queries share a single binding routine.
    ''' </summary>
    Private Sub IsiParameterFilter(cmd As MySqlCommand)
        cmd.Parameters.AddWithValue("@tglAwal", dtDateDepartFilter.Text)
        cmd.Parameters.AddWithValue("@tglAkhir", dtDateDepartFilterAkhir.Text)
        cmd.Parameters.AddWithValue("@jam", cmbTimeDepartFilter.Text)
        ' The appended % turns the agent filter into a prefix match, so "AB" matches "AB", "ABC"
        ' and "AB Travel".
        cmd.Parameters.AddWithValue("@agent", cmbFilterAgent.Text & "%")
    End Sub

    ''' <summary>
    ''' Refreshes the grid first, then fills the account and fee totals, then the payment totals,
    ''' and only then derives the two summary boxes, because the derivation reads text that the
    ''' earlier steps wrote.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        IsiGrid("Normal", "")

        Try
            ' Only tickets whose payment date in sysoffice_bayar_acc_fee falls between the two
            ' picker dates are counted, and IFNULL turns the SUM of zero matching rows into 0
            ' instead of NULL.
            sSql = "select IFNULL(sum(nominal_account),0) as 'Jum' from sysoffice_pendapatan where ticket_number in (SELECT ticket_nomer FROM sysoffice_bayar_acc_fee WHERE tangal_bayar BETWEEN @tglAwal and @tglAkhir) "

            If cmbTimeDepartFilter.Text <> "All" Then
                sSql &= " and depart_time=@jam"
            End If


            ' Both an empty text and "-" mean no agent filter.
            If cmbFilterAgent.Text <> "" And cmbFilterAgent.Text <> "-" Then
                sSql &= " and agent like @agent"
            End If


            ' "Piutang" keeps rows that still have an account balance, and "Fee" keeps rows with a
            ' fee amount; any other text adds no condition.
            If cmbFilterStatusPayment.Text <> "" And cmbFilterStatusPayment.Text <> "-" Then
                If cmbFilterStatusPayment.Text = "Piutang" Then
                    sSql &= " and nominal_account > 0"
                ElseIf cmbFilterStatusPayment.Text = "Fee" Then
                    sSql &= " and nominal_fee > 0"
                End If
            End If



            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            IsiParameterFilter(cmd)
            ' The shared connection must be closed before this open, since the previous block's
            ' Finally closes it; opening an already open connection raises an error.
            ObjKoneksiMySQL.Open()
            Dim dr As MySqlDataReader = cmd.ExecuteReader()

            ' An aggregate query with no GROUP BY returns exactly one row, so Read normally
            ' succeeds; the Else branch only guards the display.
            If dr.Read Then
                txtTotalAccount.Text = dr("Jum")
            Else

                txtTotalAccount.Text = "0"
            End If
            dr.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            ' Leaving here skips the fee total, the payment totals and the summary, but Finally
            ' still closes the connection.
            Exit Sub
        Finally
            ObjKoneksiMySQL.Close()
        End Try


        Try
            sSql = "select IFNULL(sum(nominal_fee),0) as 'Jum' from sysoffice_pendapatan where  ticket_number in (SELECT ticket_nomer FROM sysoffice_bayar_acc_fee WHERE tangal_bayar BETWEEN @tglAwal and @tglAkhir) "

            If cmbTimeDepartFilter.Text <> "All" Then
                sSql &= " and depart_time=@jam"
            End If


            If cmbFilterAgent.Text <> "" And cmbFilterAgent.Text <> "-" Then
                sSql &= " and agent like @agent"
            End If


            If cmbFilterStatusPayment.Text <> "" And cmbFilterStatusPayment.Text <> "-" Then
                If cmbFilterStatusPayment.Text = "Piutang" Then
                    sSql &= " and nominal_account > 0"
                ElseIf cmbFilterStatusPayment.Text = "Fee" Then
                    sSql &= " and nominal_fee > 0"
                End If
            End If

            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            IsiParameterFilter(cmd)
            ObjKoneksiMySQL.Open()
            Dim dr As MySqlDataReader = cmd.ExecuteReader()

            If dr.Read Then
                txtTotalFee.Text = dr("Jum")
            Else

                txtTotalFee.Text = "0"
            End If
            dr.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        ' Fills the BCA, BRI, Cash and paid fee boxes that the two lines below read.
        HitungResumeFeePiutang()

        ' Adds the payments back onto the remaining account balance: remaining 500,000 plus BCA
        ' 200,000, BRI 100,000 and cash 50,000 gives 850,000. CDbl fails if any box holds
        ' non-numeric text.
        txtTotalPiutangAwal.Text = CDbl(txtTotalAccount.Text) + CDbl(txtPembayaranBCA.Text) + CDbl(txtPembayaranBRI.Text) + CDbl(txtPembayaranCash.Text)
        ' Adds the paid fee onto the fee total from the second query, for example 300,000 plus
        ' 120,000 gives 420,000.
        txtSisaFee.Text = CDbl(txtTotalFee.Text) + CDbl(txtPembayaranFee.Text)
    End Sub

    ''' <summary>
    ''' Runs four sum queries with the same date, time, agent and status filters as the search
    ''' button, writing each result into its own box. Unlike the search button, a failed query only
    ''' shows a message and the method moves on to the next block.
    ''' </summary>
    Sub HitungResumeFeePiutang()
        Try
            sSql = "select IFNULL(sum(InvoicePayment_BCA),0) as 'Jum' from sysoffice_pendapatan where  ticket_number in (SELECT ticket_nomer FROM sysoffice_bayar_acc_fee WHERE tangal_bayar BETWEEN @tglAwal and @tglAkhir)  "

            If cmbTimeDepartFilter.Text <> "All" Then
                sSql &= " and depart_time=@jam"
            End If


            If cmbFilterAgent.Text <> "" And cmbFilterAgent.Text <> "-" Then
                sSql &= " and agent like @agent"
            End If


            If cmbFilterStatusPayment.Text <> "" And cmbFilterStatusPayment.Text <> "-" Then
                If cmbFilterStatusPayment.Text = "Piutang" Then
                    sSql &= " and nominal_account > 0"
                ElseIf cmbFilterStatusPayment.Text = "Fee" Then
                    sSql &= " and nominal_fee > 0"
                End If
            End If


            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            IsiParameterFilter(cmd)
            ObjKoneksiMySQL.Open()
            Dim dr As MySqlDataReader = cmd.ExecuteReader()

            If dr.Read Then
                txtPembayaranBCA.Text = dr("Jum")
            Else

                txtPembayaranBCA.Text = "0"
            End If
            dr.Close()

        Catch ex As Exception
            ' No Exit Sub here, so a failure leaves this box with its previous text and the later
            ' sums still run.
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try


        Try
            sSql = "select IFNULL(sum(InvoicePayment_BRI),0) as 'Jum' from sysoffice_pendapatan where  ticket_number in (SELECT ticket_nomer FROM sysoffice_bayar_acc_fee WHERE tangal_bayar BETWEEN @tglAwal and @tglAkhir)  "

            If cmbTimeDepartFilter.Text <> "All" Then
                sSql &= " and depart_time=@jam"
            End If

            If cmbFilterAgent.Text <> "" And cmbFilterAgent.Text <> "-" Then
                sSql &= " and agent like @agent"
            End If


            If cmbFilterStatusPayment.Text <> "" And cmbFilterStatusPayment.Text <> "-" Then
                If cmbFilterStatusPayment.Text = "Piutang" Then
                    sSql &= " and nominal_account > 0"
                ElseIf cmbFilterStatusPayment.Text = "Fee" Then
                    sSql &= " and nominal_fee > 0"
                End If
            End If

            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            IsiParameterFilter(cmd)
            ObjKoneksiMySQL.Open()
            Dim dr As MySqlDataReader = cmd.ExecuteReader()

            If dr.Read Then
                txtPembayaranBRI.Text = dr("Jum")
            Else

                txtPembayaranBRI.Text = "0"
            End If
            dr.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try


        Try
            sSql = "select IFNULL(sum(InvoicePayment_Cash),0) as 'Jum' from sysoffice_pendapatan where  ticket_number in (SELECT ticket_nomer FROM sysoffice_bayar_acc_fee WHERE tangal_bayar BETWEEN @tglAwal and @tglAkhir) "

            If cmbTimeDepartFilter.Text <> "All" Then
                sSql &= " and depart_time=@jam"
            End If


            If cmbFilterAgent.Text <> "" And cmbFilterAgent.Text <> "-" Then
                sSql &= " and agent like @agent"
            End If


            If cmbFilterStatusPayment.Text <> "" And cmbFilterStatusPayment.Text <> "-" Then
                If cmbFilterStatusPayment.Text = "Piutang" Then
                    sSql &= " and nominal_account > 0"
                ElseIf cmbFilterStatusPayment.Text = "Fee" Then
                    sSql &= " and nominal_fee > 0"
                End If
            End If

            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            IsiParameterFilter(cmd)
            ObjKoneksiMySQL.Open()
            Dim dr As MySqlDataReader = cmd.ExecuteReader()

            If dr.Read Then
                txtPembayaranCash.Text = dr("Jum")
            Else

                txtPembayaranCash.Text = "0"
            End If
            dr.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try


        Try
            sSql = "select IFNULL(sum(FeePaidRp),0) as 'Jum' from sysoffice_pendapatan where  ticket_number in (SELECT ticket_nomer FROM sysoffice_bayar_acc_fee WHERE tangal_bayar BETWEEN @tglAwal and @tglAkhir)  "

            If cmbTimeDepartFilter.Text <> "All" Then
                sSql &= " and depart_time=@jam"
            End If


            If cmbFilterAgent.Text <> "" And cmbFilterAgent.Text <> "-" Then
                sSql &= " and agent like @agent"
            End If


            If cmbFilterStatusPayment.Text <> "" And cmbFilterStatusPayment.Text <> "-" Then
                If cmbFilterStatusPayment.Text = "Piutang" Then
                    sSql &= " and nominal_account > 0"
                ElseIf cmbFilterStatusPayment.Text = "Fee" Then
                    ' For the paid fee sum, the "Fee" status filter tests FeePaidRp itself instead
                    ' of nominal_fee as in the other five queries.
                    sSql &= " and FeePaidRp > 0"
                End If
            End If

            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            IsiParameterFilter(cmd)
            ObjKoneksiMySQL.Open()
            Dim dr As MySqlDataReader = cmd.ExecuteReader()

            If dr.Read Then
                txtPembayaranFee.Text = dr("Jum")
            Else

                txtPembayaranFee.Text = "0"
            End If
            dr.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Sub


    ''' <summary>
    ''' Reformats a typed amount with group separators and leaves blank or non-numeric text
    ''' untouched; CLng rounds any fraction, so "12.6" becomes 13.
    ''' </summary>
    Private Sub txtPembayaranBCA_EditValueChanged(sender As Object, e As EventArgs)
        If txtPembayaranBCA.Text = "" Or IsNumeric(txtPembayaranBCA.Text) = False Then Exit Sub
        Dim Jml As Long
        Jml = CLng(txtPembayaranBCA.Text)
        ' For example, "1234567" becomes "1,234,567" with the current culture's group separator.
        txtPembayaranBCA.Text = Format((Jml), "##,##0")
        ' Moves the caret to the end so typing continues after the last digit once the text has
        ' been replaced.
        txtPembayaranBCA.SelectionStart = Len(txtPembayaranBCA.Text)

    End Sub
    ''' <summary>
    ''' Same formatting as the BCA box, applied to the BRI payment.
    ''' </summary>
    Private Sub txtPembayaranBRI_EditValueChanged(sender As Object, e As EventArgs)
        If txtPembayaranBRI.Text = "" Or IsNumeric(txtPembayaranBRI.Text) = False Then Exit Sub
        Dim Jml As Long
        Jml = CLng(txtPembayaranBRI.Text)
        txtPembayaranBRI.Text = Format((Jml), "##,##0")
        txtPembayaranBRI.SelectionStart = Len(txtPembayaranBRI.Text)

    End Sub
    ''' <summary>
    ''' Same formatting as the BCA box, applied to the cash payment.
    ''' </summary>
    Private Sub txtPembayaranCash_EditValueChanged(sender As Object, e As EventArgs)
        If txtPembayaranCash.Text = "" Or IsNumeric(txtPembayaranCash.Text) = False Then Exit Sub
        Dim Jml As Long
        Jml = CLng(txtPembayaranCash.Text)
        txtPembayaranCash.Text = Format((Jml), "##,##0")
        txtPembayaranCash.SelectionStart = Len(txtPembayaranCash.Text)

    End Sub
End Class
