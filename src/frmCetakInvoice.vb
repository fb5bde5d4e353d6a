Imports DevExpress.XtraEditors
Imports MySql.Data.MySqlClient
Public Class frmCetakInvoice

    ''' <summary>
    ''' Distributes one payment over the selected agent's open rows in the chosen depart-date range.
    ''' Rows are taken in ascending id_laporan order until the amount runs out. It then writes one
    ''' payment record, recomputes the stored outstanding figures and refreshes the form. In account
    ''' mode the credited column depends on payment type and bank; in fee mode only Cash credits
    ''' FeePaidRp.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        ' nominaltotal is the running amount still to distribute. Each credited row subtracts from
        ' it, and a partial credit sets it to exactly 0, so it never goes negative.
        Dim nominaltotal As Decimal = 0

        Dim PIN As String

        ' PIN is a fixed text appended to the remark of every saldo history row written below;
        ' nothing on the form changes it.
        PIN = "WELRIZO-INV-201906-001"

        ' Cash and Bank distribute what the user typed into txtSisaPembayaran. Saldo and Fee start
        ' from the whole available balance in txtJumlahSaldo or txtJumlahFee, not from the locked
        ' amount box. With an empty or unknown type, nominaltotal stays 0.
        If cmbJenisPembayaran.Text = "Cash" Or cmbJenisPembayaran.Text = "Bank" Then
            nominaltotal = CDbl(txtSisaPembayaran.Text)
        ElseIf cmbJenisPembayaran.Text = "Saldo" Then
            nominaltotal = CDbl(txtJumlahSaldo.Text)
        ElseIf cmbJenisPembayaran.Text = "Fee" Then
            nominaltotal = CDbl(txtJumlahFee.Text)
        End If

        ' These hold the current row's id and remaining amount; they are overwritten on every Read
        ' and keep only the last row's values after the loop.
        Dim IdLaporan As String = ""
        Dim nominalsisa As Decimal = 0
        Dim nominalfeesisa As Decimal = 0


        ' The guard order matters. An amount larger than the displayed obligation is rejected and
        ' zeroed first. Next, the all-dates checkbox is refused, because both payment queries need
        ' a concrete @mulai/@akhir range. Database writes happen only when both checks pass.
        ' Example: obligation 500,000 with amount 600,000 shows the warning and writes nothing.
        If CDbl(txtTotalKewajiban.Text) < CDbl(txtSisaPembayaran.Text) Then
            Peringatan("Jumlah uang yang diinputkan melebihi jumlah tagihan")
            txtSisaPembayaran.Text = 0
        ElseIf CKAll.Checked = True Then
            Peringatan("Silahkan pilih periode tanggal untuk pembayaran invoice")
        Else
            ' The caption of lblStatusKontrol is the mode switch for the whole form. Any text
            ' other than this exact string runs the account (piutang) path.
            If lblStatusKontrol.Text <> "Form Cetak Invoice (FEE)" Then


                Try
                    ' Only rows whose stored nominal_account is still positive are visited, lowest
                    ' id_laporan first. Earlier rows are settled in full before a later row
                    ' receives a partial credit.
                    sSql = "select id_laporan, nominal_account  as 'sisa', ticket_number  from  sysoffice_pendapatan where nominal_account>0  and agent = @agent and depart_date between @mulai and @akhir order by id_laporan asc "
                    Dim command As New MySqlCommand(sSql, ObjKoneksiMySQL2)
                    command.Parameters.AddWithValue("@agent", cmbAgent.Text)
                    command.Parameters.AddWithValue("@mulai", dtDateDepartFilter.Text)
                    command.Parameters.AddWithValue("@akhir", dtDateDepartFilterAkhir.Text)
                    ' The connection is opened explicitly because the reader needs it open. The
                    ' Finally block closes it after both success and error.
                    ObjKoneksiMySQL2.Open()

                    ' EksekusiQuery is called while this reader is still open. A MySqlConnection
                    ' with an open reader cannot run another command, so that helper must not run
                    ' on ObjKoneksiMySQL2.
                    Dim reader As MySqlDataReader = command.ExecuteReader
                    Dim keterangan As String = ""
                    While reader.Read()
                        IdLaporan = reader(0)
                        nominalsisa = reader(1)
                        ' Every ticket in the range is appended, including rows reached after the
                        ' amount is used up. The result looks like " , T1 , T2" and becomes the
                        ' description of the payment record written after the loop.
                        keterangan = keterangan & " , " & reader(2)
                        ' The payment type is fixed for the whole run, so every row takes the same
                        ' branch.
                        If cmbJenisPembayaran.Text = "Cash" Or cmbJenisPembayaran.Text = "Bank" Then
                            If cmbJenisPembayaran.Text = "Cash" Then
                                ' This full-or-partial allocation is repeated in every branch. If
                                ' the remaining amount covers the row's sisa, the full sisa is
                                ' credited and subtracted. Otherwise whatever is left is credited
                                ' and the remainder becomes 0, after which later rows fail both
                                ' tests. Example: 500,000 over sisa 300,000 and 400,000 credits
                                ' 300,000, then 200,000, and a third row gets nothing.
                                If nominaltotal >= nominalsisa Then
                                    ' The amount and id are placed directly into the SQL text.
                                    ' PaidBy is bound as @p0 from the single extra EksekusiQuery
                                    ' argument. PaidDate comes from lblPrintDate, which Kosong
                                    ' keeps in yyyy-MM-dd form.
                                    sSql = "update sysoffice_pendapatan set " & _
                                        "InvoicePayment_Cash =  InvoicePayment_Cash + '" & nominalsisa & "', " & _
                                        "PaidBy=@p0, " & _
                                        "PaidDate ='" & lblPrintDate.Text & "' " & _
                                        "where id_laporan='" & IdLaporan & "'"
                                    EksekusiQuery(sSql, lblPrintBy.Text)
                                    nominaltotal = nominaltotal - nominalsisa
                                ElseIf nominaltotal > 0 Then
                                    sSql = "update sysoffice_pendapatan set " & _
                                        "InvoicePayment_Cash=  InvoicePayment_Cash + '" & nominaltotal & "', " & _
                                        "PaidBy=@p0, " & _
                                        "PaidDate ='" & lblPrintDate.Text & "' " & _
                                        "where id_laporan='" & IdLaporan & "'"
                                    EksekusiQuery(sSql, lblPrintBy.Text)
                                    nominaltotal = 0
                                End If
                            ElseIf cmbJenisPembayaran.Text = "Bank" Then
                                ' The bank combo chooses the per-bank column. Only this exact bank
                                ' text credits InvoicePayment_BCA; any other text, including an
                                ' empty combo, credits InvoicePayment_BRI.
                                If cmbBank.Text = "BCA" Then
                                    If nominaltotal >= nominalsisa Then
                                        sSql = "update sysoffice_pendapatan set " & _
                                            "InvoicePayment_BCA =  InvoicePayment_BCA + '" & nominalsisa & "', " & _
                                            "PaidBy=@p0, " & _
                                            "PaidDate ='" & lblPrintDate.Text & "' " & _
                                            "where id_laporan='" & IdLaporan & "'"
                                        EksekusiQuery(sSql, lblPrintBy.Text)
                                        nominaltotal = nominaltotal - nominalsisa
                                    ElseIf nominaltotal > 0 Then
                                        sSql = "update sysoffice_pendapatan set " & _
                                            "InvoicePayment_BCA =  InvoicePayment_BCA + '" & nominaltotal & "', " & _
                                            "PaidBy=@p0, " & _
                                           "PaidDate ='" & lblPrintDate.Text & "' " & _
                                            "where id_laporan='" & IdLaporan & "'"
                                        EksekusiQuery(sSql, lblPrintBy.Text)
                                        nominaltotal = 0
                                    End If
                                Else
                                    If nominaltotal >= nominalsisa Then
                                        sSql = "update sysoffice_pendapatan set " & _
                                            "InvoicePayment_BRI =  InvoicePayment_BRI + '" & nominalsisa & "', " & _
                                            "PaidBy=@p0, " & _
                                            "PaidDate ='" & lblPrintDate.Text & "' " & _
                                            "where id_laporan='" & IdLaporan & "'"
                                        EksekusiQuery(sSql, lblPrintBy.Text)
                                        nominaltotal = nominaltotal - nominalsisa
                                    ElseIf nominaltotal > 0 Then
                                        sSql = "update sysoffice_pendapatan set " & _
                                            "InvoicePayment_BRI =  InvoicePayment_BRI + '" & nominaltotal & "', " & _
                                            "PaidBy=@p0, " & _
                                           "PaidDate ='" & lblPrintDate.Text & "' " & _
                                            "where id_laporan='" & IdLaporan & "'"
                                        EksekusiQuery(sSql, lblPrintBy.Text)
                                        nominaltotal = 0
                                    End If
                                End If
                            End If
                        ElseIf cmbJenisPembayaran.Text = "Saldo" Then
                            ' A saldo payment writes three things per credited row: the
                            ' AccountPaidBySaldo credit, a history row and a matching decrement of
                            ' the agent's saldo. The agent's balance therefore drops by exactly
                            ' the sum credited across all rows.
                            If nominaltotal >= nominalsisa Then
                                ' InvariantCulture keeps '.' as the decimal separator inside the
                                ' quoted amount, so MySQL reads the number the same way under any
                                ' Windows regional setting.
                                sSql = "update sysoffice_pendapatan set " & _
                                    "AccountPaidBySaldo =  AccountPaidBySaldo + '" & nominalsisa.ToString(System.Globalization.CultureInfo.InvariantCulture) & "', " & _
                                    "PaidBy=@p0, " & _
                                    "PaidDate ='" & lblPrintDate.Text & "' " & _
                                    "where id_laporan='" & IdLaporan & "'"
                                EksekusiQuery(sSql, lblPrintBy.Text)
                                ' The history row gets an empty first value, then the ticket
                                ' (@p0), the agent (@p1), the current time, the credited amount
                                ' (@p2), a remark carrying PIN (@p3) and the logged-in user's name
                                ' (@p4). The literal zeros fill the remaining columns by position,
                                ' so the values must follow the table's column order.
                                sSql = "insert into sysoffice_history_topup values ('',@p0,@p1,now(),0,0,0,@p2,0,@p3,@p4)"
                                EksekusiQuery(sSql, reader(2), cmbAgent.Text, nominalsisa, "Untuk bayar Account Invoice : " & PIN, GetNama(xKodeLogin))

                                ' The balance row is matched by name, so nama_agent in
                                ' sysoffice_agent must equal the combo text exactly for the
                                ' decrement to hit a row.
                                sSql = "update sysoffice_agent set saldo = saldo - @p0 where nama_agent=@p1"
                                EksekusiQuery(sSql, nominalsisa, cmbAgent.Text)

                                nominaltotal = nominaltotal - nominalsisa
                            ElseIf nominaltotal > 0 Then

                                ' The partial saldo credit uses nominaltotal in all three writes,
                                ' so the ledger credit, the history amount and the balance
                                ' decrement stay equal.
                                sSql = "update sysoffice_pendapatan set " & _
                                  "AccountPaidBySaldo =  AccountPaidBySaldo + '" & nominaltotal.ToString(System.Globalization.CultureInfo.InvariantCulture) & "', " & _
                                   "PaidBy=@p0, " & _
                                    "PaidDate ='" & lblPrintDate.Text & "' " & _
                                  "where id_laporan='" & IdLaporan & "'"
                                EksekusiQuery(sSql, lblPrintBy.Text)

                                sSql = "insert into sysoffice_history_topup values ('',@p0,@p1,now(),0,0,0,@p2,0,@p3,@p4)"
                                EksekusiQuery(sSql, reader(2), cmbAgent.Text, nominaltotal, "Untuk bayar Account Invoice : " & PIN, GetNama(xKodeLogin))

                                sSql = "update sysoffice_agent set saldo = saldo - @p0 where nama_agent=@p1"
                                EksekusiQuery(sSql, nominaltotal, cmbAgent.Text)

                                nominaltotal = 0
                            End If
                        End If
                    End While
                    ' The reader is closed before the summary writes; the connection itself stays
                    ' open until Finally.
                    reader.Close()

                    ' One record per run, tagged 'ACCOUNT'. It stores the ticket list, the print
                    ' date, the amount typed in txtSisaPembayaran rather than the sum actually
                    ' credited, the payment type, the user and the bank text. MySQL accepts VALUE
                    ' as a synonym for VALUES.
                    sSql = "Insert into sysoffice_bayar_acc_fee value ('',@p0,@p1,@p2,@p3,@p4,'ACCOUNT',@p5)"
                    EksekusiQuery(sSql, keterangan, lblPrintDate.Text, CDbl(txtSisaPembayaran.Text), cmbJenisPembayaran.Text, lblPrintBy.Text, cmbBank.Text)

                    ' Rebuilds nominal_account from its parts: total price minus deposits,
                    ' collections, invoice payments and saldo payments. Example: price 1,000,000,
                    ' deposit 200,000 and cash invoice payment 300,000 give 500,000. It updates
                    ' every agent's rows with positive nominal_account from the fixed cutoff
                    ' depart date onward. Older rows keep their stored value, which is why IsiGrid
                    ' also compares nominal_account with the paid sum.
                    sSql = " update sysoffice_pendapatan set  nominal_account = nominal_total_price - (nominal_deposit + nominal_deposit_BCA + nominal_deposit_BRI + nominal_collect_cash + nominal_collect_BCA + nominal_collect_BRI + InvoicePayment_Cash + InvoicePayment_BCA + InvoicePayment_BRI + AccountPaidBySaldo)  where nominal_account > 0 and depart_date >= '2020-08-01'"
                    EksekusiQuery(sSql)
                    ' Overpaid rows are clamped to 0 so they drop out of the nominal_account>0
                    ' filters used by the grid, the payment loop and printing.
                    sSql = " update sysoffice_pendapatan set  nominal_account = 0  where nominal_account<0"
                    EksekusiQuery(sSql)
                Catch ex As Exception
                    ' On error the message is shown and the sub exits, skipping the success
                    ' message and the refresh. Updates already sent through EksekusiQuery stay in
                    ' place, and Finally still closes the connection.
                    MsgBox(ex.Message)
                    Exit Sub
                Finally
                    ObjKoneksiMySQL2.Close()
                End Try
            Else
                Try
                    Dim sSqlFee As String
                    ' For rows before the fixed cutoff date, the remaining fee is nominal_fee
                    ' minus FeePaidRp. From the cutoff onward, nominal_fee already has payments
                    ' subtracted by the recompute below, so it is used as is. Rows with an empty
                    ' ticket_number are skipped.
                    sSqlFee = "select id_laporan, nominal_fee - IF(depart_date < '2020-08-01', FeePaidRp, 0) as 'sisa',ticket_number from  sysoffice_pendapatan where nominal_fee>0 and ticket_number<>''  and agent = @agent and depart_date between @mulai and @akhir and nominal_fee>0  order by id_laporan asc "
                    Dim command As New MySqlCommand(sSqlFee, ObjKoneksiMySQL2)
                    command.Parameters.AddWithValue("@agent", cmbAgent.Text)
                    command.Parameters.AddWithValue("@mulai", dtDateDepartFilter.Text)
                    command.Parameters.AddWithValue("@akhir", dtDateDepartFilterAkhir.Text)
                    ObjKoneksiMySQL2.Open()

                    Dim reader As MySqlDataReader = command.ExecuteReader
                    Dim keterangan As String = ""
                    While reader.Read()
                        IdLaporan = reader(0)
                        nominalfeesisa = reader(1)
                        keterangan = keterangan & " , " & reader(2)
                        ' Fee mode credits only FeePaidRp. Kosong offers just Cash and Saldo here,
                        ' and the bank combo stays disabled.
                        If cmbJenisPembayaran.Text = "Cash" Then
                            If nominaltotal >= nominalfeesisa Then
                                sSqlFee = "update sysoffice_pendapatan set " & _
                                    "FeePaidRp =  FeePaidRp + '" & nominalfeesisa & "',  " & _
                                     "FeePaidDate ='" & lblPrintDate.Text & "' " & _
                                    "where id_laporan='" & IdLaporan & "'"
                                EksekusiQuery(sSqlFee)
                                nominaltotal = nominaltotal - nominalfeesisa
                            ElseIf nominaltotal > 0 Then
                                sSqlFee = "update sysoffice_pendapatan set " & _
                                    "FeePaidRp=  FeePaidRp + '" & nominaltotal & "', " & _
                                     "FeePaidDate ='" & lblPrintDate.Text & "' " & _
                                    "where id_laporan='" & IdLaporan & "'"
                                EksekusiQuery(sSqlFee)
                                nominaltotal = 0
                            End If
                        ElseIf cmbJenisPembayaran.Text = "Saldo" Then
                            ' The payment type is fixed for the run, so this fires on the first
                            ' row before any update, and a Saldo fee payment writes nothing.
                            ' Leaving inside the Try still runs Finally, which closes the
                            ' connection.
                            Peringatan("Belum didiskusikan ada apa tidak metode ini")
                            Exit Sub
                        End If
                    End While
                    reader.Close()

                    ' This is the same payment record as in account mode, tagged 'FEE', again
                    ' carrying the typed amount and the full ticket list.
                    sSqlFee = "Insert into sysoffice_bayar_acc_fee value ('',@p0,@p1,@p2,@p3,@p4,'FEE',@p5)"
                    EksekusiQuery(sSqlFee, keterangan, lblPrintDate.Text, CDbl(txtSisaPembayaran.Text), cmbJenisPembayaran.Text, lblPrintBy.Text, cmbBank.Text)
                    ' Rebuilds the remaining fee as collected money (cash plus the two bank
                    ' collections) minus total price, minus fees already paid through every
                    ' channel. Example: collected 1,200,000, price 1,000,000 and FeePaidRp 50,000
                    ' give 150,000. It touches every agent's rows with positive nominal_fee from
                    ' the cutoff date onward.
                    sSqlFee = " update sysoffice_pendapatan set  nominal_fee =  (nominal_collect_cash + nominal_collect_BCA + nominal_collect_BRI) - nominal_total_price - FeePaidRp - FeePaidBCA - FeePaidBRI  where nominal_fee > 0 and depart_date >= '2020-08-01'"
                    EksekusiQuery(sSqlFee)
                Catch ex As Exception
                    MsgBox(ex.Message)
                    Exit Sub
                Finally
                    ObjKoneksiMySQL2.Close()
                End Try
            End If
            ' Reached only when the chosen path finished without an exception, since both Catch
            ' blocks exit the sub.
            UpdateTotalFeePiutang()
            XtraMessageBox.Show("Proses pembayaran sukses", "Informasi", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The amount box is reset to 0 so a second click does not repeat the payment.
            txtSisaPembayaran.Text = 0
            ' Reuses the refresh handler to reload the grid, balances and obligation, so the next
            ' payment starts from the recomputed figures.
            Me.btnRefresh_Click(sender, e)
        End If
    End Sub

   
    ''' <summary>
    ''' Keeps the amount box and the shortfall label consistent with the chosen payment type. Only
    ''' Bank enables the bank combo. Every other type clears it, so stale bank text does not reach
    ''' the payment record, which stores cmbBank.Text.
    ''' </summary>
    Private Sub cmbJenisPembayaran_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbJenisPembayaran.SelectedIndexChanged
        If cmbJenisPembayaran.Text = "Bank" Then
            cmbBank.Enabled = True
        Else
            cmbBank.Enabled = False
            cmbBank.Text = ""
        End If

        ' The label value is recalculated on every selection change, starting from 0.
        Dim kembaliannominal As Decimal
        kembaliannominal = 0
        If lblStatusKontrol.Text <> "Form Cetak Invoice (FEE)" Then
            ' Account mode with Fee or Saldo works out the difference as available minus
            ' obligation. At or below zero, the whole available amount is paid and the shortfall
            ' is shown. Above zero, the full obligation is paid and the surplus is shown. Example:
            ' saldo 300,000 against piutang 500,000 gives -200,000 and amount 300,000; saldo
            ' 800,000 gives 300,000 and amount 500,000.
            If cmbJenisPembayaran.Text = "Fee" Then
                ' The texts are subtracted directly. Visual Basic converts both strings to numbers
                ' under the current culture, which also reads the group separators added by the
                ' EditValueChanged handlers.
                kembaliannominal = txtJumlahFee.Text - txtTotalKewajiban.Text
                If kembaliannominal <= 0 Then
                    lblKurangBayar.Visible = True
                    lblKurangBayar.Text = kembaliannominal
                    txtSisaPembayaran.Text = txtJumlahFee.Text

                    txtSisaPembayaran.Enabled = False
                Else
                    lblKurangBayar.Visible = True
                    lblKurangBayar.Text = kembaliannominal
                    txtSisaPembayaran.Text = txtTotalKewajiban.Text
                    txtSisaPembayaran.Enabled = False
                End If
            ElseIf cmbJenisPembayaran.Text = "Saldo" Then
                kembaliannominal = txtJumlahSaldo.Text - txtTotalKewajiban.Text
                If kembaliannominal <= 0 Then
                    lblKurangBayar.Visible = True
                    lblKurangBayar.Text = kembaliannominal
                    txtSisaPembayaran.Text = txtJumlahSaldo.Text
                    txtSisaPembayaran.Enabled = False
                Else
                    lblKurangBayar.Visible = True
                    lblKurangBayar.Text = kembaliannominal
                    txtSisaPembayaran.Text = txtTotalKewajiban.Text
                    txtSisaPembayaran.Enabled = False
                End If
            Else
                ' Cash and Bank reopen the amount box at 0 for manual entry and hide the label.
                txtSisaPembayaran.Text = "0"
                txtSisaPembayaran.Enabled = True
                lblKurangBayar.Visible = False
            End If
        Else
            ' Fee mode shows the sum of the available amount and the obligation in the label. It
            ' puts the whole available value into the amount box and locks it.
            If cmbJenisPembayaran.Text = "Fee" Then
                kembaliannominal = CDbl(txtJumlahFee.Text) + CDbl(txtTotalKewajiban.Text)
                lblKurangBayar.Visible = True
                lblKurangBayar.Text = kembaliannominal
                txtSisaPembayaran.Text = txtJumlahFee.Text

                txtSisaPembayaran.Enabled = False
            ElseIf cmbJenisPembayaran.Text = "Saldo" Then
                kembaliannominal = CDbl(txtJumlahSaldo.Text) + CDbl(txtTotalKewajiban.Text)
                lblKurangBayar.Visible = True
                lblKurangBayar.Text = kembaliannominal
                txtSisaPembayaran.Text = txtJumlahSaldo.Text
                txtSisaPembayaran.Enabled = False
            Else
                txtSisaPembayaran.Text = "0"
                txtSisaPembayaran.Enabled = True
                lblKurangBayar.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Resets every input to its starting state and rebuilds the payment types for the current
    ''' mode. frmCetakInvoice_Load calls it before restoring the saved filters.
    ''' </summary>
    Sub Kosong()
        cmbJenisPembayaran.Text = ""
        cmbBank.Text = ""
        cmbBank.Enabled = False
        dtDateDepartFilter.Enabled = False
        dtDateDepartFilterAkhir.Enabled = False
        ' The yyyy-MM-dd format matters because the date texts go straight into SQL parameters.
        ' lblPrintDate is also concatenated into PaidDate and FeePaidDate, where MySQL expects
        ' year-month-day order.
        dtDateDepartFilter.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilter.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepartFilter.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilter.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        ' The edit mask is reached by casting Properties to RepositoryItemTextEdit.
        CType(dtDateDepartFilter.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).Mask.EditMask = "yyyy-MM-dd"
        dtDateDepartFilter.Text = Format(Now, "yyyy-MM-dd")

        lblPrintDate.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        lblPrintDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        lblPrintDate.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        lblPrintDate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        CType(lblPrintDate.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).Mask.EditMask = "yyyy-MM-dd"
        lblPrintDate.Text = Format(Now, "yyyy-MM-dd")

        dtDateDepartFilterAkhir.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilterAkhir.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepartFilterAkhir.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilterAkhir.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        CType(dtDateDepartFilterAkhir.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).Mask.EditMask = "yyyy-MM-dd"
        dtDateDepartFilterAkhir.Text = Format(Now, "yyyy-MM-dd")

        cmbAgent.Text = ""
        txtJumlahFee.Text = "0"
        txtJumlahSaldo.Text = "0"
        txtSisaPembayaran.Text = "0"
        txtTotalKewajiban.Text = "0"
        cmbJenisPembayaran.Text = ""
        cmbBank.Text = ""

        ' Kosong leaves all-dates checked. frmCetakInvoice_Load unchecks it right after, which
        ' re-enables the date pickers through CKAll_CheckedChanged.
        CKAll.Checked = True

        lblPrintBy.Text = GetNama(xKodeLogin)
        lblPrintDate.Text = Format(Now, "yyyy-MM-dd")

        lblKurangBayar.Visible = False
        ' Items are cleared first so repeated calls do not duplicate them. Fee mode offers only
        ' Cash and Saldo, the two types its payment loop handles.
        cmbJenisPembayaran.Properties.Items.Clear()

        If lblStatusKontrol.Text <> "Form Cetak Invoice (FEE)" Then
            lblTotalKewajiban.Text = "Total Piutang (Rp.)"

            cmbJenisPembayaran.Properties.Items.Add("Cash")
            cmbJenisPembayaran.Properties.Items.Add("Bank")
            cmbJenisPembayaran.Properties.Items.Add("Saldo")
            cmbJenisPembayaran.Properties.Items.Add("Fee")
        Else
            lblTotalKewajiban.Text = "Total Fee (Rp.)"

            cmbJenisPembayaran.Properties.Items.Add("Cash")
            cmbJenisPembayaran.Properties.Items.Add("Saldo")
        End If
    End Sub

    ''' <summary>
    ''' Order matters here. Kosong blanks the agent and dates, so the saved filter values must be
    ''' applied after it, and the refresh must run last to query with them.
    ''' </summary>
    Private Sub frmCetakInvoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Kosong()
        SaveLog(xKodeLogin, "Load main form Cetak Invoice")
        ' Only agents with status_verifikasi 'Sudah' appear in the agent combo.
        IsiCombobox(cmbAgent, "select nama_agent from sysoffice_agent where status_verifikasi='Sudah' order by nama_agent")
        CKAll.Checked = False
        ' The range and agent are restored from TanggalCetakMulai, TanggalCetakSelesai and
        ' NamaAgentCetak. This form reads them and never assigns them.
        dtDateDepartFilter.Text = TanggalCetakMulai
        dtDateDepartFilterAkhir.Text = TanggalCetakSelesai
        cmbAgent.Text = NamaAgentCetak
        Me.btnRefresh_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Fills the grid with the agent's rows in the date range whose nominal_account still exceeds
    ''' the paid total (invoice payments, saldo and AccountBalanceFee). The 17 columns must stay in
    ''' this order because SetGrid addresses them by index.
    ''' </summary>
    Sub IsiGrid()
        objDataSet = New DataSet
        ' With the connection closed before Fill, the data adapter opens it and closes it again on
        ' its own.
        ObjKoneksiMySQL.Close()
        sSql = " select id_laporan, depart_date, depart_from, depart_time, ticket_number, guest_name, wna_adult, wna_child, wni_adult, wni_child, foc, guide, infant, cargo, type_trip, nominal_account, (InvoicePayment_Cash + InvoicePayment_BCA + InvoicePayment_BRI + AccountPaidBySaldo + AccountBalanceFee) as 'terbayar'  from sysoffice_pendapatan where nominal_account>0  and agent = @agent  and nominal_account > (InvoicePayment_Cash + InvoicePayment_BCA + InvoicePayment_BRI + AccountPaidBySaldo + AccountBalanceFee) and depart_date between @mulai and @akhir  order by id_laporan asc"
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@agent", cmbAgent.Text)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@mulai", dtDateDepartFilter.Text)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@akhir", dtDateDepartFilterAkhir.Text)
        objDataAdapter.Fill(objDataSet, "Data")
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        SetGrid()
    End Sub

    ''' <summary>
    ''' Returns the same 17-column shape as IsiGrid, with nominal_fee at index 15 and FeePaidRp at
    ''' 16.
    ''' </summary>
    Sub IsiGridFee()
        objDataSet = New DataSet
        ObjKoneksiMySQL.Close()
        ' With all-dates checked, the range filter is dropped and every fee row of the agent is
        ' listed. The @mulai and @akhir values are still added below.
        If CKAll.Checked = True Then
            sSql = " select id_laporan, depart_date, depart_from, depart_time, ticket_number, guest_name, wna_adult, wna_child, wni_adult, wni_child, foc, guide, infant, cargo, type_trip, nominal_fee, FeePaidRp as 'sudahbayar'  from sysoffice_pendapatan where nominal_fee>0  and agent = @agent order by id_laporan asc"
        Else
            sSql = " select id_laporan, depart_date, depart_from, depart_time, ticket_number, guest_name, wna_adult, wna_child, wni_adult, wni_child, foc, guide, infant, cargo, type_trip, nominal_fee, FeePaidRp as 'sudahbayar'   from sysoffice_pendapatan where nominal_fee>0  and agent = @agent and depart_date between @mulai and @akhir  order by id_laporan asc"
        End If
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@agent", cmbAgent.Text)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@mulai", dtDateDepartFilter.Text)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@akhir", dtDateDepartFilterAkhir.Text)
        objDataAdapter.Fill(objDataSet, "Data")
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        SetGrid()
    End Sub

    ''' <summary>
    ''' Styles the columns by position, so it serves both the account and the fee queries as long as
    ''' each returns 17 columns in this order. Column 0 holds the id and is hidden. Columns 6 to 13
    ''' are counts summed in the footer, and 15 and 16 are amounts summed as Rp.
    ''' </summary>
    Sub SetGrid()
        With GridView1
            .Columns(0).Caption = "ID"
            .Columns(0).Visible = False
            .Columns(1).Caption = "Depart Date"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(1).MinWidth = 75

            .Columns(2).Caption = "Depart From"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(2).MinWidth = 75

            .Columns(3).Caption = "Time"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(4).Caption = "Ticket Number"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(5).Caption = "Guest Name"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(6).Caption = "WNA Adult"
            .Columns(6).OptionsColumn.AllowEdit = False
            .Columns(6).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(6).MaxWidth = 75
            .Columns(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(6).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(6).SummaryItem.DisplayFormat = "{0}"
            .Columns(7).Caption = "WNA Child"
            .Columns(7).OptionsColumn.AllowEdit = False
            .Columns(7).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(7).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(7).MaxWidth = 75
            .Columns(7).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(7).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(7).SummaryItem.DisplayFormat = "{0}"

            .Columns(8).Caption = "WNI Adult"
            .Columns(8).OptionsColumn.AllowEdit = False
            .Columns(8).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(8).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(8).MaxWidth = 75
            .Columns(8).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(8).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(8).SummaryItem.DisplayFormat = "{0}"
            .Columns(9).Caption = "WNI Child"
            .Columns(9).OptionsColumn.AllowEdit = False
            .Columns(9).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(9).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(9).MaxWidth = 75
            .Columns(9).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(9).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(9).SummaryItem.DisplayFormat = "{0}"

            .Columns(10).Caption = "FOC"
            .Columns(10).OptionsColumn.AllowEdit = False
            .Columns(10).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(10).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(10).MaxWidth = 75
            .Columns(10).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(10).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(10).SummaryItem.DisplayFormat = "{0}"

            .Columns(11).Caption = "Guide"
            .Columns(11).OptionsColumn.AllowEdit = False
            .Columns(11).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(11).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(11).MaxWidth = 50
            .Columns(11).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(11).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(11).SummaryItem.DisplayFormat = "{0}"

            .Columns(12).Caption = "Infant"
            .Columns(12).OptionsColumn.AllowEdit = False
            .Columns(12).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(12).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(12).MaxWidth = 50
            .Columns(12).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(12).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(12).SummaryItem.DisplayFormat = "{0}"

            .Columns(13).Caption = "Cargo"
            .Columns(13).OptionsColumn.AllowEdit = False
            .Columns(13).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(13).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(13).MaxWidth = 50
            .Columns(13).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(13).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(13).SummaryItem.DisplayFormat = "{0}"

            .Columns(14).Caption = "Tipe Trip"
            .Columns(14).OptionsColumn.AllowEdit = False
            .Columns(14).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(14).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(14).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(15).Caption = "Nominal Account / Fee (Rp.)"
            .Columns(15).OptionsColumn.AllowEdit = False
            .Columns(15).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(15).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(15).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' The custom "#,##" pattern shows an exact zero as empty text. The footer uses n2 and
            ' so shows two decimals.
            .Columns(15).DisplayFormat.FormatString = "#,##"
            .Columns(15).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(15).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(15).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(15).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(16).Caption = "Jumlah sudah Terbayar (Rp.)"
            .Columns(16).OptionsColumn.AllowEdit = False
            .Columns(16).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(16).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(16).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(16).DisplayFormat.FormatString = "#,##"
            .Columns(16).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(16).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(16).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(16).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' BestFitColumns runs after captions and widths are set. With ColumnAutoWidth off,
            ' columns keep their fitted widths instead of being squeezed into the view.
            .BestFitColumns()
            .OptionsView.ShowFooter = True
            .OptionsView.ShowAutoFilterRow = True
            .OptionsView.AllowCellMerge = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
            .OptionsView.ColumnAutoWidth = False
        End With
    End Sub

    ''' <summary>
    ''' Reloads balances, grid and obligation for the current agent and range. The all-dates
    ''' checkbox becomes a "YA" or "TIDAK" flag for the total helpers. In fee mode, txtJumlahFee and
    ''' txtTotalKewajiban come from CekJumlahFee called with the same arguments.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Dim lAllDate As String

        If CKAll.Checked = True Then
            lAllDate = "YA"
        Else
            lAllDate = "TIDAK"
        End If
        ' Both balances are refreshed in either mode because
        ' cmbJenisPembayaran_SelectedIndexChanged and the payment click read them.
        txtJumlahSaldo.Text = CekJumlahDeposit(cmbAgent.Text)
        txtJumlahFee.Text = CekJumlahFee(cmbAgent.Text, dtDateDepartFilter.Text, dtDateDepartFilterAkhir.Text, lAllDate, "")

        If lblStatusKontrol.Text <> "Form Cetak Invoice (FEE)" Then
            IsiGrid()
            txtTotalKewajiban.Text = CekJumlahPiutang(cmbAgent.Text, dtDateDepartFilter.Text, dtDateDepartFilterAkhir.Text, lAllDate)
            lblTotalKewajiban.Text = "Total Piutang (Rp.)"
        Else
            IsiGridFee()
            txtTotalKewajiban.Text = CekJumlahFee(cmbAgent.Text, dtDateDepartFilter.Text, dtDateDepartFilterAkhir.Text, lAllDate, "")
            lblTotalKewajiban.Text = "Total Fee (Rp.)"
        End If

        ' The check runs after the grid is rebound, so it reflects the filter just applied.
        If GridView1.RowCount = 0 Then
            Peringatan("Tidak ada data yang bisa ditampilkan")
        End If
    End Sub

    ''' <summary>
    ''' An empty or non-numeric text is left untouched, so the user can clear the box or type
    ''' freely.
    ''' </summary>
    Private Sub txtJumlahSaldo_EditValueChanged(sender As Object, e As EventArgs) Handles txtJumlahSaldo.EditValueChanged
        'cek apakah yang diinputkan user numeric atau bukan
        If txtJumlahSaldo.Text = "" Or Not IsNumeric(txtJumlahSaldo.Text) Then
            Return
        End If

        'ubah karakter menjadi number
        Dim l1 As Long
        ' Converting the text to Long rounds away any fractional part, so only whole amounts reach
        ' the formatted text.
        l1 = txtJumlahSaldo.Text

        'format number ke format, misal 2000 menjadi 2.000
        txtJumlahSaldo.Text = Format(l1, "##,##0")

        'berfungsi untuk menghilangkan highlight teks pada textbox
        txtJumlahSaldo.SelectionStart = Len(txtJumlahSaldo.Text)
    End Sub

    ''' <summary>
    ''' Same formatting as the saldo box. SimpleButton1_Click later reads this text back with CDbl,
    ''' which depends on the same regional separators to undo the grouping.
    ''' </summary>
    Private Sub txtJumlahFee_EditValueChanged(sender As Object, e As EventArgs) Handles txtJumlahFee.EditValueChanged
        'cek apakah yang diinputkan user numeric atau bukan
        If txtJumlahFee.Text = "" Or Not IsNumeric(txtJumlahFee.Text) Then
            Return
        End If

        'ubah karakter menjadi number
        Dim l1 As Long
        ' Any fraction typed here is rounded off before display.
        l1 = txtJumlahFee.Text

        'format number ke format, misal 2000 menjadi 2.000
        txtJumlahFee.Text = Format(l1, "##,##0")

        'berfungsi untuk menghilangkan highlight teks pada textbox
        txtJumlahFee.SelectionStart = Len(txtJumlahFee.Text)
    End Sub

    ''' <summary>
    ''' Same grouping for the obligation. SimpleButton1_Click reads it with CDbl when comparing it
    ''' against the typed amount.
    ''' </summary>
    Private Sub txtTotalKewajiban_EditValueChanged(sender As Object, e As EventArgs) Handles txtTotalKewajiban.EditValueChanged
        'cek apakah yang diinputkan user numeric atau bukan
        If txtTotalKewajiban.Text = "" Or Not IsNumeric(txtTotalKewajiban.Text) Then
            Return
        End If

        'ubah karakter menjadi number
        Dim l1 As Long
        l1 = txtTotalKewajiban.Text

        'format number ke format, misal 2000 menjadi 2.000
        txtTotalKewajiban.Text = Format(l1, "##,##0")

        'berfungsi untuk menghilangkan highlight teks pada textbox
        txtTotalKewajiban.SelectionStart = Len(txtTotalKewajiban.Text)
    End Sub

    ''' <summary>
    ''' The amount box is read with CDbl in SimpleButton1_Click, and its formatted value is stored
    ''' in the payment record. Resetting it to 0 elsewhere also passes through here.
    ''' </summary>
    Private Sub txtSisaPembayaran_EditValueChanged(sender As Object, e As EventArgs) Handles txtSisaPembayaran.EditValueChanged
        'cek apakah yang diinputkan user numeric atau bukan
        If txtSisaPembayaran.Text = "" Or Not IsNumeric(txtSisaPembayaran.Text) Then
            Return
        End If

        'ubah karakter menjadi number
        Dim l1 As Long
        ' Rounding to Long means a fractional payment amount cannot be entered through this box.
        l1 = txtSisaPembayaran.Text

        'format number ke format, misal 2000 menjadi 2.000
        txtSisaPembayaran.Text = Format(l1, "##,##0")

        'berfungsi untuk menghilangkan highlight teks pada textbox
        txtSisaPembayaran.SelectionStart = Len(txtSisaPembayaran.Text)
    End Sub


    ''' <summary>
    ''' The date pickers are usable only when a specific range is wanted.
    ''' </summary>
    Private Sub CKAll_CheckedChanged(sender As Object, e As EventArgs) Handles CKAll.CheckedChanged
        If CKAll.Checked = True Then
            dtDateDepartFilter.Enabled = False
            dtDateDepartFilterAkhir.Enabled = False
        Else
            dtDateDepartFilter.Enabled = True
            dtDateDepartFilterAkhir.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' The label is written with a computed difference, which is then regrouped here. A negative
    ''' shortfall keeps its minus sign, for example -200000 shown with group separators.
    ''' </summary>
    Private Sub lblKurangBayar_TextChanged(sender As Object, e As EventArgs) Handles lblKurangBayar.TextChanged
        'cek apakah yang diinputkan user numeric atau bukan
        If lblKurangBayar.Text = "" Or Not IsNumeric(lblKurangBayar.Text) Then
            Return
        End If

        'ubah karakter menjadi number
        Dim l1 As Long
        l1 = lblKurangBayar.Text

        'format number ke format, misal 2000 menjadi 2.000
        lblKurangBayar.Text = Format(l1, "##,##0")
    End Sub

    ''' <summary>
    ''' Escape closes the form.
    ''' </summary>
    Private Sub frmCetakInvoice_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    'PRINT LAPORAN
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' Account mode stamps print details on the rows, rebuilds the report rows of
        ' sysoffice_pendapatan through EksekusiQuerySQL and numbers the invoice from a stored
        ' counter. It then opens frmHalamanCetakInvoice. Fee mode does the same with sysoffice_fee
        ' and frmCetakInvAgentFee.
        If lblStatusKontrol.Text <> "Form Cetak Invoice (FEE)" Then
            ' membuat pesan proses
            PesanProses("SoldeZo Reservation Information System" & vbCrLf & vbCrLf & _
                        "Cetak Invoice Piutang" & vbCrLf & _
                        "Print By      : " & lblPrintBy.Text & vbCrLf & _
                        "Print Date   : " & lblPrintDate.Text)

            ' Only rows in the range with positive nominal_account are stamped, while the copy
            ' below also takes rows where only nominal_fee is positive.
            sSql = "update sysoffice_pendapatan set InvoicePrintDate=@p0, InvoicePrintBy=@p1 where agent=@p2 and depart_date between @p3 and @p4 and nominal_account>0"
            EksekusiQuery(sSql, lblPrintDate.Text, lblPrintBy.Text, cmbAgent.Text, dtDateDepartFilter.Text, dtDateDepartFilterAkhir.Text)

            'Membersihkan sysoffice_pendapatan yang sudah terpakai
            sSql = "delete from sysoffice_pendapatan"
            ' Every row of the table that EksekusiQuerySQL reaches is deleted before the copy loop
            ' refills it, so the report holds only this print's rows. It uses EksekusiQuerySQL,
            ' the same helper as the inserts, not EksekusiQuery.
            EksekusiQuerySQL(sSql)

            'ambil data email agent dan alamat
            Dim tEmail, tAlamat, tAgent, xmemberemail As String
            tAgent = ""

            ' tEmail and xmemberemail both take the telp column. All three contact values stay
            ' Nothing when no agent row matches, and the If(..., "") calls below turn that into
            ' empty text.
            Try
                sSql = "SELECT * from sysoffice_agent where nama_agent = @agent"
                Dim command As New MySqlCommand(sSql, ObjKoneksiMySQL)
                command.Parameters.AddWithValue("@agent", cmbAgent.Text)
                ObjKoneksiMySQL.Open()
                Dim reader As MySqlDataReader = command.ExecuteReader
                If reader.Read Then
                    tEmail = reader("telp")
                    xmemberemail = reader("telp")
                    tAlamat = reader("alamat")
                    tAgent = reader("nama_agent")
                End If
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                ObjKoneksiMySQL.Close()
            End Try
            ' mno stays 0 when the counter table is empty or the read fails.
            Dim mno As Integer
            mno = 0

            Try
                ' Only the counter in the first row returned is used.
                sSql = "SELECT num_invoice_piutang from sysoffice_invoice"
                Dim command As New MySqlCommand(sSql, ObjKoneksiMySQL)
                ObjKoneksiMySQL.Open()
                Dim reader As MySqlDataReader = command.ExecuteReader
                If reader.Read Then
                    mno = reader("num_invoice_piutang")
                End If
                reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                ObjKoneksiMySQL.Close()
            End Try
            Dim bln, nobln, noinvoice As String
            noinvoice = ""
            nobln = ""
            ' The month number becomes a Roman numeral for the invoice number. Format "MM" always
            ' yields "01" to "12", so one branch always matches.
            bln = Format(Now, "MM")
            If bln = "01" Then
                nobln = "I"
            ElseIf bln = "02" Then
                nobln = "II"
            ElseIf bln = "03" Then
                nobln = "III"
            ElseIf bln = "04" Then
                nobln = "IV"
            ElseIf bln = "05" Then
                nobln = "V"
            ElseIf bln = "06" Then
                nobln = "VI"
            ElseIf bln = "07" Then
                nobln = "VII"
            ElseIf bln = "08" Then
                nobln = "VIII"
            ElseIf bln = "09" Then
                nobln = "IX"
            ElseIf bln = "10" Then
                nobln = "X"
            ElseIf bln = "11" Then
                nobln = "XI"
            ElseIf bln = "12" Then
                nobln = "XII"
            End If

            ' The invoice number is built as day, "/AC/", the Roman month, "/", the year, "-",
            ' then the counter. Example: day 05, month 03 and counter 12 give "05/AC/III/", then
            ' the four-digit year, then "-12".
            noinvoice = Format(Now, "dd") & "/AC/" & nobln & "/" & Format(Now, "yyyy") & "-" & mno
            Try
                ' Copies every row of the agent and range with a positive account or fee amount,
                ' one insert per row.
                sSql = "Select  * from sysoffice_pendapatan where (nominal_account>0 or nominal_fee>0)  and agent = @agent  and depart_date between @mulai and @akhir  order by id_laporan asc"
                Dim command As New MySqlCommand(sSql, ObjKoneksiMySQL)
                command.Parameters.AddWithValue("@agent", cmbAgent.Text)
                command.Parameters.AddWithValue("@mulai", dtDateDepartFilter.Text)
                command.Parameters.AddWithValue("@akhir", dtDateDepartFilterAkhir.Text)
                ObjKoneksiMySQL.Open()
                Dim reader As MySqlDataReader = command.ExecuteReader
                While reader.Read()
                    sSqlLaporan = "insert into sysoffice_pendapatan values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17, @p18, @p19, @p20, @p21, @p22, @p23, @p24, @p25, @p26, @p27, @p28)"
                    ' The 29 values are positional. They are: the depart date as text, the row's
                    ' own fields, the agent name from sysoffice_agent (empty if not found), the
                    ' amounts, the current timestamp, the contact fields, the invoice number and
                    ' the user. Their count and order must match the target table's columns.
                    EksekusiQuerySQL(sSqlLaporan, "" & reader("depart_date"), reader("depart_from"), reader("depart_time"), reader("ticket_number"), reader("guest_name"), reader("wna_adult"), reader("wna_child"), reader("wni_adult"), reader("wni_child"), reader("foc"), reader("guide"), reader("infant"), reader("cargo"), reader("type_trip"), reader("nationality"), tAgent, reader("nominal_cancellatin_fee"), reader("nominal_total_price"), reader("nominal_collect_cash"), reader("nominal_collect_BCA"), reader("nominal_collect_BRI"), reader("nominal_account"), reader("nominal_fee"), Format(Now, "yyyy-MM-dd HH:mm"), If(tEmail, ""), If(xmemberemail, ""), If(tAlamat, ""), noinvoice, lblPrintBy.Text)
                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                ObjKoneksiMySQL.Close()
            End Try
            ' The counter is raised whether or not the copy succeeded, because the Catch above
            ' does not exit. Each print therefore consumes one number.
            EksekusiQuery("update sysoffice_invoice set num_invoice_piutang = num_invoice_piutang + 1")
            ' ShowDialog blocks here until the report form is closed.
            frmHalamanCetakInvoice.ShowDialog()
        Else
            ' Fee printing needs a print date, which is written to InvoicePrintDate.
            If lblPrintDate.Text = "" Then
                Peringatan("Tanggal harus dipilih")
                Exit Sub
            End If

            PesanProses("SoldeZo Reservation Information System" & vbCrLf & vbCrLf & _
                        "Cetak Invoice Fee" & vbCrLf & _
                        "Print By      : " & lblPrintBy.Text & vbCrLf & _
                        "Print Date   : " & lblPrintDate.Text)

            ' Only rows of ticket TiketNumberBayarFee are stamped, not the date range used for the
            ' copy below.
            sSql = "update sysoffice_pendapatan set InvoicePrintDate=@p0, InvoicePrintBy=@p1 where ticket_number=@p2"
            EksekusiQuery(sSql, lblPrintDate.Text, lblPrintBy.Text, TiketNumberBayarFee)

            'Membersihkan sysoffice_fee yang sudah terpakai
            sSql = "delete from sysoffice_fee"
            ' sysoffice_fee is emptied the same way before the fee rows are copied in.
            EksekusiQuerySQL(sSql)

            Dim Delimiter() As String
            Dim AgentDepartFEE As String
            Dim Delimiters() As [Char] = {CChar("-")}
            'ambil data email agent dan alamat
            Dim tEmail, tAlamat, tAgent, xmemberemail As String
            tAgent = ""

            ' The agent name is the text before the first "-", trimmed: "ABC - X" becomes "ABC".
            ' Text without a dash is used whole.
            Delimiter = cmbAgent.Text.Split(Delimiters)

            AgentDepartFEE = ""
            AgentDepartFEE = Trim(Delimiter(0))

            Try
                sSql = "SELECT * from sysoffice_agent where nama_agent = @agent"
                Dim command As New MySqlCommand(sSql, ObjKoneksiMySQL)
                command.Parameters.AddWithValue("@agent", AgentDepartFEE)
                ObjKoneksiMySQL.Open()
                Dim reader As MySqlDataReader = command.ExecuteReader
                If reader.Read Then
                    tEmail = reader("telp")
                    xmemberemail = reader("telp")
                    tAlamat = reader("alamat")
                    tAgent = reader("nama_agent")
                End If
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                ObjKoneksiMySQL.Close()
            End Try

            Dim tDepartRemark, tserverid As String

            tserverid = ""
            tDepartRemark = ""

            Try
                ' ServerID and remark come from the first check-in row of that ticket and are
                ' shared by every copied fee row. Both stay empty when nothing matches.
                sSql = "SELECT ServerID, remark from sysoffice_checkin where TicketNumber =@ticket"
                Dim command As New MySqlCommand(sSql, ObjKoneksiMySQL)
                command.Parameters.AddWithValue("@ticket", TiketNumberBayarFee)
                ObjKoneksiMySQL.Open()
                Dim reader As MySqlDataReader = command.ExecuteReader
                If reader.Read Then
                    tserverid = reader("ServerID")
                    tDepartRemark = reader("remark")
                End If
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                ObjKoneksiMySQL.Close()
            End Try

            ' The fee counter defaults to 0 when no row is read.
            Dim mnofee As Integer
            mnofee = 0

            Try
                sSql = "SELECT num_invoice_fee from sysoffice_invoice"
                Dim command As New MySqlCommand(sSql, ObjKoneksiMySQL)
                ObjKoneksiMySQL.Open()
                Dim reader As MySqlDataReader = command.ExecuteReader
                If reader.Read Then
                    mnofee = reader("num_invoice_fee")
                End If
                reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                ObjKoneksiMySQL.Close()
            End Try
            Dim bln, nobln As String
            Dim noInvoiceFee As String
            noInvoiceFee = ""
            nobln = ""
            bln = Format(Now, "MM")
            If bln = "01" Then
                nobln = "I"
            ElseIf bln = "02" Then
                nobln = "II"
            ElseIf bln = "03" Then
                nobln = "III"
            ElseIf bln = "04" Then
                nobln = "IV"
            ElseIf bln = "05" Then
                nobln = "V"
            ElseIf bln = "06" Then
                nobln = "VI"
            ElseIf bln = "07" Then
                nobln = "VII"
            ElseIf bln = "08" Then
                nobln = "VIII"
            ElseIf bln = "09" Then
                nobln = "IX"
            ElseIf bln = "10" Then
                nobln = "X"
            ElseIf bln = "11" Then
                nobln = "XI"
            ElseIf bln = "12" Then
                nobln = "XII"
            End If

            ' Built like the account number but with "/FEE/" and the fee counter.
            noInvoiceFee = Format(Now, "dd") & "/FEE/" & nobln & "/" & Format(Now, "yyyy") & "-" & mnofee
            Try
                ' Uses the trimmed agent name, so a combo entry with extra text after a dash still
                ' matches sysoffice_pendapatan.agent.
                sSql = "Select  * from sysoffice_pendapatan where agent = @agent and  depart_date between @mulai and @akhir and nominal_fee>0  order by id_laporan asc"
                Dim command As New MySqlCommand(sSql, ObjKoneksiMySQL)
                command.Parameters.AddWithValue("@agent", AgentDepartFEE)
                command.Parameters.AddWithValue("@mulai", dtDateDepartFilter.Text)
                command.Parameters.AddWithValue("@akhir", dtDateDepartFilterAkhir.Text)
                ObjKoneksiMySQL.Open()
                Dim reader As MySqlDataReader = command.ExecuteReader
                While reader.Read()
                    sSqlLaporan = "insert into sysoffice_fee values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10)"
                    ' Eleven values in table order: ticket, depart date text, guest, passenger
                    ' summary, total price, collected sum, fee, server id, user, agent and remark.
                    ' The summary adds the six passenger counts and appends the infants: counts 2,
                    ' 1, 0, 0, 0, 1 with 1 infant give "4 + 1 infant".
                    EksekusiQuerySQL(sSqlLaporan, reader("ticket_number"), "" & reader("depart_date"), reader("guest_name"), (reader("wna_adult") + reader("wna_child") + reader("wni_adult") + reader("wni_child") + reader("foc") + reader("guide")) & " + " & reader("infant") & " infant", reader("nominal_total_price"), (reader("nominal_collect_cash") + reader("nominal_collect_BCA") + reader("nominal_collect_BRI")), reader("nominal_fee"), tserverid, lblPrintBy.Text, reader("agent"), tDepartRemark)
                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                ObjKoneksiMySQL.Close()
            End Try
            ' The fee counter advances once per print, after the copy.
            EksekusiQuery("update sysoffice_invoice set num_invoice_fee = num_invoice_fee + 1")
            frmCetakInvAgentFee.ShowDialog()
        End If
    End Sub

    Private Sub txtPinReservasi_Validated(sender As Object, e As EventArgs) Handles txtPinReservasi.Validated
    End Sub

    ''' <summary>
    ''' Limits the grid to one ticket. That ticket must be listed for the PIN in sysoffice_pin and
    ''' must equal the ticket GetTicketNumberfromPIN returns for the box text. It uses the same 17
    ''' columns so SetGrid applies.
    ''' </summary>
    Sub IsiGridFeebayar(ByVal PinReservasi As String)
        objDataSet = New DataSet
        ObjKoneksiMySQL.Close()
        sSql = " select id_laporan, depart_date, depart_from, depart_time, ticket_number, guest_name, wna_adult, wna_child, wni_adult, wni_child, foc, guide, infant, cargo, type_trip, nominal_fee, FeePaidRp as 'sudahbayar'  from sysoffice_pendapatan where nominal_fee>0  and ticket_number in (select ticket_number from sysoffice_pin where pin=@pin) and ticket_number=@ticket order by id_laporan asc"
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@pin", PinReservasi)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@ticket", GetTicketNumberfromPIN(txtPinReservasi.Text))
        objDataAdapter.Fill(objDataSet, "Data")
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        SetGrid()
    End Sub

    ''' <summary>
    ''' KeyPress fires before the pressed character is added to Text, so the length counts only the
    ''' characters already typed. The lookup first runs on the key after the eighth character and
    ''' again on every later key.
    ''' </summary>
    Private Sub txtPinReservasi_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPinReservasi.KeyPress
        If Len(txtPinReservasi.Text) >= 8 Then
            IsiGridFeebayar(txtPinReservasi.Text)
            Try
                sSql = "select * from sysoffice_pin where pin=@pin"
                Dim command As New MySqlCommand(sSql, ObjKoneksiMySQL)
                command.Parameters.AddWithValue("@pin", txtPinReservasi.Text)
                ObjKoneksiMySQL.Open()
                Dim reader As MySqlDataReader = command.ExecuteReader
                If reader.Read Then
                    ' The agent comes from the namaAgent field of the PIN row and stays unchanged
                    ' when the PIN is not found.
                    cmbAgent.Text = reader("namaAgent")
                End If
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                ObjKoneksiMySQL.Close()
            End Try
            ' The obligation becomes the fee total for the PIN's ticket, requested with the
            ' "SELECTED" flag instead of the all-dates flag.
            txtTotalKewajiban.Text = CekJumlahFee(cmbAgent.Text, dtDateDepartFilter.Text, dtDateDepartFilterAkhir.Text, "SELECTED", GetTicketNumberfromPIN(txtPinReservasi.Text))

            lblTotalKewajiban.Text = "Total Fee (Rp.)"
        End If
    End Sub

End Class
