''' <summary>
''' Sets status_aktif to AKTIF or TIDAK AKTIF for the agent whose code is in KodeAgent, then
''' refreshes frmCetakDataAgent's grid, reports success and closes; a third button opens
''' frmDataAgent as a modal dialog.
''' </summary>
Public Class frmSetAktifTidakAktif

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Me.Dispose()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' KodeAgent is not declared in this form and must hold the target code before either
        ' button is pressed.
        sSql = "update sysoffice_agent  set status_aktif='AKTIF' where kode_agent='" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(KodeAgent) & "'"
        EksekusiQuery(sSql)
        frmCetakDataAgent.IsiGrid()
        PesanProses("Update Sukses ")
        Me.Dispose()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        sSql = "update sysoffice_agent  set status_aktif='TIDAK AKTIF' where kode_agent='" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(KodeAgent) & "'"
        EksekusiQuery(sSql)
        frmCetakDataAgent.IsiGrid()
        PesanProses("Update Sukses ")
        Me.Dispose()
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        frmDataAgent.ShowDialog()
    End Sub
End Class
