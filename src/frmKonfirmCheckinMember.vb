''' <summary>
''' Routes this check-in confirmation form's buttons: delete and re-print set NextForm before
''' opening frmSupervisor modally, edit opens frmEditMember, and EasyBook clears the ticket's
''' easy_log rows, then loads a push page in WebBrowser1.
''' </summary>
Public Class frmKonfirmCheckinMember
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Me.Dispose()
    End Sub

    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        ' The supervisor dialog opens only when KonfirmasiHapus returns True.
        If KonfirmasiHapus() = True Then
            NextForm = "Hapus Checkin"
            frmSupervisor.ShowDialog()
        End If
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        NextForm = "RE-PRINT"
        frmSupervisor.ShowDialog()
    End Sub
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        frmEditMember.ShowDialog()
    End Sub

    Private Sub btnEasyBook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEasyBook.Click
        ' If passes an empty string to EscapeString when xTicketNumber is Nothing.
        sSql = "delete from easy_log where ticket_number='" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(If(xTicketNumber, "")) & "'"
        EksekusiQuery(sSql)
        WebBrowser1.Navigate("https://service.operator.example/easy/push.php")
        ' This message shows as soon as Navigate is called, without waiting for the page to load.
        PesanProses("Re-Push ke EasyBook sukses")
    End Sub
End Class
