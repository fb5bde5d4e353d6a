''' <summary>
''' Edits a member's check-in (xTicketNumber).
''' </summary>
Public Class frmEditMember

    Protected Overrides ReadOnly Property KodePopup As String
        Get
            Return "Edit Member Checkin"
        End Get
    End Property

    Protected Overrides ReadOnly Property KodeCargo As String
        Get
            Return ""
        End Get
    End Property

    Protected Overrides Sub MuatData()
        ' Loads the ticket with the second argument True; this is the one loading difference from
        ' frmEditBooking, which passes False.
        MuatEdit(xTicketNumber, True)
    End Sub

End Class
