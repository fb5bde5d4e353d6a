' Rebuilds the printable rows for an existing invoice number and opens the print page. Verifying
' rejects placeholder numbers, empties the working table sysoffice_pendapatan, looks up the
' agent's contact details, and snapshots the invoice rows into sysoffice_pendapatan_invoice when
' isRePrint returns False. It then copies the snapshot back into the working table. All queries
' share ObjKoneksiMySQL, which is opened and closed around each reader.
Imports MySql.Data.MySqlClient
Imports MySql.Data

Public Class frmReprintInvoice

    ''' <summary>
    ''' The number is prefilled from NomerRePrint, so callers set it before showing this form.
    ''' </summary>
    Private Sub frmReprintInvoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtNomerInvoice.Text = NomerRePrint
    End Sub

    Private Sub btnVerifikasi_Click(sender As Object, e As EventArgs) Handles btnVerifikasi.Click
        Dim telpAgen As String
        Dim alamat As String
        Dim faxAgen As String

        ' Rows still under TEMP-INV or ADMIN-INV have no issued invoice number, so nothing is
        ' deleted or printed for them.
        If txtNomerInvoice.Text = "TEMP-INV" Or txtNomerInvoice.Text = "ADMIN-INV" Then
            Peringatan("Belum memiliki No. Invoice, tidak bisa Re-Print.")
        Else
            ' The whole working table is emptied, not just this invoice's rows, so the print page
            ' sees only the rows rebuilt below.
            sSql = "delete from sysoffice_pendapatan"
            EksekusiQuerySQL(sSql)
            sSql = "Select agent from sysoffice_pendapatan where InvoiceNo=@InvoiceNo"
            Dim sqlcmdAgent As New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL)
            sqlcmdAgent.Parameters.AddWithValue("@InvoiceNo", txtNomerInvoice.Text)
            Dim sqldareaderAgent As MySql.Data.MySqlClient.MySqlDataReader


            ObjKoneksiMySQL.Open()
            sqldareaderAgent = sqlcmdAgent.ExecuteReader
            ' Only the first matching row is used; with none, AgentReprint keeps whatever value it
            ' already held.
            If sqldareaderAgent.Read Then
                AgentReprint = sqldareaderAgent(0)

            End If
            sqldareaderAgent.Close()
            ObjKoneksiMySQL.Close()

            Dim xnama As String

            xnama = ""
            Try
                sSql = "SELECT * from sysoffice_agent where nama_agent = @NamaAgent"
                Dim sqlcmda As New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL)
                sqlcmda.Parameters.AddWithValue("@NamaAgent", AgentReprint)
                Dim sqldareadera As MySql.Data.MySqlClient.MySqlDataReader

                ObjKoneksiMySQL.Open()
                sqldareadera = sqlcmda.ExecuteReader

                ' If no agent matches, telpAgen, faxAgen and alamat stay Nothing, and SqlText
                ' turns them into empty strings in the insert below.
                If sqldareadera.Read Then

                    telpAgen = sqldareadera!telp
                    faxAgen = sqldareadera!telp
                    alamat = sqldareadera!alamat
                    xnama = sqldareadera!nama_agent
                End If

                sqldareadera.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                ObjKoneksiMySQL.Close()
            End Try

            ' The snapshot is copied only when isRePrint returns False; otherwise the rows already
            ' in sysoffice_pendapatan_invoice are read as they are.
            If isRePrint(txtNomerInvoice.Text) = False Then
                sSql = "insert into sysoffice_pendapatan_invoice select * from sysoffice_pendapatan where InvoiceNo='" & SqlText(txtNomerInvoice.Text) & "'"
                EksekusiQuery(sSql)
            End If

            Try
                sSql = "Select  * from sysoffice_pendapatan_invoice where InvoiceNo=@InvoiceNo order by id_laporan asc"
                Dim sqlcmd As New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL)
                sqlcmd.Parameters.AddWithValue("@InvoiceNo", txtNomerInvoice.Text)
                Dim sqldareader As MySql.Data.MySqlClient.MySqlDataReader

                ObjKoneksiMySQL.Open()
                sqldareader = sqlcmd.ExecuteReader

                While sqldareader.Read

                    ' The insert has no column list, so its 29 values must follow the table's
                    ' column order exactly. Each row is stamped with the current time to the
                    ' minute, plus the agent's phone, fax and address.
                    sSqlLaporan = "insert into sysoffice_pendapatan values ('" & SqlText(sqldareader!depart_date) & "','" & SqlText(sqldareader!depart_from) & "','" & SqlText(sqldareader!depart_time) & "','" & SqlText(sqldareader!ticket_number) & "','" & SqlText(sqldareader!guest_name) & "','" & SqlText(sqldareader!wna_adult) & "','" & SqlText(sqldareader!wna_child) & "','" & SqlText(sqldareader!wni_adult) & "','" & SqlText(sqldareader!wni_child) & "','" & SqlText(sqldareader!foc) & "','" & SqlText(sqldareader!guide) & "','" & SqlText(sqldareader!infant) & "','" & SqlText(sqldareader!cargo) & "','" & SqlText(sqldareader!type_trip) & "','" & SqlText(sqldareader!nationality) & "','" & SqlText(sqldareader!agent) & "','" & SqlText(sqldareader!nominal_cancellatin_fee) & "','" & SqlText(sqldareader!nominal_total_price) & "','" & SqlText(sqldareader!nominal_collect_cash) & "','" & SqlText(sqldareader!nominal_collect_BCA) & "','" & SqlText(sqldareader!nominal_collect_BRI) & "','" & SqlText(sqldareader!nominal_account) & "','" & SqlText(sqldareader!nominal_fee) & "','" & Format(Now, "yyyy-MM-dd HH:mm") & "','" & SqlText(telpAgen) & "','" & SqlText(faxAgen) & "','" & SqlText(alamat) & "','" & SqlText(txtNomerInvoice.Text) & "','" & SqlText(sqldareader!InvoicePrintBy) & "')"
                    EksekusiQuerySQL(sSqlLaporan)
                End While

                sqldareader.Close()


            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                ' Closing in Finally frees the shared connection for the next Open even when a row
                ' insert throws.
                ObjKoneksiMySQL.Close()
            End Try
            ' The print page opens even after a failure above has shown its message box, so it may
            ' show only some of the rows.
            frmHalamanCetakInvoice.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Converts a reader or text value into escaped text for a quoted SQL literal. Nothing or
    ''' DBNull gives an empty string; anything else goes through CStr and is then escaped, so the
    ''' quote in a value such as O'Neil does not close the literal.
    ''' </summary>
    Private Shared Function SqlText(value As Object) As String
        If value Is Nothing OrElse IsDBNull(value) Then
            Return ""
        End If
        Return MySqlHelper.EscapeString(CStr(value))
    End Function
End Class
