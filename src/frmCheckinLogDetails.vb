''' <summary>
''' Shows the page at LinkURLLog in WebBrowser1 when the form loads.
''' </summary>
Public Class frmCheckinLogDetails
    Private Sub frmCheckinLogDetails_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        WebBrowser1.Refresh()
        WebBrowser1.Navigate(LinkURLLog)
        WebBrowser1.Refresh()
    End Sub

End Class
