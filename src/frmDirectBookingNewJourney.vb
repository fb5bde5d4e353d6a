''' <summary>
''' A prebooking on a New Journey route. frmKonfirm sets Text to "Edit PreBooking New Journey" to edit the chosen one.
''' </summary>
Public Class frmDirectBookingNewJourney

    Protected Overrides ReadOnly Property KodePopup As String
        Get
            Return "Pre-Booking New Journey"
        End Get
    End Property

    Protected Overrides ReadOnly Property KodeCargo As String
        Get
            Return ""
        End Get
    End Property

    Protected Overrides ReadOnly Property IsNewJourney As Boolean
        Get
            Return True
        End Get
    End Property

    Protected Overrides Sub MuatData()
        If Me.Text = "Edit PreBooking New Journey" Then
            PilihJourney(xTicketNumber)
            MuatEdit(xTicketNumber, False)
        End If
    End Sub

End Class
