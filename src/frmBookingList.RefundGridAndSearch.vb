' Loads refund rows and open-departure bookings from MySQL into DevExpress grids, sets up their
' columns, colours booking cells and starts keyword searches. IsiGridRefund fills GridRefund and
' then calls SetGridRefund to set up GridView7. IsiGridTransaksiOpen fills GridTransaksiOpen and
' then calls SetGrid. Both fill methods reuse the form-level sSql, objDataSet, objDataAdapter and
' ObjKoneksiMySQL, and each call replaces the dataset. Pressing Enter in the keyword box stores
' its text in KodePencarian and calls IsiGrid2021. The same KodePencarian value also filters
' IsiGridTransaksiOpen while it is non-empty.
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmBookingList
    Inherits DevExpress.XtraEditors.XtraForm

    Sub IsiGridRefund()
        objDataSet = New DataSet
        ' The connection is closed before Fill so the adapter opens it itself. When a connection
        ' starts closed, Fill opens it and closes it again afterwards.
        ObjKoneksiMySQL.Close()
        ' Only REFUND rows whose TicketNumber_Count is 1 are read, ordered by id_prebooking.
        ' SetGridRefund sets up the columns by position, so changing the order of this select list
        ' would put captions and formats on the wrong columns.
        sSql = "select id_prebooking, TicketNumber, DateDeparture,TimeDeparture, nominal_refund, Agent, ServerID from sysoffice_checkin where TicketNumber_Count=1 and remark='REFUND' order by 1 asc"
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.Fill(objDataSet, "Data")
        ' A new DataSet is made on each call, so Tables(0) holds only the "Data" table just filled
        ' and no rows from earlier loads.
        GridRefund.DataSource = (objDataSet.Tables(0))
        ObjKoneksiMySQL.Close()
        ' This call must come after the binding, because the grid columns it changes only exist
        ' once the data source has been bound.
        SetGridRefund()
    End Sub

    Sub SetGridRefund()
        ' The column indexes follow the refund select list: 0 id_prebooking, 1 TicketNumber, 2
        ' DateDeparture, 3 TimeDeparture, 4 nominal_refund, 5 Agent, 6 ServerID.
        With GridView7
            .Columns(0).Caption = "ID"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            ' The ID column is hidden but stays in the bound table.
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

            .Columns(3).Caption = "Time"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(4).Caption = "Nominal Refund (Rp.)"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' The custom format "#,##" groups thousands, so 1500000 shows as 1,500,000. A value of
            ' 0 shows as an empty cell.
            .Columns(4).DisplayFormat.FormatString = "#,##"
            .Columns(4).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            ' This setting comes after the AllowMerge True a few lines up, so the last one wins
            ' and equal refund amounts are never merged.
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            ' The footer shows the sum of all nominal_refund values, with two decimals in the
            ' current culture's number format. For example, 1500000 and 250000 give "Rp.
            ' 1,750,000.00".
            .Columns(4).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(4).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(5).Caption = "Agent"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(6).Caption = "Server"
            .Columns(6).OptionsColumn.AllowEdit = False
            .Columns(6).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .BestFitColumns()
            .OptionsView.ShowFooter = True
            .OptionsView.ShowAutoFilterRow = True
            ' Merging applies only to columns with AllowMerge True, so neighbouring equal ticket
            ' numbers, dates, times, agents and servers merge, while amounts do not.
            .OptionsView.AllowCellMerge = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
            .OptionsView.ColumnAutoWidth = True
            .OptionsView.ShowFooter = True
        End With
    End Sub

    Private Sub GridView2_RowCellStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles GridView2.RowCellStyle
        ' The sender is assigned to a GridView by implicit conversion.
        Dim View As GridView = sender

        ' The values are read by column position (5, 29, 36), but the checks below select cells by
        ' field name. Colouring is only right while those positions hold TicketNumber, remark and
        ' PaymentType in GridView2. Display text is read, so the checks see the formatted values.
        Dim NomorTiket As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns(5))
        Dim subclass As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns(29))
        Dim TipeBayar As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns(36))

        If e.Column.FieldName = "TicketNumber" Then
            ' Only ticket numbers of 10 characters or more are coloured, by their last character.
            ' R gives yellow, A gives magenta and 9 gives cyan. For example, a number ending in
            ' "R" turns yellow. BackColor2 is a light grey second colour.
            If Len(NomorTiket) >= 10 Then
                If Microsoft.VisualBasic.Right(NomorTiket, 1) = "R" Then
                    e.Appearance.BackColor = Color.Yellow
                    e.Appearance.BackColor2 = Color.FromArgb(230, 229, 229)
                ElseIf Microsoft.VisualBasic.Right(NomorTiket, 1) = "A" Then
                    e.Appearance.BackColor = Color.FromArgb(255, 51, 255)
                    e.Appearance.BackColor2 = Color.FromArgb(230, 229, 229)
                ElseIf Microsoft.VisualBasic.Right(NomorTiket, 1) = "9" Then
                    e.Appearance.BackColor = Color.FromArgb(51, 255, 255)
                    e.Appearance.BackColor2 = Color.FromArgb(230, 229, 229)
                End If
            End If
        End If

        ' Only the remark cell turns red, and only when column 29 reads exactly "CANCEL".
        If e.Column.FieldName = "remark" Then
            If subclass = "CANCEL" Then
                e.Appearance.BackColor = Color.Red
                e.Appearance.BackColor2 = Color.FromArgb(230, 229, 229)
            End If
        End If

        ' Only the exact texts "Account", "Cash" and "Card (CC)" get a colour. Any other payment
        ' type keeps the default look.
        If e.Column.FieldName = "PaymentType" Then
            If TipeBayar = "Account" Then
                e.Appearance.BackColor = Color.Red
                e.Appearance.BackColor2 = Color.FromArgb(230, 229, 229)
            ElseIf TipeBayar = "Cash" Then
                e.Appearance.BackColor = Color.Yellow
                e.Appearance.BackColor2 = Color.FromArgb(230, 229, 229)
            ElseIf TipeBayar = "Card (CC)" Then
                e.Appearance.BackColor = Color.DarkOrchid
                e.Appearance.BackColor2 = Color.FromArgb(230, 229, 229)
            End If
        End If

    End Sub

    Private Sub CariToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CariToolStripMenuItem.Click
        ' The search form opens as a modal dialog, so this handler waits until it is closed.
        frmSearching.ShowDialog()
    End Sub

    Private Sub txtKataKunci_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtKataKunci.KeyDown
        ' Only the Enter key runs a search. KodePencarian keeps its value after this, so later
        ' IsiGridTransaksiOpen loads are filtered too until it is cleared.
        If e.KeyCode = Keys.Enter Then
            KodePencarian = txtKataKunci.Text
            IsiGrid2021()
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
    End Sub

    Sub IsiGridTransaksiOpen()
        objDataSet = New DataSet
        ObjKoneksiMySQL.Close()
        ' SisaBayar is TotalHargaTIket when downpayment is 0, GrandTotal minus downpayment when
        ' TotalHargaTIket is 0, and NULL when both are non-zero. StatusPayment branches are tried
        ' in order and the first match wins, so a fully paid Account booking reads Lunas, not
        ' Piutang. With GrandTotal 500000, TotalHargaTIket 500000 and downpayment 0 gives Lunas,
        ' and 600000 gives Fee. A Cash downpayment of 200000 with TotalHargaTIket 0 gives Piutang.
        ' Rows matching no branch get NULL.
        sSql = "select id_prebooking, BookingDate, Departure, DateDeparture, TimeDeparture,TicketNumber, PassangerName,  " _
        & " numWNA_Adult, numWNA_Child, numWNI_Adult, numWNI_Child, numFOC, numGuide, NumBaby, (select ifnull(sum(qtyCargo),0) as 'cargo' from sysoffice_cargoonly_detail aa where aa.TicketNumber=view_prebooking.TicketNumber) as 'cargo'," _
        & " Nationality, TipeTrip,Agent,BookedBy,  handphone, PinPointPickupDep, DropOffDep, TotalHargaExtra,downpayment, " _
        & " case when downpayment =0 then TotalHargaTIket when TotalHargaTIket =0 then (GrandTotal - downpayment) end as 'SisaBayar', remark, ServerID, " _
        & " case when downpayment = GrandTotal and TotalHargaTIket=0 then 'Lunas' when TotalHargaTIket = GrandTotal and downpayment=0 then 'Lunas'" _
        & " when downpayment > GrandTotal and TotalHargaTIket=0 then 'Fee' when TotalHargaTIket > GrandTotal and downpayment=0 then 'Fee' when PaymentType='Account' Then 'Piutang'" _
        & " when (PaymentType='Cash' and downpayment < GrandTotal) then 'Piutang' when (PaymentType='Cash' and TotalHargaTIket < GrandTotal) then 'Piutang' end as 'StatusPayment'" _
        & " from view_prebooking " _
        & " where remark<>'CANCEL' " _
        & " and TimeDeparture='Open'"

        ' The adapter is first built on the unfiltered query. It is replaced below when a keyword
        ' is set.
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        ' In Visual Basic, Nothing compares equal to "", so an unset keyword also skips the
        ' filter.
        If KodePencarian <> "" Then
            ' This query repeats the unfiltered one and adds a substring match on TicketNumber,
            ' Agent or PassangerName. For example, keyword "BL" matches "XBLY" in any of those
            ' columns. The cargo column sums qtyCargo over all cargo detail rows with the same
            ' ticket number, or 0 when there are none. Any change to the column list must be made
            ' in both queries so SetGrid sees the same columns.
            sSql = "select id_prebooking, BookingDate, Departure, DateDeparture, TimeDeparture,TicketNumber, PassangerName,  " _
                   & " numWNA_Adult, numWNA_Child, numWNI_Adult, numWNI_Child, numFOC, numGuide, NumBaby, (select ifnull(sum(qtyCargo),0) as 'cargo' from sysoffice_cargoonly_detail aa where aa.TicketNumber=view_prebooking.TicketNumber) as 'cargo', Nationality, TipeTrip,Agent,BookedBy,  handphone, PinPointPickupDep, DropOffDep, TotalHargaExtra, downpayment, " _
                   & " case when downpayment =0 then TotalHargaTIket when TotalHargaTIket =0 then (GrandTotal - downpayment) end as 'SisaBayar', remark, ServerID, " _
                   & " case when downpayment = GrandTotal and TotalHargaTIket=0 then 'Lunas' when TotalHargaTIket = GrandTotal and downpayment=0 then 'Lunas'" _
                   & " when downpayment > GrandTotal and TotalHargaTIket=0 then 'Fee' when TotalHargaTIket > GrandTotal and downpayment=0 then 'Fee' when PaymentType='Account' Then 'Piutang'" _
                   & " when (PaymentType='Cash' and downpayment < GrandTotal) then 'Piutang' when (PaymentType='Cash' and TotalHargaTIket < GrandTotal) then 'Piutang' end as 'StatusPayment' " _
                   & " from view_prebooking " _
                   & " where remark<>'CANCEL' " _
                   & " and (TicketNumber like CONCAT('%', @kode, '%') or Agent like CONCAT('%', @kode, '%') or PassangerName like CONCAT('%', @kode, '%')) " _
                   & " and TimeDeparture='Open'"
            objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
            ' The keyword is passed as the @kode parameter and joined with % inside MySQL, so its
            ' text is never written into the SQL string.
            objDataAdapter.SelectCommand.Parameters.AddWithValue("@kode", KodePencarian)
        End If
        objDataAdapter.Fill(objDataSet, "Data")
        GridTransaksiOpen.DataSource = (objDataSet.Tables(0))
        ObjKoneksiMySQL.Close()
        ' SetGrid runs after the binding, the same order IsiGridRefund uses with SetGridRefund.
        SetGrid()

    End Sub

End Class
