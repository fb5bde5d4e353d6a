''' <summary>
''' Checks in the chosen prebooking (xTicketNumber), read from sysoffice_prebooking itself; a ticket
''' that is already a check-in (edit from frmKonfirmCheckin, frmSupervisor or accounting) is edited.
''' </summary>
Public Class frmCheckIn

    Protected Overrides ReadOnly Property KodePopup As String
        Get
            Return "Checkin"
        End Get
    End Property

    Protected Overrides ReadOnly Property KodeCargo As String
        Get
            Return "Checkin"
        End Get
    End Property

    Protected Overrides ReadOnly Property KodeNationality As String
        Get
            Return "Checkin"
        End Get
    End Property

    Protected Overrides ReadOnly Property ModeCheckin As Boolean
        Get
            Return True
        End Get
    End Property

    Protected Overrides Sub MuatData()
        TiketAsal = xTicketNumber
        If MuatTiket(xTicketNumber, True) Then
            ModeEdit = True
            txtTicketNumber.Text = xTicketNumber
        ElseIf MuatTiket(xTicketNumber, False) Then
            ' A return leg keeps its own ticket number, so it is shown at once.
            If Len(xTicketNumber) > 9 Then txtTicketNumber.Text = xTicketNumber
        Else
            Peringatan("Data tiket " & xTicketNumber & " tidak ditemukan")
        End If
    End Sub

End Class
