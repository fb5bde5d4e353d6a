' Opens frmPrintLaporanDriver as a modal dialog when SimpleButton13 is clicked.
Imports System.Windows.Forms

Public Class frmPopUpMsg
    Private Sub SimpleButton13_Click(sender As Object, e As EventArgs) Handles SimpleButton13.Click
        ' ShowDialog blocks this handler until that form closes.
        frmPrintLaporanDriver.ShowDialog()
    End Sub
End Class
