' Settles the unpaid account amounts of one invoice's rows in sysoffice_pendapatan and builds the
' rows for a payment receipt. The refresh button loads the invoice's rows into the grid, finds the
' agent, and sets the obligation to the sum of account amounts minus the sum of fees.
' SimpleButton2 then spreads the entered payment over the rows in id_laporan order. For each row
' it writes a payment column chosen by the payment method, a payment record and, for Saldo, a
' deduction from the agent's balance. It then refills sysoffice_pendapatan_lunas from the updated
' rows, shows the receipt dialog and refreshes the form. Every step reads the invoice number,
' agent name and amounts from the form's text boxes, and the steps share the connection objects
' and the sSql buffer.
Imports MySql.Data.MySqlClient
Public Class frmPembayaranFeeAccount

    ''' <summary>
    ''' Each array has upper bound 100, so it holds 101 entries. GetSisaAccount fills the Acc pair
    ''' and GetSisaFee fills the Fee pair with ticket numbers and amounts, at the positions given by
    ''' the counters below.
    ''' </summary>
    Dim TicketFee(100), TicketAcc(100), xNominalFee(100), xNominalAcc(100) As String
    ''' <summary>
    ''' Each row read advances its counter, and nothing in this class resets the counters. A later
    ''' call therefore carries on from the earlier count, and rows past index 100 are added to the
    ''' sum but not stored.
    ''' </summary>
    Dim CounterFee, CounterAcc As Integer
    Dim SisaFee, SisaAcc As Decimal

    ''' <summary>
    ''' Validates the payment, then pays each row's account amount from the payment until it runs
    ''' out. It records how each row was paid, rebuilds the receipt table from the updated rows,
    ''' shows the receipt and reloads the form.
    ''' </summary>
    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click

        ' Both boxes hold grouped whole numbers produced by the EditValueChanged handlers, and
        ' CDbl parses them in the current culture. Equal amounts pass this check, so the whole
        ' obligation can be paid in one click.
        If CDbl(Me.txtJumlahBayar.Text) > CDbl(Me.txtTotalKewajiban.Text) Then
            Peringatan("Pembayaran melebihi jumlah kewajiban.")
        Else

            ' menggunakan sisa deposit untuk bayar punya account dulu 
            '=============================================================================================================================================
            Dim cSisaDeposit As Decimal = New Decimal(CDbl(Me.txtJumlahBayar.Text))
            ' Used only in the description text of the Saldo history rows.
            Dim NomerInvoice As String = Me.txtNomerInvoice.Text
            Dim cID_Laporan As String = ""
            Dim cSisaAcc As Decimal = 0
            Dim cSisaFee As Decimal = 0

            Try
                ' Rows come oldest id_laporan first, so earlier rows are paid in full before later
                ' rows receive what is left. Each nominal_account is the value stored before this
                ' click.
                sSql = "select id_laporan, nominal_account  as 'sisa', ticket_number   from  sysoffice_pendapatan where InvoiceNo = @InvoiceNo  order by id_laporan asc "
                Dim CmdHitung As New MySqlCommand(sSql, ObjKoneksiMySQL2)
                CmdHitung.Parameters.AddWithValue("@InvoiceNo", Me.txtNomerInvoice.Text)
                ' The reader stays open on ObjKoneksiMySQL2 for the whole loop, and the Finally
                ' block below closes that connection.
                ObjKoneksiMySQL2.Open()
                Dim drhitung As MySqlDataReader
                drhitung = CmdHitung.ExecuteReader
                Dim xTiket As String = ""
                While drhitung.Read
                    cID_Laporan = drhitung(0)
                    ' A DBNull amount makes CDec throw. The Catch below then ends the loop, and
                    ' the rows already processed keep their updates.
                    cSisaAcc = CDec(drhitung(1))
                    xTiket = drhitung(2)

                    '==================================ACC=========================================
                    If Me.cmbJenisPembayaran.Text = "Cash" Or Me.cmbJenisPembayaran.Text = "Bank BCA" Or Me.cmbJenisPembayaran.Text = "Bank BRI" Then

                        If Me.cmbJenisPembayaran.Text = "Cash" Then

                            ' Full-payment case. Example: a payment of 500,000 against rows owing
                            ' 300,000 and 400,000. The first row receives 300,000 here and 200,000
                            ' is left, which is less than 400,000, so the second row takes the
                            ' partial branch.
                            If cSisaDeposit >= cSisaAcc Then
                                ' The amount is inserted as text formatted in the current culture.
                                ' PaidBy and PaidDate are overwritten with the logged-in user and
                                ' today's date.
                                sSql = "update sysoffice_pendapatan set InvoicePayment_Cash =  InvoicePayment_Cash + '" & cSisaAcc & "', PaidBy='" & SqlTeks(NamaygLogin) & "', PaidDate ='" & Format(Now, "yyyy-MM-dd") & "' where id_laporan='" & SqlTeks(cID_Laporan) & "'"
                                EksekusiQuery(sSql)

                                ' Adds one record per paid row. The values are an empty first
                                ' field, the ticket, the date, the amount, the method, the user,
                                ' the tag ACCOUNT and a last value that is empty for cash.
                                sSql = "Insert into sysoffice_bayar_acc_fee value ('','" & SqlTeks(xTiket) & "','" & Format(Now, "yyyy-MM-dd") & "','" & Convert.ToDouble(cSisaAcc) & "','" & SqlTeks(Me.cmbJenisPembayaran.Text) & "','" & SqlTeks(NamaygLogin) & "','ACCOUNT','')"
                                EksekusiQuery(sSql)
                                ' Recomputes nominal_account from the total price minus every
                                ' deposit, collect, invoice payment and saldo payment column. It
                                ' is keyed on ticket_number, so every row carrying this ticket is
                                ' recomputed.
                                sSql = " update sysoffice_pendapatan set  nominal_account = nominal_total_price - (nominal_deposit + nominal_deposit_BCA + nominal_deposit_BRI + nominal_collect_cash + nominal_collect_BCA + nominal_collect_BRI + InvoicePayment_Cash + InvoicePayment_BCA + InvoicePayment_BRI + AccountPaidBySaldo)  where ticket_number='" & SqlTeks(xTiket) & "'"
                                EksekusiQuery(sSql)
                                ' Carries the unused part of the payment on to the next row.
                                cSisaDeposit = cSisaDeposit - cSisaAcc
                            Else
                                ' Partial-payment case. The whole remainder goes to this row and
                                ' nothing is left for later rows. Once the remainder is zero,
                                ' later rows that still owe money are skipped.
                                If cSisaDeposit > 0 Then
                                    sSql = "update sysoffice_pendapatan set InvoicePayment_Cash=  InvoicePayment_Cash + '" & cSisaDeposit & "', PaidBy='" & SqlTeks(NamaygLogin) & "', PaidDate ='" & Format(Now, "yyyy-MM-dd") & "' where id_laporan='" & SqlTeks(cID_Laporan) & "'"
                                    EksekusiQuery(sSql)

                                    sSql = "Insert into sysoffice_bayar_acc_fee value ('','" & SqlTeks(xTiket) & "','" & Format(Now, "yyyy-MM-dd") & "','" & Convert.ToDouble(cSisaDeposit) & "','" & SqlTeks(Me.cmbJenisPembayaran.Text) & "','" & SqlTeks(NamaygLogin) & "','ACCOUNT','')"
                                    EksekusiQuery(sSql)

                                    sSql = " update sysoffice_pendapatan set  nominal_account = nominal_total_price - (nominal_deposit + nominal_deposit_BCA + nominal_deposit_BRI + nominal_collect_cash + nominal_collect_BCA + nominal_collect_BRI + InvoicePayment_Cash + InvoicePayment_BCA + InvoicePayment_BRI + AccountPaidBySaldo)  where ticket_number='" & SqlTeks(xTiket) & "'"
                                    EksekusiQuery(sSql)
                                    ' From here on, only a row whose account is zero or less still
                                    ' passes the full-payment test. That row's payment amount is
                                    ' then not above zero.
                                    cSisaDeposit = 0
                                End If
                            End If
                        Else

                            ' This test repeats the outer one. The Else of the Cash test therefore
                            ' always arrives here with one of the two banks.
                            If Me.cmbJenisPembayaran.Text = "Bank BCA" Or Me.cmbJenisPembayaran.Text = "Bank BRI" Then
                                If Me.cmbJenisPembayaran.Text = "Bank BCA" Then

                                    If cSisaDeposit >= cSisaAcc Then
                                        sSql = "update sysoffice_pendapatan set InvoicePayment_BCA =  InvoicePayment_BCA + '" & cSisaAcc & "', PaidBy='" & SqlTeks(NamaygLogin) & "', PaidDate ='" & Format(Now, "yyyy-MM-dd") & "' where id_laporan='" & SqlTeks(cID_Laporan) & "'"
                                        EksekusiQuery(sSql)

                                        ' The last value is BCA in this branch, BRI in the BRI
                                        ' branch, and empty for Cash and Saldo.
                                        sSql = "Insert into sysoffice_bayar_acc_fee value ('','" & SqlTeks(xTiket) & "','" & Format(Now, "yyyy-MM-dd") & "','" & Convert.ToDouble(cSisaAcc) & "','" & SqlTeks(Me.cmbJenisPembayaran.Text) & "','" & SqlTeks(NamaygLogin) & "','ACCOUNT','BCA')"
                                        EksekusiQuery(sSql)

                                        sSql = " update sysoffice_pendapatan set  nominal_account = nominal_total_price - (nominal_deposit + nominal_deposit_BCA + nominal_deposit_BRI + nominal_collect_cash + nominal_collect_BCA + nominal_collect_BRI + InvoicePayment_Cash + InvoicePayment_BCA + InvoicePayment_BRI + AccountPaidBySaldo)  where ticket_number='" & SqlTeks(xTiket) & "'"
                                        EksekusiQuery(sSql)
                                        cSisaDeposit = cSisaDeposit - cSisaAcc
                                    Else
                                        If cSisaDeposit > 0 Then
                                            sSql = "update sysoffice_pendapatan set InvoicePayment_BCA =  InvoicePayment_BCA + '" & cSisaDeposit & "', PaidBy='" & SqlTeks(NamaygLogin) & "', PaidDate ='" & Format(Now, "yyyy-MM-dd") & "' where id_laporan='" & SqlTeks(cID_Laporan) & "'"
                                            EksekusiQuery(sSql)

                                            sSql = "Insert into sysoffice_bayar_acc_fee value ('','" & SqlTeks(xTiket) & "','" & Format(Now, "yyyy-MM-dd") & "','" & Convert.ToDouble(cSisaDeposit) & "','" & SqlTeks(Me.cmbJenisPembayaran.Text) & "','" & SqlTeks(NamaygLogin) & "','ACCOUNT','BCA')"
                                            EksekusiQuery(sSql)

                                            sSql = " update sysoffice_pendapatan set  nominal_account = nominal_total_price - (nominal_deposit + nominal_deposit_BCA + nominal_deposit_BRI + nominal_collect_cash + nominal_collect_BCA + nominal_collect_BRI + InvoicePayment_Cash + InvoicePayment_BCA + InvoicePayment_BRI + AccountPaidBySaldo)  where ticket_number='" & SqlTeks(xTiket) & "'"
                                            EksekusiQuery(sSql)
                                            cSisaDeposit = 0
                                        End If
                                    End If

                                Else
                                    ' Bank BRI uses the same allocation as BCA, written to
                                    ' InvoicePayment_BRI.
                                    If cSisaDeposit >= cSisaAcc Then
                                        sSql = "update sysoffice_pendapatan set InvoicePayment_BRI =  InvoicePayment_BRI + '" & cSisaAcc & "', PaidBy='" & SqlTeks(NamaygLogin) & "', PaidDate ='" & Format(Now, "yyyy-MM-dd") & "' where id_laporan='" & SqlTeks(cID_Laporan) & "'"
                                        EksekusiQuery(sSql)

                                        sSql = "Insert into sysoffice_bayar_acc_fee value ('','" & SqlTeks(xTiket) & "','" & Format(Now, "yyyy-MM-dd") & "','" & Convert.ToDouble(cSisaAcc) & "','" & SqlTeks(Me.cmbJenisPembayaran.Text) & "','" & SqlTeks(NamaygLogin) & "','ACCOUNT','BRI')"
                                        EksekusiQuery(sSql)

                                        sSql = " update sysoffice_pendapatan set  nominal_account = nominal_total_price - (nominal_deposit + nominal_deposit_BCA + nominal_deposit_BRI + nominal_collect_cash + nominal_collect_BCA + nominal_collect_BRI + InvoicePayment_Cash + InvoicePayment_BCA + InvoicePayment_BRI + AccountPaidBySaldo)  where ticket_number='" & SqlTeks(xTiket) & "'"
                                        EksekusiQuery(sSql)
                                        cSisaDeposit = cSisaDeposit - cSisaAcc
                                    Else
                                        If cSisaDeposit > 0 Then
                                            sSql = "update sysoffice_pendapatan set InvoicePayment_BRI =  InvoicePayment_BRI + '" & cSisaDeposit & "', PaidBy='" & SqlTeks(NamaygLogin) & "', PaidDate ='" & Format(Now, "yyyy-MM-dd") & "' where id_laporan='" & SqlTeks(cID_Laporan) & "'"
                                            EksekusiQuery(sSql)
                                            sSql = "Insert into sysoffice_bayar_acc_fee value ('','" & SqlTeks(xTiket) & "','" & Format(Now, "yyyy-MM-dd") & "','" & Convert.ToDouble(cSisaDeposit) & "','" & SqlTeks(Me.cmbJenisPembayaran.Text) & "','" & SqlTeks(NamaygLogin) & "','ACCOUNT','BRI')"
                                            EksekusiQuery(sSql)
                                            sSql = " update sysoffice_pendapatan set  nominal_account = nominal_total_price - (nominal_deposit + nominal_deposit_BCA + nominal_deposit_BRI + nominal_collect_cash + nominal_collect_BCA + nominal_collect_BRI + InvoicePayment_Cash + InvoicePayment_BCA + InvoicePayment_BRI + AccountPaidBySaldo)  where ticket_number='" & SqlTeks(xTiket) & "'"
                                            EksekusiQuery(sSql)
                                            cSisaDeposit = 0
                                        End If
                                    End If
                                End If

                            End If
                        End If

                    Else
                        ' Saldo uses the same full or partial allocation. Each paid row also
                        ' writes a history row and reduces the agent's balance by the same amount.
                        If Me.cmbJenisPembayaran.Text = "Saldo" Then
                            If cSisaDeposit >= cSisaAcc Then
                                ' In the Saldo branch the amounts are formatted with the invariant
                                ' culture, so the decimal point in the SQL text is always a dot.
                                sSql = "update sysoffice_pendapatan set AccountPaidBySaldo =  AccountPaidBySaldo + '" & cSisaAcc.ToString(System.Globalization.CultureInfo.InvariantCulture) & "', PaidBy='" & SqlTeks(NamaygLogin) & "', PaidDate ='" & Format(Now, "yyyy-MM-dd") & "' where id_laporan='" & SqlTeks(cID_Laporan) & "'"
                                EksekusiQuery(sSql)

                                ' The history records the draw as SaldoOut of this ticket.
                                sSql = "insert into sysoffice_history_topup values ('','" & SqlTeks(xTiket) & "','" & SqlTeks(Me.txtNamaAgent.Text) & "',now(),0,0,0,'" & cSisaAcc.ToString(System.Globalization.CultureInfo.InvariantCulture) & "',0,'Untuk bayar Account Invoice : " & SqlTeks(NomerInvoice) & "','" & SqlTeks(GetNama(xKodeLogin)) & "')"
                                EksekusiQuery(sSql)

                                ' Updates every agent row with this name, using the amount as an
                                ' unquoted numeric literal.
                                sSql = "update sysoffice_agent set saldo = saldo - " & cSisaAcc.ToString(System.Globalization.CultureInfo.InvariantCulture) & " where nama_agent='" & SqlTeks(Me.txtNamaAgent.Text) & "'"
                                EksekusiQuery(sSql)

                                sSql = "Insert into sysoffice_bayar_acc_fee value ('','" & SqlTeks(xTiket) & "','" & Format(Now, "yyyy-MM-dd") & "','" & Convert.ToDouble(cSisaAcc).ToString(System.Globalization.CultureInfo.InvariantCulture) & "','" & SqlTeks(Me.cmbJenisPembayaran.Text) & "','" & SqlTeks(NamaygLogin) & "','ACCOUNT','')"
                                EksekusiQuery(sSql)

                                sSql = " update sysoffice_pendapatan set  nominal_account = nominal_total_price - (nominal_deposit + nominal_deposit_BCA + nominal_deposit_BRI + nominal_collect_cash + nominal_collect_BCA + nominal_collect_BRI + InvoicePayment_Cash + InvoicePayment_BCA + InvoicePayment_BRI + AccountPaidBySaldo)  where ticket_number='" & SqlTeks(xTiket) & "'"
                                EksekusiQuery(sSql)

                                ' Same carry-over as in the cash and bank branches.
                                cSisaDeposit = cSisaDeposit - cSisaAcc
                            Else
                                If cSisaDeposit > 0 Then
                                    sSql = "update sysoffice_pendapatan set AccountPaidBySaldo =  AccountPaidBySaldo + '" & cSisaDeposit.ToString(System.Globalization.CultureInfo.InvariantCulture) & "', PaidBy='" & SqlTeks(NamaygLogin) & "', PaidDate ='" & Format(Now, "yyyy-MM-dd") & "' where id_laporan='" & SqlTeks(cID_Laporan) & "'"
                                    EksekusiQuery(sSql)

                                    sSql = "insert into sysoffice_history_topup values ('','" & SqlTeks(xTiket) & "','" & SqlTeks(Me.txtNamaAgent.Text) & "',now(),0,0,0,'" & cSisaDeposit.ToString(System.Globalization.CultureInfo.InvariantCulture) & "',0,'Untuk bayar Account Invoice : " & SqlTeks(NomerInvoice) & "','" & SqlTeks(GetNama(xKodeLogin)) & "')"
                                    EksekusiQuery(sSql)

                                    sSql = "update sysoffice_agent set saldo = saldo - " & cSisaDeposit.ToString(System.Globalization.CultureInfo.InvariantCulture) & " where nama_agent='" & SqlTeks(Me.txtNamaAgent.Text) & "'"
                                    EksekusiQuery(sSql)

                                    sSql = "Insert into sysoffice_bayar_acc_fee value ('','" & SqlTeks(xTiket) & "','" & Format(Now, "yyyy-MM-dd") & "','" & Convert.ToDouble(cSisaDeposit).ToString(System.Globalization.CultureInfo.InvariantCulture) & "','" & SqlTeks(Me.cmbJenisPembayaran.Text) & "','" & SqlTeks(NamaygLogin) & "','ACCOUNT','')"
                                    EksekusiQuery(sSql)

                                    sSql = " update sysoffice_pendapatan set  nominal_account = nominal_total_price - (nominal_deposit + nominal_deposit_BCA + nominal_deposit_BRI + nominal_collect_cash + nominal_collect_BCA + nominal_collect_BRI + InvoicePayment_Cash + InvoicePayment_BCA + InvoicePayment_BRI + AccountPaidBySaldo)  where ticket_number='" & SqlTeks(xTiket) & "'"
                                    EksekusiQuery(sSql)
                                    cSisaDeposit = 0
                                End If
                            End If

                        End If
                    End If
                    '============================================================================================================

                    If CDbl(Me.txtTotalKewajiban.Text) = CDbl(Me.txtJumlahBayar.Text) Then
                        ' When the payment equals the whole obligation, the ticket's account is
                        ' recalculated once more. This also covers rows where no payment branch
                        ' ran.
                        sSql = " update sysoffice_pendapatan set  nominal_account = nominal_total_price - (nominal_deposit + nominal_deposit_BCA + nominal_deposit_BRI + nominal_collect_cash + nominal_collect_BCA + nominal_collect_BRI + InvoicePayment_Cash + InvoicePayment_BCA + InvoicePayment_BRI + AccountPaidBySaldo)  where ticket_number='" & SqlTeks(xTiket) & "'"
                        EksekusiQuery(sSql)
                    End If
                End While
                ' The reader must be closed before the connection is closed in Finally.
                drhitung.Close()

            Catch ex As Exception
                ' An error here only shows a message. The method still rebuilds the receipt rows
                ' from whatever was written.
                MsgBox(ex.Message)
            Finally
                ObjKoneksiMySQL2.Close()
            End Try

            ' hapus dulu sysoffice_pendapatan_lunas
            EksekusiQuerySQL("delete from sysoffice_pendapatan_lunas")
            'bikin temporary buat laporan INVOICE 
            Dim cNama_Agent As String = ""
            ' These stay Nothing if no agent row matches. SqlTeks then writes them as empty
            ' strings.
            Dim xTelp, xTelpAgent, xAlamatAgent As String
            Try
                ' Only the first matching agent row is read.
                sSql = "SELECT * from sysoffice_agent where nama_agent = @NamaAgent"
                Dim CmdNama_Agent As New MySqlCommand(sSql, ObjKoneksiMySQL)
                CmdNama_Agent.Parameters.AddWithValue("@NamaAgent", Me.txtNamaAgent.Text)
                ObjKoneksiMySQL.Open()
                Dim drNama_Agent As MySqlDataReader
                drNama_Agent = CmdNama_Agent.ExecuteReader
                If drNama_Agent.Read Then
                    ' Both phone values are read from the same telp column.
                    xTelp = drNama_Agent("telp")
                    xTelpAgent = drNama_Agent("telp")
                    xAlamatAgent = drNama_Agent("alamat")
                    cNama_Agent = drNama_Agent("nama_agent")
                End If
                drNama_Agent.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                ObjKoneksiMySQL.Close()
            End Try


            Try
                ' The rows are read again after the updates, so the receipt shows the recalculated
                ' nominal_account values.
                sSql = "Select  * from sysoffice_pendapatan where InvoiceNo = @InvoiceNo  order by id_laporan asc"
                Dim CmdCari As New MySqlCommand(sSql, ObjKoneksiMySQL)
                CmdCari.Parameters.AddWithValue("@InvoiceNo", Me.txtNomerInvoice.Text)
                ObjKoneksiMySQL.Open()
                Dim drCari As MySqlDataReader
                drCari = CmdCari.ExecuteReader
                While drCari.Read
                    ' Inserts the row's fields, the agent name from the form, the print time, the
                    ' agent's phone and address, the invoice number and the user. Then come the
                    ' obligation, the payment and their difference; for example 1,000,000 and
                    ' 600,000 store 400,000. The last date uses the current culture's abbreviated
                    ' month name.
                    sSqlLaporan = "insert into sysoffice_pendapatan_lunas values ('" & SqlTeks(drCari("depart_date")) & "','" & SqlTeks(drCari("depart_from")) & "','" & SqlTeks(drCari("depart_time")) & "','" & SqlTeks(drCari("ticket_number")) & "','" & SqlTeks(drCari("guest_name")) & "','" & SqlTeks(drCari("wna_adult")) & "','" & SqlTeks(drCari("wna_child")) & "','" & SqlTeks(drCari("wni_adult")) & "','" & SqlTeks(drCari("wni_child")) & "','" & SqlTeks(drCari("foc")) & "','" & SqlTeks(drCari("guide")) & "','" & SqlTeks(drCari("infant")) & "','" & SqlTeks(drCari("cargo")) & "','" & SqlTeks(drCari("type_trip")) & "','" & SqlTeks(drCari("nationality")) & "','" & SqlTeks(Me.txtNamaAgent.Text) & "','" & SqlTeks(drCari("nominal_cancellatin_fee")) & "','" & SqlTeks(drCari("nominal_total_price")) & "','" & SqlTeks(drCari("nominal_collect_cash")) & "','" & SqlTeks(drCari("nominal_collect_BCA")) & "','" & SqlTeks(drCari("nominal_collect_BRI")) & "','" & SqlTeks(drCari("nominal_account")) & "','" & SqlTeks(drCari("nominal_fee")) & "','" & Format(Now, "yyyy-MM-dd HH:mm") & "','" & SqlTeks(xTelp) & "','" & SqlTeks(xTelpAgent) & "','" & SqlTeks(xAlamatAgent) & "','" & SqlTeks(Me.txtNomerInvoice.Text) & "','" & SqlTeks(NamaygLogin) & "','" & CDbl(Me.txtTotalKewajiban.Text) & "','" & CDbl(Me.txtJumlahBayar.Text) & "','" & (CDbl(Me.txtTotalKewajiban.Text) - CDbl(Me.txtJumlahBayar.Text)) & "','" & Format(Now, "yyyy-MMM-dd") & "')"
                    ' Adds one receipt row for each invoice row.
                    EksekusiQuerySQL(sSqlLaporan)
                End While

                drCari.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                ObjKoneksiMySQL.Close()
            End Try
            '=============================================================================================================================================
            frmTampilInvoiceBayar.ShowDialog()
            ' Reloads the grid, obligation and balance so the form shows the state after payment.
            btnRefresh_Click(sender, e)

        End If
    End Sub

    ''' <summary>
    ''' Loads the invoice's rows into the grid, then applies the column layout.
    ''' </summary>
    Sub IsiGrid()

        objDataSet = New DataSet
        ' Fill opens a closed connection itself and closes it again, so the connection is closed
        ' first.
        ObjKoneksiMySQL.Close()

        ' A blank invoice number matches no rows, but the six columns still exist for SetGrid.
        ' SetGrid relies on the order of this select list.
        sSql = "select ticket_number, depart_date,depart_time, guest_name, nominal_account, nominal_fee from sysoffice_pendapatan where InvoiceNo = @InvoiceNo and InvoiceNo <> '' order by depart_date"
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@InvoiceNo", Me.txtNomerInvoice.Text)
        objDataAdapter.Fill(objDataSet, "Data")
        Me.GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()

        '================================================================================================
        SetGrid()
    End Sub
    ''' <summary>
    ''' Addresses the columns by position, 0 to 5, matching IsiGrid's select list.
    ''' </summary>
    Sub SetGrid()
        With Me.GridView1

            .Columns(0).Caption = "Ticket Number"
            ' Only the ticket column allows editing; columns 1 to 5 are read-only.
            .Columns(0).OptionsColumn.AllowEdit = True
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(1).Caption = "Depart Date"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(2).Caption = "Time"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(3).Caption = "Pass Name"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(4).Caption = "Account"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' With the custom format "#,##", a zero amount is displayed as an empty cell.
            .Columns(4).DisplayFormat.FormatString = "#,##"
            .Columns(4).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            ' This later False is the setting that takes effect, replacing the True set above.
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(4).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            ' The footer shows the column total with two decimals.
            .Columns(4).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(5).Caption = "Fee"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(5).DisplayFormat.FormatString = "#,##"
            .Columns(5).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(5).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(5).SummaryItem.DisplayFormat = "Rp. {0:n2}"


            .BestFitColumns()
            .OptionsView.ShowFooter = True
            .OptionsView.ShowAutoFilterRow = True

            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
        End With

    End Sub

    ''' <summary>
    ''' Reloads everything for the invoice number that was typed in. IsiGrid, GetNamaAgent,
    ''' HitungKewajiban and GetJumlahSaldo run in that order.
    ''' </summary>
    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click

        If Me.txtNomerInvoice.Text = "" Then
            Peringatan("Nomer Invoice kosong.")
        Else

            ' The invoice number is validated only after the empty check has passed.
            If isTicketValid(Me.txtNomerInvoice.Text) = False Then
                Peringatan("Invalid Ticket")
            Else
                ' tarik tiket 
                IsiGrid()
                ' Must run before GetJumlahSaldo, which reads the agent name this sets.
                GetNamaAgent()
                Try
                    ' Errors thrown by GetSisaAccount or GetSisaFee are caught below, and the
                    ' balance and the paid-in-full check are then skipped.
                    HitungKewajiban()

                    Me.txtJumlahSaldo.Text = GetJumlahSaldo(Me.txtNamaAgent.Text)

                    ' Both sums are read again here, which advances the counters a second time.
                    ' The paid-in-full message appears only when both accounts and fees sum to
                    ' zero.
                    If GetSisaAccount() = 0 And GetSisaFee() = 0 Then
                        PesanProses("Transaksi dengan No. Invoice " & Me.txtNomerInvoice.Text & ", sudah lunas.")
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try

            End If
        End If

    End Sub

    ''' <summary>
    ''' Sets the agent name from the first row of the invoice, or clears it when there are no rows.
    ''' </summary>
    Sub GetNamaAgent()
        Try

            Dim CmdAcc As New MySqlCommand("Select agent from sysoffice_pendapatan where InvoiceNo = @InvoiceNo ", ObjKoneksiMySQL)
            CmdAcc.Parameters.AddWithValue("@InvoiceNo", Me.txtNomerInvoice.Text)
            ObjKoneksiMySQL.Open()
            Dim dr As MySqlDataReader
            dr = CmdAcc.ExecuteReader
            If dr.Read Then
                txtNamaAgent.Text = dr(0)
            Else
                Me.txtNamaAgent.Text = ""
            End If
            dr.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Setting the numeric boxes to 0 triggers their formatting handlers, which leave them showing
    ''' "0".
    ''' </summary>
    Sub Kosong()
        Me.txtTotalKewajiban.Text = 0
        Me.txtJumlahSaldo.Text = 0
        Me.txtJumlahBayar.Text = 0
        Me.cmbJenisPembayaran.Text = "Cash"
        Me.txtNamaAgent.Text = ""
        Me.txtNomerInvoice.Text = ""
    End Sub

    ''' <summary>
    ''' The invoice box is blank at load, so the grid gets its columns and captions but no rows.
    ''' </summary>
    Private Sub frmPembayaranFeeAccount_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Kosong()
        IsiGrid()
    End Sub

    Function GetSisaAccount() As Decimal ' get sisa account ga di bayar 
        ' Any error, including a failed Open or read, closes the connection and is thrown to the
        ' caller, so no partial sum is returned.
        On Error GoTo GagalBacaAcc
        ' Sum of nominal_account over the invoice's rows. It is zero when the invoice has no rows.
        Dim hitungs As Decimal = 0
        sSql = "select ticket_number, nominal_account from sysoffice_pendapatan where " & _
          " InvoiceNo = @InvoiceNo " & _
          " order by depart_date "

        Dim CmdAcc As New MySqlCommand(sSql, ObjKoneksiMySQL)
        CmdAcc.Parameters.AddWithValue("@InvoiceNo", Me.txtNomerInvoice.Text)
        ' Opening a connection that is already open throws, so it is closed first.
        ObjKoneksiMySQL.Close()
        ObjKoneksiMySQL.Open()
        Dim dr As MySqlDataReader
        dr = CmdAcc.ExecuteReader
        Do While dr.Read
            ' A DBNull amount raises an error here and jumps to the handler.
            hitungs = hitungs + dr(1)
            ' Keeps the writes within the arrays' upper bound of 100.
            If CounterAcc <= UBound(TicketAcc) Then
                TicketAcc(CounterAcc) = dr(0)
                xNominalAcc(CounterAcc) = dr(1)
            End If
            CounterAcc = CounterAcc + 1
        Loop
        dr.Close()
        ObjKoneksiMySQL.Close()
        GetSisaAccount = hitungs
        Exit Function

GagalBacaAcc:
        Dim xErrAcc As Exception = Err.GetException()
        ObjKoneksiMySQL.Close()
        Throw xErrAcc


    End Function


    ''' <summary>
    ''' Same steps as GetSisaAccount, applied to nominal_fee and the Fee arrays and counter. On any
    ''' error it closes the connection and throws.
    ''' </summary>
    Function GetSisaFee() As Decimal ' get sisa fee ga di bayar 
        On Error GoTo GagalBacaFee
        Dim hitungs As Decimal = 0
        sSql = "select ticket_number, nominal_fee from sysoffice_pendapatan where " & _
          " InvoiceNo = @InvoiceNo " & _
          " order by depart_date"

        Dim CmdAcc As New MySqlCommand(sSql, ObjKoneksiMySQL)
        CmdAcc.Parameters.AddWithValue("@InvoiceNo", Me.txtNomerInvoice.Text)
        ObjKoneksiMySQL.Close()
        ObjKoneksiMySQL.Open()
        Dim dr As MySqlDataReader
        dr = CmdAcc.ExecuteReader
        Do While dr.Read
            hitungs = hitungs + dr(1)
            If CounterFee <= UBound(TicketFee) Then
                TicketFee(CounterFee) = dr(0)
                xNominalFee(CounterFee) = dr(1)
            End If
            CounterFee = CounterFee + 1
        Loop
        dr.Close()
        ObjKoneksiMySQL.Close()
        GetSisaFee = hitungs
        Exit Function

GagalBacaFee:
        Dim xErrFee As Exception = Err.GetException()
        ObjKoneksiMySQL.Close()
        Throw xErrFee
    End Function

    ''' <summary>
    ''' The obligation is accounts minus fees. For example, 1,500,000 minus 200,000 gives 1,300,000,
    ''' which the text box handler then groups as 1,300,000.
    ''' </summary>
    Sub HitungKewajiban()
        Me.txtTotalKewajiban.Text = GetSisaAccount() - GetSisaFee()
    End Sub

    ''' <summary>
    ''' Reformats the obligation with thousands grouping.
    ''' </summary>
    Private Sub txtTotalKewajiban_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotalKewajiban.EditValueChanged
        Dim hitung_temp As Long

        If Me.txtTotalKewajiban.Text = "" Or IsNumeric(Me.txtTotalKewajiban.Text) = False Then
        Else
            ' Converting to Long rounds to a whole number, so any fraction is lost from the text
            ' box.
            hitung_temp = Me.txtTotalKewajiban.Text
            Me.txtTotalKewajiban.Text = Format(hitung_temp, "##,##0")
            ' Puts the caret at the end after the text has been replaced. The handler runs again
            ' on its own assignment, and that second pass produces the same text.
            Me.txtTotalKewajiban.SelectionStart = Len(Me.txtTotalKewajiban.Text)

        End If
    End Sub

    ''' <summary>
    ''' Same grouping as for the obligation, applied to the agent's balance.
    ''' </summary>
    Private Sub txtJumlahSaldo_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtJumlahSaldo.EditValueChanged
        Dim hitung_temp As Long

        If Me.txtJumlahSaldo.Text = "" Or IsNumeric(Me.txtJumlahSaldo.Text) = False Then
        Else
            hitung_temp = Me.txtJumlahSaldo.Text
            Me.txtJumlahSaldo.Text = Format(hitung_temp, "##,##0")
            Me.txtJumlahSaldo.SelectionStart = Len(Me.txtJumlahSaldo.Text)

        End If
    End Sub


    ''' <summary>
    ''' Same grouping applied to the payment, so SimpleButton2 compares whole numbers.
    ''' </summary>
    Private Sub txtJumlahBayar_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtJumlahBayar.EditValueChanged
        Dim hitung_temp As Long

        If Me.txtJumlahBayar.Text = "" Or IsNumeric(Me.txtJumlahBayar.Text) = False Then
        Else
            hitung_temp = Me.txtJumlahBayar.Text
            Me.txtJumlahBayar.Text = Format(hitung_temp, "##,##0")
            Me.txtJumlahBayar.SelectionStart = Len(Me.txtJumlahBayar.Text)
        End If
    End Sub

    ''' <summary>
    ''' Opens the invoice search dialog modally.
    ''' </summary>
    Private Sub btnHitungPiutangFeeAwal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHitungPiutangFeeAwal.Click
        frmCariNoInvoice.ShowDialog()
    End Sub

    ''' <summary>
    ''' Turns Nothing or DBNull into an empty string. Any other value is converted to text and
    ''' escaped with MySqlHelper.EscapeString before being placed inside single quotes.
    ''' </summary>
    Private Function SqlTeks(ByVal nilai As Object) As String
        If nilai Is Nothing OrElse IsDBNull(nilai) Then Return ""
        Return MySqlHelper.EscapeString(CStr(nilai))
    End Function
End Class
