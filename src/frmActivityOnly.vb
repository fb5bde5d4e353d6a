''' <summary>
''' Books an activity without a boat trip: an "A" ticket (GenerateKodeActivity) whose srcServer is
''' itself, so GeneratePendapatanNew books it as "(Act Only)". Prices from sysoffice_activity_only.
''' </summary>
Public Class frmActivityOnly

    Protected Overrides ReadOnly Property KodePopup As String
        Get
            Return "Activity Only"
        End Get
    End Property

    Protected Overrides ReadOnly Property KodeCargo As String
        Get
            Return ""
        End Get
    End Property

    Protected Overrides ReadOnly Property IsActivityOnly As Boolean
        Get
            Return True
        End Get
    End Property

End Class
