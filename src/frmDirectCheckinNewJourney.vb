''' <summary>
''' Direct check-in on a New Journey route.
''' </summary>
Public Class frmDirectCheckinNewJourney

    Protected Overrides ReadOnly Property KodePopup As String
        Get
            Return "Direct Checkin New Journey"
        End Get
    End Property

    ''' <summary>
    ''' Empty, as in the New Journey prebooking form; frmDirectCheckin reuses its popup text
    ''' instead.
    ''' </summary>
    Protected Overrides ReadOnly Property KodeCargo As String
        Get
            Return ""
        End Get
    End Property

    ''' <summary>
    ''' frmDirectCheckin leaves this inherited and sets ModeCheckin instead.
    ''' </summary>
    Protected Overrides ReadOnly Property IsNewJourney As Boolean
        Get
            Return True
        End Get
    End Property

End Class
