' Copies four tables (sysoffice_agent, sysoffice_extra, sysoffice_hotels, sysoffice_driver) for
' whichever check boxes are ticked. Rows are read through the connection ObjKoneksiMySQL9 and
' written back through EksekusiQuerySync. ckAll ticks or clears the four boxes together. For each
' chosen table, the click handler reads every row and builds one multi-row insert. It then
' truncates the target table, runs the insert, and moves pgBar one step per row. The sections run
' in a fixed order on one shared connection. An error in one section is shown and flagged but does
' not stop the later ones.
Imports MySql.Data.MySqlClient
Public Class frmCheckDownload

    ''' <summary>
    ''' ckAll only pushes its state onto the four boxes. Changing a single box afterwards leaves
    ''' ckAll as it is.
    ''' </summary>
    Private Sub ckAll_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ckAll.CheckedChanged
        If ckAll.Checked = True Then
            ckDriver.Checked = True
            ckHargaAgent.Checked = True
            ckLokasi.Checked = True
            ckVilla.Checked = True
        Else
            ckDriver.Checked = False
            ckHargaAgent.Checked = False
            ckLokasi.Checked = False
            ckVilla.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Turns the value into text, so Nothing gives an empty string, then escapes quotes and
    ''' backslashes with MySqlHelper.EscapeString. This lets the text sit between the single quotes
    ''' of the built insert. Every copied column passes through here, so each value is sent as a
    ''' quoted string whatever its type.
    ''' </summary>
    Private Function SqlText(ByVal value As Object) As String
        Return MySqlHelper.EscapeString("" & value)
    End Function

    Private Sub btnDownload_Click(sender As System.Object, e As System.EventArgs) Handles btnDownload.Click
        ' In "localhost" mode the handler returns before any table is read or truncated.
        If GlobalServerUse = "localhost" Then
            Peringatan("Tidak bisa download dalam model LOCAL SERVER, silahkan switch ke Server Online")
            Exit Sub
        End If
        Dim sqlAgent As String = ""
        Dim sqlLokasi As String = ""
        Dim sqlHotel As String = ""
        Dim sqlDriver As String = ""
        Dim sisipAgent As String = ""
        Dim sisipLokasi As String = ""
        Dim sisipHotel As String = ""
        Dim sisipDriver As String = ""
        ' Any section's Catch sets this flag. The success message at the end appears only while it
        ' stays False.
        Dim gagalSync As Boolean = False
        If ckHargaAgent.Checked = True Then
            lblProgress.Text = "Waiting Sync Data Agent....."
            pgBar.Minimum = 0
            pgBar.Value = 0
            ' The bar's Maximum is a separate count taken before the read. The row loop below
            ' therefore guards against stepping past it.
            pgBar.Maximum = HitungJumlahPG("select count(*) as 'Jum' from sysoffice_agent")
            sqlAgent = ""
            sisipAgent = ""
            Try
                Dim cmd As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand("select * from sysoffice_agent", ObjKoneksiMySQL9)
                ' All four sections share this one connection. Each section opens it here and
                ' closes it in its own Finally, so the next section can open it again.
                ObjKoneksiMySQL9.Open()
                Dim dr As MySql.Data.MySqlClient.MySqlDataReader = cmd.ExecuteReader
                sqlAgent = "insert into sysoffice_agent values "
                While dr.Read
                    ' Each row becomes one tuple. It starts with '' in place of source column 0,
                    ' followed by columns 1 to 41 in order, 42 values in all, which must match the
                    ' target table's column layout. Every tuple ends with a comma. For example,
                    ' two rows build " (...), (...),".
                    sisipAgent = sisipAgent & " ('','" & SqlText(dr.Item(1)) & "','" & SqlText(dr.Item(2)) & "','" & SqlText(dr.Item(3)) & "','" & SqlText(dr.Item(4)) & "','" & SqlText(dr.Item(5)) & "','" & SqlText(dr.Item(6)) & "','" & SqlText(dr.Item(7)) & "','" & SqlText(dr.Item(8)) & "','" & SqlText(dr.Item(9)) & "','" & SqlText(dr.Item(10)) & "','" & SqlText(dr.Item(11)) & "','" & SqlText(dr.Item(12)) & "','" & SqlText(dr.Item(13)) & "','" & SqlText(dr.Item(14)) & "','" & SqlText(dr.Item(15)) & "','" & SqlText(dr.Item(16)) & "','" & SqlText(dr.Item(17)) & "','" & SqlText(dr.Item(18)) & "','" & SqlText(dr.Item(19)) & "','" & SqlText(dr.Item(20)) & "','" & SqlText(dr.Item(21)) & "','" & SqlText(dr.Item(22)) & "','" & SqlText(dr.Item(23)) & "','" & SqlText(dr.Item(24)) & "','" & SqlText(dr.Item(25)) & "','" & SqlText(dr.Item(26)) & "','" & SqlText(dr.Item(27)) & "','" & SqlText(dr.Item(28)) & "','" & SqlText(dr.Item(29)) & "','" & SqlText(dr.Item(30)) & "','" & SqlText(dr.Item(31)) & "','" & SqlText(dr.Item(32)) & "','" & SqlText(dr.Item(33)) & "','" & SqlText(dr.Item(34)) & "','" & SqlText(dr.Item(35)) & "','" & SqlText(dr.Item(36)) & "','" & SqlText(dr.Item(37)) & "','" & SqlText(dr.Item(38)) & "','" & SqlText(dr.Item(39)) & "','" & SqlText(dr.Item(40)) & "','" & SqlText(dr.Item(41)) & "'),"
                    ' Value may not pass Maximum, so it stops at the count taken above.
                    If pgBar.Value < pgBar.Maximum Then pgBar.Value = pgBar.Value + 1
                End While
                dr.Close()
                ' The local table is emptied only after the rows are read, so each download replaces
                ' the table rather than adding to it.
                EksekusiQuerySync("truncate table sysoffice_agent")
                If sisipAgent <> "" Then
                    ' Drops the final comma, so with rows A and B the statement ends "values (A),
                    ' (B)". With no rows the insert is skipped and the table is left truncated,
                    ' that is, empty.
                    sisipAgent = sisipAgent.Substring(0, sisipAgent.Length - 1)
                    sqlAgent = sqlAgent & sisipAgent
                    EksekusiQuerySync(sqlAgent)
                End If
            Catch ex As Exception
                ' Failures from the read, the truncate or the insert all land here. The message is
                ' shown, and the next ticked section still runs.
                gagalSync = True
                MsgBox(ex.Message)
            Finally
                ObjKoneksiMySQL9.Close()
            End Try
        End If

        If ckLokasi.Checked = True Then
            sqlLokasi = ""
            sisipLokasi = ""
            lblProgress.Text = "Waiting Sync Data Area / Lokasi Extra....."
            ' Same sequence as the agent section, but each tuple holds '' plus source columns 1 to
            ' 7. Here Maximum is set before Value is reset to 0, unlike the other sections.
            pgBar.Maximum = HitungJumlahPG("select count(*) as 'Jum' from sysoffice_extra")
            pgBar.Minimum = 0
            pgBar.Value = 0
            Try
                Dim cmd As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand("select * from sysoffice_extra", ObjKoneksiMySQL9)
                ObjKoneksiMySQL9.Open()
                Dim dr As MySql.Data.MySqlClient.MySqlDataReader = cmd.ExecuteReader
                sqlLokasi = "insert into sysoffice_extra values "
                While dr.Read
                    sisipLokasi = sisipLokasi & " ('','" & SqlText(dr.Item(1)) & "','" & SqlText(dr.Item(2)) & "','" & SqlText(dr.Item(3)) & "','" & SqlText(dr.Item(4)) & "','" & SqlText(dr.Item(5)) & "','" & SqlText(dr.Item(6)) & "','" & SqlText(dr.Item(7)) & "'),"
                    If pgBar.Value < pgBar.Maximum Then pgBar.Value = pgBar.Value + 1
                End While
                dr.Close()
                ' As with agents, the truncate runs only after every row has been read. A failure
                ' while reading therefore leaves the existing rows untouched.
                EksekusiQuerySync("truncate table sysoffice_extra")
                If sisipLokasi <> "" Then
                    sisipLokasi = sisipLokasi.Substring(0, sisipLokasi.Length - 1)
                    sqlLokasi = sqlLokasi & sisipLokasi
                    EksekusiQuerySync(sqlLokasi)
                End If
            Catch ex As Exception
                gagalSync = True
                MsgBox(ex.Message)
            Finally
                ObjKoneksiMySQL9.Close()
            End Try
        End If

        If ckVilla.Checked = True Then
            sqlHotel = ""
            sisipHotel = ""
            ' Hotels and villas follow the same read, truncate, insert order, with '' plus source
            ' columns 1 to 4 per tuple.
            lblProgress.Text = "Waiting Sync Data Hotels / Villa ....."
            pgBar.Minimum = 0
            pgBar.Value = 0
            pgBar.Maximum = HitungJumlahPG("select count(*) as 'Jum' from sysoffice_hotels")
            Try
                Dim cmd As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand("select * from sysoffice_hotels", ObjKoneksiMySQL9)
                ObjKoneksiMySQL9.Open()
                Dim dr As MySql.Data.MySqlClient.MySqlDataReader = cmd.ExecuteReader
                sqlHotel = "insert into sysoffice_hotels values "
                While dr.Read
                    ' This tuple has no leading space, unlike the agent and area ones. The built
                    ' SQL is the same either way.
                    sisipHotel = sisipHotel & "('','" & SqlText(dr.Item(1)) & "','" & SqlText(dr.Item(2)) & "','" & SqlText(dr.Item(3)) & "','" & SqlText(dr.Item(4)) & "'),"
                    If pgBar.Value < pgBar.Maximum Then pgBar.Value = pgBar.Value + 1
                End While
                dr.Close()
                ' The truncate still comes before the empty check below. A source table with no
                ' rows therefore clears the target.
                EksekusiQuerySync("truncate table sysoffice_hotels")
                If sisipHotel <> "" Then
                    sisipHotel = sisipHotel.Substring(0, sisipHotel.Length - 1)
                    sqlHotel = sqlHotel & sisipHotel
                    EksekusiQuerySync(sqlHotel)
                End If
            Catch ex As Exception
                gagalSync = True
                MsgBox(ex.Message)
            Finally
                ObjKoneksiMySQL9.Close()
            End Try
        End If

        If ckDriver.Checked = True Then
            sqlDriver = ""
            sisipDriver = ""
            ' Drivers are handled last, with '' plus source columns 1 to 6 per tuple.
            lblProgress.Text = "Waiting Sync Data Driver ....."
            pgBar.Minimum = 0
            pgBar.Value = 0
            pgBar.Maximum = HitungJumlahPG("select count(*) as 'Jum' from sysoffice_driver")
            Try
                Dim cmd As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand("select * from sysoffice_driver", ObjKoneksiMySQL9)
                ObjKoneksiMySQL9.Open()
                Dim dr As MySql.Data.MySqlClient.MySqlDataReader = cmd.ExecuteReader
                sqlDriver = "insert into sysoffice_driver values "
                While dr.Read
                    sisipDriver = sisipDriver & "('','" & SqlText(dr.Item(1)) & "','" & SqlText(dr.Item(2)) & "','" & SqlText(dr.Item(3)) & "','" & SqlText(dr.Item(4)) & "','" & SqlText(dr.Item(5)) & "','" & SqlText(dr.Item(6)) & "'),"
                    If pgBar.Value < pgBar.Maximum Then pgBar.Value = pgBar.Value + 1
                End While
                dr.Close()
                ' Same replace-not-append rule as the other sections: the target is emptied, then
                ' refilled from the rows just read.
                EksekusiQuerySync("truncate table sysoffice_driver")
                If sisipDriver <> "" Then
                    sisipDriver = sisipDriver.Substring(0, sisipDriver.Length - 1)
                    sqlDriver = sqlDriver & sisipDriver
                    EksekusiQuerySync(sqlDriver)
                End If
            Catch ex As Exception
                ' A driver failure is flagged like the others, which suppresses the final success
                ' message.
                gagalSync = True
                MsgBox(ex.Message)
            Finally
                ObjKoneksiMySQL9.Close()
            End Try
        End If
        ' One message covers all sections. It also appears when no box was ticked, because
        ' gagalSync then stays False.
        If Not gagalSync Then PesanProses("Sync Data ke Local sukses !")
    End Sub

    Private Sub frmCheckDownload_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Clears the progress label so no status text shows until a download starts.
        lblProgress.Text = ""
    End Sub
End Class
