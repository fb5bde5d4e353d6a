''' <summary>
''' On load, its browser opens a push page, passing JamDitlala as jamnya.
''' </summary>
Public Class frmPushDitlala

    Private Sub frmPushDitlala_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WebBrowser1.Navigate("https://service.example/easy/push-Ditlala.php?jamnya=" & JamDitlala)
    End Sub

End Class
