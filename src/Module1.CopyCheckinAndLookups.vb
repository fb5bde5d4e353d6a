' Provides database helpers over module-level MySQL connections: user-code lookups, yes/no
' existence checks, counts and sums, filling a lookup combo, exporting a report to PDF, and
' rebuilding the prebooking table from a ticket's check-in rows. Most functions follow one
' pattern: set a default result, open a shared connection, run a parameterized query, read the
' first row, show any error in a message box, and close the connection in Finally. On any failure
' the default result is what the caller gets. Several functions overwrite the module-level sSql
' string. The shared connections must be closed before each call, because opening an already-open
' connection raises an error.
Imports MySql.Data.MySqlClient
Imports System.IO
Imports DevExpress.XtraEditors
Imports Microsoft.Reporting.WinForms

Partial Module Module1


    ''' <summary>
    ''' Returns server_kode from the first sysoffice_user row whose password equals the argument. It
    ''' returns an empty string when no row matches or when any step fails. It uses ObjKoneksiMySQL9
    ''' rather than the main connection, so it does not depend on the state of ObjKoneksiMySQL.
    ''' </summary>
    Public Function GetKodeUserdariPassword(ByVal Password As String) As String
        GetKodeUserdariPassword = ""
        Try
            ' The query goes into the shared sSql, so any later code that reads sSql sees this
            ' statement until another function replaces it.
            sSql = "select server_kode from sysoffice_user where password=@Password"
            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL9)
            cmd.Parameters.AddWithValue("@Password", Password)
            ObjKoneksiMySQL9.Open()
            Dim dr As MySqlDataReader = cmd.ExecuteReader
            If dr.Read Then
                GetKodeUserdariPassword = dr.Item("server_kode")
            End If
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing in Finally runs on both the success path and the error path, so the next
            ' caller can call Open on ObjKoneksiMySQL9 again.
            ObjKoneksiMySQL9.Close()
        End Try
    End Function

    ''' <summary>
    ''' Renders the viewer's local report to PDF bytes in memory, then writes them to savePath.
    ''' FileMode.Create replaces any existing file at that path.
    ''' </summary>
    Public Sub SavePDF(ByVal viewer As ReportViewer, ByVal savePath As String)
        Dim mimeType, encoding, extension As String
        Dim streamIds() As String = Nothing
        Dim warnings() As Warning = Nothing
        ' The empty device-info string asks for the renderer's default PDF settings. Render fills
        ' the MIME type, encoding, extension, stream ids and warnings through its ByRef arguments;
        ' this method then writes only the returned bytes.
        Dim bytes As Byte() = viewer.LocalReport.Render("PDF", "", mimeType, encoding, extension, streamIds, warnings)

        Using fs As New FileStream(savePath, FileMode.Create)
            fs.Write(bytes, 0, bytes.Length)
        End Using
    End Sub


    ''' <summary>
    ''' Runs caller-supplied SQL whose first column is expected to be a number, such as a COUNT. The
    ''' result follows the last row read: rows with values 3 then 0 give False, and no rows give
    ''' False. With On Error Resume Next, errors never reach the caller and no message box is shown.
    ''' </summary>
    Public Function CekAdaDataBiaya(ByVal sSQL As String) As Boolean
        On Error Resume Next
        CekAdaDataBiaya = False
        Dim cmd As New MySqlCommand(sSQL, ObjKoneksiMySQLSub)
        ObjKoneksiMySQLSub.Open()
        Dim dr As MySqlDataReader = cmd.ExecuteReader
        Do While dr.Read
            If dr.Item(0) = 0 Then
                CekAdaDataBiaya = False
            Else
                CekAdaDataBiaya = True
            End If
        Loop
        dr.Close()
    End Function

    
    ''' <summary>
    ''' Returns True when any sysoffice_user row has the given password. It runs the same query as
    ''' GetKodeUserdariPassword, but on ObjKoneksiMySQL, and only tests whether a row exists.
    ''' </summary>
    Function CekKodeServerSukses(ByVal txtKodeServer As String) As Boolean
        CekKodeServerSukses = False
        Try
            Dim cmd As New MySqlCommand("Select server_kode from sysoffice_user where password =@Password", ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@Password", txtKodeServer)
            ObjKoneksiMySQL.Open()
            Dim dr As MySqlDataReader = cmd.ExecuteReader
            If dr.Read Then
                CekKodeServerSukses = True
            End If
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function


    ''' <summary>
    ''' Returns True when sysoffice_remark_driver already holds a departure remark for the ticket.
    ''' CopyTabletoTableCheckin reads its remark text from this same table.
    ''' </summary>
    Function CekSudahAdaRemarkDriver(ByVal TicketNumber As String) As Boolean
        CekSudahAdaRemarkDriver = False
        Try
            Dim cmd As New MySqlCommand("Select * from sysoffice_remark_driver where  TicketNumber  =@TicketNumber", ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@TicketNumber", TicketNumber)
            ObjKoneksiMySQL.Open()
            Dim dr As MySqlDataReader = cmd.ExecuteReader
            If dr.Read Then
                CekSudahAdaRemarkDriver = True
            End If
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function


    ''' <summary>
    ''' The counterpart for drop-off remarks: it checks sysoffice_remark_driver_drop, the table
    ''' CopyTabletoTableCheckin reads RemarkDrop from.
    ''' </summary>
    Function CekSudahAdaRemarkDriverDrop(ByVal TicketNumber As String) As Boolean
        CekSudahAdaRemarkDriverDrop = False
        Try
            Dim cmd As New MySqlCommand("Select * from sysoffice_remark_driver_drop where  TicketNumber  =@TicketNumber", ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@TicketNumber", TicketNumber)
            ObjKoneksiMySQL.Open()
            Dim dr As MySqlDataReader = cmd.ExecuteReader
            If dr.Read Then
                CekSudahAdaRemarkDriverDrop = True
            End If
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function

    ''' <summary>
    ''' Fills a LookUpEdit from the caller's query on a fresh connection built from
    ''' MySQL_ConnectionString, so the shared connections are never touched. The query must return a
    ''' column named Search, because that column serves as both the value and the displayed text. On
    ''' error the full exception text is shown and the combo keeps its previous data source.
    ''' </summary>
    Public Sub IsiComboEdit(ByVal cmb As LookUpEdit, ByVal xSelect As String)
        Dim da As New MySqlDataAdapter
        Dim dt As DataSet = New DataSet
        Dim cols As Integer = 0
        Dim con As MySqlConnection = New MySqlConnection(MySQL_ConnectionString)
        con.Close()
        Try
            con.Open()
            Dim cmd As New MySqlCommand(xSelect, con)
            da.SelectCommand = cmd
            da.Fill(dt)
            da.Dispose()
            cmd.Dispose()
            con.Close()
            ' The adapter puts the query's first result set into Tables(0); any further result
            ' sets are not bound.
            cmb.Properties.DataSource = dt.Tables(0)
            cmb.Properties.ValueMember = "Search"
            cmb.Properties.DisplayMember = "Search"
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
        ' The last Close also covers the error path, where the Close inside Try was skipped.
        con.Close()
    End Sub

    ''' <summary>
    ''' Counts sysoffice_pass_temp rows whose random_id equals the ticket number passed in and whose
    ''' status matches. COUNT(*) always returns one row, so the result is the count, or 0 on error.
    ''' </summary>
    Public Function CekJumlahPassengerTemp(ByVal TicketNumber As String, ByVal Status As String) As Integer
        CekJumlahPassengerTemp = 0
        Try
            sSql = "Select count(*) as jum from sysoffice_pass_temp where random_id=@TicketNumber and status=@Status"
            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@TicketNumber", TicketNumber)
            cmd.Parameters.AddWithValue("@Status", Status)
            ObjKoneksiMySQL.Open()
            Dim dr As MySqlDataReader = cmd.ExecuteReader
            If dr.Read Then
                CekJumlahPassengerTemp = dr.Item(0)
            End If
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function


    ''' <summary>
    ''' Adds sum(jumlah_bayar) and sum(downpayment) over check-ins for one departure and date. For
    ''' example, payments 100 and 50 with down payments 20 and 0 give 170. When no row matches, both
    ''' SUMs are NULL; converting that NULL to Decimal raises an error, which shows a message box
    ''' and leaves the result 0.
    ''' </summary>
    Public Function HitungGrandTotalCash(ByVal Departure As String, ByVal DateDeparture As String) As Decimal
        HitungGrandTotalCash = 0
        Try
            sSql = "Select sum(jumlah_bayar) + sum(downpayment) as jum from sysoffice_checkin where Departure=@Departure and DateDeparture=@DateDeparture"
            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@Departure", Departure)
            cmd.Parameters.AddWithValue("@DateDeparture", DateDeparture)
            ObjKoneksiMySQL.Open()
            Dim dr As MySqlDataReader = cmd.ExecuteReader
            If dr.Read Then
                HitungGrandTotalCash = dr.Item(0)
            End If
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function

    ''' <summary>
    ''' Runs caller-supplied SQL and returns the first column of the first row as an Integer. It
    ''' returns 0 when the query returns no rows or when any step fails.
    ''' </summary>
    Function HitungJumlahPG(ByVal xsSQL As String) As Integer
        HitungJumlahPG = 0
        Try
            Dim cmd As New MySqlCommand(xsSQL, ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            Dim dr As MySqlDataReader = cmd.ExecuteReader
            If dr.Read Then
                HitungJumlahPG = dr.Item(0)
            End If
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function

    ''' <summary>
    ''' Returns True when sysoffice_hotels already has a row whose str_nama_hotel equals the given
    ''' name.
    ''' </summary>
    Function CekNamaHotels(ByVal NamaHotel As String) As Boolean
        CekNamaHotels = False
        Try
            sSql = "Select * from sysoffice_hotels where str_nama_hotel=@NamaHotel"
            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@NamaHotel", NamaHotel)
            ObjKoneksiMySQL.Open()
            Dim dr As MySqlDataReader = cmd.ExecuteReader
            If dr.Read Then
                CekNamaHotels = True
            End If
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function

    ''' <summary>
    ''' Returns True when sysoffice_prebooking holds the ticket. CopyTabletoTableCheckin empties
    ''' that table and refills it for a single ticket, so this is True only for the ticket last
    ''' copied, and only if that copy inserted rows.
    ''' </summary>
    Function CekAdaPreBooking(ByVal xTiketNumber As String) As Boolean
        CekAdaPreBooking = False
        Try
            sSql = "Select * from sysoffice_prebooking where TicketNumber=@TicketNumber"
            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@TicketNumber", xTiketNumber)
            ObjKoneksiMySQL.Open()
            Dim dr As MySqlDataReader = cmd.ExecuteReader
            If dr.Read Then
                CekAdaPreBooking = True
            End If
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function

    ''' <summary>
    ''' Reads the departure and drop remarks, empties sysoffice_prebooking, then inserts one
    ''' prebooking row for each check-in row of the ticket. The remark reads each open and close
    ''' ObjKoneksiMySQL in turn, because the check-in reader needs that connection afterwards.
    ''' </summary>
    Public Sub CopyTabletoTableCheckin(ByVal TicketNumber As String)
        Try
            Dim cmd, cmd1, cmd2 As MySqlCommand
            Dim dr, dr1, dr2 As MySqlDataReader
            Dim RemarkDepart, RemarkDrop As String
            Dim PaxInfo, ReturnType As String


            sSql = "select remark from sysoffice_remark_driver where TicketNumber=@TicketNumber"
            cmd2 = New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd2.Parameters.AddWithValue("@TicketNumber", TicketNumber)
            ObjKoneksiMySQL.Open()
            dr2 = cmd2.ExecuteReader
            If dr2.Read Then
                ' Escaped here because the text is later pasted into the INSERT statement. If no
                ' remark row exists, RemarkDepart stays Nothing and adds nothing to the statement.
                RemarkDepart = MySqlHelper.EscapeString(dr2(0))
            End If
            dr2.Close()
            ObjKoneksiMySQL.Close()

            sSql = "select remark from sysoffice_remark_driver_drop where TicketNumber=@TicketNumber"
            cmd1 = New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd1.Parameters.AddWithValue("@TicketNumber", TicketNumber)
            ObjKoneksiMySQL.Open()
            dr1 = cmd1.ExecuteReader
            If dr1.Read Then
                RemarkDrop = MySqlHelper.EscapeString(dr1(0))
            End If
            dr1.Close()
            ObjKoneksiMySQL.Close()

            sSql = "select * from sysoffice_checkin where  TicketNumber =@TicketNumber"
            cmd = New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@TicketNumber", TicketNumber)


            'Kosongkan Table
            EksekusiQuerySQL("delete from sysoffice_prebooking")


            ' The delete empties the whole table, not only this ticket's rows. It runs before this
            ' Open, while the connection is still closed. If a later step fails, the table stays
            ' empty or holds only the rows inserted so far.
            ObjKoneksiMySQL.Open()
            dr = cmd.ExecuteReader
            ' Each matching check-in row produces its own insert, so a ticket with three check-in
            ' rows yields three prebooking rows.
            Do While dr.Read
                ' PaxInfo is rebuilt for each row and lists only the categories whose count is
                ' above zero, each followed by a comma.
                PaxInfo = ""
                If dr.Item("numWNA_Adult") > 0 Then
                    PaxInfo = PaxInfo & " WNA Adult : " & dr.Item("numWNA_Adult") & ","
                End If
                If dr.Item("numWNA_Child") > 0 Then
                    PaxInfo = PaxInfo & " WNA Child : " & dr.Item("numWNA_Child") & ","
                End If
                If dr.Item("numWNI_Adult") > 0 Then
                    PaxInfo = PaxInfo & " WNI Adult : " & dr.Item("numWNI_Adult") & ","
                End If
                If dr.Item("numWNI_Child") > 0 Then
                    PaxInfo = PaxInfo & " WNI Child : " & dr.Item("numWNI_Child") & ","
                End If
                If dr.Item("numFOC") > 0 Then
                    PaxInfo = PaxInfo & " FOC : " & dr.Item("numFOC") & ","
                End If
                If dr.Item("numGuide") > 0 Then
                    PaxInfo = PaxInfo & " Guide : " & dr.Item("numGuide") & ","
                End If
                If dr.Item("NumBaby") > 0 Then
                    PaxInfo = PaxInfo & " Infant : " & dr.Item("NumBaby") & ","
                End If

                ' Reads column 20 by position in the SELECT * result. Only the exact text "YA"
                ' marks a return trip; any other value becomes "One Way".
                If dr.Item(20) = "YA" Then
                    ReturnType = "Return"
                Else
                    ReturnType = "One Way"
                End If
                ' Trims the trailing comma. With 2 WNA adults and 1 infant, " WNA Adult : 2,
                ' Infant : 1," becomes " WNA Adult : 2, Infant : 1". If every count is zero,
                ' PaxInfo stays empty.
                If PaxInfo.Length > 0 Then
                    PaxInfo = PaxInfo.Substring(0, PaxInfo.Length - 1)
                End If

                ' The INSERT has no column list, so its values must stay in the same order as the
                ' columns of sysoffice_prebooking. Text goes through TeksSql or EscapeString.
                ' PaxInfo and ReturnType are built only from fixed labels and numbers. The CDbl
                ' amounts become text using the current culture's number format.
                sSql = "insert into sysoffice_prebooking values(" & _
                                "'" & TeksSql(dr.Item("BookingDate")) & "','" & _
                                   TeksSql(dr.Item("TicketNumber")) & "'," & _
                                   " '" & TeksSql(dr.Item("TipeTrip")) & "','" & _
                                   MySqlHelper.EscapeString(dr.Item("BookedBy").ToString()) & "','" & _
                                   MySqlHelper.EscapeString(dr.Item("Agent").ToString()) & "','" & _
                                   dr.Item("numWNA_Adult") & "'," & _
                                   " '" & dr.Item("numWNA_Child") & "','" & _
                                   dr.Item("numWNI_Adult") & "'," & _
                                   " '" & dr.Item("numWNI_Child") & "','" & _
                                   dr.Item("numFOC") & "','" & _
                                   dr.Item("numGuide") & "','" & _
                                   dr.Item("NumBaby") & "'," & _
                                   " '" & TeksSql(dr.Item("Departure")) & "','" & _
                                   TeksSql(dr.Item("DateDeparture")) & "','" & _
                                   TeksSql(dr.Item("TimeDeparture")) & "'," & _
                                   " '" & MySqlHelper.EscapeString(dr.Item("PinPointPickupDep").ToString()) & "','" & _
                                   MySqlHelper.EscapeString(dr.Item("DriverPinPointDep").ToString()) & "','" & _
                                   MySqlHelper.EscapeString(dr.Item("DropOffDep").ToString()) & "'," & _
                                   " '" & MySqlHelper.EscapeString(dr.Item("DriverDropOffDep").ToString()) & "','" & _
                                    ReturnType & "','" & _
                                   TeksSql(dr.Item("status_cargo")) & "'," & _
                                   " '" & TeksSql(dr.Item("PaymentType")) & "','" & _
                                   TeksSql(dr.Item("ServerID")) & "','" & _
                                   TeksSql(dr.Item("TotalHargaTIket")) & "','" & _
                                    TeksSql(dr.Item("HargaPickupDepart")) & "'," & _
                                   " '" & TeksSql(dr.Item("HargaPickupReturn")) & "','" & _
                                   CDbl(dr.Item("TotalHargaExtra")) & "'," & _
                                   " '" & TeksSql(dr.Item("PaymentTypeExtra")) & "','" & _
                                   CDbl(dr.Item("GrandTotal")) & "','" & _
                                   CDbl(dr.Item("GrandTotalCargo")) & "'," & _
                                   " '" & TeksSql(dr.Item("TicketNumber_Count")) & "','" & _
                                   MySqlHelper.EscapeString(dr.Item("PassangerName").ToString()) & "'," & _
                                   " '" & MySqlHelper.EscapeString(dr.Item("Nationality").ToString()) & "','" & _
                                   MySqlHelper.EscapeString(dr.Item("AdditionalTypeExtra").ToString()) & "','" & _
                                   CDbl(dr.Item("AdditionalCharges")) & "'," & _
                                   " '" & CDbl(dr.Item("downpayment")) & "','" & _
                                   CDbl(dr.Item("sisabayar")) & "','" & _
                                   MySqlHelper.EscapeString(dr.Item("bank").ToString()) & "'," & _
                                   " '" & MySqlHelper.EscapeString(dr.Item("handphone").ToString()) & "','" & _
                                   MySqlHelper.EscapeString(dr.Item("remark").ToString()) & "','" & _
                                   PaxInfo & "','" & _
                                   RemarkDepart & "','" & _
                                   RemarkDrop & "')"

                ' Each insert runs while dr is still open on ObjKoneksiMySQL.
                EksekusiQuerySQL(sSql)
            Loop
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closes ObjKoneksiMySQL even when a row fails partway through. Rows already inserted
            ' before the failure remain in the table.
            ObjKoneksiMySQL.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Concatenating with an empty string turns Nothing into "" and turns other values, such as
    ''' numbers and dates, into text before escaping. That lets database fields of any type be
    ''' passed straight in.
    ''' </summary>
    Private Function TeksSql(ByVal nilai As Object) As String
        Return MySqlHelper.EscapeString("" & nilai)
    End Function

End Module
