''' <summary>
''' On click, checks the password through CekAccounting, stores the outcome in StatusAccounting,
''' warns when the password is wrong, and disposes the form either way.
''' </summary>
Public Class frmVerifikasiAccounting

    Private Sub btnVerifikasi_Click(sender As Object, e As EventArgs) Handles btnVerifikasi.Click
        StatusAccounting = False 

        If CekAccounting(txtPassword.Text) Then
            StatusAccounting = True
            Me.Dispose()
        Else
            StatusAccounting = False
            Peringatan("Password salah")
            Me.Dispose()
        End If
    End Sub
End Class
