''' <summary>
''' When loaded, the form opens a fixed local PDF path in its embedded browser.
''' </summary>
Public Class frmManualBook
    Private Sub frmManualBook_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        WebBrowser1.Navigate("C:\ManualBookTalviVia.pdf")
    End Sub
End Class
