' Recalculates the revenue summary for a range of departure dates and a set of departure times.
' The click handler turns the comma-separated times into a quoted SQL list and stores it in the
' shared Result field. It refreshes the grid and passenger counts, then runs a series of SUM
' queries against sysoffice_pendapatan, each filling one total textbox. Every query opens and
' closes the same shared ObjKoneksiMySQL connection in turn. Between the queries it calls the
' Hitung helpers, adds up the running collection totals, and may open frmMonitoringAcc modally
' before the last fee query.
Imports MySql.Data.MySqlClient
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.ButtonEdit


Partial Public Class frmPendapatan
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click

        ' Every query block below calls Open on this shared connection, so it is closed first to
        ' make sure the first Open starts from a closed state.
        ObjKoneksiMySQL.Close()

        ' Builds Result as a quoted, comma-separated list for the IN clause. For example, "08:00,
        ' 13:30," splits into "08:00" and " 13:30", because RemoveEmptyEntries drops the empty
        ' piece after the trailing comma. Each piece is trimmed and escaped, giving
        ' "'08:00','13:30',", and TrimEnd then removes the final comma. A whitespace-only piece is
        ' not removed by the split, so it becomes ''.
        Dim instr As String = cmbTimeNew.Text
        ' Result is a field, not a local, so it is reset here and the list built below is also
        ' what the passenger-count functions receive.
        Result = ""
        Dim words As String() = instr.Split(",".ToCharArray, StringSplitOptions.RemoveEmptyEntries)
        For x As Integer = 0 To words.Length - 1
            Result = Result & "'" & MySqlHelper.EscapeString(Trim(words(x))) & "',"
        Next
        Result = Result.TrimEnd(",")

        ' Result is empty only when cmbTimeNew is empty or contains nothing but commas. In that
        ' case the handler passes a message to Peringatan and stops before any query runs.
        If Result = "" Then
            Peringatan("Harus pilih salah satu jam")
            Exit Sub
        End If

        TrigerFIlterTanggal = False

        ' The grid and both passenger counts are refreshed with the same date range and time list
        ' before the sums are computed.
        IsiGrid()
        txtJumlahPenumpang.Text = JumlahPenumpangSekarangPendapatan(dtDateDepartFilter.Text, dtDateDepartFilterAkhir.Text, Result, StatusAll)
        txtJumlahPenumpangInfant.Text = JumlahPenumpangSekarangPendapatanInfant(dtDateDepartFilter.Text, dtDateDepartFilterAkhir.Text, Result, StatusAll)

        ' Each Try block below uses the same WHERE shape: an inclusive BETWEEN on depart_date, the
        ' IN list on depart_time, an optional agent prefix match and an optional payment-status
        ' condition. IFNULL turns an empty match into 0 instead of NULL.
        Try
            sSql = "select IFNULL(sum(nominal_boat + nominal_additional + nominal_cancellatin_fee + nominal_extra_charge),0) as 'Jum' from sysoffice_pendapatan where depart_date between @tglAwal and @tglAkhir "
            sSql = sSql & " and depart_time in (" & Result & ")"
            ' An agent of "" or "-" means no agent filter. The @agent parameter is still added
            ' below, but the statement only refers to it when this clause is appended.
            If cmbFilterAgent.Text <> "" And cmbFilterAgent.Text <> "-" Then
                sSql = sSql & " and agent like @agent"
            End If
            If cmbFilterStatusPayment.Text <> "" And cmbFilterStatusPayment.Text <> "-" Then
                ' "Piutang" keeps only rows with a positive nominal_account, and "Fee" keeps only
                ' rows with a positive nominal_fee. Any other status text adds no condition.
                If cmbFilterStatusPayment.Text = "Piutang" Then
                    sSql = sSql & " and nominal_account > 0"
                ElseIf cmbFilterStatusPayment.Text = "Fee" Then
                    sSql = sSql & " and nominal_fee > 0"
                End If
            End If

            Dim cmd4 As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd4.Parameters.AddWithValue("@tglAwal", dtDateDepartFilter.Text)
            cmd4.Parameters.AddWithValue("@tglAkhir", dtDateDepartFilterAkhir.Text)
            ' Appending % makes this a prefix match: "ABC" becomes "ABC%" and matches an agent
            ' such as "ABC Tour". Any % or _ already in the combo text also acts as a LIKE
            ' wildcard.
            cmd4.Parameters.AddWithValue("@agent", cmbFilterAgent.Text & "%")
            ObjKoneksiMySQL.Open()
            Dim Reader4 As MySqlDataReader

            Reader4 = cmd4.ExecuteReader
            ' An aggregate without GROUP BY returns a single row, so the Else branch only runs if
            ' no row comes back at all.
            If Reader4.Read Then
                txtTotalBoat.Text = Reader4.Item("Jum")
            Else
                txtTotalBoat.Text = "0"
            End If
            Reader4.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' Same filters, summing only nominal_cargo into txtCargo.
            sSql = "select IFNULL(sum(nominal_cargo),0) as 'Jum' from sysoffice_pendapatan where depart_date between @tglAwal and @tglAkhir "
            sSql = sSql & " and depart_time in (" & Result & ")"
            If cmbFilterAgent.Text <> "" And cmbFilterAgent.Text <> "-" Then
                sSql = sSql & " and agent like @agent"
            End If
            If cmbFilterStatusPayment.Text <> "" And cmbFilterStatusPayment.Text <> "-" Then
                If cmbFilterStatusPayment.Text = "Piutang" Then
                    sSql = sSql & " and nominal_account > 0"
                ElseIf cmbFilterStatusPayment.Text = "Fee" Then
                    sSql = sSql & " and nominal_fee > 0"
                End If
            End If

            Dim cmd4 As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd4.Parameters.AddWithValue("@tglAwal", dtDateDepartFilter.Text)
            cmd4.Parameters.AddWithValue("@tglAkhir", dtDateDepartFilterAkhir.Text)
            cmd4.Parameters.AddWithValue("@agent", cmbFilterAgent.Text & "%")
            ObjKoneksiMySQL.Open()
            Dim Reader4 As MySqlDataReader

            Reader4 = cmd4.ExecuteReader
            If Reader4.Read Then
                txtCargo.Text = Reader4.Item("Jum")
            Else
                txtCargo.Text = "0"
            End If
            Reader4.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' Same filters, summing activity and hotel amounts together into txtTotalActivity.
            sSql = "select IFNULL(sum(nominal_activity + nominal_hotel),0) as 'Jum' from sysoffice_pendapatan where depart_date between @tglAwal and @tglAkhir "
            sSql = sSql & " and depart_time in (" & Result & ")"
            If cmbFilterAgent.Text <> "" And cmbFilterAgent.Text <> "-" Then
                sSql = sSql & " and agent like @agent"
            End If
            If cmbFilterStatusPayment.Text <> "" And cmbFilterStatusPayment.Text <> "-" Then
                If cmbFilterStatusPayment.Text = "Piutang" Then
                    sSql = sSql & " and nominal_account > 0"
                ElseIf cmbFilterStatusPayment.Text = "Fee" Then
                    sSql = sSql & " and nominal_fee > 0"
                End If
            End If

            Dim cmd4 As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd4.Parameters.AddWithValue("@tglAwal", dtDateDepartFilter.Text)
            cmd4.Parameters.AddWithValue("@tglAkhir", dtDateDepartFilterAkhir.Text)
            cmd4.Parameters.AddWithValue("@agent", cmbFilterAgent.Text & "%")
            ObjKoneksiMySQL.Open()
            Dim Reader4 As MySqlDataReader

            Reader4 = cmd4.ExecuteReader
            If Reader4.Read Then
                txtTotalActivity.Text = Reader4.Item("Jum")
            Else
                txtTotalActivity.Text = "0"
            End If
            Reader4.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' The gross figure adds deposit, collect, account and invoice-payment columns across
            ' the cash, BCA and BRI variants, and writes the result to two textboxes.
            sSql = "select IFNULL(sum(nominal_deposit + nominal_deposit_BCA + nominal_deposit_BRI + nominal_collect_cash + nominal_collect_BCA + nominal_collect_BRI + nominal_account  + InvoicePayment_Cash + InvoicePayment_BCA + InvoicePayment_BRI),0) as 'Jum' from sysoffice_pendapatan where depart_date between @tglAwal and @tglAkhir "
            sSql = sSql & " and depart_time in (" & Result & ")"
            If cmbFilterAgent.Text <> "" And cmbFilterAgent.Text <> "-" Then
                sSql = sSql & " and agent like @agent"
            End If
            If cmbFilterStatusPayment.Text <> "" And cmbFilterStatusPayment.Text <> "-" Then
                If cmbFilterStatusPayment.Text = "Piutang" Then
                    sSql = sSql & " and nominal_account > 0"
                ElseIf cmbFilterStatusPayment.Text = "Fee" Then
                    sSql = sSql & " and nominal_fee > 0"
                End If
            End If

            Dim cmd4 As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd4.Parameters.AddWithValue("@tglAwal", dtDateDepartFilter.Text)
            cmd4.Parameters.AddWithValue("@tglAkhir", dtDateDepartFilterAkhir.Text)
            cmd4.Parameters.AddWithValue("@agent", cmbFilterAgent.Text & "%")
            ObjKoneksiMySQL.Open()
            Dim Reader4 As MySqlDataReader

            Reader4 = cmd4.ExecuteReader
            If Reader4.Read Then
                txtTotalBroto.Text = Reader4.Item("Jum")
                txtBruto2.Text = Reader4.Item("Jum")
            Else
                txtTotalBroto.Text = "0"
                ' The integer 0 is converted implicitly to the text "0", matching the other
                ' branch.
                txtBruto2.Text = 0
            End If
            Reader4.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' Same filters, summing nominal_total_price into txtTotalNet.
            sSql = "select IFNULL(sum(nominal_total_price),0) as 'Jum' from sysoffice_pendapatan where depart_date between @tglAwal and @tglAkhir "
            sSql = sSql & " and depart_time in (" & Result & ")"
            If cmbFilterAgent.Text <> "" And cmbFilterAgent.Text <> "-" Then
                sSql = sSql & " and agent like @agent"
            End If
            If cmbFilterStatusPayment.Text <> "" And cmbFilterStatusPayment.Text <> "-" Then
                If cmbFilterStatusPayment.Text = "Piutang" Then
                    sSql = sSql & " and nominal_account > 0"
                ElseIf cmbFilterStatusPayment.Text = "Fee" Then
                    sSql = sSql & " and nominal_fee > 0"
                End If
            End If

            Dim cmd4 As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd4.Parameters.AddWithValue("@tglAwal", dtDateDepartFilter.Text)
            cmd4.Parameters.AddWithValue("@tglAkhir", dtDateDepartFilterAkhir.Text)
            cmd4.Parameters.AddWithValue("@agent", cmbFilterAgent.Text & "%")
            ObjKoneksiMySQL.Open()
            Dim Reader4 As MySqlDataReader

            Reader4 = cmd4.ExecuteReader
            If Reader4.Read Then
                txtTotalNet.Text = Reader4.Item("Jum")
            Else
                txtTotalNet.Text = "0"
            End If
            Reader4.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' Same filters, summing nominal_account. With the "Piutang" status filter, only rows
            ' that have a positive account amount are counted.
            sSql = "select IFNULL(sum(nominal_account),0) as 'Jum' from sysoffice_pendapatan where depart_date between @tglAwal and @tglAkhir "
            sSql = sSql & " and depart_time in (" & Result & ")"
            If cmbFilterAgent.Text <> "" And cmbFilterAgent.Text <> "-" Then
                sSql = sSql & " and agent like @agent"
            End If
            If cmbFilterStatusPayment.Text <> "" And cmbFilterStatusPayment.Text <> "-" Then
                If cmbFilterStatusPayment.Text = "Piutang" Then
                    sSql = sSql & " and nominal_account > 0"
                ElseIf cmbFilterStatusPayment.Text = "Fee" Then
                    sSql = sSql & " and nominal_fee > 0"
                End If
            End If

            Dim cmd4 As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd4.Parameters.AddWithValue("@tglAwal", dtDateDepartFilter.Text)
            cmd4.Parameters.AddWithValue("@tglAkhir", dtDateDepartFilterAkhir.Text)
            cmd4.Parameters.AddWithValue("@agent", cmbFilterAgent.Text & "%")
            ObjKoneksiMySQL.Open()
            Dim Reader4 As MySqlDataReader

            Reader4 = cmd4.ExecuteReader
            If Reader4.Read Then
                txtTotalAccount.Text = Reader4.Item("Jum")
            Else
                txtTotalAccount.Text = "0"
            End If
            Reader4.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            ' Same filters, summing nominal_fee into txtTotalFee.
            sSql = "select IFNULL(sum(nominal_fee),0) as 'Jum' from sysoffice_pendapatan where depart_date between @tglAwal and @tglAkhir "
            sSql = sSql & " and depart_time in (" & Result & ")"
            If cmbFilterAgent.Text <> "" And cmbFilterAgent.Text <> "-" Then
                sSql = sSql & " and agent like @agent"
            End If
            If cmbFilterStatusPayment.Text <> "" And cmbFilterStatusPayment.Text <> "-" Then
                If cmbFilterStatusPayment.Text = "Piutang" Then
                    sSql = sSql & " and nominal_account > 0"
                ElseIf cmbFilterStatusPayment.Text = "Fee" Then
                    sSql = sSql & " and nominal_fee > 0"
                End If
            End If

            Dim cmd4 As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd4.Parameters.AddWithValue("@tglAwal", dtDateDepartFilter.Text)
            cmd4.Parameters.AddWithValue("@tglAkhir", dtDateDepartFilterAkhir.Text)
            cmd4.Parameters.AddWithValue("@agent", cmbFilterAgent.Text & "%")
            ObjKoneksiMySQL.Open()
            Dim Reader4 As MySqlDataReader

            Reader4 = cmd4.ExecuteReader
            If Reader4.Read Then
                txtTotalFee.Text = Reader4.Item("Jum")
            Else
                txtTotalFee.Text = "0"
            End If
            Reader4.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        ' These helpers run in this order before the running totals below, which read the DP,
        ' collect and invoice textboxes they sit beside.
        HitungResumeFeePiutang()
        HitungCollectDP()
        HitungCollect()
        HitungCollectInvoice()
        ' Each running total adds the DP, collect and invoice figures for one payment channel. For
        ' example, 100000 + 250000 + 0 gives 350000, stored as text. CDbl throws if any of these
        ' textboxes holds text that is not a number, such as an empty string, and no Try surrounds
        ' these lines.
        txtTotalBerjalanCash.Text = CDbl(txtCollectDPCash.Text) + CDbl(txtCollectCash.Text) + CDbl(txtInvoiceCash.Text)
        txtTotalBerjalanBCA.Text = CDbl(txtCollectDPBCA.Text) + CDbl(txtCollectBCA.Text) + CDbl(txtInvoiceBCA.Text)
        txtTotalBerjalanBRI.Text = CDbl(txtCollectDPBRI.Text) + CDbl(txtCollectBRI.Text) + CDbl(txtInvoiceBRI.Text)
        txtTotalBerjalanTotal.Text = CDbl(txtCollectDPTotal.Text) + CDbl(txtCollectTotal.Text) + CDbl(txtInvoiceTotal.Text)
        ' These two helpers are called only after all four running totals have been written.
        HitungPaidBySaldo()
        HitungTotalanFee()

        ' Or evaluates both checks even when the first one is True. If either returns True, a
        ' message goes to Peringatan and frmMonitoringAcc is shown modally. The rest of the
        ' handler waits until that dialog is closed.
        If isAkuntingTiket() = True Or isAkuntingCargo() = True Then
            Peringatan("Ada Tiket Penumpang atau Cargo belum masuk ke Penpadatan")
            frmMonitoringAcc.ShowDialog()
        End If


        Try
            ' The last query sums the TotalFee column with the same filters into txtSisaFee. It
            ' runs after the monitoring dialog has closed, if that dialog was shown.
            sSql = "select IFNULL(sum(TotalFee),0) as 'Jum' from sysoffice_pendapatan where depart_date between @tglAwal and @tglAkhir "
            sSql = sSql & " and depart_time in (" & Result & ")"
            If cmbFilterAgent.Text <> "" And cmbFilterAgent.Text <> "-" Then
                sSql = sSql & " and agent like @agent"
            End If
            If cmbFilterStatusPayment.Text <> "" And cmbFilterStatusPayment.Text <> "-" Then
                If cmbFilterStatusPayment.Text = "Piutang" Then
                    sSql = sSql & " and nominal_account > 0"
                ElseIf cmbFilterStatusPayment.Text = "Fee" Then
                    sSql = sSql & " and nominal_fee > 0"
                End If
            End If

            Dim cmd4 As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd4.Parameters.AddWithValue("@tglAwal", dtDateDepartFilter.Text)
            cmd4.Parameters.AddWithValue("@tglAkhir", dtDateDepartFilterAkhir.Text)
            cmd4.Parameters.AddWithValue("@agent", cmbFilterAgent.Text & "%")
            ObjKoneksiMySQL.Open()
            Dim Reader4 As MySqlDataReader

            Reader4 = cmd4.ExecuteReader
            If Reader4.Read Then
                txtSisaFee.Text = Reader4.Item("Jum")
            Else
                txtSisaFee.Text = "0"
            End If
            Reader4.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Sub


End Class
