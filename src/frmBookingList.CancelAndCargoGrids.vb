' Loads and formats the grids on the booking list form for cancelled transactions and cargo, and
' handles editing a checked-in row from its grid. It also saves the boat capacity mapping for the
' selected departure and exports grids to Excel. IsiGridCancel fills the form-level objDataSet
' through objDataAdapter and ObjKoneksiMySQL, binds the result, and then calls SetGridCancel. The
' two SetGrid methods style their grids by column position, so they depend on the column order the
' queries return. The double-click handler passes a row through status checks and table copies
' before it opens a confirmation dialog.
Imports System.Data
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraBars
Imports DevExpress.XtraNavBar


Partial Public Class frmBookingList
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Builds a new DataSet on every call, so the grid is always rebound to a freshly loaded table.
    ''' When CKAll is checked, every cancel row is loaded; otherwise only rows for the filter date
    ''' are loaded. Both queries sort by the first column.
    ''' </summary>
    Sub IsiGridCancel()
        objDataSet = New DataSet
        ' The connection is closed before Fill. A data adapter opens a closed connection itself
        ' and closes it again afterwards, so the connection is left closed when the fill ends.
        ObjKoneksiMySQL.Close()
        If CKAll.Checked = True Then

            sSql = "select *  from sysoffice_transaksi_cancel order by 1 asc"
            objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        Else
            sSql = "select *  from sysoffice_transaksi_cancel where  tanggal_transaksi=@tanggal  order by 1 asc"
            objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
            ' The parameter value is the date control's text. A row matches only when that text
            ' compares equal to the stored tanggal_transaksi.
            objDataAdapter.SelectCommand.Parameters.AddWithValue("@tanggal", dtDateDepartFilter.Text)

        End If
        objDataAdapter.Fill(objDataSet, "Data")

        ' Tables(0) is the "Data" table filled just above, because the DataSet was created empty
        ' at the start of this method.
        GridDataCancel.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        ' Styling has to follow the binding, because SetGridCancel addresses columns by index, and
        ' those columns exist only once the grid has a data source.
        SetGridCancel()
    End Sub

    ''' <summary>
    ''' Expects at least eight columns, in this order: id, ticket, date, nominal, cancel income,
    ''' payment type, bank, server. If the select * column order changes, the captions land on the
    ''' wrong data. If there are fewer columns, indexing throws.
    ''' </summary>
    Sub SetGridCancel()
        With GridView3
            .Columns(0).Caption = "ID"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).Visible = False
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(1).Caption = "Ticket Number"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(2).Caption = "Date"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(3).Caption = "Nominal Cancel (Rp.)"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' "#,##" groups thousands and shows no decimals, so 1500000 displays as 1,500,000 and
            ' a zero value displays as blank. The footer sum uses n2, for example Rp.
            ' 1,500,000.00.
            .Columns(3).DisplayFormat.FormatString = "#,##"
            .Columns(3).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            ' This later False overrides the True set a few lines above, so equal adjacent amounts
            ' are never merged into one cell.
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            ' The sum appears only because ShowFooter is turned on further down in this method.
            .Columns(3).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(3).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(4).Caption = "Pendapatan Cancel (Rp.)"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(4).DisplayFormat.FormatString = "#,##"
            .Columns(4).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            ' As with the nominal column, the False set here replaces the earlier True, so income
            ' values stay in separate cells.
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(4).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(4).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(5).Caption = "Payment Type"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(6).Caption = "Bank"
            .Columns(6).OptionsColumn.AllowEdit = False
            .Columns(6).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(7).Caption = "Server"
            .Columns(7).OptionsColumn.AllowEdit = False
            .Columns(7).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(7).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(7).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True


            .BestFitColumns() 'menyesuaikan kolom grid 
            .OptionsView.ShowFooter = True 'Agar muncul SUM di bawah grid
            .OptionsView.ShowAutoFilterRow = True
            ' Merging applies only to columns whose AllowMerge is True. Here those are ticket,
            ' date, payment type, bank and server.
            .OptionsView.AllowCellMerge = True 'Agar merge cell bisa aktif
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
            .OptionsView.ColumnAutoWidth = True
            .OptionsView.ShowFooter = True

        End With
    End Sub

    ''' <summary>
    ''' Opens the check-in confirmation for the focused row of GridView2. The rows are filtered in
    ''' this order: ticket prefix, cargo trip, cancelled, refunded. Any rejection shows a warning
    ''' and returns before anything is copied. Both refresh checkboxes are cleared first and are
    ''' left off.
    ''' </summary>
    Private Sub GridDataCheckin_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridDataCheckin.DoubleClick
        CkAutoRefresh.Checked = False
        CkCheckinRefresh.Checked = False
        NextCheckInForm = "EDIT"

        ' Cells are read by column position: 5 ticket, 6 name, 16 trip type, 17 agent, 34
        ' status. These positions must follow the order of the checked-in query.
        xTicketNumber = GridView2.GetRowCellValue(GridView2.FocusedRowHandle, GridView2.Columns(5))
        TiketNomerMember = xTicketNumber
        NamaMember = GridView2.GetRowCellValue(GridView2.FocusedRowHandle, GridView2.Columns(6))
        xNamaAgentGlobal = GridView2.GetRowCellValue(GridView2.FocusedRowHandle, GridView2.Columns(17))
        Dim TiketStatus, TipeTrip As String
        TiketStatus = GridView2.GetRowCellValue(GridView2.FocusedRowHandle, GridView2.Columns(34))
        TipeTrip = GridView2.GetRowCellValue(GridView2.FocusedRowHandle, GridView2.Columns(16))
        ' Only tickets that start with S, L, N or G pass. For example, "X0012" is rejected with
        ' the message naming "X". An empty ticket number gives an empty first character, fails all
        ' four comparisons and is rejected here as well.
        If Mid(xTicketNumber, 1, 1) <> "S" And Mid(xTicketNumber, 1, 1) <> "L" And Mid(xTicketNumber, 1, 1) <> "N" And Mid(xTicketNumber, 1, 1) <> "G" Then
            Peringatan("Kode awalan tiket ~" & Mid(xTicketNumber, 1, 1) & "~ tidak bisa diedit / dihapus disini")
            Exit Sub
        End If
        ' Compares against exactly "Cargo", so a differently cased value is not caught by this
        ' check.
        If TipeTrip = "Cargo" Then
            Peringatan("Cargo tidak bisa dihapus / edit dihalaman ini.")
            Exit Sub
        End If

        If TiketStatus = "CANCEL" Then
            Peringatan("Bluewave Marine " & vbNewLine & "Transaksi sudah diCancel, tidak dapat di edit")

            Exit Sub
        End If
        ' Column 34 is read again here instead of reusing TiketStatus. Both reads come from the
        ' same focused row.
        If GridView2.GetRowCellValue(GridView2.FocusedRowHandle, GridView2.Columns(34)) = "REFUND" Then
            Peringatan("Bluewave Marine" & vbNewLine & vbNewLine & "Data tidak bisa diedit, data sudah di Refund")
            Exit Sub
        End If

        ' TiketNomerQR and the copied tables are set before the dialog opens. The ticket copy
        ' always runs. The second copy depends on CekAdaPreBooking: CopyTabletoTable runs when it
        ' returns True, and CopyTabletoTableCheckin runs otherwise.
        TiketNomerQR = xTicketNumber
        CopyTabletoTableTicket(xTicketNumber)
        If CekAdaPreBooking(xTicketNumber) = True Then
            CopyTabletoTable(xTicketNumber)
        Else
            CopyTabletoTableCheckin(xTicketNumber)
        End If

        ' The match is case-sensitive. A name containing "MEMBER" opens the member dialog, while
        ' "Member" falls through to the regular check-in dialog.
        If NamaMember.Contains("MEMBER") = True Then
            If xTicketNumber <> "" Then
                frmKonfirmCheckinMember.ShowDialog()
            End If
        Else
            If xTicketNumber <> "" Then
                frmKonfirmCheckin.ShowDialog()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Both the departure date filter and the time filter must be non-empty. Otherwise a warning is
    ''' shown and nothing is written to sysoffice_boat_mapping.
    ''' </summary>
    Private Sub btnSaveBooking_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveBooking.Click

        If dtDateDepartFilter.Text <> "" And cmbTimeDepartFilter.Text <> "" Then
            SimpanKeDefaultMax()
        Else ' jika tanggak berangkat tidak diisi 
            Peringatan("Terjadi kesalahan" & vbNewLine & "silahkan isi filter tanggal depart dan jam depart")
        End If
    End Sub

    ''' <summary>
    ''' Keeps one mapping row per departure date and time. If CekJikaAdaDefault reports that a row
    ''' exists, it is updated; otherwise a new row is inserted. Each time it saves the boat chosen
    ''' in cmbBoat, that boat's maximum from GetMaxBoat, and the booked passenger count as
    ''' kapasitas_terisi.
    ''' </summary>
    Sub SimpanKeDefaultMax()

        'cek dulu dan baru di insert 
        If CekJikaAdaDefault(dtDateDepartFilter.Text, cmbTimeDepartFilter.Text) = True Then
            ' The text inputs go through MySqlHelper.EscapeString before they are concatenated.
            ' The GetMaxBoat result is inserted as it is.
            sSql = "update sysoffice_boat_mapping set kapasitas_max='" & GetMaxBoat(cmbBoat.Text) & "', nama_boat='" & MySqlHelper.EscapeString(cmbBoat.Text) & "', kapasitas_terisi='" & MySqlHelper.EscapeString(txtJumlahPenumpangBooking.Text) &
                "' where date_depart='" & MySqlHelper.EscapeString(dtDateDepartFilter.Text) & "' and time_depart='" & MySqlHelper.EscapeString(cmbTimeDepartFilter.Text) & "'"
            EksekusiQuery(sSql)
        Else
            ' The insert lists no column names, so it depends on the table's column order: id
            ' (sent as ''), date, time, boat name, maximum, filled count.
            sSql = "insert into sysoffice_boat_mapping values ('','" & MySqlHelper.EscapeString(dtDateDepartFilter.Text) & "'," & _
                                                    "'" & MySqlHelper.EscapeString(cmbTimeDepartFilter.Text) & "','" & MySqlHelper.EscapeString(cmbBoat.Text) & "'," &
                                                    "'" & GetMaxBoat(cmbBoat.Text) & "','" & MySqlHelper.EscapeString(txtJumlahPenumpangBooking.Text) & "')"
            EksekusiQuery(sSql)
        End If


    End Sub

    ''' <summary>
    ''' Same update-or-insert as SimpanKeDefaultMax, but the boat name is fixed to "Max" and the
    ''' maximum comes from GetMaxBoat("Max") rather than from cmbBoat.
    ''' </summary>
    Sub SimpanKeDefaultMaxMax()

        'cek dulu dan baru di insert 
        If CekJikaAdaDefault(dtDateDepartFilter.Text, cmbTimeDepartFilter.Text) = True Then
            sSql = "update sysoffice_boat_mapping set kapasitas_max='" & GetMaxBoat("Max") & "', nama_boat='Max', kapasitas_terisi='" & MySqlHelper.EscapeString(txtJumlahPenumpangBooking.Text) & "' where date_depart='" & MySqlHelper.EscapeString(dtDateDepartFilter.Text) & "' and time_depart='" & MySqlHelper.EscapeString(cmbTimeDepartFilter.Text) & "'"
            EksekusiQuery(sSql)
        Else
            ' The positional insert order matches SimpanKeDefaultMax, with the literal 'Max' in
            ' the boat name position.
            sSql = "insert into sysoffice_boat_mapping values ('','" & MySqlHelper.EscapeString(dtDateDepartFilter.Text) & "'," & _
                                                    "'" & MySqlHelper.EscapeString(cmbTimeDepartFilter.Text) & "','Max'," &
                                                    "'" & GetMaxBoat("Max") & "','" & MySqlHelper.EscapeString(txtJumlahPenumpangBooking.Text) & "')"
            EksekusiQuery(sSql)
        End If


    End Sub

    ''' <summary>
    ''' Exports GridData to Excel. The format is chosen from the last character of the chosen file
    ''' name, not from the selected filter.
    ''' </summary>
    Private Sub SimpleButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton6.Click
        Dim saveDialog As New SaveFileDialog

        saveDialog.Filter = "Excell Workbook (*.xlsx)|*.xlsx|Excell Workbook 97-2003 (*.xls)|*.xls"
        saveDialog.FilterIndex = 0
        saveDialog.RestoreDirectory = True

        If saveDialog.ShowDialog() = DialogResult.OK Then
            ' A name ending in "x" (for example report.xlsx) is written as xlsx, and one ending in
            ' "s" (report.xls) is written as xls. Any other ending writes nothing and shows no
            ' message.
            If saveDialog.FileName.Substring(saveDialog.FileName.Length - 1, 1) = "x" Then
                GridData.ExportToXlsx(saveDialog.FileName)
            ElseIf saveDialog.FileName.Substring(saveDialog.FileName.Length - 1, 1) = "s" Then
                GridData.ExportToXls(saveDialog.FileName)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same export flow as SimpleButton6_Click, applied to the check-in grid. It uses the same
    ''' last-character rule to choose between xlsx and xls.
    ''' </summary>
    Private Sub SimpleButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton4.Click
        Dim saveDialog As New SaveFileDialog

        saveDialog.Filter = "Excell Workbook (*.xlsx)|*.xlsx|Excell Workbook 97-2003 (*.xls)|*.xls"
        saveDialog.FilterIndex = 0
        saveDialog.RestoreDirectory = True

        If saveDialog.ShowDialog() = DialogResult.OK Then
            If saveDialog.FileName.Substring(saveDialog.FileName.Length - 1, 1) = "x" Then
                GridDataCheckin.ExportToXlsx(saveDialog.FileName)
            ElseIf saveDialog.FileName.Substring(saveDialog.FileName.Length - 1, 1) = "s" Then
                GridDataCheckin.ExportToXls(saveDialog.FileName)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Sets the cargo form's caption before opening it modally, so this form waits until the cargo
    ''' dialog closes.
    ''' </summary>
    Private Sub SimpleButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton5.Click
        frmCargoOnly.Text = "New Data Cargo"
        frmCargoOnly.ShowDialog()
    End Sub

    ''' <summary>
    ''' The menu item reuses the button handler, so both entry points open the cargo form the same
    ''' way.
    ''' </summary>
    Private Sub CargoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CargoToolStripMenuItem.Click
        SimpleButton5_Click(sender, e)
    End Sub

    Sub IsiGridCargo()

    End Sub

    ''' <summary>
    ''' Styles GridView4 by position and expects eleven columns, from id through server. The id and
    ''' server columns are hidden. Like the cancel grid, it enables the footer, the auto-filter row
    ''' and cell merging. The merge flag is True on every visible column, so equal adjacent values
    ''' in any of them merge.
    ''' </summary>
    Sub SetGridCargo()
        With GridView4
            .Columns(0).Caption = "ID"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).Visible = False
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(1).Caption = "Departure"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(2).Caption = "DateDeparture"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(3).Caption = "Time"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(4).Caption = "Agent"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(5).Caption = "Pengirim"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(6).Caption = "Penerima"
            .Columns(6).OptionsColumn.AllowEdit = False
            .Columns(6).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(7).Caption = "JumlahItem"
            .Columns(7).OptionsColumn.AllowEdit = False
            .Columns(7).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(7).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(7).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(8).Caption = "PaymentType"
            .Columns(8).OptionsColumn.AllowEdit = False
            .Columns(8).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(8).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(8).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(9).Caption = "GrandTotal"
            .Columns(9).OptionsColumn.AllowEdit = False
            .Columns(9).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(9).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(9).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(10).Caption = "Server"
            .Columns(10).OptionsColumn.AllowEdit = False
            .Columns(10).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(10).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(10).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' The server column is hidden, but it stays in the grid's data and can still be read
            ' by index.
            .Columns(10).Visible = False

            ' The column widths are best-fitted first. ColumnAutoWidth then stretches the columns
            ' to fill the view's width.
            .BestFitColumns() 'menyesuaikan kolom grid 
            .OptionsView.ShowFooter = True 'Agar muncul SUM di bawah grid
            .OptionsView.ShowAutoFilterRow = True
            .OptionsView.AllowCellMerge = True 'Agar merge cell bisa aktif
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
            .OptionsView.ColumnAutoWidth = True
            .OptionsView.ShowFooter = True

        End With
    End Sub

End Class
