''' <summary>
''' Edits the chosen prebooking (xTicketNumber); a ticket that is already a check-in is edited as a check-in.
''' </summary>
Public Class frmEditBooking

    Protected Overrides ReadOnly Property KodePopup As String
        Get
            Return "Edit-Booking"
        End Get
    End Property

    Protected Overrides ReadOnly Property KodeCargo As String
        Get
            Return "Edit Checkin"
        End Get
    End Property

    Protected Overrides Sub MuatData()
        MuatEdit(xTicketNumber, False)
    End Sub

End Class
