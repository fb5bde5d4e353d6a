''' <summary>
''' Check-in of a prebooking on a New Journey route.
''' </summary>
Public Class frmCheckInNewJourneyBaru

    Protected Overrides ReadOnly Property KodePopup As String
        Get
            Return "Checkin New Journey"
        End Get
    End Property

    Protected Overrides ReadOnly Property KodeCargo As String
        Get
            ' An empty cargo code makes a double-click on a cargo item show a warning instead of
            ' opening the cargo price list.
            Return ""
        End Get
    End Property

    Protected Overrides ReadOnly Property IsNewJourney As Boolean
        Get
            Return True
        End Get
    End Property

    Protected Overrides Sub MuatData()
        ' The ticket's journey is selected first, so the departure times list follows its route
        ' before the base MuatData fills the form from the ticket.
        PilihJourney(xTicketNumber)
        MyBase.MuatData()
    End Sub

End Class
