' Shows and edits the departure pickup and drop-off details of one check-in record, chosen by the
' shared ticket number xTicketNumber. On load, the record's departure fields are read into the
' form, and the driver and location lists are filled from lookup tables. On save, only the pickup
' point, drop-off point and their two drivers are written back. The save is then logged, the
' booking list grid is refreshed and the form is disposed.
Imports MySql.Data.MySqlClient

Public Class frmEditDriver

    Private Sub frmEditDriver_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The record is loaded before the lists are filled, so each combo's text comes from the
        ' stored record rather than from a list entry.
        Call LoadData(xTicketNumber)
        txtDriverDropOffDepart.Properties.Items.Clear()
        txtDriverPinPoinDepart.Properties.Items.Clear()
        IsiCombobox(txtDriverDropOffDepart, "select nama_driver from sysoffice_driver order by nama_driver asc")
        IsiCombobox(txtDriverPinPoinDepart, "select nama_driver from sysoffice_driver order by nama_driver asc")

        cmbPinPoinPickupDepart.Properties.Items.Clear()
        ' Adding "-" before the query keeps it as the first choice, ahead of the locations from
        ' sysoffice_extra.
        cmbPinPoinPickupDepart.Properties.Items.Add("-")
        IsiCombobox(cmbPinPoinPickupDepart, "select lokasi from sysoffice_extra")
        cmbDropOffDepart.Properties.Items.Clear()
        cmbDropOffDepart.Properties.Items.Add("-")
        IsiCombobox(cmbDropOffDepart, "select lokasi from sysoffice_extra")
    End Sub

    Sub LoadData(ByVal TicketNumber As String)
        Try
            ' The ticket number is passed as a parameter, and only the first matching row is read.
            sSql = "select * from sysoffice_checkin where  TicketNumber = @TicketNumber"
            Dim Tampil As New MySqlCommand(sSql, ObjKoneksiMySQL)
            Tampil.Parameters.AddWithValue("@TicketNumber", TicketNumber)
            ObjKoneksiMySQL.Open()
            Dim BacaData As MySqlDataReader = Tampil.ExecuteReader
            If BacaData.Read() Then
                cmbDepart.Text = BacaData.Item("Departure").ToString
                cmbAdaReturn.Text = BacaData.Item("status_return").ToString
                dtDateDepart.Text = BacaData.Item("DateDeparture").ToString
                cmbTimeDepart.Text = BacaData.Item("TimeDeparture").ToString
                cmbPinPoinPickupDepart.Text = BacaData.Item("PinPointPickupDep").ToString
                txtDriverPinPoinDepart.Text = BacaData.Item("DriverPinPointDep").ToString
                cmbDropOffDepart.Text = BacaData.Item("DropOffDep").ToString
                txtDriverDropOffDepart.Text = BacaData.Item("DriverDropOffDep").ToString
            Else
                Peringatan("Invalid Ticket Number")
            End If
            BacaData.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' The connection is closed on both the success path and the error path.
            ObjKoneksiMySQL.Close()
        End Try
    End Sub

    Private Sub frmEditDriver_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        ' Each value is escaped before being placed between single quotes. The departure date,
        ' time and return fields shown on the form are not written.
        sSql = "update sysoffice_checkin set PinPointPickupDep='" + MySqlHelper.EscapeString(cmbPinPoinPickupDepart.Text) + "'" _
            & ", DriverPinPointDep='" + MySqlHelper.EscapeString(txtDriverPinPoinDepart.Text) + "'" _
            & ", DropOffDep='" + MySqlHelper.EscapeString(cmbDropOffDepart.Text) + "'" _
            & ", DriverDropOffDep='" + MySqlHelper.EscapeString(txtDriverDropOffDepart.Text) + "'" _
            & " where TicketNumber='" + MySqlHelper.EscapeString(xTicketNumber) + "'"
        EksekusiQuery(sSql)
        SaveLog(xKodeLogin, "Update data driver Nomer tiket : " + xTicketNumber)
        ' The booking list is refreshed so it shows the new drivers before this form goes away.
        frmBookingList.IsiGridCheckin2021()
        Me.Dispose()
    End Sub
End Class
