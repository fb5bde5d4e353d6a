''' <summary>
''' Checks in the open return leg of a check-in ticket: the ticket is typed into the ticket box
''' (Enter), and the leg is saved under that ticket number with "0" appended, at no price.
''' </summary>
Public Class frmReturnOpen

    Protected Overrides ReadOnly Property KodePopup As String
        Get
            Return "Return Open"
        End Get
    End Property

    Protected Overrides ReadOnly Property KodeCargo As String
        Get
            Return ""
        End Get
    End Property

    Protected Overrides Sub MuatData()
        txtTicketNumber.Properties.ReadOnly = False
        txtTicketNumber.Text = ""
    End Sub

    Protected Overrides Sub CariTiket(ByVal TicketNumber As String)
        If HanyaSekaliLogin(TicketNumber & "0") Then
            Peringatan("Return tiket ini sudah Check-In")
            Exit Sub
        End If
        If Not MuatTiket(TicketNumber, True) Then
            Peringatan("Data check-in " & TicketNumber & " tidak ditemukan")
            Exit Sub
        End If
        If cmbAdaReturn.Text <> "YA" Then
            Peringatan("Tiket ini bukan tiket return")
            Exit Sub
        End If
        TiketAsal = TicketNumber & "0"
        txtTicketNumber.Text = TiketAsal
        Dim Pickup As String = cmbPinPoinPickupReturn.Text
        Dim Drop As String = cmbDropOffReturn.Text
        cmbDepart.Text = Tujuan()
        cmbPinPoinPickupDepart.Text = Pickup
        cmbDropOffDepart.Text = Drop
        dtDateDepart.EditValue = Now
        cmbTimeDepart.Text = ""
        txtDownPayment.Text = 0
        txtAdditional.Text = 0
        KosongkanCargo()
        HitungHarga()
    End Sub

End Class
