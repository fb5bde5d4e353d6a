' Shows one check-in ticket's departure details and lets the user change its drop-off location. On
' load, the row for xTicketNumber is read from sysoffice_checkin into the form. Changing the
' drop-off relabels it EXTRA or INCLUDE and sets the shared StatusIncludeExtra. The button writes
' the new drop-off back by ticket number and refreshes the booking list grid.
Imports MySql.Data.MySqlClient
Public Class frmEditInfoDrop

    Private Sub frmEditInfoDrop_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        lblhargaDrop.Visible = False

        Try
            sSql = "Select TicketNumber, Departure, DateDeparture,TimeDeparture, PinPointPickupDep, DropOffDep from sysoffice_checkin where TicketNumber=@TicketNumber"
            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@TicketNumber", xTicketNumber)
            ObjKoneksiMySQL.Open()
            Dim rd As MySqlDataReader
            rd = cmd.ExecuteReader

            If rd.Read Then

                cmbTicketNomer.Text = rd("TicketNumber")
                cmbDepart.Text = rd("Departure") & " - " & rd("TimeDeparture")
                dtDateDepart.Text = rd("DateDeparture")

                ' keteranganLokasi is set to the other end of the route: departing from Sanur
                ' gives Lembongan, and any other departure gives Sanur.
                If rd("Departure") = "Sanur" Then
                    keteranganLokasi = "Lembongan"
                Else
                    keteranganLokasi = "Sanur"
                End If

                cmbPinPoinPickupDepart.Text = rd("PinPointPickupDep")
                cmbDropOffDepart.Text = rd("DropOffDep")
            Else
                ' With no matching row the fields keep their design-time values, and the Finally
                ' block still closes the connection after Exit Sub.
                Peringatan("Tiket nomer tidak ditemukan")
                Exit Sub
            End If
            rd.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

    End Sub


    Private Sub cmbDropOffDepart_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cmbDropOffDepart.EditValueChanged
        ' An OT drop-off leaves the label as it was, hidden since load, and StatusIncludeExtra
        ' unchanged.
        If Not cmbDropOffDepart.Text = "OT" Then
            lblhargaDrop.Visible = True
            ' A positive pickup price counts as an extra charge; zero or less counts as included.
            If GetHargaPickup(cmbDropOffDepart.Text) > 0 Then
                lblhargaDrop.Text = "EXTRA"
                StatusIncludeExtra = "EXTRA"
            Else
                lblhargaDrop.Text = "INCLUDE"
                StatusIncludeExtra = "INCLUDE"
            End If
        End If
    End Sub

    Private Sub cmbDropOffDepart_Click(sender As Object, e As System.EventArgs) Handles cmbDropOffDepart.Click
        ' OT drop-offs stop here, before the location picker dialog opens.
        If cmbDropOffDepart.Text = "OT" Then
            Peringatan("Drop OT, tidak boleh dirubah." & vbCrLf & "Silahkan hubungi Supervisor atau Owner")
            Exit Sub
        End If

        frmInfoLokasi_Edit.Text = "EDIT INFO LOKASI DROP"
        frmInfoLokasi_Edit.ShowDialog()
    End Sub

    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        sSql = "update sysoffice_checkin set DropOffDep='" & MySqlHelper.EscapeString(cmbDropOffDepart.Text) & "' where TicketNumber='" & MySqlHelper.EscapeString(cmbTicketNomer.Text) & "'"
        EksekusiQuery(sSql)
        PesanProses("Informasi Lokasi Drop sukses")
        ' Reloads the booking list grid so it shows the new drop-off.
        frmBookingList.IsiGridCheckin2021()
    End Sub
End Class
