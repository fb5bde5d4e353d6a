' Edits a single account payment for a ticket. Loading reads the ticket row from
' sysoffice_pendapatan, plus the shared variables TicketNomerEditPembayaran,
' NominalEditPembayaran, TanggalEditPembayaran and TipeBayarEditPembayaran, which must be set
' before the form opens. Saving first reverses the old payment: it adds the amount back to
' nominal_account, subtracts it from the old method's InvoicePayment column and deletes its
' sysoffice_bayar_acc_fee row. It then books the new amount and method, inserts a new fee row and
' recomputes nominal_account from the row's totals. Finally it refreshes the accounting recap and
' the frmBayarPiutangsatuan grid, then disposes the form.
Imports MySql.Data.MySqlClient
Public Class frmEditpembayaranAccount

    ''' <summary>
    ''' Only the first matching row fills the ticket fields, and the Finally block closes the shared
    ''' connection even when the query fails.
    ''' </summary>
    Public Sub LoadData()
        Try
            sSql = "select ticket_number, agent, type_trip, depart_from, depart_date, depart_time, guest_name, nominal_total_price, nominal_collect_cash, nominal_collect_BCA, nominal_collect_BRI, nominal_account from sysoffice_pendapatan where ticket_number=@ticket"
            Dim Perintah As New MySqlCommand(sSql, ObjKoneksiMySQL)
            Perintah.Parameters.AddWithValue("@ticket", TicketNomerEditPembayaran)
            ObjKoneksiMySQL.Open()
            Dim Data As MySqlDataReader

            Data = Perintah.ExecuteReader

            If Data.Read Then
                cmbAgent.Text = Data!agent.ToString
                cmbTrip.Text = Data!type_trip.ToString
                cmbDepart.Text = Data!depart_from.ToString
                dtDateDepart.Text = Format(Data!depart_date, "yyyy-MM-dd")
                cmbTimeDepart.Text = Data!depart_time.ToString
                txtPassengerName.Text = Data!guest_name.ToString
                txtTicketNumber.Text = Data!ticket_number.ToString

            End If
            Data.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        ' These lines sit outside the Try, so the amount, date and method still come from the
        ' shared variables when the database read fails.
        txtNominalBayar.Text = NominalEditPembayaran
        txtTanggalBayarAsli.Text = TanggalEditPembayaran

        ' Keeps the text before the first hyphen, so "Bank BCA - x" gives "Bank BCA". With no
        ' hyphen the whole string is kept, so parts(0) always exists.
        Dim parts() = TipeBayarEditPembayaran.Split("-".ToCharArray())
        cmbJenisPembayaran.Text = Trim(parts(0).ToString)

    End Sub


    Private Sub frmEditpembayaranAccount_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        txtTanggalBayarAsli.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        txtTanggalBayarAsli.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        txtTanggalBayarAsli.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        txtTanggalBayarAsli.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        txtTanggalBayarAsli.Properties.Mask.EditMask = "yyyy-MM-dd"
        ' LoadData then overwrites this default with TanggalEditPembayaran. That value is the date
        ' shown and later saved.
        txtTanggalBayarAsli.Text = Format(Now, "yyyy-MM-dd")

        LoadData()

    End Sub

    Private Sub txtNominalBayar_EditValueChanged(sender As Object, e As EventArgs) Handles txtNominalBayar.EditValueChanged
        ' Empty or non-numeric text is left as typed. The reformatted text "1,500,000" still
        ' counts as numeric, so the change event it raises again produces the same string.
        If txtNominalBayar.Text = "" Or Not IsNumeric(txtNominalBayar.Text) Then
            Exit Sub
        End If
        Dim num As Long = txtNominalBayar.Text
        ' 1500000 becomes "1,500,000"; the caret then moves to the end so typing continues after
        ' the last digit.
        txtNominalBayar.Text = Format(num, "##,##0")
        txtNominalBayar.SelectionStart = Len(txtNominalBayar.Text)
    End Sub

    Private Sub txtNominalPembayaranBaru_EditValueChanged(sender As Object, e As EventArgs) Handles txtNominalPembayaranBaru.EditValueChanged
        If txtNominalPembayaranBaru.Text = "" Or Not IsNumeric(txtNominalPembayaranBaru.Text) Then
            Exit Sub
        End If
        ' Same formatting as the original amount, applied to the new amount.
        Dim num As Long = txtNominalPembayaranBaru.Text
        txtNominalPembayaranBaru.Text = Format(num, "##,##0")
        txtNominalPembayaranBaru.SelectionStart = Len(txtNominalPembayaranBaru.Text)
    End Sub


    Private Sub btnBayar_Click(sender As Object, e As EventArgs) Handles btnBayar.Click

        ' The new amount is checked only for the three known methods. With any other method the
        ' reversal below still runs, but nothing new is booked.
        If (cmbJenisPembayaranEdit.Text = "Cash" Or cmbJenisPembayaranEdit.Text = "Bank BCA" Or cmbJenisPembayaranEdit.Text = "Bank BRI") AndAlso Not IsNumeric(txtNominalPembayaranBaru.Text) Then
            MsgBox("Nominal pembayaran baru harus diisi.")
            Exit Sub
        End If

        ' The delete uses the stored date, as yyyy-MM-dd; the insert uses the date shown on screen.
        Dim TanggalAsli As String = Format(CDate(TanggalEditPembayaran), "yyyy-MM-dd")
        ' From here on the shared variable holds the on-screen date. The inserts and PaidDate
        ' below use that date, not the stored one.
        TanggalEditPembayaran = txtTanggalBayarAsli.Text

        ' CDbl turns the formatted "1,500,000" back into 1500000. The old amount goes back onto
        ' the outstanding balance before the new one is applied.
        sSql = "update sysoffice_pendapatan set nominal_account = nominal_account + " & CDbl(txtNominalBayar.Text) & " where ticket_number='" & MySqlHelper.EscapeString(txtTicketNumber.Text) & "'"
        EksekusiQuery(sSql)

        ' The old method comes from the prefix split off TipeBayarEditPembayaran; the old amount
        ' is taken back off that method's invoice column.
        If cmbJenisPembayaran.Text = "Cash" Then

            sSql = "update sysoffice_pendapatan set InvoicePayment_Cash = InvoicePayment_Cash - " & CDbl(txtNominalBayar.Text) & " where ticket_number='" & MySqlHelper.EscapeString(txtTicketNumber.Text) & "'"
            EksekusiQuery(sSql)

        ElseIf cmbJenisPembayaran.Text = "Bank BCA" Then

            sSql = "update sysoffice_pendapatan set InvoicePayment_BCA = InvoicePayment_BCA - " & CDbl(txtNominalBayar.Text) & " where ticket_number='" & MySqlHelper.EscapeString(txtTicketNumber.Text) & "'"
            EksekusiQuery(sSql)

        ElseIf cmbJenisPembayaran.Text = "Bank BRI" Then

            sSql = "update sysoffice_pendapatan set InvoicePayment_BRI = InvoicePayment_BRI - " & CDbl(txtNominalBayar.Text) & " where ticket_number='" & MySqlHelper.EscapeString(txtTicketNumber.Text) & "'"
            EksekusiQuery(sSql)

        End If
        'edit3, delete 1
        sSql = "delete from sysoffice_bayar_acc_fee where ticket_nomer='" & MySqlHelper.EscapeString(txtTicketNumber.Text) & "' and nominal = '" & CDbl(txtNominalBayar.Text) & "' and tangal_bayar ='" & MySqlHelper.EscapeString(TanggalAsli) & "'"
        EksekusiQuery(sSql)

        If cmbJenisPembayaranEdit.Text = "Cash" Then

            ' Unlike the bank branches, the cash branch leaves PaidDate unchanged.
            sSql = "update sysoffice_pendapatan set InvoicePayment_Cash =  InvoicePayment_Cash + '" & CDbl(txtNominalPembayaranBaru.Text) & "', PaidBy='Edited by Owner' where ticket_number='" & MySqlHelper.EscapeString(txtTicketNumber.Text) & "'"
            EksekusiQuery(sSql)

            'edit3,insert 2
            sSql = "Insert into sysoffice_bayar_acc_fee value ('','" & MySqlHelper.EscapeString(txtTicketNumber.Text) & "','" & MySqlHelper.EscapeString(TanggalEditPembayaran) & "','" & CDbl(txtNominalPembayaranBaru.Text) & "','" & MySqlHelper.EscapeString(cmbJenisPembayaranEdit.Text) & "','Edited by Owner','ACCOUNT','')"
            EksekusiQuery(sSql)

            ' Recomputes the balance from totals, replacing the incremental change above. For
            ' example, total 1,000,000 minus collected 200,000 minus invoice payments 300,000
            ' gives 500,000.
            sSql = " update sysoffice_pendapatan set  nominal_account = nominal_total_price - (nominal_collect_cash + nominal_collect_BCA + nominal_collect_BRI) - (InvoicePayment_Cash + InvoicePayment_BCA + InvoicePayment_BRI)  where ticket_number='" & MySqlHelper.EscapeString(txtTicketNumber.Text) & "'"
            EksekusiQuery(sSql)


        ElseIf cmbJenisPembayaranEdit.Text = "Bank BCA" Then

            sSql = "update sysoffice_pendapatan set InvoicePayment_BCA =  InvoicePayment_BCA + '" & CDbl(txtNominalPembayaranBaru.Text) & "',  PaidDate ='" & MySqlHelper.EscapeString(TanggalEditPembayaran) & "', PaidBy='Edited by Owner' where ticket_number='" & MySqlHelper.EscapeString(txtTicketNumber.Text) & "'"
            EksekusiQuery(sSql)

            'edit3,insert 2
            sSql = "Insert into sysoffice_bayar_acc_fee value ('','" & MySqlHelper.EscapeString(txtTicketNumber.Text) & "','" & MySqlHelper.EscapeString(TanggalEditPembayaran) & "','" & CDbl(txtNominalPembayaranBaru.Text) & "','Bank BCA','Edited by Owner','ACCOUNT','BCA')"
            EksekusiQuery(sSql)

            sSql = " update sysoffice_pendapatan set  nominal_account = nominal_total_price  - (nominal_collect_cash + nominal_collect_BCA + nominal_collect_BRI) -  (InvoicePayment_Cash + InvoicePayment_BCA + InvoicePayment_BRI)  where ticket_number='" & MySqlHelper.EscapeString(txtTicketNumber.Text) & "'"
            EksekusiQuery(sSql)


        ElseIf cmbJenisPembayaranEdit.Text = "Bank BRI" Then

            sSql = "update sysoffice_pendapatan set InvoicePayment_BRI =  InvoicePayment_BRI + '" & CDbl(txtNominalPembayaranBaru.Text) & "',  PaidDate ='" & MySqlHelper.EscapeString(TanggalEditPembayaran) & "', PaidBy='Edited by Owner' where ticket_number='" & MySqlHelper.EscapeString(txtTicketNumber.Text) & "'"
            EksekusiQuery(sSql)

            'edit3,insert 2
            sSql = "Insert into sysoffice_bayar_acc_fee value ('','" & MySqlHelper.EscapeString(txtTicketNumber.Text) & "','" & MySqlHelper.EscapeString(TanggalEditPembayaran) & "','" & CDbl(txtNominalPembayaranBaru.Text) & "','Bank BRI','Edited by Owner','ACCOUNT','BRI')"
            EksekusiQuery(sSql)


            sSql = " update sysoffice_pendapatan set  nominal_account = nominal_total_price - (nominal_collect_cash + nominal_collect_BCA + nominal_collect_BRI) - (InvoicePayment_Cash + InvoicePayment_BCA + InvoicePayment_BRI)  where ticket_number='" & MySqlHelper.EscapeString(txtTicketNumber.Text) & "'"
            EksekusiQuery(sSql)

        End If

        ' The recap is rebuilt for the agent using today's date, not the payment date.
        UpdateRekapanAkunting(cmbAgent.Text, Format(Now, "yyyy-MM-dd"))
        PesanProses("Proses Sukses" & vbCrLf & "Simpan transaksi pembayaran Account, Nominal Rp. " & txtNominalPembayaranBaru.Text & ", Tiket number : " & txtTicketNumber.Text & ", edit by Owner.")
        ' The parent grid is refreshed before this form is disposed, so it shows the edited
        ' payment.
        frmBayarPiutangsatuan.IsiGrid()
        Me.Dispose()

    End Sub
End Class
