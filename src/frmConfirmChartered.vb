''' <summary>
''' Confirmation form for a chartered transaction that lets the user delete it, edit it, or dismiss
''' the form. The delete button continues only when KonfirmasiHapus returns True; it then sets the
''' shared NextForm value to a delete label and opens frmSupervisor modally. The edit button sets
''' the shared EditChartered flag, retitles frmTransaksiCharter for editing and shows it without
''' waiting. Clicking the picture disposes this form, and Escape closes it.
''' </summary>
Public Class frmConfirmChartered

    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        If KonfirmasiHapus() = True Then
            NextForm = "Hapus Transaksi Chartered"
            frmSupervisor.ShowDialog()

        End If
    End Sub

    Private Sub SimpleButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton4.Click
        EditChartered = True
        frmTransaksiCharter.Text = "Edit Data | Form Transaksi Chartered"
        frmTransaksiCharter.Show()



    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Me.Dispose()

    End Sub

    Private Sub frmConfirmChartered_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
End Class
