' Copies one ticket's prebooking data out of MySQL and writes it, row by row, through the OLE DB
' connection into a table of the same name. It reads the driver remark and the drop remark first.
' Then it issues a delete, reads the matching prebooking rows into memory, adds a passenger
' summary and a trip type, and inserts them. The module-level connections and the shared sSql
' string are reused for every step, and each reader is closed before the connection is reopened.
' Errors are shown in a message box.
Imports System.Security.Cryptography
Imports System.Collections.Generic
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar
Imports MessagingToolkit.QRCode.Codec
Imports DevExpress.Utils
Imports System.Net.Mail
Imports EASendMail

Partial Module Module1

    Public Sub CopyTabletoTable(ByVal TicketNumber As String)
        Dim Remark2 As String
        Dim Remark1 As String
        Try
            ' Only the first matching row is used. If no row matches, Remark1 stays Nothing and
            ' later becomes an empty string through If(Remark1, "").
            sSql = "select remark from sysoffice_remark_driver where TicketNumber=@TicketNumber"
            Dim objCmd3 As New MySqlCommand(sSql, ObjKoneksiMySQL)
            objCmd3.Parameters.AddWithValue("@TicketNumber", TicketNumber)
            ' The shared connection is opened and closed around each reader because a MySQL
            ' connection allows only one open reader at a time.
            ObjKoneksiMySQL.Open()
            Dim Reader3 As MySqlDataReader
            Reader3 = objCmd3.ExecuteReader

            If Reader3.Read Then
                Remark1 = Reader3.Item(0)
            End If
            Reader3.Close()
            ObjKoneksiMySQL.Close()

            sSql = "select remark from sysoffice_remark_driver_drop where TicketNumber=@TicketNumber"
            Dim objCmd2 As New MySqlCommand(sSql, ObjKoneksiMySQL)
            objCmd2.Parameters.AddWithValue("@TicketNumber", TicketNumber)
            ObjKoneksiMySQL.Open()
            Dim Reader2 As MySqlDataReader
            Reader2 = objCmd2.ExecuteReader

            If Reader2.Read Then
                Remark2 = Reader2.Item(0)
            End If
            Reader2.Close()
            ObjKoneksiMySQL.Close()

            sSql = "select * from sysoffice_prebooking where  TicketNumber =@TicketNumber"
            Dim objCmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            objCmd.Parameters.AddWithValue("@TicketNumber", TicketNumber)
            ' objCmd already holds the select text, so handing this delete to EksekusiQuerySQL
            ' does not change the query that runs next.
            EksekusiQuerySQL("delete from sysoffice_prebooking")
            Dim TypePax As String
            Dim Return1 As String
            ' All rows are buffered so that every MySQL read finishes before any OLE DB insert
            ' starts.
            Dim Rows As New List(Of Object())
            ObjKoneksiMySQL.Open()
            Dim Reader As MySqlDataReader
            Reader = objCmd.ExecuteReader

            While Reader.Read
                ' For example, numWNA_Adult=2 and numFOC=1 with all other counts at zero build "
                ' WNA Adult : 2, FOC : 1,". After trimming this becomes " WNA Adult : 2, FOC : 1",
                ' keeping the leading space.
                TypePax = ""
                If Reader.Item("numWNA_Adult") > 0 Then
                    TypePax = TypePax & " WNA Adult : " & Reader.Item("numWNA_Adult") & ","
                End If
                If Reader.Item("numWNA_Child") > 0 Then
                    TypePax = TypePax & " WNA Child : " & Reader.Item("numWNA_Child") & ","
                End If
                If Reader.Item("numWNI_Adult") > 0 Then
                    TypePax = TypePax & " WNI Adult : " & Reader.Item("numWNI_Adult") & ","
                End If
                If Reader.Item("numWNI_Child") > 0 Then
                    TypePax = TypePax & " WNI Child : " & Reader.Item("numWNI_Child") & ","
                End If
                If Reader.Item("numFOC") > 0 Then
                    TypePax = TypePax & " FOC : " & Reader.Item("numFOC") & ","
                End If
                If Reader.Item("numGuide") > 0 Then
                    TypePax = TypePax & " Guide : " & Reader.Item("numGuide") & ","
                End If
                If Reader.Item("NumBaby") > 0 Then
                    TypePax = TypePax & " Infant : " & Reader.Item("NumBaby") & ","
                End If
                ' Column 20 is read by position. Only the exact value "YA" gives "Return", and any
                ' other value gives "One Way".
                If Reader.Item(20) = "YA" Then
                    Return1 = "Return"
                Else
                    Return1 = "One Way"
                End If

                ' Drops the trailing comma. If every count is zero, TypePax stays empty.
                If TypePax.Length > 0 Then
                    TypePax = TypePax.Substring(0, (TypePax.Length) - 1)
                End If

                ' The row takes columns 1 to 40 by position and skips column 0. Column 20 is
                ' replaced by Return1, and columns 24, 27, 29, 30 and 35 to 37 are converted to
                ' Double. TypePax and the two remarks are added at the end, so each row has 43
                ' values.
                Rows.Add(New Object() {Reader.Item(1), Reader.Item(2),
                Reader.Item(3), Reader.Item(4), Reader.Item(5), Reader.Item(6), Reader.Item(7), Reader.Item(8),
                Reader.Item(9), Reader.Item(10), Reader.Item(11), Reader.Item(12), Reader.Item(13), Reader.Item(14), Reader.Item(15),
                Reader.Item(16), Reader.Item(17), Reader.Item(18), Reader.Item(19), Return1, Reader.Item(21),
                Reader.Item(22), Reader.Item(23), CDbl((Reader.Item(24))), Reader.Item(25), Reader.Item(26), CDbl((Reader.Item(27))),
                Reader.Item(28), CDbl((Reader.Item(29))), CDbl((Reader.Item(30))), Reader.Item(31), Reader.Item(32),
                Reader.Item(33), Reader.Item(34), CDbl((Reader.Item(35))), CDbl((Reader.Item(36))), CDbl((Reader.Item(37))),
                Reader.Item(38), Reader.Item(39), Reader.Item(40), TypePax, If(Remark1, ""), If(Remark2, "")})
            End While
            Reader.Close()

            Dim ParamNames As New List(Of String)
            ' The 43 placeholders must match the row length and the target table's column order,
            ' because the insert names no columns.
            For i As Integer = 0 To 42
                ParamNames.Add("@p" & i)
            Next
            sSql = "insert into sysoffice_prebooking values(" & String.Join(",", ParamNames.ToArray()) & ")"

            ' The rows go to the Access staging table the delete above emptied (frmCetakPrebooking
            ' prints from it), not back into the MySQL table they were read from.
            ObjKoneksiOLEDB.Open()
            For Each Values As Object() In Rows
                Using objInsert As New OleDb.OleDbCommand(sSql, ObjKoneksiOLEDB)
                    For i As Integer = 0 To Values.Length - 1
                        ' OLE DB binds parameters by position, not by name, so the order in which
                        ' they are added is the order in which they are inserted.
                        objInsert.Parameters.AddWithValue("@p" & i, Values(i))
                    Next
                    objInsert.ExecuteNonQuery()
                End Using
            Next
            ObjKoneksiOLEDB.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closes the shared connection even when a step fails. An error is shown, not passed
            ' to the caller.
            ObjKoneksiMySQL.Close()
        End Try
    End Sub

End Module
