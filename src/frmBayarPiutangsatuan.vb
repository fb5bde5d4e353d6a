Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Public Class frmBayarPiutangsatuan

    Private Sub frmBayarPiutangsatuan_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The picker shows and edits dates as yyyy-MM-dd, so its Text can go straight into the SQL
        ' below as a date string. The field is disabled right after being filled, so every payment
        ' and invoice print uses today's date.
        Me.lblPrintDate.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        Me.lblPrintDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.lblPrintDate.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        Me.lblPrintDate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.lblPrintDate.Properties.Mask.EditMask = "yyyy-MM-dd"
        Me.lblPrintDate.Text = Format(Now, "yyyy-MM-dd")
        Me.lblPrintDate.Enabled = False '' disabled
        Me.lblPrintBy.Text = GetNama(xKodeLogin)

        ' The bank starts empty. It gets a value only when cmbJenisPembayaran_SelectedIndexChanged
        ' maps a bank payment type, and btnBayar_Click relies on that value to pick the BCA or BRI
        ' branch.
        Me.cmbBank.Text = ""

        '----------------------Isi data
        Try
            ' Loads one ticket's fare, the amounts already collected at departure, and the
            ' outstanding account balance. The ticket number comes from the shared
            ' TiketNumberBayarFee.
            sSql = "select agent, type_trip, depart_from, depart_date, depart_time, " & _
                "guest_name, nominal_total_price, nominal_collect_cash, nominal_collect_BCA," & _
                " nominal_collect_BRI, nominal_account from sysoffice_pendapatan " & _
                "where ticket_number=@ticket"

            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@ticket", TiketNumberBayarFee)
            ' The shared connection is opened here and closed in Finally, so it is released even
            ' when the read or a conversion below throws.
            ObjKoneksiMySQL.Open()
            Dim dr As MySqlDataReader = cmd.ExecuteReader

            ' When no row matches, every field stays empty and the grid below still loads (empty)
            ' for the same ticket.
            If dr.Read Then
                Me.cmbAgent.Text = dr.Item("agent").ToString
                Me.cmbTrip.Text = dr.Item("type_trip").ToString
                Me.cmbDepart.Text = dr.Item("depart_from").ToString
                Me.dtDateDepart.Text = Format(dr.Item("depart_date"), "yyyy-MM-dd")
                Me.cmbTimeDepart.Text = dr.Item("depart_time").ToString
                Me.txtPassengerName.Text = dr.Item("guest_name").ToString
                ' Assigning the numeric values to Text raises the EditValueChanged handlers below,
                ' which reformat them with thousands grouping.
                Me.txtTotalKewajiban.Text = CDbl(dr.Item("nominal_total_price"))
                ' The three collected amounts are added into one figure. A null in any of them
                ' makes the addition or CDbl throw, the Catch shows the message, and this field
                ' and the fields after it stay unset.
                Me.txtNominalBayar.Text = CDbl(dr.Item("nominal_collect_cash") + dr.Item("nominal_collect_BCA") + dr.Item("nominal_collect_BRI"))
                ' Both fields start from the same outstanding balance. txtJumlahAccount is the
                ' ceiling that btnBayar_Click checks txtJumlahdiBayarkan against.
                Me.txtJumlahAccount.Text = CDbl(dr.Item("nominal_account"))
                Me.txtJumlahdiBayarkan.Text = CDbl(dr.Item("nominal_account"))

            End If
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        '----------------------
        IsiGrid()
    End Sub

    Private Sub txtTotalKewajiban_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotalKewajiban.EditValueChanged
        ' Empty or non-numeric text is left as typed. Otherwise it is parsed as a whole number and
        ' rewritten with grouping. CLng rounds any fraction away.
        If Me.txtTotalKewajiban.Text = "" Or IsNumeric(Me.txtTotalKewajiban.Text) = False Then

        Else
            Dim Nilai As Long
            ' Setting Text inside this handler raises it again. CLng parses the grouped text back
            ' to the same number, so the second pass writes the same string. For example, 1500000
            ' becomes 1,500,000 where the culture groups with commas.
            Nilai = CLng(Me.txtTotalKewajiban.Text)
            Me.txtTotalKewajiban.Text = Format(Nilai, "##,##0")
            ' Puts the caret after the last character so typing continues at the end after the
            ' text is rewritten.
            Me.txtTotalKewajiban.SelectionStart = Len(Me.txtTotalKewajiban.Text)
        End If
    End Sub

    Private Sub txtNominalBayar_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNominalBayar.EditValueChanged
        ' Same grouping as the total field. This one holds the sum collected at departure.
        If Me.txtNominalBayar.Text = "" Or IsNumeric(Me.txtNominalBayar.Text) = False Then

        Else
            Dim Nilai As Long
            Nilai = CLng(Me.txtNominalBayar.Text)
            Me.txtNominalBayar.Text = Format(Nilai, "##,##0")
            Me.txtNominalBayar.SelectionStart = Len(Me.txtNominalBayar.Text)
        End If
    End Sub

    Private Sub txtJumlahAccount_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtJumlahAccount.EditValueChanged
        ' Same grouping for the outstanding account balance, which is the upper limit for a
        ' payment.
        If Me.txtJumlahAccount.Text = "" Or IsNumeric(Me.txtJumlahAccount.Text) = False Then

        Else
            Dim Nilai As Long
            Nilai = CLng(Me.txtJumlahAccount.Text)
            Me.txtJumlahAccount.Text = Format(Nilai, "##,##0")
            Me.txtJumlahAccount.SelectionStart = Len(Me.txtJumlahAccount.Text)
        End If
    End Sub

    Private Sub txtJumlahdiBayarkan_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtJumlahdiBayarkan.EditValueChanged
        ' Same grouping for the amount being paid now. The later CDbl calls parse this grouped
        ' text back to a number.
        If Me.txtJumlahdiBayarkan.Text = "" Or IsNumeric(Me.txtJumlahdiBayarkan.Text) = False Then

        Else
            Dim Nilai As Long
            Nilai = CLng(Me.txtJumlahdiBayarkan.Text)
            Me.txtJumlahdiBayarkan.Text = Format(Nilai, "##,##0")
            Me.txtJumlahdiBayarkan.SelectionStart = Len(Me.txtJumlahdiBayarkan.Text)
        End If
    End Sub

   
    Private Sub cmbJenisPembayaran_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbJenisPembayaran.SelectedIndexChanged
        ' Maps the two bank payment types to the bank code used in the save branches and in the
        ' history row. Any other selection leaves cmbBank as it was.
        If Me.cmbJenisPembayaran.Text = "Bank BCA" Then
            Me.cmbBank.Text = "BCA"
        ElseIf Me.cmbJenisPembayaran.Text = "Bank BRI" Then
            Me.cmbBank.Text = "BRI"
        End If
    End Sub


    Private Sub btnBayar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBayar.Click
        Dim sPesan As String = ""
        ' The confirmation text is built from the still-formatted field values, so the user sees
        ' the amount exactly as displayed.
        sPesan = "Simpan data ini??" & vbCrLf & vbCrLf & _
                    "Nama Agent : " & Me.cmbAgent.Text & vbCrLf & _
                    "Jumlah Pembayaran : " & Me.txtJumlahdiBayarkan.Text & vbCrLf & _
                    "Tipe Pembayaran : " & Me.cmbJenisPembayaran.Text

        ' The user confirms before the checks below run. A rejected amount therefore shows its
        ' warning only after the confirmation.
        If KonfirmasiBayar(sPesan) = False Then
            Exit Sub
        Else
            ' Rejects non-numeric text and any amount that parses to zero. OrElse skips CDbl when
            ' the text is not numeric.
            If IsNumeric(Me.txtJumlahdiBayarkan.Text) = False OrElse CDbl(Me.txtJumlahdiBayarkan.Text) = 0 Or Me.txtJumlahdiBayarkan.Text = "0" Then
                Peringatan("Silahkan input jumlah pembayaran")
                Exit Sub
            End If

            ' lblPrintDate is filled and disabled in Load, so this check matters only if that text
            ' was cleared.
            If Me.lblPrintDate.Text = "" Then
                Peringatan("Tanggal belum dipilih")
                Exit Sub
            End If

            ' Overpayment is blocked against the balance loaded at form open. For example, with an
            ' account of 500,000 a payment of 600,000 stops here, while 500,000 passes.
            If CDbl(Me.txtJumlahdiBayarkan.Text) > CDbl(Me.txtJumlahAccount.Text) Then
                Peringatan("Jumlah Bayar tidak boleh lebih besar dari Nominal Account")
                Exit Sub
            End If

            ' Cash is chosen by the payment type text. The two bank branches are chosen by
            ' cmbBank, so a Cash selection takes this branch whatever bank text remains.
            If Me.cmbJenisPembayaran.Text = "Cash" Then
                'update ke sysoffice_pendapatan
                sSql = "update sysoffice_pendapatan set InvoicePayment_Cash =  InvoicePayment_Cash + '" & CDbl(Me.txtJumlahdiBayarkan.Text) & "',  PaidDate ='" & Me.lblPrintDate.Text & "', PaidBy='" & Me.lblPrintBy.Text & "' where ticket_number='" & TiketNumberBayarFee & "'"
                ' Adds the amount to the running cash invoice total and overwrites PaidDate and
                ' PaidBy with this latest payment.
                EksekusiQuery(sSql)

                'simpan history pembayaran account
                sSql = "Insert into sysoffice_bayar_acc_fee value ('',@p0,@p1,@p2,@p3,@p4,'ACCOUNT',@p5)"
                ' Records one history row per payment. The values after sSql fill @p0 to @p5 in
                ' order, with the kind fixed as ACCOUNT. For cash, the bank value is whatever
                ' cmbBank holds, which is empty unless a bank type was chosen earlier.
                EksekusiQuery(sSql, TiketNumberBayarFee, Me.lblPrintDate.Text, CDbl(Me.txtJumlahdiBayarkan.Text), Me.cmbJenisPembayaran.Text, Me.lblPrintBy.Text, Me.cmbBank.Text)

                sSql = " update sysoffice_pendapatan set  nominal_account = nominal_total_price - (nominal_collect_cash + nominal_collect_BCA + nominal_collect_BRI) - (InvoicePayment_Cash + InvoicePayment_BCA + InvoicePayment_BRI) " & _
                       " where ticket_number='" & TiketNumberBayarFee & "'"
                ' Recomputes the balance after the increment above, so it includes this payment.
                ' For example, a total of 1,000,000, with 200,000 collected in cash and 300,000
                ' paid on invoice, leaves 500,000.
                EksekusiQuery(sSql)

                ' The log and the message use the displayed, grouped amount text, not the parsed
                ' number.
                SaveLog(Me.lblPrintBy.Text, "Simpan transaksi pembayaran Account, Nominal Rp. " & Me.txtJumlahdiBayarkan.Text & ", Tiket number : " & TiketNumberBayarFee)
                PesanProses("Proses Sukses" & vbCrLf & "Simpan transaksi pembayaran Account, Nominal Rp. " & Me.txtJumlahdiBayarkan.Text & ", Tiket number : " & TiketNumberBayarFee)

                'refresh grid
                frmPendapatan.IsiGrid()

                ' The parent list is refreshed before this form is disposed, so it shows the new
                ' balance once this dialog is gone.
                Me.Dispose()

            ElseIf Me.cmbBank.Text = "BCA" Then
                'update ke sysoffice_pendapatan
                sSql = "update sysoffice_pendapatan set InvoicePayment_BCA =  InvoicePayment_BCA + '" & CDbl(Me.txtJumlahdiBayarkan.Text) & "',  PaidDate ='" & Me.lblPrintDate.Text & "', PaidBy='" & Me.lblPrintBy.Text & "' where ticket_number='" & TiketNumberBayarFee & "'"
                ' Same three steps as the cash branch, except the amount is added to the BCA
                ' invoice column.
                EksekusiQuery(sSql)

                'save history pembayaran
                sSql = "Insert into sysoffice_bayar_acc_fee value ('',@p0,@p1,@p2,@p3,@p4,'ACCOUNT',@p5)"
                ' cmbBank is BCA here, so the history row records that bank with the selected
                ' payment type.
                EksekusiQuery(sSql, TiketNumberBayarFee, Me.lblPrintDate.Text, CDbl(Me.txtJumlahdiBayarkan.Text), Me.cmbJenisPembayaran.Text, Me.lblPrintBy.Text, Me.cmbBank.Text)

                sSql = " update sysoffice_pendapatan set  nominal_account = nominal_total_price  - (nominal_collect_cash + nominal_collect_BCA + nominal_collect_BRI) -  (InvoicePayment_Cash + InvoicePayment_BCA + InvoicePayment_BRI) " & _
                       " where ticket_number='" & TiketNumberBayarFee & "'"
                ' The balance must be recomputed after the BCA increment so that the new payment
                ' is counted.
                EksekusiQuery(sSql)

                SaveLog(Me.lblPrintBy.Text, "Simpan transaksi pembayaran Account, Nominal Rp. " & Me.txtJumlahdiBayarkan.Text & ", Tiket number : " & TiketNumberBayarFee)
                PesanProses("Proses Sukses" & vbCrLf & "Simpan transaksi pembayaran Accoun, Nominal Rp. " & Me.txtJumlahdiBayarkan.Text & ", Tiket number : " & TiketNumberBayarFee)

                'refresh grid
                frmPendapatan.IsiGrid()

                Me.Dispose()
            ElseIf Me.cmbBank.Text = "BRI" Then
                'update ke sysoffice_pendapatan
                sSql = "update sysoffice_pendapatan set InvoicePayment_BRI =  InvoicePayment_BRI + '" & CDbl(Me.txtJumlahdiBayarkan.Text) & "',  PaidDate ='" & Me.lblPrintDate.Text & "', PaidBy='" & Me.lblPrintBy.Text & "' where ticket_number='" & TiketNumberBayarFee & "'"
                ' Same three steps again, adding to the BRI invoice column.
                EksekusiQuery(sSql)

                'save history pembayaran
                sSql = "Insert into sysoffice_bayar_acc_fee value ('',@p0,@p1,@p2,@p3,@p4,'ACCOUNT',@p5)"
                ' History row for the BRI payment, with the same parameter order as the other
                ' branches.
                EksekusiQuery(sSql, TiketNumberBayarFee, Me.lblPrintDate.Text, CDbl(Me.txtJumlahdiBayarkan.Text), Me.cmbJenisPembayaran.Text, Me.lblPrintBy.Text, Me.cmbBank.Text)

                sSql = " update sysoffice_pendapatan set  nominal_account = nominal_total_price - (nominal_collect_cash + nominal_collect_BCA + nominal_collect_BRI) - (InvoicePayment_Cash + InvoicePayment_BCA + InvoicePayment_BRI) " & _
                       " where ticket_number='" & TiketNumberBayarFee & "'"
                ' Recalculated last, as in the other branches, so it reflects the BRI increment.
                EksekusiQuery(sSql)

                SaveLog(Me.lblPrintBy.Text, "Simpan transaksi pembayaran Account, Nominal Rp. " & Me.txtJumlahdiBayarkan.Text & ", Tiket number : " & TiketNumberBayarFee)
                PesanProses("Proses Sukses" & vbCrLf & "Simpan transaksi pembayaran Account, Nominal Rp. " & Me.txtJumlahdiBayarkan.Text & ", Tiket number : " & TiketNumberBayarFee)

                'refresh grid
                frmPendapatan.IsiGrid()

                Me.Dispose()

            Else
                ' Reached when the type is not Cash and no bank code was mapped. Nothing has been
                ' written at this point.
                Peringatan("Tipe pembayaran belum dipilih")
            End If
        End If

        
    End Sub

    Private Sub btnCetakInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCetakInvoice.Click
        ' The print date is stamped onto the ticket and the printed copy, so it must be present.
        If Me.lblPrintDate.Text = "" Then
            Peringatan("Tanggal harus dipilih")
            Exit Sub
        End If

        ' The notice is shown before any update runs.
        PesanProses("D'Camel Reservation Information System" & vbCrLf & vbCrLf & _
                    "Cetak Invoice Piutang" & vbCrLf & _
                    "Print By      : " & Me.lblPrintBy.Text & vbCrLf & _
                    "Print Date    : " & Me.lblPrintDate.Text)
        'update field InvoicePrintDate dan InvoicePrintBy  
        sSql = "update sysoffice_pendapatan set InvoicePrintDate='" & Me.lblPrintDate.Text & "', InvoicePrintBy='" & Me.lblPrintBy.Text & "' where ticket_number='" & TiketNumberBayarFee & "'"
        ' Records who printed the invoice and when, on the ticket's own row.
        EksekusiQuery(sSql)
        'delete table sysoffice_pendapatan
        sSql = "delete from sysoffice_pendapatan"
        ' Runs through EksekusiQuerySQL rather than EksekusiQuery and clears that table, so the
        ' copy made below holds only this ticket's row.
        EksekusiQuerySQL(sSql)

        'Select data agent dari table induk
        Dim NamaAgent1 As String = ""
        NamaAgent1 = ""
        ' The agent text is split on dashes and only the first part is kept. Text without a dash
        ' is used whole, so temp(0) always exists.
        Dim temp() As String = Me.cmbAgent.Text.Split("-")
        Dim Nama As String = ""
        Nama = ""
        Nama = Trim(temp(0))

        Dim tlp As String
        Dim tlpCel As String
        Dim alamat As String

        Try
            sSql = "SELECT * from sysoffice_agent where nama_agent like @nama"
            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            ' The name is matched with surrounding wildcards and only the first matching agent is
            ' read. With no match, the contact values stay Nothing and NamaAgent1 stays empty.
            cmd.Parameters.AddWithValue("@nama", "%" & Nama & "%")
            ObjKoneksiMySQL.Open()
            Dim dr As MySqlDataReader = cmd.ExecuteReader
            If dr.Read Then
                tlp = dr.Item("telp")
                tlpCel = dr.Item("telp")
                alamat = dr.Item("alamat")
                NamaAgent1 = dr.Item("nama_agent")
            End If
            dr.Close()
        Catch myerror As Exception
            MsgBox(myerror.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        'Buat nomer  auto_num 
        Dim nomer As Integer = 0
        Try
            ' Only the first row's counter is read. If the table is empty, the number stays 0.
            sSql = "SELECT num_invoice_piutang from sysoffice_invoice"
            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            Dim dr As MySqlDataReader = cmd.ExecuteReader
            If dr.Read Then
                nomer = (dr.Item("num_invoice_piutang"))
            End If
            dr.Close()
        Catch myerror As Exception
            MsgBox(myerror.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Dim AutoNomer As String = ""
        Dim BulanIN As String = ""
        ' Converts the current month to a Roman numeral for the invoice number. For example, 03
        ' gives III.
        Select Case Format(Now, "MM")
            Case "01"
                BulanIN = "I"
            Case "02"
                BulanIN = "II"
            Case "03"
                BulanIN = "III"
            Case "04"
                BulanIN = "IV"
            Case "05"
                BulanIN = "V"
            Case "06"
                BulanIN = "VI"
            Case "07"
                BulanIN = "VII"
            Case "08"
                BulanIN = "VIII"
            Case "09"
                BulanIN = "IX"
            Case "10"
                BulanIN = "X"
            Case "11"
                BulanIN = "XI"
            Case "12"
                BulanIN = "XII"
        End Select
        ' The number takes the form day/AC/month/year-counter. For day 07 in month 03 with counter
        ' 15, this gives 07/AC/III/yyyy-15, with the current year in place of yyyy.
        AutoNomer = Format(Now, "dd") & "/AC/" & BulanIN & "/" & Format(Now, "yyyy") & "-" & nomer
        sSql = "update sysoffice_pendapatan set InvoiceNo='" & AutoNomer & "' where ticket_number='" & TiketNumberBayarFee & "'"
        ' Stores the invoice number on the source row as well as passing it into the copy below.
        EksekusiQuery(sSql)

        'SELECT DATA DAN COPY KE sysoffice_pendapatan
        Try
            ' Reads the ticket row after the print stamps and invoice number were written.
            sSql = "Select  * from sysoffice_pendapatan where ticket_number=@ticket"
            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@ticket", TiketNumberBayarFee)
            ObjKoneksiMySQL.Open()
            Dim dr As MySqlDataReader = cmd.ExecuteReader
            While dr.Read
                ' The 29 values fill @p0 to @p28 by position, so their order must match the column
                ' order of the target table.
                sSqlLaporan = "insert into sysoffice_pendapatan values (@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11,@p12,@p13,@p14,@p15,@p16,@p17,@p18,@p19,@p20,@p21,@p22,@p23,@p24,@p25,@p26,@p27,@p28)"
                ' The agent name and contacts come from the lookup above, and If turns a missing
                ' contact into an empty string. The print time is taken to the minute, and the
                ' user from lblPrintBy.
                EksekusiQuerySQL(sSqlLaporan, "" & dr.Item("depart_date"), dr.Item("depart_from"), dr.Item("depart_time"), dr.Item("ticket_number"), dr.Item("guest_name"), dr.Item("wna_adult"), dr.Item("wna_child"), dr.Item("wni_adult"), dr.Item("wni_child"), dr.Item("foc"), dr.Item("guide"), dr.Item("infant"), dr.Item("cargo"), dr.Item("type_trip"), dr.Item("nationality"), NamaAgent1, dr.Item("nominal_cancellatin_fee"), dr.Item("nominal_total_price"), dr.Item("nominal_collect_cash"), dr.Item("nominal_collect_BCA"), dr.Item("nominal_collect_BRI"), dr.Item("nominal_account"), dr.Item("nominal_fee"), Format(Now, "yyyy-MM-dd HH:mm"), If(tlp, ""), If(tlpCel, ""), If(alamat, ""), AutoNomer, Me.lblPrintBy.Text)
            End While
            dr.Close()
        Catch myerror As Exception
            MsgBox(myerror.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        'update nomer invoice di table sysoffice_invoice
        EksekusiQuery("update sysoffice_invoice set num_invoice_piutang = num_invoice_piutang + 1")
        ' Opened modally only after the copy and the counter increment, so the next print gets the
        ' next counter value.
        frmHalamanCetakInvoice.ShowDialog()
    End Sub

    Public Sub IsiGrid()
        ' A fresh DataSet is used on every call, so a refresh replaces the old rows instead of
        ' adding to them.
        objDataSet = New DataSet
        ' The connection is closed first, so Fill opens it and closes it again itself.
        ObjKoneksiMySQL.Close()
        ' The history rows are listed for the current ticket only. Payment type and bank are
        ' joined into one column, for example Cash - or Bank BCA - BCA.
        sSql = "select ticket_nomer, tangal_bayar, nominal, CONCAT(payment_type,' - ',bank), server from sysoffice_bayar_acc_fee where ticket_nomer=@ticket"
        Dim cmdGrid As New MySqlCommand(sSql, ObjKoneksiMySQL)
        cmdGrid.Parameters.AddWithValue("@ticket", TiketNumberBayarFee)
        objDataAdapter = New MySqlDataAdapter(cmdGrid)
        objDataAdapter.Fill(objDataSet, "Data")
        ' The grid is bound to the single filled table before SetGrid, which reaches the columns
        ' by index.
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        SetGrid()
    End Sub

    Public Sub SetGrid()
        With GridView1
            ' Indices 0 to 4 follow the select order in IsiGrid, so changing that query shifts
            ' every setting here.
            .Columns(0).Caption = "Tiket Nomer"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(1).Caption = "Tanggal Bayar"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(2).Caption = "Nominal Bayar (Rp.)"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            '-------------add------
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(2).DisplayFormat.FormatString = "#,##"
            .Columns(2).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            ' This last AllowMerge wins over the two earlier ones, so equal amounts are never
            ' merged, unlike the other columns.
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            ' The amount column is totalled in the footer, which is turned on below.
            .Columns(2).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(2).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            '-----------
            .Columns(3).Caption = "Payment Type"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(4).Caption = "Server"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            ' Column widths are fitted after the captions are set, so the headers are measured
            ' too.
            .BestFitColumns()

            'foooterrr
            .OptionsView.ShowFooter = True
            .OptionsView.ShowAutoFilterRow = True
            .OptionsView.AllowCellMerge = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
        End With
    End Sub

    Private Sub GridData_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridData.DoubleClick
        If DevExpress.XtraEditors.XtraMessageBox.Show("Apakah yakin ingin edit data ini?", "Konfirmasi Edit", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            ' Copies the focused row into shared variables for the edit dialog, reading by column
            ' index in the same order as IsiGrid.
            TicketNomerEditPembayaran = CStr(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
            TanggalEditPembayaran = CStr(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1)))
            ' The amount goes through CDbl before CDec, so the cell value must be numeric.
            NominalEditPembayaran = CDec(CDbl(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))))
            TipeBayarEditPembayaran = CStr(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(3)))
            ' Opened modally. The payment type value holds the joined type and bank text from
            ' column 3.
            frmEditpembayaranAccount.ShowDialog()
        Else
            Exit Sub
        End If
    End Sub
End Class
