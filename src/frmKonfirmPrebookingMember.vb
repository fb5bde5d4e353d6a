' Acts as a hub for one prebooking: each button opens a separate modal dialog for printing,
' deletion or check-in, and the image closes the form. Deletion reads the shared GlobalNominalDP
' value.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Public Class frmKonfirmPrebookingMember
    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox1.Click
        ' Disposing the form, rather than hiding it, closes it and frees it.
        Me.Dispose()
    End Sub

    Private Sub btnPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnPrint.Click
        frmCetakPrebooking.ShowDialog()
    End Sub

    Private Sub SimpleButton3_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton3.Click
        ' A nominal of 0 passes this check, and any positive value stops deletion.
        If GlobalNominalDP > 0 Then
            Peringatan("Data dengan Downpayment, tidak bisa dihapus. Harus lewat owner")
            Exit Sub
        End If

        ' The delete dialog opens only when KonfirmasiHapus returns True.
        If KonfirmasiHapus() = True Then
            frmKonfirmHapusPrebooking.ShowDialog()
        End If
        Exit Sub
    End Sub

    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        frmCheckinMember.ShowDialog()
    End Sub

    Private Sub btnCheckinMemberNewJourney_Click(sender As System.Object, e As System.EventArgs) Handles btnCheckinMemberNewJourney.Click
        frmCheckinMemberNewJourney.ShowDialog()
    End Sub
End Class
