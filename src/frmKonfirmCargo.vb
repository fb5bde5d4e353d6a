''' <summary>
''' Handles this form's clicks: closing it, showing frmSupervisor modally only when KonfirmasiHapus
''' returns True, or showing frmCargoOnly modally under an edit caption.
''' </summary>
Public Class frmKonfirmCargo

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Me.Dispose()
    End Sub

    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        If KonfirmasiHapus() Then
            ' Set before ShowDialog, so NextForm already holds this value while the modal dialog
            ' runs.
            NextForm = "Hapus Cargo"
            Call frmSupervisor.ShowDialog()
        End If
    End Sub

    Private Sub SimpleButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton4.Click
        frmCargoOnly.Text = "Edit Data Cargo"
        Call frmCargoOnly.ShowDialog()
    End Sub
End Class
