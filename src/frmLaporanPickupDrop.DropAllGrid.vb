' Loads the drop-off report for one departure date and a chosen set of departure times into a
' grid, exports report grids to Excel, and picks the driver editor for each row. IsiGridDropAll
' builds the SQL, fills objDataSet and binds it to GridDataDropAll, then calls SetGridDropAll,
' which sets up GridView6 columns by position. The SELECT column order and the column indices in
' SetGridDropAll must stay in step. The form-level sSql, objDataSet, objDataAdapter,
' ObjKoneksiMySQL and ResultTimeDrop are shared with the rest of the form.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmLaporanPickupDrop
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Rebuilds the grid from scratch on each call. ResultTimeDrop is pasted into an IN (...) list,
    ''' so it must already be a valid SQL list of times. When it is empty, the list becomes IN
    ''' (NULL), which matches no row and leaves an empty grid.
    ''' </summary>
    Sub IsiGridDropAll()
        objDataSet = New DataSet
        ' The adapter's Fill opens a closed connection itself and closes it again, so the
        ' connection is closed first to start from a known state.
        ObjKoneksiMySQL.Close()

        ' Takes only the first row per ticket (TicketNumber_Count = 1) and joins each ticket to
        ' its hotel by name. It skips empty, 'OT' and 'Include' drop points. Departure is swapped:
        ' 'Sanur' becomes 'Lembongan' and the reverse, and any other value gives NULL. For
        ' example, WNA adults 2, WNI adults 1, WNI children 1, WNA children 1 and babies 0 give "2
        ' Adult + 2 Local + 1 Chd + 0 Inf = 5". Checkin is 'Sudah' when a matching check-in row
        ' exists and NULL otherwise.
        sSql = " select aa.Agent, aa.TicketNumber, aa.DateDeparture, case aa.Departure when 'Sanur' then 'Lembongan' when 'Lembongan' then 'Sanur' End as 'Departure', " & _
            " aa.TimeDeparture, aa.PassangerName," & _
            "handphone, bb.str_lokasi ,aa.DropOffDep, " & _
            " (SELECT CONCAT(numWNA_Adult,' Adult + ', numWNI_Adult + numWNI_Child,' Local + ',numWNA_Child,' Chd + ', NumBaby, ' Inf = ', numWNI_Adult + numWNI_Child + numWNA_Adult + numWNA_Child + NumBaby) AS 'Pax' FROM sysoffice_checkin cc where cc.TicketNumber_Count=1 and aa.TicketNumber = cc.TicketNumber) as jumlah, aa.DriverDropOffDep, HargaPickupDepart, Agent, TicketNumber, aa.TipeTrip,  (select ifnull(remark,'-') from sysoffice_remark_driver_drop xy where xy.TicketNumber = aa.TicketNumber) as 'Remark',  (SELECT IFNULL('Sudah', '-') " & _
        " FROM sysoffice_checkin zz  WHERE  zz.TicketNumber = aa.TicketNumber And zz.TicketNumber_Count = 1 ) as 'Checkin' , (select nominal from sysoffice_driver_nominal xx where xx.tiket_nomer = aa.TicketNumber and xx.statusnya='DROP') as 'Nominal' from sysoffice_checkin aa, sysoffice_hotels bb where DropOffDep !=''" & _
            " and aa.DropOffDep !='OT' " & _
            " and aa.DropOffDep = bb.str_nama_hotel and aa.TicketNumber_Count =1 and aa.TimeDeparture in (" & If(ResultTimeDrop = "", "NULL", ResultTimeDrop) & ") and  aa.DateDeparture =@DateDepart and aa.DropOffDep not in ('Include','OT') order by bb.str_lokasi"

        ' With prebooking on, the check-in query is rebuilt without its ORDER BY. A single ORDER
        ' BY then goes at the very end and sorts the combined UNION ALL result.
        If ckPrebooking.Checked = True Then
            sSql = ""
            sSql = " select aa.Agent, aa.TicketNumber, aa.DateDeparture, case aa.Departure when 'Sanur' then 'Lembongan' when 'Lembongan' then 'Sanur' End as 'Departure', " & _
            " aa.TimeDeparture, aa.PassangerName," & _
            "handphone, bb.str_lokasi ,aa.DropOffDep, " & _
            " (SELECT CONCAT(numWNA_Adult,' Adult + ', numWNI_Adult + numWNI_Child,' Local + ',numWNA_Child,' Chd + ', NumBaby, ' Inf = ', numWNI_Adult + numWNI_Child + numWNA_Adult + numWNA_Child + NumBaby) AS 'Pax' FROM sysoffice_checkin cc where cc.TicketNumber_Count=1 and aa.TicketNumber = cc.TicketNumber) as jumlah, aa.DriverDropOffDep, HargaPickupDepart, Agent, TicketNumber, aa.TipeTrip,  (select ifnull(remark,'-') from sysoffice_remark_driver_drop xy where xy.TicketNumber = aa.TicketNumber) as 'Remark',  (SELECT IFNULL('Sudah', '-') " & _
        " FROM sysoffice_checkin zz  WHERE  zz.TicketNumber = aa.TicketNumber And zz.TicketNumber_Count = 1 ) as 'Checkin' , (select nominal from sysoffice_driver_nominal xx where xx.tiket_nomer = aa.TicketNumber and xx.statusnya='DROP') as 'Nominal' from sysoffice_checkin aa, sysoffice_hotels bb where DropOffDep !=''" & _
            " and aa.DropOffDep !='OT' " & _
            " and aa.DropOffDep = bb.str_nama_hotel and aa.TicketNumber_Count =1 and aa.TimeDeparture in (" & If(ResultTimeDrop = "", "NULL", ResultTimeDrop) & ") and  aa.DateDeparture =@DateDepart and aa.DropOffDep not in ('Include','OT') "

            ' The prebooking branch must return the same 18 columns in the same order. It puts 0
            ' in the HargaPickupDepart position and 'BELUM CHECK-IN' in the Checkin position.
            ' Result column names come from the first SELECT. Its pax subquery uses LIMIT 1, so a
            ' duplicated prebooking row cannot make the subquery fail.
            sSql = sSql + "UNION ALL " & _
            "select aa.Agent,aa.TicketNumber,aa.DateDeparture, case aa.Departure when 'Sanur' then 'Lembongan' when 'Lembongan' then 'Sanur' End as 'Departure', aa.TimeDeparture,aa.PassangerName,handphone,bb.str_lokasi,aa.DropOffDep, " & _
            "  (SELECT CONCAT(numWNA_Adult,' Adult + ', numWNI_Adult + numWNI_Child,' Local + ',numWNA_Child,' Chd + ', NumBaby, ' Inf = ', numWNI_Adult + numWNI_Child + numWNA_Adult + numWNA_Child + NumBaby) AS 'Pax' FROM sysoffice_prebooking cc where cc.TicketNumber_Count=1 and  aa.TicketNumber = cc.TicketNumber limit 1) as jumlah, aa.DriverDropOffDep, " & _
            "0, Agent ,  " & _
            "TicketNumber, aa.TipeTrip,  (select ifnull(remark,'-') from sysoffice_remark_driver_drop xy where xy.TicketNumber = aa.TicketNumber) as 'Remark','BELUM CHECK-IN' as 'status', (select nominal from sysoffice_driver_nominal xx where xx.tiket_nomer = aa.TicketNumber and xx.statusnya='DROP') as 'Nominal' " & _
            "from sysoffice_prebooking aa, sysoffice_hotels bb where DropOffDep !='' " & _
            "  and DropOffDep !='OT' and aa.DropOffDep = bb.str_nama_hotel and aa.TicketNumber_Count =1 and aa.DateDeparture=@DateDepart and aa.TimeDeparture in (" & If(ResultTimeDrop = "", "NULL", ResultTimeDrop) & ")" & _
            "  order by str_lokasi"
        End If
        ' The adapter is kept in the form-level objDataAdapter and bound to the shared connection.
        objDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        ' The date is passed as a parameter taken from the date editor's text, while the time list
        ' is concatenated into the SQL.
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@DateDepart", dtDateDepartFilter.Text)
        ' Each call creates a new DataSet, so "Data" is its only table and Tables(0) below refers
        ' to it.
        objDataAdapter.Fill(objDataSet, "Data")

        GridDataDropAll.DataSource = objDataSet.Tables(0)

        ObjKoneksiMySQL.Close()

        ' Must run after binding, because the grid columns it indexes only exist once the data
        ' source is set.
        SetGridDropAll()
    End Sub

    ''' <summary>
    ''' Columns are addressed by index 0 to 17, matching the SELECT order. Agent and TicketNumber
    ''' appear twice: indices 0 and 1 are hidden, and 12 and 13 are the visible copies.
    ''' </summary>
    Sub SetGridDropAll()
        With GridView6
            .Columns(0).Caption = "Agent"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = 3
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(0).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(0).Visible = False

            .Columns(1).Caption = "Ticket Number"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = 3
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(1).AppearanceCell.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(1).Visible = False

            .Columns(2).Caption = "Date Depart"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = 3
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DefaultBoolean.True

            ' Index 3 holds the swapped Departure value, shown here under the caption "Drop
            ' Location".
            .Columns(3).Caption = "Drop Location"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = 3
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DefaultBoolean.True
            ' This grid sort on column 3 decides the row order on screen, taking over from the SQL
            ' ORDER BY on str_lokasi.
            .Columns(3).SortOrder = DevExpress.Data.ColumnSortOrder.Ascending

            .Columns(4).Caption = "Time"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = 3
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DefaultBoolean.True

            .Columns(5).Caption = "Passanger Name"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = 3
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = DefaultBoolean.True

            .Columns(6).Caption = "Handphone"
            .Columns(6).OptionsColumn.AllowEdit = False
            .Columns(6).OptionsFilter.AutoFilterCondition = 3
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(6).OptionsColumn.AllowMerge = DefaultBoolean.True
            .Columns(6).Visible = False

            .Columns(7).Caption = "Drop Location / Area"
            .Columns(7).OptionsColumn.AllowEdit = False
            .Columns(7).OptionsFilter.AutoFilterCondition = 3
            .Columns(7).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(7).OptionsColumn.AllowMerge = DefaultBoolean.True

            .Columns(8).Caption = "Hotel / Villa"
            .Columns(8).OptionsColumn.AllowEdit = False
            .Columns(8).OptionsFilter.AutoFilterCondition = 3
            .Columns(8).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(8).OptionsColumn.AllowMerge = DefaultBoolean.False

            ' A ready-made text string from the pax subquery, so it is not summed.
            .Columns(9).Caption = "Pax"
            .Columns(9).OptionsColumn.AllowEdit = False
            .Columns(9).OptionsFilter.AutoFilterCondition = 3
            .Columns(9).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(9).OptionsColumn.AllowMerge = DefaultBoolean.False

            ' The only editable data column besides Remark, Status and Nominal. Its editor is
            ' chosen per row in GridView6_CustomRowCellEdit.
            .Columns(10).Caption = "Driver Drop-Off"
            .Columns(10).OptionsColumn.AllowEdit = True
            .Columns(10).OptionsFilter.AutoFilterCondition = 3
            .Columns(10).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(10).OptionsColumn.AllowMerge = DefaultBoolean.False

            ' Index 11 is HargaPickupDepart, which is always 0 for prebooking rows.
            .Columns(11).Caption = "Extra"
            .Columns(11).OptionsColumn.AllowEdit = False
            .Columns(11).OptionsFilter.AutoFilterCondition = 3
            .Columns(11).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(11).OptionsColumn.AllowMerge = DefaultBoolean.True

            ' With the "#,##" pattern, 150000 shows as "150,000", and 0 shows as an empty cell,
            ' because # prints no digit for zero.
            .Columns(11).DisplayFormat.FormatString = "#,##"
            .Columns(11).DisplayFormat.FormatType = FormatType.Custom
            ' This later assignment replaces the True set above, so the column does not merge.
            .Columns(11).OptionsColumn.AllowMerge = DefaultBoolean.False

            ' The footer sums the column and shows it in the "Rp. {0:n2}" style, for example
            ' 150000 shows as "Rp. 150,000.00".
            .Columns(11).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(11).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(12).Caption = "Agent"
            .Columns(12).OptionsColumn.AllowEdit = False
            .Columns(12).OptionsFilter.AutoFilterCondition = 3
            .Columns(12).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(12).OptionsColumn.AllowMerge = DefaultBoolean.True

            .Columns(13).Caption = "Ticket Number"
            .Columns(13).OptionsColumn.AllowEdit = False
            .Columns(13).OptionsFilter.AutoFilterCondition = 3
            .Columns(13).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(13).AppearanceCell.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(13).OptionsColumn.AllowMerge = DefaultBoolean.False

            .Columns(14).Caption = "Tipe Trip"
            .Columns(14).OptionsColumn.AllowEdit = False
            .Columns(14).OptionsFilter.AutoFilterCondition = 3
            .Columns(14).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(14).AppearanceCell.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(14).OptionsColumn.AllowMerge = DefaultBoolean.False

            ' MinWidth keeps BestFitColumns from shrinking the remark column below 150 pixels.
            .Columns(15).Caption = "Remark"
            .Columns(15).OptionsColumn.AllowEdit = True
            .Columns(15).OptionsFilter.AutoFilterCondition = 3
            .Columns(15).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Default
            .Columns(15).AppearanceCell.TextOptions.HAlignment = HorzAlignment.Default
            .Columns(15).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(15).MinWidth = 150

            ' Shows 'Sudah' for checked-in tickets, 'BELUM CHECK-IN' for prebooking rows, and is
            ' empty when the subquery finds nothing.
            .Columns(16).Caption = "Status Checkin"
            .Columns(16).OptionsColumn.AllowEdit = True
            .Columns(16).OptionsFilter.AutoFilterCondition = 3
            .Columns(16).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Default
            .Columns(16).AppearanceCell.TextOptions.HAlignment = HorzAlignment.Default
            .Columns(16).OptionsColumn.AllowMerge = DefaultBoolean.False

            ' Comes from sysoffice_driver_nominal rows marked 'DROP'. The cell is empty when a
            ' ticket has no such row.
            .Columns(17).Caption = "Nominal"
            .Columns(17).OptionsColumn.AllowEdit = True
            .Columns(17).OptionsFilter.AutoFilterCondition = 3
            .Columns(17).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Default
            .Columns(17).AppearanceCell.TextOptions.HAlignment = HorzAlignment.Default
            .Columns(17).OptionsColumn.AllowMerge = DefaultBoolean.False

            .Columns(17).DisplayFormat.FormatString = "#,##"
            .Columns(17).DisplayFormat.FormatType = FormatType.Custom
            .Columns(17).OptionsColumn.AllowMerge = DefaultBoolean.False

            .Columns(17).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(17).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Best fit runs after all captions and formats are set, so widths match the final
            ' display text.
            .BestFitColumns()
            .OptionsView.ShowAutoFilterRow = True
            ' Only columns with AllowMerge True merge, and only where neighbouring rows hold equal
            ' values.
            .OptionsView.AllowCellMerge = True

            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
            ' Turning off auto width keeps the best-fit widths and lets the grid scroll sideways
            ' instead of squeezing columns.
            .OptionsView.ColumnAutoWidth = False
        End With
        ' Called last, once every column already exists.
        RepoNominalDrop()
    End Sub

    ''' <summary>
    ''' Exports GridDataPickupAll. The format is chosen by the last character of the file name.
    ''' </summary>
    Private Sub SimpleButton13_Click(sender As Object, e As EventArgs) Handles SimpleButton13.Click
        Dim Save As New SaveFileDialog

        'Filter berdasarkan ekstensi
        Save.Filter = "Excell Workbook (*.xlsx)|*.xlsx|Excell Workbook 97-2003 (*.xls)|*.xls"
        Save.FilterIndex = 0
        Save.RestoreDirectory = True

        'Jika adalah OK maka eksekusi
        If Save.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

            'Mengecek apakah tipe ekstensi xlsx dipilih
            If Save.FileName.Substring(Save.FileName.Length - 1, 1) = "x" Then

                GridDataPickupAll.ExportToXlsx(Save.FileName)

                'Jika xls dipilih
            ElseIf Save.FileName.Substring(Save.FileName.Length - 1, 1) = "s" Then

                GridDataPickupAll.ExportToXls(Save.FileName)

            End If

        End If
    End Sub

    ''' <summary>
    ''' Same flow as the pickup export, but it writes GridDataDropAll.
    ''' </summary>
    Private Sub btnExcelDrop_Click(sender As Object, e As EventArgs) Handles btnExcelDrop.Click
        Dim Save As New SaveFileDialog

        'Filter berdasarkan ekstensi
        Save.Filter = "Excell Workbook (*.xlsx)|*.xlsx|Excell Workbook 97-2003 (*.xls)|*.xls"
        Save.FilterIndex = 0
        Save.RestoreDirectory = True

        'Jika adalah OK maka eksekusi
        If Save.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

            'Mengecek apakah tipe ekstensi xlsx dipilih
            If Save.FileName.Substring(Save.FileName.Length - 1, 1) = "x" Then

                GridDataDropAll.ExportToXlsx(Save.FileName)

                'Jika xls dipilih
            ElseIf Save.FileName.Substring(Save.FileName.Length - 1, 1) = "s" Then

                GridDataDropAll.ExportToXls(Save.FileName)

            End If

        End If
    End Sub

    ''' <summary>
    ''' Swaps in a different driver editor for the DriverPinPointDep cell depending on column 3 of
    ''' that row. The Contains check is case-sensitive, so "sanur" would not match. A DBNull cell
    ''' turns into an empty string and gets the Lembongan editor.
    ''' </summary>
    Private Sub GridView5_CustomRowCellEdit(sender As Object, e As CustomRowCellEditEventArgs) Handles GridView5.CustomRowCellEdit
        On Error Resume Next

        If e.Column.FieldName = "DriverPinPointDep" Then
            Dim View = TryCast(sender, GridView)
            Dim CheckJenis As String

            CheckJenis = View.GetRowCellValue(e.RowHandle, View.Columns(3)).ToString
            If CheckJenis.Contains("Sanur") = True Then
                e.RepositoryItem = DescDriverSanur
            Else
                e.RepositoryItem = DescDriverLembongan
            End If
        End If
    End Sub

    ''' <summary>
    ''' In this grid, column 3 is the swapped Departure. So a ticket departing from Lembongan shows
    ''' "Sanur" and gets DescDriverSanur for its drop-off driver. Any error in the handler is
    ''' skipped, and the cell keeps its default editor.
    ''' </summary>
    Private Sub GridView6_CustomRowCellEdit(sender As Object, e As CustomRowCellEditEventArgs) Handles GridView6.CustomRowCellEdit
        On Error Resume Next

        If e.Column.FieldName = "DriverDropOffDep" Then
            Dim View = TryCast(sender, GridView)
            Dim CheckJenis As String

            CheckJenis = View.GetRowCellValue(e.RowHandle, View.Columns(3)).ToString
            If CheckJenis.Contains("Sanur") = True Then
                e.RepositoryItem = DescDriverSanur
            Else
                e.RepositoryItem = DescDriverLembongan
            End If
        End If
    End Sub

End Class
