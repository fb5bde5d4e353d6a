Imports MySql.Data.MySqlClient

''' <summary>
''' Works out again the open account (nominal_account) and fee (nominal_fee) of one agent's
''' revenue rows in a departure range, from the price and the payments booked on each row, with
''' the same sums frmBayarPiutangsatuan and frmBayarFeeSatuan use for a single ticket.
''' </summary>
Public Class frmUpdateFeeAccount

    Private Sub frmUpdateFeeAccount_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        For Each dt As DevExpress.XtraEditors.DateEdit In New DevExpress.XtraEditors.DateEdit() {dtDateDepartFilter, dtDateDepartFilterAkhir}
            dt.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
            dt.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
            dt.Properties.EditFormat.FormatString = "yyyy-MM-dd"
            dt.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
            dt.Properties.Mask.EditMask = "yyyy-MM-dd"
            dt.Text = Format(Now, "yyyy-MM-dd")
        Next
    End Sub

    ''' <summary>
    ''' frmPopupAgent writes the chosen agent back into cmbAgent for this caption.
    ''' </summary>
    Private Sub cmbAgent_Click(sender As Object, e As EventArgs) Handles cmbAgent.Click
        frmPopupAgent.Text = "Update Pendapatan | Data Agent"
        frmPopupAgent.ShowDialog()
        IsiGrid()
    End Sub

    ''' <summary>
    ''' Loads the agent's rows in the departure range, both ends included through BETWEEN, sorted by
    ''' date and then ticket. The three summed columns are the same sums the update in
    ''' SimpleButton3_Click uses, so each row shows its inputs beside the nominal_account and
    ''' nominal_fee they produce.
    ''' </summary>
    Sub IsiGrid()
        objDataSet = New DataSet
        ' Fill finds the shared connection closed, so it opens it and closes it again itself; on a
        ' connection left open, Fill would leave it open.
        ObjKoneksiMySQL.Close()
        sSql = "select depart_date, depart_time, ticket_number, guest_name, nominal_total_price, " & _
               " (nominal_collect_cash + nominal_collect_BCA + nominal_collect_BRI) as 'Collect', " & _
               " (InvoicePayment_Cash + InvoicePayment_BCA + InvoicePayment_BRI) as 'BayarAccount', " & _
               " (FeePaidRp + FeePaidBCA + FeePaidBRI) as 'BayarFee', nominal_account, nominal_fee " & _
               " from sysoffice_pendapatan where agent=@agent and depart_date between @awal and @akhir order by depart_date, ticket_number"
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@agent", cmbAgent.Text)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@awal", dtDateDepartFilter.Text)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@akhir", dtDateDepartFilterAkhir.Text)
        objDataAdapter.Fill(objDataSet, "Data")
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        SetGrid()
    End Sub

    ''' <summary>
    ''' Captions are set by position, so they must match the select's column order: ten captions for
    ''' ten columns, and a column added or moved in the query shifts every caption after it. From
    ''' index 4 (Total Harga) on, the columns are money: "#,##" shows 1500000 as 1,500,000 and a 0
    ''' as an empty cell, and the footer sums them.
    ''' </summary>
    Sub SetGrid()
        Dim Judul() As String = {"Tanggal Berangkat", "Jam", "Nomer Tiket", "Nama Tamu", "Total Harga", "Collect", "Bayar Account", "Bayar Fee", "Nominal Account", "Nominal Fee"}
        With GridView1
            For i As Integer = 0 To Judul.Length - 1
                .Columns(i).Caption = Judul(i)
                .Columns(i).OptionsColumn.AllowEdit = False
                .Columns(i).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
                .Columns(i).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                .Columns(i).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
                If i >= 4 Then
                    .Columns(i).DisplayFormat.FormatString = "#,##"
                    .Columns(i).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
                    .Columns(i).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
                    .Columns(i).SummaryItem.DisplayFormat = "Rp. {0:n2}"
                End If
            Next
            .BestFitColumns()
            .OptionsView.ShowAutoFilterRow = True
            .OptionsView.ShowFooter = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
        End With
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        IsiGrid()
    End Sub

    ''' <summary>
    ''' A row paid short keeps the rest as account, a row paid over keeps the rest as fee; the
    ''' other side, and any amount already settled below zero, becomes 0.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        ' The update matches on agent, so an empty box would only reach rows whose agent is empty.
        If cmbAgent.Text = "" Then
            Peringatan("Silahkan pilih agent")
            Exit Sub
        End If
        If KonfirmasiHapusEditAcc() = False Then Exit Sub
        Try
            ObjKoneksiMySQL.Close()
            ObjKoneksiMySQL.Open()
            ' For a row priced 500,000, a collect of 300,000 and invoice payments of 100,000 give
            ' account 500,000 - 300,000 - 100,000 = 100,000 and fee max(300,000 - 500,000 - 0, 0)
            ' = 0. A collect of 650,000 with no invoice payment and 50,000 fee paid gives account
            ' 0 and fee 650,000 - 500,000 - 50,000 = 100,000. Only ticket numbers that contain S
            ' or L are updated, though the grid lists every row of the agent.
            Dim Cmd As New MySqlCommand("update sysoffice_pendapatan set " & _
                " nominal_account = GREATEST(nominal_total_price - (nominal_collect_cash + nominal_collect_BCA + nominal_collect_BRI) - (InvoicePayment_Cash + InvoicePayment_BCA + InvoicePayment_BRI), 0), " & _
                " nominal_fee = GREATEST((nominal_collect_cash + nominal_collect_BCA + nominal_collect_BRI) - nominal_total_price - (FeePaidRp + FeePaidBCA + FeePaidBRI), 0) " & _
                " where agent=@agent and depart_date between @awal and @akhir and (ticket_number like '%S%' or ticket_number like '%L%')", ObjKoneksiMySQL)
            Cmd.Parameters.AddWithValue("@agent", cmbAgent.Text)
            Cmd.Parameters.AddWithValue("@awal", dtDateDepartFilter.Text)
            Cmd.Parameters.AddWithValue("@akhir", dtDateDepartFilterAkhir.Text)
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
            ' On failure Finally still closes the connection, but UpdateTotalFeePiutang, the log
            ' entry and the reload do not run.
            Exit Sub
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        UpdateTotalFeePiutang()
        SaveLog(xKodeLogin, "Update fee account agent " & cmbAgent.Text & ", tanggal " & dtDateDepartFilter.Text & " s/d " & dtDateDepartFilterAkhir.Text)
        PesanProses("Update fee account sukses")
        ' Reloads the grid to show the newly stored nominal_account and nominal_fee.
        IsiGrid()
    End Sub
End Class
