' Shows ticketed income rows that carry a fee or account amount in a summarising grid, and lets
' the user fill each row's TotalInvoice or TotalFee from its price and payments. IsiGrid loads the
' rows through the shared connection and query-string fields into a DataSet and binds the table to
' the grid. SetGrid then formats the seven columns by position, so both methods depend on the
' SELECT's column order. The generate button rereads the same rows with a data reader and issues
' one update for each row whose price and payments differ. The grid shows the new values only
' after it is reloaded.
Imports MySql.Data.MySqlClient
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Data
Public Class frmGenerateFeePiutangAwal

    ''' <summary>
    ''' Rebuilds the DataSet on every call, so earlier results are discarded. When ckKosong is
    ''' ticked, only rows whose TotalInvoice and TotalFee are both still zero are listed, which are
    ''' the rows the generate button has not yet filled.
    ''' </summary>
    Public Sub IsiGrid()
        objDataSet = New DataSet
        ' The connection is closed first so that Fill, finding it closed, opens and closes it
        ' itself.
        ObjKoneksiMySQL.Close()
        If ckKosong.Checked = False Then
            ' Tickets qualify if their number contains S or L anywhere, and Pembayaran adds the
            ' three deposit amounts and the three collect amounts into one payment total.
            sSql = "SELECT ticket_number, nominal_total_price,(nominal_deposit + nominal_deposit_BCA+ nominal_deposit_BRI + nominal_collect_cash + nominal_collect_BCA + nominal_collect_BRI) as 'Pembayaran', nominal_account, nominal_fee, TotalInvoice, TotalFee FROM sysoffice_pendapatan WHERE (nominal_fee>0 or nominal_account>0) and (ticket_number like '%S%' or ticket_number like '%L%') order by id_laporan"
        Else
            sSql = "SELECT ticket_number, nominal_total_price,(nominal_deposit + nominal_deposit_BCA+ nominal_deposit_BRI + nominal_collect_cash + nominal_collect_BCA + nominal_collect_BRI) as 'Pembayaran', nominal_account, nominal_fee, TotalInvoice, TotalFee FROM sysoffice_pendapatan WHERE (nominal_fee>0 or nominal_account>0) and (ticket_number like '%S%' or ticket_number like '%L%') and TotalInvoice=0 and TotalFee=0  order by id_laporan"
        End If

        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.Fill(objDataSet, "Data")
        ' Only the first table is bound, which is the Data table filled just above because the
        ' DataSet is new.
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        SetGrid()
    End Sub

    ''' <summary>
    ''' Columns are addressed by index, so they must match the SELECT order: 3 is nominal_account, 4
    ''' is nominal_fee, 5 is TotalInvoice and 6 is TotalFee.
    ''' </summary>
    Public Sub SetGrid()
        With GridView1
            .Columns(0).Caption = "Ticket Number"
            .Columns(0).OptionsColumn.AllowEdit = False 'penting
            .Columns(0).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(0).AppearanceCell.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(0).OptionsColumn.AllowMerge = DefaultBoolean.False

            .Columns(1).Caption = "Total Harga"
            .Columns(1).OptionsColumn.AllowEdit = False 'penting
            .Columns(1).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            ' The #,## pattern groups thousands and drops decimals, and a zero amount renders as
            ' an empty cell, while the footer sum uses n2 and keeps two decimals.
            .Columns(1).DisplayFormat.FormatString = "#,##"
            .Columns(1).DisplayFormat.FormatType = FormatType.Custom
            .Columns(1).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(1).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(1).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(2).Caption = "Jumlah Pembayaran"
            .Columns(2).OptionsColumn.AllowEdit = False 'penting
            .Columns(2).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(2).DisplayFormat.FormatString = "#,##"
            .Columns(2).DisplayFormat.FormatType = FormatType.Custom
            .Columns(2).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(2).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(2).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(3).Caption = "Sisa Piutang"
            .Columns(3).OptionsColumn.AllowEdit = False 'penting
            .Columns(3).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(3).DisplayFormat.FormatString = "#,##"
            .Columns(3).DisplayFormat.FormatType = FormatType.Custom
            .Columns(3).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(3).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(3).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(4).Caption = "Sisa Fee"
            .Columns(4).OptionsColumn.AllowEdit = False 'penting
            .Columns(4).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(4).DisplayFormat.FormatString = "#,##"
            .Columns(4).DisplayFormat.FormatType = FormatType.Custom
            .Columns(4).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(4).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(4).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(5).Caption = "Piutang Awal"
            .Columns(5).OptionsColumn.AllowEdit = False 'penting
            .Columns(5).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(5).DisplayFormat.FormatString = "#,##"
            .Columns(5).DisplayFormat.FormatType = FormatType.Custom
            .Columns(5).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(5).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(5).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(6).Caption = "Fee Awal"
            .Columns(6).OptionsColumn.AllowEdit = False 'penting
            .Columns(6).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(6).DisplayFormat.FormatString = "#,##"
            .Columns(6).DisplayFormat.FormatType = FormatType.Custom
            .Columns(6).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(6).SummaryItem.SummaryType = SummaryItemType.Sum
            .Columns(6).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Best-fit runs after the captions are set, so the widths allow for the new header
            ' text.
            .BestFitColumns()
            .OptionsView.ShowFooter = True 'Menampilkan jumlah data footer
            .OptionsView.ShowAutoFilterRow = True 'Menampilkan pencarian cepat otomatis
            ' Merging is enabled for the view but disabled on each of the seven columns, so no
            ' cells are merged.
            .OptionsView.AllowCellMerge = True 'Izinkan nantinya menggabungkan sel untuk mempersingkat laporan

            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
        End With
    End Sub

    Private Sub frmGenerateFeePiutangAwal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        IsiGrid()

    End Sub

    ''' <summary>
    ''' Generate pass that reads every qualifying row regardless of ckKosong and stores the gap
    ''' between price and payments. For example, price 1,000,000 with payments 750,000 gives Sisa
    ''' 250,000, which is written to TotalInvoice. Price 500,000 with payments 600,000 gives Sisa
    ''' -100,000, which is stored as 100,000 in TotalFee. Equal amounts leave the row untouched.
    ''' </summary>
    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        Dim GrandTotal, Total, Sisa As Decimal
        Dim sisa_invoice, sisa_fee As Decimal
        GrandTotal = 0
        Total = 0
        Sisa = 0
        sisa_invoice = 0
        sisa_fee = 0

        Try
            sSql = "SELECT ticket_number, nominal_total_price,(nominal_deposit + nominal_deposit_BCA+ nominal_deposit_BRI + nominal_collect_cash + nominal_collect_BCA + nominal_collect_BRI) as 'Pembayaran', nominal_account, nominal_fee, TotalInvoice, TotalFee FROM sysoffice_pendapatan WHERE (nominal_fee>0 or nominal_account>0) and (ticket_number like '%S%' or ticket_number like '%L%') order by id_laporan"
            Dim perintah As New MySqlCommand(sSql, ObjKoneksiMySQL)
            Dim s As String
            ' The connection is opened explicitly because a data reader, unlike Fill, needs an
            ' open connection.
            ObjKoneksiMySQL.Open()
            Dim odRd As MySqlDataReader = perintah.ExecuteReader

            Do While odRd.Read
                s = odRd.Item(0)
                ' Item values are converted to Decimal, so a NULL price or payment sum raises an
                ' exception that ends the loop, and updates already issued for earlier rows stay
                ' in place.
                GrandTotal = odRd.Item(1)
                Total = odRd.Item(2)
                Sisa = GrandTotal - Total

                ' Only one of the two columns is written per row, and the other keeps whatever
                ' value it had before.
                If Sisa > 0 Then
                    sisa_invoice = (GrandTotal - Total)
                    ' The ticket number is passed through EscapeString before it is placed in the
                    ' quoted literal, and every row sharing that ticket number receives the same
                    ' value.
                    sSql = "update sysoffice_pendapatan set TotalInvoice = '" & sisa_invoice & "' where ticket_number='" & MySqlHelper.EscapeString(s) & "'"
                    EksekusiQuery(sSql)
                ElseIf Sisa < 0 Then
                    sisa_fee = (Total - GrandTotal)
                    sSql = "update sysoffice_pendapatan set TotalFee = '" & sisa_fee & "' where ticket_number='" & MySqlHelper.EscapeString(s) & "'"
                    EksekusiQuery(sSql)

                End If
            Loop
            odRd.Close()
        Catch ex As Exception
            ' Any failure is only reported in a message box, and the Finally block closes the
            ' connection after success and failure alike.
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the grid, picking up a changed ckKosong setting or values written by the generate
    ''' button.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        IsiGrid()

    End Sub

End Class
