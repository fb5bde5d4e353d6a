' Loads pre-bookings that have no check-in record into the form's booking grid. IsiGrid2021 builds
' one of two queries over view_prebooking. The first filters by departure date and time and is
' used when CKAll is unchecked. The second is a text search on KodePencarian and replaces the
' first whenever that code is set. Rows flow through the shared objDataSet, objDataAdapter and
' ObjKoneksiMySQL into GridData, and SetGridTransaksiCancel is then called.
Imports MySql.Data.MySqlClient
Partial Public Class frmBookingList
    Inherits DevExpress.XtraEditors.XtraForm

    Public WithEvents CkAutoRefresh As DevExpress.XtraEditors.CheckEdit
    Public WithEvents CkCheckinRefresh As DevExpress.XtraEditors.CheckEdit
    Public WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Public WithEvents btnReviewPembayaran As DevExpress.XtraTab.XtraTabPage

    Public Sub IsiGrid2021()

        ' A fresh DataSet each call keeps rows from the previous load from piling up.
        objDataSet = New DataSet
        ' Leaving the connection closed lets Fill open it and close it again by itself.
        ObjKoneksiMySQL.Close()

        If CKAll.Checked = True Then


        Else
            ' SisaBayar is TotalHargaTIket when downpayment is 0, or GrandTotal minus downpayment
            ' when TotalHargaTIket is 0 (500000 minus 200000 gives 300000). It is NULL when both
            ' are nonzero. StatusPayment takes the first matching case in order. That 200000
            ' booking is not Lunas or Fee, so it becomes Piutang for Account or Cash, and NULL for
            ' any other payment type.
            sSql = " select id_prebooking, BookingDate, Departure, DateDeparture, TimeDeparture,TicketNumber, " &
            " PassangerName, numWNA_Adult, numWNA_Child, numWNI_Adult, numWNI_Child, numFOC, numGuide, NumBaby, " &
            "  (select ifnull(sum(qtyCargo),0) as 'cargo' from sysoffice_cargoonly_detail aa where aa.TicketNumber=xzy.TicketNumber) as 'cargo', " &
            " Nationality, TipeTrip,Agent,BookedBy, " &
            " handphone, PinPointPickupDep," &
            " (select xxxx.str_hp from sysoffice_hotels xxxx where xxxx.str_nama_hotel=PinPointPickupDep" &
            " limit 1) as 'HP', " &
            " DropOffDep, TotalHargaExtra,downpayment,  " &
            " case     " &
            " when downpayment =0 then TotalHargaTIket" &
            "      when TotalHargaTIket =0 then (GrandTotal - downpayment)" &
            "      end as 'SisaBayar', " &
            " remark, ServerID,      " &
            " case     " &
            " when downpayment = GrandTotal and  TotalHargaTIket=0 then 'Lunas'     " &
            " when TotalHargaTIket = GrandTotal and downpayment=0 then 'Lunas'     " &
            " when downpayment > GrandTotal and TotalHargaTIket=0 then 'Fee' " &
            "      when TotalHargaTIket > GrandTotal  and downpayment=0 then 'Fee'    " &
            "  when PaymentType='Account' Then 'Piutang' " &
            "     when (PaymentType='Cash' and downpayment < GrandTotal) then 'Piutang' " &
            "     when (PaymentType='Cash' and TotalHargaTIket < GrandTotal) then 'Piutang' " &
            "     end as 'StatusPayment'  " &
            " from view_prebooking xzy " &
            " where " &
            " DateDeparture=@DateDepart and " &
            "TimeDeparture=@TimeDepart and remark<>'CANCEL' " &
            "  and TicketNumber not in (select srcServer from sysoffice_checkin) "
        End If

        ' A non-empty search code overrides the date query. It matches the code anywhere inside
        ' TicketNumber, Agent, PassangerName or Departure, on any departure date. Rows with an
        ' empty TimeDeparture are excluded.
        If KodePencarian <> "" Then

            sSql = "select id_prebooking, BookingDate, Departure, DateDeparture, TimeDeparture,TicketNumber, PassangerName,  " &
            " numWNA_Adult, numWNA_Child, numWNI_Adult, numWNI_Child, numFOC, numGuide, NumBaby, " &
            " (select ifnull(sum(qtyCargo),0) as 'cargo' from sysoffice_cargoonly_detail aa where aa.TicketNumber=xzy.TicketNumber) as 'cargo', Nationality, TipeTrip,Agent,BookedBy, " &
            " handphone, PinPointPickupDep,(select xxxx.str_hp from sysoffice_hotels xxxx where xxxx.str_nama_hotel=PinPointPickupDep" &
            " limit 1) as 'HP', " &
            "DropOffDep, TotalHargaExtra, downpayment, " &
            " case " &
            "when downpayment =0 then TotalHargaTIket" &
            " when TotalHargaTIket =0 then (GrandTotal - downpayment)" &
            " end as 'SisaBayar', " &
            "remark, ServerID, " &
            " case " &
            "when downpayment = GrandTotal and TotalHargaTIket=0 then 'Lunas' " &
            " when TotalHargaTIket = GrandTotal and downpayment=0 then 'Lunas'" &
            " when downpayment > GrandTotal and TotalHargaTIket=0 then 'Fee'" &
            " when TotalHargaTIket > GrandTotal and downpayment=0 then 'Fee' " &
            "when PaymentType='Account' Then 'Piutang' " &
            " when (PaymentType='Cash' and downpayment < GrandTotal) then 'Piutang'" &
            " when (PaymentType='Cash' and TotalHargaTIket < GrandTotal) then 'Piutang'" &
            " end as 'StatusPayment' " &
            " from view_prebooking xzy " &
            " where remark<>'CANCEL' " &
            " and (TicketNumber like concat('%', @Kode, '%') or Agent like concat('%', @Kode, '%')" &
            " or PassangerName like concat('%', @Kode, '%') " &
            " or Departure like concat('%', @Kode, '%')) and TimeDeparture<>''" &
            " and TicketNumber not in (select srcServer from sysoffice_checkin)"
        End If

        ' With CKAll checked the date query is never built, so without a search code there is
        ' nothing to run and the grid is cleared instead.
        If CKAll.Checked = True And KodePencarian = "" Then
            GridData.DataSource = Nothing
            Exit Sub
        End If

        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        ' All three parameters are added for either query. The date and time are compared as the
        ' controls' text.
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@DateDepart", dtDateDepartFilter.Text)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@TimeDepart", cmbTimeDepartFilter.Text)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@Kode", KodePencarian)
        objDataAdapter.Fill(objDataSet, "Data")
        ' The first table is the one Fill just filled under the name Data.
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        SetGridTransaksiCancel()
    End Sub

End Class
