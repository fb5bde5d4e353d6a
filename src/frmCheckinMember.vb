''' <summary>
''' Checks in members (txtKodeMember, btnAdd_Click), directly or from a member prebooking
''' (KodePrebookingMember). Each member is priced for its agent less the member discount.
''' </summary>
Public Class frmCheckinMember

    Protected Overrides ReadOnly Property KodePopup As String
        Get
            Return "Member Checkin"
        End Get
    End Property

    Protected Overrides ReadOnly Property KodeCargo As String
        Get
            Return "Member Checkin"
        End Get
    End Property

    Protected Overrides ReadOnly Property IsMember As Boolean
        Get
            Return True
        End Get
    End Property

    Protected Overrides Sub MuatData()
        If KodePrebookingMember <> "" Then
            TiketAsal = KodePrebookingMember
            If Not MuatTiket(KodePrebookingMember, False) Then Peringatan("Data prebooking " & KodePrebookingMember & " tidak ditemukan")
        End If
    End Sub

End Class
