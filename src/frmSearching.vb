''' <summary>
''' Collects a search keyword, stores it in the shared KodePencarian value, calls
''' frmBookingList.IsiGrid2021, then disposes itself. Pressing Enter in the text box runs the same
''' search, and Escape closes the form.
''' </summary>
Public Class frmSearching

    Private Sub frmSearching_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub frmSearching_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Me.txtKataKunci.Focus()
    End Sub

    Private Sub btnCari_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCari.Click
        ' Empty input does nothing, so the form stays open.
        If txtKataKunci.Text <> "" Then
            KodePencarian = txtKataKunci.Text
            frmBookingList.IsiGrid2021()
            Me.Dispose()
        End If

    End Sub

    Private Sub txtKataKunci_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtKataKunci.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Reuses the click handler, which ignores its arguments.
            Call btnCari_Click(sender, e)
        End If
    End Sub
End Class
