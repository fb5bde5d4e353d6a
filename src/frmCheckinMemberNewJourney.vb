''' <summary>
''' Member check-in on a New Journey route.
''' </summary>
Public Class frmCheckinMemberNewJourney

    Protected Overrides ReadOnly Property KodePopup As String
        Get
            Return "Member Checkin New Journey"
        End Get
    End Property

    Protected Overrides ReadOnly Property KodeCargo As String
        Get
            Return "Member Checkin New Journey"
        End Get
    End Property

    Protected Overrides ReadOnly Property IsNewJourney As Boolean
        Get
            Return True
        End Get
    End Property

    Protected Overrides Sub MuatData()
        ' A journey is selected only when a member prebooking is opened. A direct member check-in
        ' keeps the first journey that Load selects, and the base MuatData then loads the
        ' prebooking.
        If KodePrebookingMember <> "" Then PilihJourney(KodePrebookingMember)
        MyBase.MuatData()
    End Sub

End Class
