' Loads the server version and the first update description from calvator_version into the form,
' opens frmUpdateSistem modally on request, and closes on the other button.
Imports MySql.Data.MySqlClient
Imports DevExpress
Imports DevExpress.Utils
Public Class frmNewUpdate

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        ' Close ends the modal loop; under Mono, Dispose inside ShowDialog left the main window disabled.
        Me.Close()
    End Sub

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        ' This form's handler blocks until frmUpdateSistem closes.
        frmUpdateSistem.ShowDialog()
    End Sub

    Private Sub frmNewUpdate_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblVersi.Text = GetVersiServer()

        Try
            sSql = "select * from calvator_version"
            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            Dim rData As MySqlDataReader = cmd.ExecuteReader
            ' Only the first row is used; an empty table leaves txtUpdate unchanged.
            If rData.Read() Then
                txtUpdate.Text = rData.Item("deskripsi")
            End If
            rData.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing in Finally frees the shared connection even after a failure.
            ObjKoneksiMySQL.Close()
        End Try

    End Sub
End Class
