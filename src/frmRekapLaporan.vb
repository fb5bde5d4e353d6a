' When the form loads, reads the report link from the accounting settings table over the shared
' MySQL connection and opens it in WebBrowser1.
Imports MySql.Data.MySqlClient

Public Class frmRekapLaporan

    Dim URLLaporan As String
    Private Sub frmRekapLaporan_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        'Inisilaisasi
        Try

            sSql = "select link_laporan from sysoffice_pengaturan_accounting"
            Dim cmdAc As New MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            Dim drAC As MySqlDataReader = cmdAc.ExecuteReader
            ' Only the first row's first column is used; with no row, URLLaporan stays Nothing.
            If drAC.Read Then
                URLLaporan = drAC.Item(0)
            End If
            drAC.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs on success or error; navigation below still happens after a failure.
            ObjKoneksiMySQL.Close()
        End Try

        WebBrowser1.Navigate(URLLaporan)
    End Sub
End Class
