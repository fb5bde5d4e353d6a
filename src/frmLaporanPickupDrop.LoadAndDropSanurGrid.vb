' Serves a pickup and drop-off report form: driver names are read into combo-box editors for grid
' columns, drop-off bookings are queried into a grid whose columns are then set up by position,
' chosen pickup and drop times become quoted SQL lists, and edited driver and remark cells are
' written back row by row. Every method shares the one ObjKoneksiMySQL connection, closing it when
' done so the next method can open it again. The query text, data set and adapter live in the
' shared sSql, objDataSet and objDataAdapter fields. IsiGridDropSanur must bind its data before
' SetGridDrop runs, and SetGridDrop ends by calling AturRepoDrop.
Imports MySql.Data.MySqlClient

Partial Public Class frmLaporanPickupDrop
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Builds a combo-box editor listing only drivers whose base is 'Lembongan', registers it with
    ''' the DridDataPickupLembongan grid control and makes it the editor of column 10 in GridView3.
    ''' </summary>
    Sub AturRepoPickupLembongan()
        Dim itemCmbPickupLembongan As New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Try
            Dim myCommand As New MySqlCommand("Select nama_driver from sysoffice_driver where base='Lembongan'", ObjKoneksiMySQL)
            ' The connection is shared, so it must be closed on entry; opening a MySqlConnection
            ' that is already open throws, and the Catch would then show that error.
            ObjKoneksiMySQL.Open()
            Dim myReader As MySqlDataReader
            myReader = myCommand.ExecuteReader
            Do While myReader.Read
                itemCmbPickupLembongan.Items.Add(myReader(0))
            Loop
            myReader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing in Finally leaves the shared connection closed even after a failure, which
            ' the next method that opens it relies on.
            ObjKoneksiMySQL.Close()
        End Try
        ' The editor is attached even when the query failed, in which case its drop-down list is
        ' simply empty.
        DridDataPickupLembongan.RepositoryItems.Add(itemCmbPickupLembongan)
        ' Use the repository item.
        GridView3.Columns(10).ColumnEdit = itemCmbPickupLembongan
    End Sub

    ''' <summary>
    ''' Prepares the filters when the form opens: it fills the driver repository, sets the departure
    ''' date editor to today in yyyy-MM-dd form, and fills both time pickers from the trip table.
    ''' </summary>
    Private Sub frmLaporanPickupDrop_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        IsiRepositoryDriver()

        ' Display, edit and mask formats all use yyyy-MM-dd, so the editor's Text has the same
        ' form that IsiGridDropSanur passes as @DateDeparture.
        Me.dtDateDepartFilter.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        Me.dtDateDepartFilter.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime

        Me.dtDateDepartFilter.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        Me.dtDateDepartFilter.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtDateDepartFilter.Properties.Mask.EditMask = "yyyy-MM-dd"
        Me.dtDateDepartFilter.Text = Format(Now, "yyyy-MM-dd")

        ' The pickup and drop time lists get the same entries, because both are filled from every
        ' str_time in sysoffice_trip.
        IsiCheckedCombobox(cmbTimePickup, "select str_time from sysoffice_trip")
        IsiCheckedCombobox(cmbTimeDrop, "select str_time from sysoffice_trip")

        SaveLog(xKodeLogin, "Load Form laporan Pickup / Drop")
    End Sub

    ''' <summary>
    ''' Turning on ckPrebooking disables the date and time filters, because the prebooking query in
    ''' IsiGridDropSanur binds neither of them.
    ''' </summary>
    Private Sub CKAll_CheckedChanged(sender As System.Object, e As System.EventArgs)
        If ckPrebooking.Checked Then
            dtDateDepartFilter.Enabled = False
            cmbTimeDepartFilter.Enabled = False
        Else
            dtDateDepartFilter.Enabled = True
            cmbTimeDepartFilter.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Converts the checked pickup and drop times into SQL IN-list text in the shared Result and
    ''' ResultTimeDrop fields, then reloads both "All" grids. It stops before loading if either list
    ''' is empty.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton3.Click
        Dim sText As String = Me.cmbTimePickup.Text
        Dim aryText() As String

        Result = ""
        ' Example: the text "08:30, 12:30" splits into "08:30" and " 12:30". Each item is trimmed,
        ' escaped and quoted, which gives "'08:30','12:30',".
        aryText = sText.Split(",".ToCharArray, StringSplitOptions.RemoveEmptyEntries)
        For intLoop As Integer = 0 To aryText.Length - 1
            Result = Result & "'" & MySqlHelper.EscapeString(Trim(aryText(intLoop))) & "',"
        Next
        ' Removes the trailing comma left by the loop, so "'08:30','12:30'," becomes
        ' "'08:30','12:30'". With nothing checked the split yields no items and the string stays
        ' "".
        Result = Result.TrimEnd(",")

        Dim sTextDrop As String = Me.cmbTimeDrop.Text
        Dim aryTextDrop() As String

        ResultTimeDrop = ""
        aryTextDrop = sTextDrop.Split(",".ToCharArray, StringSplitOptions.RemoveEmptyEntries)
        For intLoop As Integer = 0 To aryTextDrop.Length - 1
            ResultTimeDrop = ResultTimeDrop & "'" & MySqlHelper.EscapeString(Trim(aryTextDrop(intLoop))) & "',"
        Next
        ResultTimeDrop = ResultTimeDrop.TrimEnd(",")

        ' Both lists must be non-empty, since an empty IN list would be invalid SQL if used. Or
        ' evaluates both sides, which is harmless here.
        If Result = "" Or ResultTimeDrop = "" Then
            Peringatan("Silahkan pilih salah satu jam")
            Exit Sub
        End If

        ' The two fields are filled before either grid loader runs.
        IsiGridPickupAll()
        IsiGridDropAll()

    End Sub

    ''' <summary>
    ''' Loads drop-off bookings into GridDataDrop. Both queries keep only first-count checkin rows
    ''' (TicketNumber_Count = 1) whose DropOffDep is non-empty, is not 'OT' and matches a hotel
    ''' name, and whose departure time is 08:30, 12:30 or 16:00. Both return the same 16 columns in
    ''' the order SetGridDrop expects.
    ''' </summary>
    Sub IsiGridDropSanur()
        objDataSet = New DataSet
        ' The connection is closed first because a data adapter opens a closed connection for Fill
        ' and closes it again afterwards, leaving the shared connection closed.
        ObjKoneksiMySQL.Close()

        ' Prebooking mode ignores the date and time filters, and jumlah here is the number of
        ' checkin rows for the ticket.
        If ckPrebooking.Checked Then
            sSql = " select aa.Agent, aa.TicketNumber, aa.DateDeparture, aa.TimeDeparture, aa.PassangerName,handphone, bb.str_lokasi ,aa.DropOffDep, " & _
                    " (select count(*) from sysoffice_checkin cc where aa.TicketNumber = cc.TicketNumber) as jumlah, aa.DriverDropOffDep, HargaPickupDepart, Agent, " & _
                    "TicketNumber, aa.TipeTrip, " & _
                    " (select ifnull(remark,'-') from sysoffice_remark_driver_drop xy where xy.TicketNumber = aa.TicketNumber) as 'Remark', " & _
                    " (SELECT IFNULL('Sudah', '-') " & _
                    " FROM sysoffice_checkin zz " & _
                    " WHERE  zz.TicketNumber = aa.TicketNumber And zz.TicketNumber_Count = 1 ) as 'Checkin' " & _
                    " from sysoffice_checkin aa, sysoffice_hotels bb where DropOffDep !='' and aa.DropOffDep !='OT' " & _
                    " and aa.DropOffDep = bb.str_nama_hotel and aa.TicketNumber_Count =1   and aa.TimeDeparture in ('08:30','12:30','16:00')"
        Else
            ' Normal mode filters by the chosen time and date and excludes 'Include' drop-offs.
            ' Jumlah becomes a pax text: 2 foreign adults, 1 local adult, 1 local child, 1 foreign
            ' child and 0 babies give "2 Adult + 2 Local + 1 Chd + 0 Inf = 5".
            sSql = " select aa.Agent, aa.TicketNumber, aa.DateDeparture, aa.TimeDeparture, aa.PassangerName,handphone, bb.str_lokasi ," & _
                    "aa.DropOffDep, " & _
                    " (SELECT CONCAT(numWNA_Adult,' Adult + ', numWNI_Adult + numWNI_Child,' Local + ',numWNA_Child,' Chd + ', NumBaby, ' Inf = ', numWNI_Adult + numWNI_Child + numWNA_Adult + numWNA_Child + NumBaby) AS 'Pax'" & _
                    " FROM sysoffice_checkin cc where cc.TicketNumber_Count=1 and aa.TicketNumber = cc.TicketNumber) as jumlah, " & _
                    "aa.DriverDropOffDep, HargaPickupDepart, Agent, " & _
                    "TicketNumber, aa.TipeTrip, " & _
                    " (select ifnull(remark,'-') from sysoffice_remark_driver_drop xy where xy.TicketNumber = aa.TicketNumber) as 'Remark', " & _
                    " (SELECT IFNULL('Sudah', '-') " & _
                    " FROM sysoffice_checkin zz " & _
                    " WHERE  zz.TicketNumber = aa.TicketNumber And zz.TicketNumber_Count = 1 ) as 'Checkin' " & _
                    " from sysoffice_checkin aa, sysoffice_hotels bb where DropOffDep !='' and aa.DropOffDep !='OT' " & _
                    " and aa.DropOffDep = bb.str_nama_hotel and aa.TicketNumber_Count =1   and aa.TimeDeparture in ('08:30','12:30','16:00')" & _
                    " and aa.TimeDeparture = @TimeDeparture and  aa.DateDeparture = @DateDeparture and aa.DropOffDep not in ('Include')"
        End If

        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        ' Parameters are added only in normal mode, because only that query text contains
        ' @TimeDeparture and @DateDeparture.
        If Not ckPrebooking.Checked Then
            objDataAdapter.SelectCommand.Parameters.AddWithValue("@TimeDeparture", Me.cmbTimeDepartFilter.Text)
            objDataAdapter.SelectCommand.Parameters.AddWithValue("@DateDeparture", Me.dtDateDepartFilter.Text)
        End If
        objDataAdapter.Fill(objDataSet, "Data")
        ' The grid shows the first table of a freshly created DataSet, so earlier results are
        ' never mixed in.
        GridDataDrop.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()

        ' Column set-up runs after binding, because the grid columns come from the bound table.
        SetGridDrop()
    End Sub

    ''' <summary>
    ''' Sets captions, editing, filtering and merging for the drop grid by column index. Indexes 0
    ''' to 15 follow the select order of IsiGridDropSanur, so any change to that select list must be
    ''' mirrored here.
    ''' </summary>
    Sub SetGridDrop()
        With GridView2
            .Columns(0).Caption = "Agent"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' Agent and TicketNumber are selected twice. The first copies (0 and 1) are hidden,
            ' and the later copies (11 and 12) stay visible.
            .Columns(0).Visible = False

            .Columns(1).Caption = "Ticket Number"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(1).Visible = False

            .Columns(2).Caption = "Date Depart"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(3).Caption = "Time"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(4).Caption = "Passanger Name"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(5).Caption = "Handphone"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(5).Visible = False

            .Columns(6).Caption = "Drop Location / Area"
            .Columns(6).OptionsColumn.AllowEdit = False
            .Columns(6).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(7).Caption = "Hotel / Villa"
            .Columns(7).OptionsColumn.AllowEdit = False
            .Columns(7).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(7).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(7).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(8).Caption = "Pax"
            .Columns(8).OptionsColumn.AllowEdit = False
            .Columns(8).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(8).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(8).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(9).Caption = "Driver Drop-Off"
            ' Driver Drop-Off (index 9) is one of the three editable columns, together with Remark
            ' (14) and Status Checkin (15).
            .Columns(9).OptionsColumn.AllowEdit = True
            .Columns(9).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(9).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(9).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(10).Caption = "Extra"
            .Columns(10).OptionsColumn.AllowEdit = False
            .Columns(10).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(10).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(10).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' HargaPickupDepart is shown as "Extra" using the "#,##" pattern, so 150000 displays
            ' as "150,000" and a value of 0 displays as an empty cell.
            .Columns(10).DisplayFormat.FormatString = "#,##"
            .Columns(10).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            ' This second AllowMerge setting replaces the True set above, so Extra cells are never
            ' merged.
            .Columns(10).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            ' The column footer sums every Extra value and shows it with two decimals after "Rp.
            ' ", for example "Rp. 150,000.00" in a culture that uses commas as group separators.
            .Columns(10).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(10).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(11).Caption = "Agent"
            .Columns(11).OptionsColumn.AllowEdit = False
            .Columns(11).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(11).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(11).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(12).Caption = "Ticket Number"
            .Columns(12).OptionsColumn.AllowEdit = False
            .Columns(12).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(12).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(12).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(12).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(13).Caption = "Tipe Trip"
            .Columns(13).OptionsColumn.AllowEdit = False
            .Columns(13).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(13).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(13).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(13).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(14).Caption = "Remark"
            .Columns(14).OptionsColumn.AllowEdit = True
            .Columns(14).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(14).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
            .Columns(14).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
            .Columns(14).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(14).MinWidth = 150

            .Columns(15).Caption = "Status Checkin"
            .Columns(15).OptionsColumn.AllowEdit = True
            .Columns(15).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(15).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
            .Columns(15).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
            .Columns(15).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            ' Best-fit widths are computed before automatic width is turned off, so the columns
            ' keep their content-based widths and the grid can scroll horizontally.
            .BestFitColumns()
            .OptionsView.ShowAutoFilterRow = True
            .OptionsView.AllowCellMerge = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
            .OptionsView.ColumnAutoWidth = False
        End With

        ' Finally attaches the combo of all drivers, which AturRepoDrop places on GridView6 rather
        ' than on this view.
        AturRepoDrop()
    End Sub

    ''' <summary>
    ''' Saves the pickup drivers and remarks from GridView1. For each row it sets DriverPinPointDep
    ''' in both sysoffice_prebooking and sysoffice_checkin and stores any remark, stepping the
    ''' progress bar once per row. Afterwards it logs the filter used and reloads the Sanur pickup
    ''' grid.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton2.Click
        PgPickupSanur.Minimum = 0
        PgPickupSanur.Maximum = GridView1.RowCount
        PgPickupSanur.Value = 0
        Dim SanurDriverPickup As String = ""
        Dim TicketNumber As String = ""
        Dim Remark As String
        For i As Integer = 0 To GridView1.RowCount - 1
            ' Column indexes are positional: 10 holds the driver, 1 the ticket number and 16 the
            ' remark. Convert.ToString turns a database null driver into an empty string.
            SanurDriverPickup = Convert.ToString(GridView1.GetRowCellValue(i, GridView1.Columns(10)))
            TicketNumber = GridView1.GetRowCellValue(i, GridView1.Columns(1))
            ' A null remark cell is read as an empty string, so it takes the no-remark path below.
            If IsDBNull(GridView1.GetRowCellValue(i, GridView1.Columns(16))) Then
                Remark = ""
            Else
                Remark = GridView1.GetRowCellValue(i, GridView1.Columns(16))
            End If

            ' A remark holding the literal text "Nothing" is also treated as no remark.
            If Remark = "Nothing" Then
                Remark = ""
            End If

            ' Each value is escaped and a null string becomes "", so a missing driver clears
            ' DriverPinPointDep in both tables.
            sSql = "update sysoffice_prebooking set DriverPinPointDep='" & MySqlHelper.EscapeString(If(SanurDriverPickup, "")) & "' where TicketNumber='" & MySqlHelper.EscapeString(If(TicketNumber, "")) & "'"
            EksekusiQuery(sSql)

            sSql = "update sysoffice_checkin set DriverPinPointDep='" & MySqlHelper.EscapeString(If(SanurDriverPickup, "")) & "' where TicketNumber='" & MySqlHelper.EscapeString(If(TicketNumber, "")) & "'"
            EksekusiQuery(sSql)

            ' An empty remark leaves any remark already stored for the ticket unchanged; it is
            ' never cleared here.
            If Remark <> "" Then
                ' CekSudahAdaRemarkDriver decides between insert and update, so each ticket gets
                ' at most one new remark row from this method. The insert passes an empty string
                ' as its first column value.
                If CekSudahAdaRemarkDriver(TicketNumber) = False Then
                    sSql = "insert into sysoffice_remark_driver values ('','" & MySqlHelper.EscapeString(If(TicketNumber, "")) & "','" & MySqlHelper.EscapeString(Remark) & "')"
                    EksekusiQuery(sSql)
                Else
                    sSql = "update sysoffice_remark_driver set remark='" & MySqlHelper.EscapeString(Remark) & "' where TicketNumber='" & MySqlHelper.EscapeString(If(TicketNumber, "")) & "'"
                    EksekusiQuery(sSql)
                End If
            End If

            ' The bar maximum equals RowCount, so after the last row it reads exactly full.
            PgPickupSanur.Value = PgPickupSanur.Value + 1

        Next
        PesanProses("Update driver Pickup sukses")
        SaveLog(xKodeLogin, "Update driver Pickup untuk tanggal : " & Me.dtDateDepartFilter.Text & ", jam : " & Me.cmbTimeDepartFilter.Text)
        ' Reloading shows the values as they are now stored, instead of the edited cells.
        IsiGridPickupSanur()
    End Sub

    ''' <summary>
    ''' Lists every driver, with no base filter, in a combo editor, registers it with
    ''' GridDataDropAll and makes it the editor of column 10 in GridView6. If the query fails the
    ''' message is shown and the editor is still attached, with no items.
    ''' </summary>
    Sub AturRepoDrop()
        Dim cmbItemNamaDriver As New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Try
            Dim myCommand As New MySqlCommand("Select nama_driver from sysoffice_driver", ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            Dim myReader As MySqlDataReader
            myReader = myCommand.ExecuteReader
            Do While myReader.Read
                cmbItemNamaDriver.Items.Add(myReader(0))
            Loop
            myReader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        GridDataDropAll.RepositoryItems.Add(cmbItemNamaDriver)
        ' Use the repository item.
        GridView6.Columns(10).ColumnEdit = cmbItemNamaDriver
    End Sub

    ''' <summary>
    ''' Same pattern as AturRepoPickupLembongan, listing only 'Lembongan' drivers, but the editor is
    ''' registered with DridDataPickupSanur and placed on column 9 of GridView4.
    ''' </summary>
    Sub AturRepoDropLembongan()
        Dim cmbItemDriverLembongan As New DevExpress.XtraEditors.Repository.RepositoryItemComboBox
        Try
            Dim myCommand As New MySqlCommand("Select nama_driver from sysoffice_driver where base='Lembongan'", ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            Dim myReader As MySqlDataReader
            myReader = myCommand.ExecuteReader
            Do While myReader.Read
                cmbItemDriverLembongan.Items.Add(myReader(0))
            Loop
            myReader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        DridDataPickupSanur.RepositoryItems.Add(cmbItemDriverLembongan)
        ' Use the repository item.
        GridView4.Columns(9).ColumnEdit = cmbItemDriverLembongan
    End Sub

End Class
