Imports MySql.Data.MySqlClient
Class Person
    Sub New(ByVal firstName As String, ByVal secondName As String)
        Me.FirstName = firstName
        Me.SecondName = secondName
        Me.Comments = String.Empty
    End Sub

    Sub New(ByVal firstName As String, ByVal secondName As String, ByVal comments As String)
        Me.New(firstName, secondName)
        Me.Comments = comments
    End Sub

    Public Property FirstName() As String
    Public Property SecondName() As String
    Public Property Comments() As String
End Class
Public Class frmKonfirmHapusPrebooking
    ''' <summary>
    ''' Any sysoffice_user row whose password equals the typed text authorises the delete; the
    ''' returned server_kode value itself is never read.
    ''' </summary>
    Private Sub btnVerifikasi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVerifikasi.Click
        Dim intSecK As New MySql.Data.MySqlClient.MySqlCommand("Select server_kode from sysoffice_user where password = @password", ObjKoneksiMySQL)
        intSecK.Parameters.AddWithValue("@password", txtPassword.Text)
        Dim RecSecK As MySqlDataReader
        ObjKoneksiMySQL.Open()
        Try
            RecSecK = intSecK.ExecuteReader
            ' Read returns True when at least one row matched; the reader is closed right away so
            ' the same connection can run the delete commands.
            Dim passwordValid As Boolean = RecSecK.Read
            RecSecK.Close()
            If passwordValid = True Then
                'hapus data-data transaksi, lewat modul prebooking

                Dim trx As MySqlTransaction = ObjKoneksiMySQL.BeginTransaction()
                ' Child detail rows go first, then the cargo header and the prebooking rows; on
                ' any exception all deletes roll back and the exception is rethrown, skipping the
                ' message, logs and grid refresh.
                Try
                    HapusPerTiket("delete from sysoffice_cargoonly_detail_prebooking where TicketNumber=@ticket", xTicketNumber)
                    HapusPerTiket("delete from sysoffice_cargoonly_prebooking where TicketNumber =@ticket", xTicketNumber)
                    HapusPerTiket("delete from sysoffice_prebooking where TicketNumber=@ticket", xTicketNumber)
                    ' The same number with "0" appended is also deleted, so ticket T123 also
                    ' removes prebooking T1230.
                    HapusPerTiket("delete from sysoffice_prebooking where TicketNumber=@ticket", xTicketNumber & "0") 'jika ada tiket intranya
                    HapusPerTiket("delete from sysoffice_downpayment where ticket_number=@ticket", xTicketNumber)
                    trx.Commit()
                Catch
                    trx.Rollback()
                    Throw
                End Try

                ' Reporting, both logs and the list refresh run only after a successful commit.
                PesanProses("Proses Hapus Pre-Booking, No. Tiket : " & xTicketNumber & " sukses")
                SaveLog(GetKodeUserdariPassword(txtPassword.Text), "Proses Hapus Pre-Booking, No. Tiket : " & xTicketNumber)
                SaveLogHapus(xTicketNumber, "Pre-Booking", GetKodeUserdariPassword(txtPassword.Text))
                frmBookingList.IsiGrid2021()
                Me.Dispose()
            Else
                Peringatan("Kode SERVER salah.")
                txtPassword.Focus()
            End If
            RecSecK.Close()
        Finally
            ' The shared connection is closed on every path: wrong password, failed delete or
            ' success.
            ObjKoneksiMySQL.Close()
        End Try
    End Sub

    Private Sub HapusPerTiket(ByVal sql As String, ByVal ticketNumber As Object)
        Using cmd As New MySqlCommand(sql, ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@ticket", ticketNumber)
            cmd.ExecuteNonQuery()
        End Using
    End Sub
End Class
