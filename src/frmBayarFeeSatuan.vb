Imports DevExpress.Utils
Imports MySql.Data.MySqlClient
Imports System.Data.SqlClient

Public Class frmBayarFeeSatuan
    ''' <summary>
    ''' Runs when the form opens. It fixes the date format, fills the fields from the ticket row in
    ''' sysoffice_pendapatan that TiketNumberBayarFee names, loads the payment history grid, and
    ''' then limits buttons by the user's role.
    ''' </summary>
    Private Sub frmBayarFeeSatuan_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        lblPrintDate.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        lblPrintDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        lblPrintDate.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        lblPrintDate.Properties.EditFormat.FormatType = FormatType.DateTime
        lblPrintDate.Properties.Mask.EditMask = "yyyy-MM-dd"
        ' Puts today's date in the same yyyy-MM-dd pattern the masks expect. The field is then
        ' disabled, so the payment and print date stays today unless a grid double-click
        ' overwrites it.
        lblPrintDate.Text = Format(Now, "yyyy-MM-dd")
        lblPrintDate.Enabled = False

        lblPrintBy.Text = GetNama(xKodeLogin)

        ' Closes the shared connection first, so the Open call below does not fail when an earlier
        ' caller left it open. Closing an already closed connection does not throw.
        ObjKoneksiMySQL.Close()
        Try

            sSql = "select agent, type_trip, depart_from, depart_date, " & _
                "depart_time, guest_name, nominal_total_price, " & _
                "nominal_collect_cash, nominal_collect_BCA, " & _
                "nominal_collect_BRI, nominal_fee from " & _
                "sysoffice_pendapatan where ticket_number=@tiket"
            Dim objRs1 As MySqlCommand
            Dim objRd1 As MySqlDataReader
            objRs1 = New MySqlCommand(sSql, ObjKoneksiMySQL)
            objRs1.Parameters.AddWithValue("@tiket", TiketNumberBayarFee)
            ObjKoneksiMySQL.Open()
            objRd1 = objRs1.ExecuteReader
            ' Only the first matching row is read. If the ticket has no row, every field keeps its
            ' designer value.
            If objRd1.Read Then
                cmbAgent.Text = objRd1("agent").ToString
                cmbTrip.Text = objRd1("type_trip").ToString
                cmbDepart.Text = objRd1("depart_from").ToString
                dtDateDepart.Text = Format(objRd1("depart_date"), "yyyy-MM-dd")
                cmbTimeDepart.Text = objRd1("depart_time").ToString
                txtPassengerName.Text = objRd1("guest_name").ToString
                txtTotalKewajiban.Text = CType(objRd1("nominal_total_price"), Double)
                ' The three collection columns are added before the conversion. For example, cash
                ' 100000, BCA 50000 and BRI 0 give 150000, which the EditValueChanged handler then
                ' shows as 150,000 with the culture's group separator.
                txtNominalBayar.Text = CType(objRd1("nominal_collect_cash") + objRd1("nominal_collect_BCA") + objRd1("nominal_collect_BRI"), Double)
                txtJumlahFee.Text = CType(objRd1("nominal_fee"), Double)
                ' The amount to pay starts at the full outstanding fee, so the user only has to
                ' edit it for a partial payment.
                txtJumlahdiBayarkan.Text = CType(objRd1("nominal_fee"), Double)
            End If
            objRd1.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        ' Runs after the Finally block has closed the connection, because IsiGrid fills its
        ' DataSet through the same shared connection.
        IsiGrid()

        ' SimpleButton1 is the save-payment handler, so users with the Collector status can view
        ' the fee but cannot record a payment.
        If StatusUserLogin = "Collector" Then
            SimpleButton1.Enabled = False
            SimpleButton1.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Prints the fee invoice. It stamps the ticket with the print date and user, rebuilds
    ''' sysoffice_fee with this ticket's row, builds an invoice number from the counter, advances
    ''' the counter and shows the print form.
    ''' </summary>
    Private Sub SimpleButton2_Click_1(sender As System.Object, e As System.EventArgs) Handles SimpleButton2.Click
        If lblPrintDate.Text = "" Then
            Peringatan("Tanggal harus dipilih")
            Exit Sub
        End If
        PesanProses("D'Camel Reservation Information System" & vbCrLf & vbCrLf & _
                    "Cetak Invoice Fee" & vbCrLf & "Print By      : " & _
                    lblPrintBy.Text & vbCrLf & "Print Date   : " & lblPrintDate.Text)
        ' Each text value goes through TeksLiteral, so a single quote inside it is doubled instead
        ' of ending the SQL string literal.
        sSql = "update sysoffice_pendapatan set InvoicePrintDate='" & TeksLiteral(lblPrintDate.Text) & "', InvoicePrintBy='" & TeksLiteral(lblPrintBy.Text) & "' where ticket_number='" & TeksLiteral(TiketNumberBayarFee) & "'"
        EksekusiQuery(sSql)

        ' Empties the whole sysoffice_fee table before the insert loop below. Afterwards the table
        ' holds only the rows for this ticket. It uses the same EksekusiQuerySQL helper as that
        ' insert.
        sSql = "delete from sysoffice_fee"
        EksekusiQuerySQL(sSql)

        Dim NamaAgent As String = ""
        Dim KodeAgent As String = ""
        Dim AlamatAgent As String = ""
        Dim TelpAgent As String = ""
        Dim FaxAgent As String = ""
        ' Splits the agent text on the dash and keeps the trimmed first piece. For example, "ABC -
        ' Travel" gives "ABC". Text with no dash is used whole.
        Dim textArr1 As String() = cmbAgent.Text.Split("-"c)
        KodeAgent = ""
        KodeAgent = Trim(textArr1(0))

        ''Ambil Data Agent Info ''


        Try

            ' The value is wrapped in % on both sides, so any agent whose name contains the code
            ' matches. With no ORDER BY, the row that comes first is not fixed when several match.
            sSql = "SELECT * from sysoffice_agent where nama_agent like @nama"
            Dim objRs1 As MySqlCommand
            Dim objRd1 As MySqlDataReader
            objRs1 = New MySqlCommand(sSql, ObjKoneksiMySQL)
            objRs1.Parameters.AddWithValue("@nama", "%" & KodeAgent & "%")
            ObjKoneksiMySQL.Open()
            objRd1 = objRs1.ExecuteReader
            If objRd1.Read Then
                FaxAgent = CType(objRd1("telp"), String)
                TelpAgent = CType(objRd1("telp"), String)
                AlamatAgent = CType(objRd1("alamat"), String)
                NamaAgent = CType(objRd1("nama_agent"), String)


            End If
            objRd1.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try


        ''Ambil Server ID dan Short remark''
        Dim KodeServer As String = ""
        Dim ShortRemark As String = ""

        Try
            ' Reads the server ID and remark from this ticket's check-in record. If there is none,
            ' both stay empty strings and empty values go into the report row.
            sSql = "SELECT ServerID, remark from sysoffice_checkin where TicketNumber =@tiket"
            Dim objRs1 As MySqlCommand
            Dim objRd1 As MySqlDataReader
            objRs1 = New MySqlCommand(sSql, ObjKoneksiMySQL)
            objRs1.Parameters.AddWithValue("@tiket", TiketNumberBayarFee)
            ObjKoneksiMySQL.Open()
            objRd1 = objRs1.ExecuteReader

            If objRd1.Read Then

                KodeServer = CType(objRd1("ServerID"), String)
                ShortRemark = CType(objRd1("remark"), String)
            End If
            objRd1.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try


        Dim NumInvoiceFee As Integer = 0

        Try
            ' There is no WHERE clause, so the first row of sysoffice_invoice serves as the shared
            ' fee-invoice counter. If the table is empty, the number stays 0.
            sSql = "SELECT num_invoice_fee from sysoffice_invoice"
            Dim objRs1 As MySqlCommand
            Dim objRd1 As MySqlDataReader
            objRs1 = New MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            objRd1 = objRs1.ExecuteReader
            If objRd1.Read Then

                NumInvoiceFee = CType(objRd1("num_invoice_fee"), Integer)

            End If
            objRd1.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Dim NumInvoiceNumFee As String = ""
        Dim romawi As String = ""
        Dim bulan As String = Format(Now, "MM")

        ' Turns the two-digit month into a Roman numeral. Format with "MM" always yields 01 to 12,
        ' so exactly one branch matches.
        If bulan = "01" Then
            romawi = "I"
        ElseIf bulan = "02" Then
            romawi = "II"
        ElseIf bulan = "03" Then
            romawi = "III"
        ElseIf bulan = "04" Then
            romawi = "IV"
        ElseIf bulan = "05" Then
            romawi = "V"
        ElseIf bulan = "06" Then
            romawi = "VI"
        ElseIf bulan = "07" Then
            romawi = "VII"
        ElseIf bulan = "08" Then
            romawi = "VIII"
        ElseIf bulan = "09" Then
            romawi = "IX"
        ElseIf bulan = "10" Then
            romawi = "X"
        ElseIf bulan = "11" Then
            romawi = "XI"
        ElseIf bulan = "12" Then
            romawi = "XII"
        End If

        ' For example, day 07, month 03 and counter 42 give 07/FEE/III/yyyy-42, with the
        ' four-digit current year in place of yyyy.
        NumInvoiceNumFee = Format(Now, "dd") & "/FEE/" & romawi & "/" & Format(Now, "yyyy") & "-" & NumInvoiceFee

        Try
            sSql = "Select  * from sysoffice_pendapatan where ticket_number=@tiket"
            Dim objRs1 As MySqlCommand
            Dim objRd1 As MySqlDataReader
            objRs1 = New MySqlCommand(sSql, ObjKoneksiMySQL)
            objRs1.Parameters.AddWithValue("@tiket", TiketNumberBayarFee)
            ObjKoneksiMySQL.Open()
            objRd1 = objRs1.ExecuteReader
            ' Copies every pendapatan row for the ticket into sysoffice_fee, one insert per row
            ' read.
            Do While objRd1.Read

                ' In VB, + binds tighter than &, so the six head counts are added as numbers
                ' before the text is joined. For example, counts 2,1,0,0,0,1 and infant 1 become
                ' "4 + 1 infant". The three collection columns are likewise summed into one
                ' amount.
                sSqlLaporan = "insert into sysoffice_fee values ('" & TeksLiteral(objRd1("ticket_number")) & "','" & _
                    objRd1("depart_date") & "','" & TeksLiteral(objRd1("guest_name")) & "','" & _
                     objRd1("wna_adult") + objRd1("wna_child") + objRd1("wni_adult") + _
                      objRd1("wni_child") + objRd1("foc") + objRd1("guide") & " + " & _
                      objRd1("infant") & " infant" & "','" & _
                    objRd1("nominal_total_price") & "','" & _
                     objRd1("nominal_collect_cash") + objRd1("nominal_collect_BCA") + objRd1("nominal_collect_BRI") & "','" & _
                    objRd1("nominal_fee") & "','" & TeksLiteral(KodeServer) & "','" & TeksLiteral(lblPrintBy.Text) & "','" & TeksLiteral(objRd1("agent")) & "','" & TeksLiteral(ShortRemark) & "')"

                EksekusiQuerySQL(sSqlLaporan)

            Loop
            objRd1.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            ' A failure here leaves before the counter increment and the print dialog. The Finally
            ' block still closes the connection.
            Exit Sub
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        ' Advances the counter only after the report rows are written. Each successful print,
        ' reprints included, uses up one number.
        EksekusiQuery("update sysoffice_invoice set num_invoice_fee = num_invoice_fee + 1")

        ' Shown modally, so the handler returns only after the print form closes.
        frmCetakInvAgentFee.ShowDialog()

    End Sub

    ''' <summary>
    ''' Convert.ToString turns Nothing and DBNull into an empty string. Single quotes are doubled,
    ''' so it's becomes it''s and can sit inside a quoted SQL literal.
    ''' </summary>
    Private Function TeksLiteral(ByVal nilai As Object) As String
        Return Convert.ToString(nilai).Replace("'", "''")
    End Function

    ''' <summary>
    ''' Saves a fee payment. The user confirms first; then the amount and date are checked, the
    ''' FeePaid column is updated, a history row is added, the remaining fee is recomputed and an
    ''' audit row is written.
    ''' </summary>
    Private Sub SimpleButton1_Click_1(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        Dim Pesan As String = ""

        Pesan = "Simpan data ini??" & vbCrLf & vbCrLf & _
            "Nama Agent : " & cmbAgent.Text & vbCrLf & _
            "Jenis Pembayaran : " & cmbJenisPembayaran.Text & vbCrLf & _
            "Jumlah Pembayaran : " & txtJumlahdiBayarkan.Text & vbCrLf

        If KonfirmasiBayar(Pesan) Then
            ' IsNumeric accepts the group-separated text that the formatting handler produces,
            ' such as 150,000, and CType to Double parses it the same way.
            If Not IsNumeric(txtJumlahdiBayarkan.Text) Then
                Peringatan("Silahkan input jumlah pembayaran")
                Exit Sub
            End If
            ' The payment may not exceed the displayed fee. For example, with a fee of 150,000,
            ' entering 200,000 is rejected and nothing is written.
            If CType(txtJumlahdiBayarkan.Text, Double) > CType(txtJumlahFee.Text, Double) Then
                Peringatan("Jumlah yang dibayarkan melebihi jumlah FEE")
                Exit Sub
            End If
            If CType(txtJumlahdiBayarkan.Text, Double) = 0 Then
                Peringatan("Silahkan input jumlah pembayaran")
                Exit Sub
            End If

            If (lblPrintDate.Text = "") Then
                Peringatan("Silahkan pilih tanggal pembayaran")
                Exit Sub

            End If

            ' The payment type chooses which FeePaid column grows. Text matching none of the three
            ' branches updates no FeePaid column, but the history, fee and audit statements below
            ' still run.
            If cmbJenisPembayaran.Text = "Cash" Then
                sSql = "update sysoffice_pendapatan set FeePaidRp = " & _
                    " FeePaidRp + '" & CType(txtJumlahdiBayarkan.Text, Double) & _
                    "', " & " FeePaidDate ='" & lblPrintDate.Text & "' where ticket_number='" & _
                    TiketNumberBayarFee & "'"
                EksekusiQuery(sSql)

            ElseIf cmbJenisPembayaran.Text = "Bank BCA" Then
                sSql = "update sysoffice_pendapatan set FeePaidBCA = " & _
                    " FeePaidBCA + '" & CType(txtJumlahdiBayarkan.Text, Double) & _
                    "', " & " FeePaidDate ='" & lblPrintDate.Text & "' where ticket_number='" & _
                    TiketNumberBayarFee & "'"
                EksekusiQuery(sSql)
            ElseIf cmbJenisPembayaran.Text = "Bank BRI" Then
                sSql = "update sysoffice_pendapatan set FeePaidBRI = " & _
                    " FeePaidBRI + '" & CType(txtJumlahdiBayarkan.Text, Double) & _
                    "', " & " FeePaidDate ='" & lblPrintDate.Text & "' where ticket_number='" & _
                    TiketNumberBayarFee & "'"
                EksekusiQuery(sSql)
            End If

            ' Adds the payment to sysoffice_bayar_acc_fee, the table IsiGrid lists for this
            ' ticket. The payment type is written twice, next to the fixed FEE marker.
            sSql = "Insert into sysoffice_bayar_acc_fee " & _
                "value ('','" & TiketNumberBayarFee & "','" & lblPrintDate.Text & _
                "','" & CType(txtJumlahdiBayarkan.Text, Double) & _
                "','" & TeksLiteral(cmbJenisPembayaran.Text) & "','" & TeksLiteral(lblPrintBy.Text) & _
                "','FEE','" & TeksLiteral(cmbJenisPembayaran.Text) & "')"
            EksekusiQuery(sSql)

            ' For tickets starting with P, the fee simply drops by the amount paid: a fee of
            ' 150000 with a payment of 50000 leaves 100000.
            If Mid(TiketNumberBayarFee, 1, 1) = "P" Then

                sSql = " update sysoffice_pendapatan set  nominal_fee = " & _
                    " nominal_fee -  " & CType(txtJumlahdiBayarkan.Text, Double) & _
                    "  where ticket_number='" & TiketNumberBayarFee & "'"
                EksekusiQuery(sSql)
            Else
                ' For other tickets, the fee is recomputed from the row itself and includes the
                ' FeePaid update made above. For example, collected 500000, total price 350000 and
                ' paid 50000 leave 100000. Running this before the FeePaid update would not count
                ' the current payment.
                sSql = " update sysoffice_pendapatan set  nominal_fee = " & _
                    " (nominal_collect_cash + nominal_collect_BCA + nominal_collect_BRI) - nominal_total_price" & _
                    " - FeePaidRp - FeePaidBCA - FeePaidBRI " & _
                    " where ticket_number='" & TiketNumberBayarFee & "'"
                EksekusiQuery(sSql)

            End If

            ' Records who saved the payment. now() takes the timestamp from the database server,
            ' not the client.
            sSql = "insert into sysoffice_paidbyfee values ('',now(),'" & TiketNumberBayarFee & "','" & TeksLiteral(lblPrintBy.Text) & "')"
            EksekusiQuery(sSql)

            SaveLog(lblPrintBy.Text, "Simpan transaksi pengeluaran fee, Nominal Rp. " & txtJumlahdiBayarkan.Text & ", Tiket number : " & TiketNumberBayarFee)
            PesanProses("Proses Sukses" & vbCrLf & "Simpan transaksi pengeluaran fee, Nominal Rp. " & txtJumlahdiBayarkan.Text & ", Tiket number : " & TiketNumberBayarFee)

            ' Refreshes the list on frmPendapatan's default instance, so it shows the new fee,
            ' then disposes this form.
            frmPendapatan.IsiGrid()
            Me.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Reformats the number with group separators whenever it changes. CLng rounds any fraction, so
    ''' 1234.6 shows as 1,235. Non-numeric or empty text is left as typed.
    ''' </summary>
    Private Sub txtTotalKewajiban_EditValueChanged_1(sender As System.Object, e As System.EventArgs) Handles txtTotalKewajiban.EditValueChanged
        Dim nilai As Long

        If (txtTotalKewajiban.Text = "" Or (Not IsNumeric(txtTotalKewajiban.Text))) Then
            Exit Sub
        End If

        nilai = CLng(txtTotalKewajiban.Text)

        txtTotalKewajiban.Text = Format(nilai, "##,##0")

        ' Puts the caret after the last digit, so typing continues at the end once the text has
        ' been rewritten.
        txtTotalKewajiban.SelectionStart = Len(txtTotalKewajiban.Text)
    End Sub

    ''' <summary>
    ''' Same formatting as the total price field, applied to the collected amount.
    ''' </summary>
    Private Sub txtNominalBayar_EditValueChanged_1(sender As System.Object, e As System.EventArgs) Handles txtNominalBayar.EditValueChanged
        Dim nilai As Long

        If (txtNominalBayar.Text = "" Or (Not IsNumeric(txtNominalBayar.Text))) Then
            Exit Sub
        End If

        nilai = CLng(txtNominalBayar.Text)

        txtNominalBayar.Text = Format(nilai, "##,##0")

        txtNominalBayar.SelectionStart = Len(txtNominalBayar.Text)
    End Sub

    ''' <summary>
    ''' Same formatting, applied to the outstanding fee. The save check compares against this
    ''' formatted text after converting it to Double.
    ''' </summary>
    Private Sub txtJumlahFee_EditValueChanged_1(sender As System.Object, e As System.EventArgs) Handles txtJumlahFee.EditValueChanged
        Dim nilai As Long

        If (txtJumlahFee.Text = "" Or (Not IsNumeric(txtJumlahFee.Text))) Then
            Exit Sub
        End If

        nilai = CLng(txtJumlahFee.Text)

        txtJumlahFee.Text = Format(nilai, "##,##0")

        txtJumlahFee.SelectionStart = Len(txtJumlahFee.Text)
    End Sub

    ''' <summary>
    ''' Same formatting, applied to the amount being paid, which the save handler parses back with
    ''' CType.
    ''' </summary>
    Private Sub txtJumlahdiBayarkan_EditValueChanged_1(sender As System.Object, e As System.EventArgs) Handles txtJumlahdiBayarkan.EditValueChanged
        Dim nilai As Long

        If (txtJumlahdiBayarkan.Text = "" Or (Not IsNumeric(txtJumlahdiBayarkan.Text))) Then
            Exit Sub
        End If

        nilai = CLng(txtJumlahdiBayarkan.Text)

        txtJumlahdiBayarkan.Text = Format(nilai, "##,##0")

        txtJumlahdiBayarkan.SelectionStart = Len(txtJumlahdiBayarkan.Text)
    End Sub

    ''' <summary>
    ''' Loads this ticket's payment history into a new DataSet. The connection is closed first, so
    ''' Fill opens it and closes it again itself.
    ''' </summary>
    Sub IsiGrid()
        objDataSet = New DataSet
        ObjKoneksiMySQL.Close()
        sSql = "select ticket_nomer, tangal_bayar, nominal, payment_type, server from sysoffice_bayar_acc_fee where ticket_nomer=@tiket"
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@tiket", TiketNumberBayarFee)
        objDataAdapter.Fill(objDataSet, "Data")
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        SetGrid()
    End Sub

    ''' <summary>
    ''' Columns are set by position, so the five indexes follow the column order of IsiGrid's
    ''' SELECT. Reordering that query would put these captions and the sum on the wrong columns.
    ''' </summary>
    Sub SetGrid()
        With Me.GridView1

            .Columns(0).Caption = "Tiket Nomer"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center 'center alignment
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]

            .Columns(1).Caption = "Tanggal Bayar"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center 'center alignment
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]

            .Columns(2).Caption = "Nominal Bayar (Rp.)"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center 'center alignment
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
            ' With the custom #,## pattern, 150000 shows as 150,000, and a zero amount shows as an
            ' empty cell.
            .Columns(2).DisplayFormat.FormatString = "#,##"
            .Columns(2).DisplayFormat.FormatType = FormatType.Custom
            ' This is the last AllowMerge assignment for column 2, so that column is not merged
            ' even though cell merging is switched on below.
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]

            ' The footer totals the paid amounts. For example, payments of 50000 and 100000 show
            ' as Rp. 150,000.00.
            .Columns(2).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(2).SummaryItem.DisplayFormat = "Rp. {0:n2}"


            .Columns(3).Caption = "Payment Type"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center 'center alignment
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]

            .Columns(4).Caption = "Server"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center 'center alignment
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]

            .BestFitColumns()
            .OptionsView.ShowFooter = True
            .OptionsView.ShowAutoFilterRow = True
            ' Merges equal adjacent cells in every column whose AllowMerge is True.
            .OptionsView.AllowCellMerge = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."

        End With
    End Sub

    ''' <summary>
    ''' Loads a history row back into the form. The row's date and server replace the print date and
    ''' user, so a later invoice print uses them.
    ''' </summary>
    Private Sub GridData_DoubleClick(sender As System.Object, e As System.EventArgs) Handles GridData.DoubleClick
        Dim tiket As String = ""
        tiket = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, Me.GridView1.Columns(0))
        lblPrintDate.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, Me.GridView1.Columns(1))
        lblPrintBy.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, Me.GridView1.Columns(4))

        Try
            sSql = "select agent, type_trip, depart_from, depart_date, " & _
                "depart_time, guest_name, nominal_total_price, " & _
                "nominal_collect_cash, nominal_collect_BCA, " & _
                "nominal_collect_BRI, nominal_fee from " & _
                "sysoffice_pendapatan where ticket_number=@tiket"

            Dim objRs1 As MySqlCommand
            Dim objRd1 As MySqlDataReader
            objRs1 = New MySqlCommand(sSql, ObjKoneksiMySQL)
            ' Queries the ticket taken from the clicked row rather than TiketNumberBayarFee.
            objRs1.Parameters.AddWithValue("@tiket", tiket)
            ObjKoneksiMySQL.Open()
            objRd1 = objRs1.ExecuteReader
            If objRd1.Read Then
                cmbAgent.Text = objRd1("agent").ToString
                cmbTrip.Text = objRd1("type_trip").ToString
                cmbDepart.Text = objRd1("depart_from").ToString
                dtDateDepart.Text = Format(objRd1("depart_date"), "yyyy-MM-dd")
                cmbTimeDepart.Text = objRd1("depart_time").ToString
                txtPassengerName.Text = objRd1("guest_name").ToString
                txtTotalKewajiban.Text = CType(objRd1("nominal_total_price"), Double)
                txtNominalBayar.Text = CType(objRd1("nominal_collect_cash") + objRd1("nominal_collect_BCA") + objRd1("nominal_collect_BRI"), Double)
                txtJumlahFee.Text = CType(objRd1("nominal_fee"), Double)
                txtJumlahdiBayarkan.Text = CType(objRd1("nominal_fee"), Double)
            End If
            objRd1.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        ' Runs after the reload, so it replaces the collected total with the amount of the chosen
        ' payment row; if it ran earlier, the query's values would overwrite it.
        txtNominalBayar.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, Me.GridView1.Columns(2))



    End Sub



End Class
