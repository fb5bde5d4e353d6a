''' <summary>
''' Checks in a walk-in passenger with no prebooking.
''' </summary>
Public Class frmDirectCheckin

    Protected Overrides ReadOnly Property KodePopup As String
        Get
            Return "Direct Checkin"
        End Get
    End Property

    ''' <summary>
    ''' Returns the same text as KodePopup, whereas both New Journey forms return an empty string
    ''' here.
    ''' </summary>
    Protected Overrides ReadOnly Property KodeCargo As String
        Get
            Return "Direct Checkin"
        End Get
    End Property

    Protected Overrides ReadOnly Property KodeNationality As String
        Get
            Return "Direct"
        End Get
    End Property

    ''' <summary>
    ''' Set True here, while the New Journey prebooking form leaves this at its inherited value.
    ''' </summary>
    Protected Overrides ReadOnly Property ModeCheckin As Boolean
        Get
            Return True
        End Get
    End Property

End Class
