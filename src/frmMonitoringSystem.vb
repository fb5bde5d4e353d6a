''' <summary>
''' On form load, runs six separate count queries against the shared MySQL connection
''' ObjKoneksiMySQL and shows each result in its own label. Each query sits in its own Try block
''' that opens the connection, reads through a shared reader, closes the reader, writes the count
''' and closes the connection in Finally. The connection must be closed before the next block calls
''' Open again. A failure shows its message, leaves that label as it was and lets the later checks
''' still run.
''' </summary>
Public Class frmMonitoringSystem
    Private Sub frmMonitoringSystem_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim oDataReader As MySql.Data.MySqlClient.MySqlDataReader

        'Menghitung Jumlah Double Nomor Tiket
        Try
            Dim cnt As Integer = 0
            ' Gives one row per ticket number that appears more than once among rows with
            ' TicketNumber_Count=1. So if ticket X has 3 rows and ticket Y has 2, the loop counts
            ' 2 rows.
            sSql = "SELECT TicketNumber,count(*) as 'Jumlah' FROM sysoffice_checkin" & _
                        " WHERE TicketNumber_Count=1" & _
                        " GROUP by TicketNumber having count(*) > 1 "
            Dim oCmd1 As New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            oDataReader = oCmd1.ExecuteReader
            While oDataReader.Read()
                cnt += 1
            End While

            oDataReader.Close()
            ' The count goes into the label through Visual Basic's implicit Integer-to-String
            ' conversion.
            lblA.Text = cnt
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        'Menghitung BookingDate yang salah pada Data Check-In

        Try
            Dim cnt As Integer = 0
            ' No count(*) here, so the client reads every matching row just to count it.
            sSql = "select * from sysoffice_checkin where BookingDate='0000-00-00' "
            Dim oCmd2 As New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            oDataReader = oCmd2.ExecuteReader
            While oDataReader.Read()
                cnt += 1
            End While

            oDataReader.Close()
            lblB.Text = cnt
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        'Menghitung Empty Nationality
        Try
            Dim cnt As Integer = 0
            ' Only empty strings match; a NULL Nationality is not counted, because comparing NULL
            ' with '=' never yields true.
            sSql = "select TicketNumber from sysoffice_prebooking where Nationality='' "
            Dim oCmd3 As New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            oDataReader = oCmd3.ExecuteReader
            While oDataReader.Read()
                cnt += 1
            End While

            oDataReader.Close()
            lblC.Text = cnt
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        'Menghitung Data Pre-Booking Di trash'
        Try
            Dim cnt As Integer = 0
            ' count(*) always returns exactly one row, so a single Read replaces the counting
            ' loop. Item(0) is converted implicitly to Integer.
            sSql = "select count(*) as Jumlah from sysoffice_log_hapus where dariTransaksi='Pre-Booking'  "
            Dim oCmd4 As New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            oDataReader = oCmd4.ExecuteReader
            If oDataReader.Read Then
                cnt = oDataReader.Item(0)
            End If

            oDataReader.Close()
            lblD.Text = cnt
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        'Menghitung Data Checkin Di trash'
        Try
            Dim cnt As Integer = 0
            sSql = "select count(*) as Jumlah from sysoffice_log_hapus where dariTransaksi='Check-In'  "
            Dim oCmd5 As New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            oDataReader = oCmd5.ExecuteReader
            If oDataReader.Read Then
                cnt = oDataReader.Item(0)
            End If

            oDataReader.Close()
            lblE.Text = cnt
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        ' (F) Agent Belum Konfirmasi
        Try
            Dim cnt As Integer = 0
            ' Rows whose status_verifikasi is NULL are not counted, because '<>' with NULL is
            ' never true.
            sSql = "select count(*) as Jumlah from sysoffice_agent where status_verifikasi <> 'Sudah'  "
            Dim oCmd6 As New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            oDataReader = oCmd6.ExecuteReader
            If oDataReader.Read Then
                cnt = oDataReader.Item(0)
            End If

            oDataReader.Close()
            lblAgentBelumKonfirm.Text = cnt
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

    End Sub
End Class
