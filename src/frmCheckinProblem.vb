' A check-in form copies one departure's checked-in tickets into sysoffice_checkin_view. On load,
' a date filter defaults to today in yyyy-MM-dd and a time filter is filled from sysoffice_trip.
' The button reads every ticket for that date and time that the view lacks, then inserts one
' computed row per ticket through EksekusiQuery. Both the command text and the connection live in
' shared sSql and ObjKoneksiMySQL2.
Imports System.Windows.Forms
Imports MySql.Data.MySqlClient
Public Class frmCheckinProblem
    Private Sub frmCheckinProblem_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        dtDateDepartFilter.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"

        dtDateDepartFilter.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime

        dtDateDepartFilter.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilter.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepartFilter.Properties.Mask.EditMask = "yyyy-MM-dd"
        ' The text doubles as the @dateDepart value, so it must keep the yyyy-MM-dd form the query
        ' compares against.
        dtDateDepartFilter.Text = Format(Now, "yyyy-MM-dd")

        cmbTimeDepartFilter.Properties.Items.Clear()
        IsiCombobox(cmbTimeDepartFilter, "select str_time from sysoffice_trip")
        cmbTimeDepartFilter.SelectedIndex = 0
    End Sub

    Private Sub btnTambahAgent_Click(sender As System.Object, e As System.EventArgs) Handles btnTambahAgent.Click
        ' The NOT IN subquery skips tickets already copied, so clicking again for the same
        ' departure adds no duplicates.
        sSql = "SELECT DISTINCT TicketNumber FROM sysoffice_checkin WHERE DateDeparture=@dateDepart and TimeDeparture =@timeDepart and TicketNumber not in (SELECT TicketNumber FROM sysoffice_checkin_view WHERE DateDeparture=@dateDepart and TimeDeparture =@timeDepart) "
        Dim xc As New MySqlCommand(sSql, ObjKoneksiMySQL2)
        xc.Parameters.AddWithValue("@dateDepart", dtDateDepartFilter.Text)
        xc.Parameters.AddWithValue("@timeDepart", cmbTimeDepartFilter.Text)
        ObjKoneksiMySQL2.Open()
        Dim mRead As MySqlDataReader = Nothing
        Try
        mRead = xc.ExecuteReader
        ' Each ticket read triggers its own insert while the reader stays open.
        While mRead.Read = True
            ' With no column list, the select order must match the view's column order.
            ' TicketNumber_Count=1 takes one source row per ticket. The payment type splits the
            ' fare: a Cash ticket of 500000 gives CollectCash 500000 and CollectCC 0, Credit gives
            ' the reverse, and Account gives 0 for both.
            sSql = "insert into sysoffice_checkin_view select id_prebooking, BookingDate, Departure, DateDeparture, TimeDeparture," & _
            "TicketNumber, PassangerName,    numWNA_Adult, numWNA_Child, numWNI_Adult, numWNI_Child, numFOC, numGuide, NumBaby,   (select ifnull(sum(qtyCargo),0) as 'cargo' from sysoffice_cargoonly_detail xzy where xzy.TicketNumber=aa.TicketNumber) as 'cargo',  Nationality, TipeTrip,Agent,BookedBy,  handphone, PinPointPickupDep,DriverPinPointDep, " & _
            "DropOffDep,DriverDropOffDep, TotalHargaExtra, downpayment, (select ifnull(nominal_cancel,0) as 'nominal'  from sysoffice_transaksi_cancel xx where xx.TicketNumber=aa.TicketNumber  and xx.payment_type_cancel='Cash') as 'cancel',  case  when PaymentType='Credit' then TotalHargaTIket  when PaymentType='Cash' then '0'  when PaymentType='Account' then '0' end as 'CollectCC'," & _
            "  case  when PaymentType='Cash' then TotalHargaTIket  when PaymentType='Credit' then '0'  when PaymentType='Account' then '0' end as 'CollectCash',  (select TotalHargaTIket + downpayment from sysoffice_checkin abc   where PaymentType='Cash' and TicketNumber_Count=1 and abc.TicketNumber = aa.TicketNumber) as 'GTotalCash', (nominal_DP_BCA+nominal_DP_BRI) as 'DP CC'," & _
            "  (SELECT  IFNULL(nominal_cancel, 0) AS 'nominal'  FROM   sysoffice_transaksi_cancel xx    WHERE   xx.TicketNumber = aa.TicketNumber and xx.payment_type_cancel='Card (CC)') AS 'cancelCC'," & _
            "  (select TotalHargaTIket from sysoffice_checkin abc  where PaymentType in ('BANK BCA','BANK BRI') and TicketNumber_Count=1 and abc.TicketNumber = aa.TicketNumber) as 'Collect CC', " & _
            " (select TotalHargaTIket + nominal_DP_BCA+nominal_DP_BRI from sysoffice_checkin abc  where PaymentType  in ('BANK BCA','BANK BRI') and TicketNumber_Count=1 and abc.TicketNumber = aa.TicketNumber) as 'GTotalCC'," & _
            "   remark, ServerID, PaymentType, AdditionalCharges from sysoffice_checkin aa where  TicketNumber_Count=1  " & _
            " and TicketNumber='" & MySqlHelper.EscapeString(mRead.Item(0).ToString) & "'"
            EksekusiQuery(sSql)
        End While
        Finally
            ' This runs even when an insert throws, so the reader and connection are closed.
            If mRead IsNot Nothing Then mRead.Close()
            ObjKoneksiMySQL2.Close()
        End Try
        ' The message is reached whenever no exception occurred, even if no ticket was inserted.
        PesanProses("Proses sukses.")
    End Sub
End Class
