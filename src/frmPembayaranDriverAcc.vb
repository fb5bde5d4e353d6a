Imports MySql.Data.MySqlClient
''' <summary>
''' Lets a user review and settle one driver's nominal records that have an empty baselokasi, and
''' prints an invoice for them. On load, the date picker is set up and LoadTransaksi fills the grid
''' and the total box from the driver name held in NamaDriverbayar. The save button records one
''' expense entry, copies every shown grid row into the local invoice table, marks each row's ticket
''' PAID and opens the print form. SimpleButton1 does the same copy and print without recording or
''' marking anything. Every query shares the sSql string and the ObjKoneksiMySQL connection, so each
''' step sets sSql just before it runs.
''' </summary>
Public Class frmPembayaranDriverAcc

    Private Sub frmPembayaranDriverAcc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dtTanggalTransaksi.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtTanggalTransaksi.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtTanggalTransaksi.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtTanggalTransaksi.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtTanggalTransaksi.Properties.Mask.EditMask = ("yyyy-MM-dd")
        ' The earliest pickable date is the first day of the current month: if today is the 17th,
        ' any date before the 1st of this month is refused.
        dtTanggalTransaksi.Properties.MinValue = CDate(Format(Now, "yyyy-MM-01"))
        dtTanggalTransaksi.Text = Format(Now, "yyyy-MM-dd")

        LoadTransaksi()
    End Sub
    Sub IsiGrid()
        objDataSet = New DataSet
        ' The adapter's Fill opens a closed connection itself and closes it afterwards, so the
        ' connection only needs to be closed beforehand.
        ObjKoneksiMySQL.Close()
        ' The column order here fixes the indexes 0 to 6 used by SetGrid and by both button loops.
        ' Reordering it breaks captions, formats and the values copied into invoices.
        sSql = "select depart_date, depart_time, nama_driver, hotel,nominal, statusnya, tiket_nomer from sysoffice_driver_nominal where nama_driver=@nama  and baselokasi='' "
        Dim cmdGrid As New MySqlCommand(sSql, ObjKoneksiMySQL)
        cmdGrid.Parameters.AddWithValue("@nama", NamaDriverbayar)
        objDataAdapter = New MySqlDataAdapter(cmdGrid)
        objDataAdapter.Fill(objDataSet, "Data")
        ' The DataSet is new on every call, so Tables(0) is always the "Data" table just filled.
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        SetGrid()
    End Sub
    Sub SetGrid()
        With GridView1
            .Columns(0).Caption = "Depart Date"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(0).MaxWidth = 120

            'depart_time
            .Columns(1).Caption = "Depart Time"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(2).Caption = "Nama Driver"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(3).Caption = "Hotel"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(4).Caption = "Nominal"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' The display format only affects how the value looks; the underlying value stays
            ' numeric, so the footer sum still works.
            .Columns(4).DisplayFormat.FormatString = "#,##"
            .Columns(4).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom

            ' This overrides the merge setting from a few lines up, so equal amounts in adjacent
            ' rows stay as separate cells.
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(4).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            ' The footer adds up every nominal and shows two decimals, for example "Rp.
            ' 1,250,000.00".
            .Columns(4).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(5).Caption = "Status"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            ' The ticket number stays hidden but can still be read by GetRowCellValue, which the
            ' save loop needs in order to mark tickets paid.
            .Columns(6).Visible = False


            .BestFitColumns()
            .OptionsView.ShowAutoFilterRow = True

            .OptionsView.AllowCellMerge = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
        End With
    End Sub

    Sub LoadTransaksi()
        txtNamaDriver.Text = NamaDriverbayar
        IsiGrid()
        'sum nominal
        Try
            ' Uses the same driver and baselokasi filter as the grid, so this total matches the
            ' grid's footer sum.
            sSql = "select sum(nominal) as 'Nominal' from sysoffice_driver_nominal where nama_driver=@nama  and baselokasi='' "
            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@nama", NamaDriverbayar)
            ' A reader needs an open connection, unlike the adapter; the Finally block closes it
            ' again even when the query fails.
            ObjKoneksiMySQL.Open()
            Dim reader As MySqlDataReader
            reader = cmd.ExecuteReader()
            If reader.Read Then
                ' SUM gives NULL when the driver has no matching rows, which becomes "0" here.
                txtNominalPembayaran.Text = If(IsDBNull(reader.Item(0)), "0", CStr(reader.Item(0)))
            End If
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Sub

    Private Sub txtNominalPembayaran_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNominalPembayaran.EditValueChanged
        ' Skips empty or non-numeric text, so a half-typed value is left alone until it parses.
        If txtNominalPembayaran.Text = "" Or Not IsNumeric(txtNominalPembayaran.Text) Then Exit Sub
        Dim MyNumber As Long
        ' CLng drops the fraction by rounding: "1500.6" becomes 1501.
        MyNumber = CLng(txtNominalPembayaran.Text)
        ' Adds group separators: 1500000 is shown as "1,500,000" when the culture uses commas.
        txtNominalPembayaran.Text = Format(MyNumber, "##,##0")
        ' Moves the caret to the end after the text is replaced, so typing continues after the
        ' last digit.
        txtNominalPembayaran.SelectionStart = Len(txtNominalPembayaran.Text)
    End Sub

    Private Sub btnSimpanTransaksi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSimpanTransaksi.Click
        'bayar ke bx_penerimaan_pengeluaran
        Dim ket As String
        ' The expense entry is only built when the hidden code field says "OTOMATIS".
        If txtKodeTransaksiHidden.Text = "OTOMATIS" Then
            ' CDbl turns the grouped total text such as "1,500,000" back into 1500000 by using the
            ' current culture's separators. The same amount fills two columns.
            sSql = "insert into accounting_transaksi_pengeluaran values ('','" & dtTanggalTransaksi.Text & "','" & "Pengeluaran" & "','" & MySqlHelper.EscapeString(cmbKategoriPengeluaran.Text) & "','" & NamaygLogin & "','-','Pengeluaran Transport untuk FL','" & "1" & "','" & CDbl(txtNominalPembayaran.Text) & "','" & CDbl(txtNominalPembayaran.Text) & "','" & MySqlHelper.EscapeString(cmbPayment.Text) & "','-',now())"
            ket = "SIMPAN"
        End If
        PesanProses("Transaksi Pengeluaran / Penerimaan sukses " & ket & "")
        EksekusiQuery(sSql)

        ' bayar ke invoice
        sSql = "delete from tb_invoice_driver"
        EksekusiSQLLocal(sSql)
        ' RowCount follows the grid's auto-filter row, so only the rows currently shown are copied
        ' and marked paid.
        Dim jmlrow As Integer = GridView1.RowCount
        Dim tiketnum As String = ""
        Dim usernya As String = NamaygLogin
        For gg As Integer = 0 To jmlrow - 1
            Dim depart_date As String = GridView1.GetRowCellValue(gg, GridView1.Columns.Item(0))
            Dim depart_time As String = GridView1.GetRowCellValue(gg, GridView1.Columns.Item(1))
            Dim nama_driver As String = GridView1.GetRowCellValue(gg, GridView1.Columns.Item(2))
            Dim hotelnya As String = GridView1.GetRowCellValue(gg, GridView1.Columns.Item(3))
            Dim stats As String = GridView1.GetRowCellValue(gg, GridView1.Columns.Item(5))
            Dim nominal As Decimal = GridView1.GetRowCellValue(gg, GridView1.Columns.Item(4))
            ' The ticket number comes from the hidden column 6. Each ticket is marked separately
            ' inside the loop.
            tiketnum = GridView1.GetRowCellValue(gg, GridView1.Columns.Item(6))
            ' Single quotes in the text fields are doubled so that names like "O'Neil" stay inside
            ' their SQL literals.
            sSql = "insert into tb_invoice_driver values ('" & depart_date & "','" & depart_time & "','" & Replace(nama_driver, "'", "''") & "','" & Replace(hotelnya, "'", "''") & "','" & Convert.ToDouble(nominal) & "','" & Replace(stats, "'", "''") & "','" & usernya & "')"
            EksekusiSQLLocal(sSql)

            sSql = "update sysoffice_driver_nominal set status_paid='" & "PAID" & "' where tiket_nomer='" & MySqlHelper.EscapeString(tiketnum) & "'"
            EksekusiQuery(sSql)
        Next
        frmCetakInvoiceDriver.ShowDialog()
        ' The form is disposed only after the print dialog closes.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' A preview path: it rebuilds the same local invoice rows and opens the print form, but it
    ''' records no expense and changes no ticket status.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        sSql = "delete from tb_invoice_driver"
        EksekusiSQLLocal(sSql)
        Dim jmlrow As Integer = GridView1.RowCount
        Dim usernya As String = NamaygLogin
        For gg As Integer = 0 To jmlrow - 1
            Dim depart_date As String = GridView1.GetRowCellValue(gg, GridView1.Columns.Item(0))
            Dim depart_time As String = GridView1.GetRowCellValue(gg, GridView1.Columns.Item(1))
            Dim nama_driver As String = GridView1.GetRowCellValue(gg, GridView1.Columns.Item(2))
            Dim hotelnya As String = GridView1.GetRowCellValue(gg, GridView1.Columns.Item(3))
            Dim stats As String = GridView1.GetRowCellValue(gg, GridView1.Columns.Item(5))
            Dim nominal As Decimal = GridView1.GetRowCellValue(gg, GridView1.Columns.Item(4))

            sSql = "insert into tb_invoice_driver values ('" & depart_date & "','" & depart_time & "','" & Replace(nama_driver, "'", "''") & "','" & Replace(hotelnya, "'", "''") & "','" & Convert.ToDouble(nominal) & "','" & Replace(stats, "'", "''") & "','" & usernya & "')"
            EksekusiSQLLocal(sSql)
        Next
        frmCetakInvoiceDriver.ShowDialog()
    End Sub
End Class
