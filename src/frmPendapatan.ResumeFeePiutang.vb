' Backs a revenue summary form with buttons that export the data grid to Excel and open the
' balance, fee payment and invoice print dialogs, while HitungResumeFeePiutang fills four total
' boxes from sysoffice_pendapatan. All four totals share one filter set, read from the form
' controls at call time: the departure date range, the depart_time list in Result, the agent
' prefix and the payment status. Every query opens and closes the same shared ObjKoneksiMySQL, so
' that connection must be closed whenever the method starts.
Imports MySql.Data.MySqlClient

Partial Public Class frmPendapatan
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Lets the user pick a file name, then chooses the export format from the name's last
    ''' character.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Dim SFD As New SaveFileDialog
        SFD.Filter = "Excell Workbook (*.xlsx)|*.xlsx|Excell Workbook 97-2003 (*.xls)|*.xls"
        SFD.FilterIndex = 0
        SFD.RestoreDirectory = True

        '--- tampilkan save file dialog
        If SFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            '--- konfigurasi penyimpan data
            If SFD.FileName.Substring(SFD.FileName.Length - 1, 1) = "x" Then
                ' A name ending in x, as in report.xlsx, goes to the Xlsx export and one ending in
                ' s, as in report.xls, to the older format; any other ending writes nothing.
                GridData.ExportToXlsx(SFD.FileName)
            ElseIf SFD.FileName.Substring(SFD.FileName.Length - 1, 1) = "s" Then
                GridData.ExportToXls(SFD.FileName)
            End If
        End If
    End Sub

    Private Sub SimpleButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton5.Click
        ' The recap update for the selected agent and today's date, in yyyy-MM-dd form, finishes
        ' before frmBalanceAcc is shown modally.
        UpdateRekapanAkunting(cmbFilterAgent.Text, Format(Now, "yyyy-MM-dd"))
        frmBalanceAcc.ShowDialog()

    End Sub

    Private Sub SimpleButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton4.Click
        frmPembayaranFeeAccount.ShowDialog()
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        ' The filter dates and agent are copied into variables outside this form, and the label on
        ' frmCetakInvoice is set, both before ShowDialog is called.
        TanggalCetakMulai = dtDateDepartFilter.Text
        TanggalCetakSelesai = dtDateDepartFilterAkhir.Text
        NamaAgentCetak = cmbFilterAgent.Text
        frmCetakInvoice.lblStatusKontrol.Text = "Form Cetak Invoice (FEE)"
        frmCetakInvoice.ShowDialog()
    End Sub
    ''' <summary>
    ''' Runs four independent sum queries in sequence and writes each total into its own text box.
    ''' Each query has its own Try, so a failing query shows its error and leaves only its own box
    ''' unchanged while the rest still run.
    ''' </summary>
    Public Sub HitungResumeFeePiutang()
        Try
            ' IFNULL turns the sum over no matching rows into 0. BETWEEN keeps both end dates, so
            ' a range from the 2nd to the 5th includes rows dated the 5th.
            sSql = "select IFNULL(sum(InvoicePayment_BCA),0) as 'Jum' from sysoffice_pendapatan where depart_date between @TglAwal and @TglAkhir  "

            ' Result is pasted into the SQL text as it is, so it must already be a comma-separated
            ' list of values that is valid inside IN (...).
            sSql = sSql + " and depart_time in (" + Result + ")"

            ' An empty agent box or "-" means all agents; otherwise the agent column must start
            ' with the typed text, so "AB" matches both "ABC" and "AB Tour".
            If cmbFilterAgent.Text <> "" And cmbFilterAgent.Text <> "-" Then
                sSql = sSql & " and agent like CONCAT(@Agent, '%')"
            End If
            ' "Piutang" keeps rows with a positive nominal_account and "Fee" keeps rows with a
            ' positive nominal_fee; any other status adds no condition.
            If cmbFilterStatusPayment.Text <> "" And cmbFilterStatusPayment.Text <> "-" Then
                If cmbFilterStatusPayment.Text = "Piutang" Then
                    sSql = sSql & " and nominal_account > 0"
                ElseIf cmbFilterStatusPayment.Text = "Fee" Then
                    sSql = sSql & " and nominal_fee > 0"
                End If
            End If

            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            ' The date edits' text is bound as parameters, so the comparison with depart_date
            ' depends on the format of that text.
            cmd.Parameters.AddWithValue("@TglAwal", dtDateDepartFilter.Text)
            cmd.Parameters.AddWithValue("@TglAkhir", dtDateDepartFilterAkhir.Text)
            cmd.Parameters.AddWithValue("@Agent", cmbFilterAgent.Text)
            Dim read As MySqlDataReader

            ObjKoneksiMySQL.Open()
            read = cmd.ExecuteReader
            ' An aggregate query without GROUP BY returns one row, so the Else branch is only a
            ' fallback.
            If read.Read Then
                txtPembayaranBCA.Text = read!Jum
            Else
                txtPembayaranBCA.Text = "0"
            End If
            read.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing in Finally runs even after an error, which the next block needs before it
            ' can call Open.
            ObjKoneksiMySQL.Close()
        End Try
        ' Same query and filters as above, summing InvoicePayment_BRI into txtPembayaranBRI.
        Try
            sSql = "select IFNULL(sum(InvoicePayment_BRI),0) as 'Jum' from sysoffice_pendapatan where depart_date between @TglAwal and @TglAkhir  "

            sSql = sSql + " and depart_time in (" + Result + ")"

            If cmbFilterAgent.Text <> "" And cmbFilterAgent.Text <> "-" Then
                sSql = sSql & " and agent like CONCAT(@Agent, '%')"
            End If
            If cmbFilterStatusPayment.Text <> "" And cmbFilterStatusPayment.Text <> "-" Then
                If cmbFilterStatusPayment.Text = "Piutang" Then
                    sSql = sSql & " and nominal_account > 0"
                ElseIf cmbFilterStatusPayment.Text = "Fee" Then
                    sSql = sSql & " and nominal_fee > 0"
                End If
            End If

            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@TglAwal", dtDateDepartFilter.Text)
            cmd.Parameters.AddWithValue("@TglAkhir", dtDateDepartFilterAkhir.Text)
            cmd.Parameters.AddWithValue("@Agent", cmbFilterAgent.Text)
            Dim read As MySqlDataReader

            ObjKoneksiMySQL.Open()
            read = cmd.ExecuteReader
            If read.Read Then
                txtPembayaranBRI.Text = read!Jum
            Else
                txtPembayaranBRI.Text = "0"
            End If
            read.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        ' Same pattern again, summing InvoicePayment_Cash into txtPembayaranCash.
        Try
            sSql = "select IFNULL(sum(InvoicePayment_Cash),0) as 'Jum' from sysoffice_pendapatan where depart_date between @TglAwal and @TglAkhir "

            sSql = sSql + " and depart_time in (" + Result + ")"

            If cmbFilterAgent.Text <> "" And cmbFilterAgent.Text <> "-" Then
                sSql = sSql & " and agent like CONCAT(@Agent, '%')"
            End If
            If cmbFilterStatusPayment.Text <> "" And cmbFilterStatusPayment.Text <> "-" Then
                If cmbFilterStatusPayment.Text = "Piutang" Then
                    sSql = sSql & " and nominal_account > 0"
                ElseIf cmbFilterStatusPayment.Text = "Fee" Then
                    sSql = sSql & " and nominal_fee > 0"
                End If
            End If

            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@TglAwal", dtDateDepartFilter.Text)
            cmd.Parameters.AddWithValue("@TglAkhir", dtDateDepartFilterAkhir.Text)
            cmd.Parameters.AddWithValue("@Agent", cmbFilterAgent.Text)
            Dim read As MySqlDataReader

            ObjKoneksiMySQL.Open()
            read = cmd.ExecuteReader
            If read.Read Then
                txtPembayaranCash.Text = read!Jum
            Else
                txtPembayaranCash.Text = "0"
            End If
            read.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        ' Sums FeePaidRp into txtPembayaranFee; unlike the other three blocks, the "Fee" status
        ' here filters on FeePaidRp > 0 instead of nominal_fee.
        Try
            sSql = "select IFNULL(sum(FeePaidRp),0) as 'Jum' from sysoffice_pendapatan where depart_date between @TglAwal and @TglAkhir  "

            sSql = sSql + " and depart_time in (" + Result + ")"

            If cmbFilterAgent.Text <> "" And cmbFilterAgent.Text <> "-" Then
                sSql = sSql & " and agent like CONCAT(@Agent, '%')"
            End If
            If cmbFilterStatusPayment.Text <> "" And cmbFilterStatusPayment.Text <> "-" Then
                If cmbFilterStatusPayment.Text = "Piutang" Then
                    sSql = sSql & " and nominal_account > 0"
                ElseIf cmbFilterStatusPayment.Text = "Fee" Then
                    sSql = sSql & " and FeePaidRp > 0"
                End If
            End If

            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@TglAwal", dtDateDepartFilter.Text)
            cmd.Parameters.AddWithValue("@TglAkhir", dtDateDepartFilterAkhir.Text)
            cmd.Parameters.AddWithValue("@Agent", cmbFilterAgent.Text)
            Dim read As MySqlDataReader

            ObjKoneksiMySQL.Open()
            read = cmd.ExecuteReader
            If read.Read Then
                ' read!Jum late-binds the summed value and converts it to its string form on
                ' assignment to Text.
                txtPembayaranFee.Text = read!Jum
            Else
                txtPembayaranFee.Text = "0"
            End If
            read.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Sub

End Class
