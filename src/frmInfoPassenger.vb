' Shows a ticket's booking and trip details in a memo box when the form loads. The data comes from
' MySQL through the shared connection ObjKoneksiMySQL and the shared query string sSql. The Load
' handler passes the shared xTicketNumber and StatusPerjalanan to DetailPerjalanan. That method
' picks the prebooking or check-in table by status and builds the outbound text. When the row is
' marked as a return trip, it runs a second query for the return leg, then joins both text blocks
' into txtmemo.
Imports MySql.Data.MySqlClient

Public Class frmInfoPassenger

    ''' <summary>
    ''' The two text blocks and the return flag are kept in fields so the second query and the final
    ''' memo assembly can use what the first query read.
    ''' </summary>
    Dim KeteranganDetail As String
    Dim KeteranganDROP As String
    Dim status_return As String
    Public Sub DetailPerjalanan(ByVal TiketNomer As String, ByVal Status As String)

        ' Only nine-character ticket numbers are looked up. Any other length shows a warning
        ' instead and leaves the memo untouched.
        If Len(TiketNomer) = 9 Then
            Dim srcServer As String = ""
            Try
                Dim Agent As String, BookedBy As String, wna_adult As String, wna_child As String, wni_adult As String, wni_child As String
                Dim foc As String, guide As String, infant As String, departure As String, dept_date As String, dept_time As String, pp_pickup As String, drop_off As String
                Dim book_date As String, tipetrip As String

                ' Status is compared exactly. Only the string "Prebooking" selects the prebooking
                ' table, and every other value, including an empty one, reads the check-in table.
                If Status = "Prebooking" Then
                    sSql = "SELECT * from sysoffice_prebooking where TicketNumber=@TicketNumber"
                Else
                    sSql = "SELECT * from sysoffice_checkin where TicketNumber=@TicketNumber"
                End If

                Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
                cmd.Parameters.AddWithValue("@TicketNumber", TiketNomer)
                ObjKoneksiMySQL.Open()
                Dim reader As MySqlDataReader = cmd.ExecuteReader
                ' Only the first matching row is read. If no row matches, the detail fields are
                ' not rebuilt.
                If reader.Read Then
                    book_date = reader("BookingDate")
                    tipetrip = reader("TipeTrip")
                    Agent = reader("Agent")
                    BookedBy = reader("BookedBy")
                    wna_adult = reader("numWNA_Adult")
                    wna_child = reader("numWNA_Child")
                    wni_adult = reader("numWNI_Adult")
                    wni_child = reader("numWNI_Child")
                    foc = reader("numFOC")
                    guide = reader("numGuide")
                    infant = reader("NumBaby")
                    departure = reader("Departure")
                    dept_date = reader("DateDeparture")
                    dept_time = reader("TimeDeparture")
                    pp_pickup = reader("PinPointPickupDep")
                    drop_off = reader("DropOffDep")
                    ' Only the exact value "YA" counts as a return trip, both for this label and
                    ' later for the return lookup.
                    status_return = reader("status_return")
                    Dim retrip As String = ""
                    If status_return = "YA" Then
                        retrip = "Return Trip"
                    Else
                        retrip = "One Way"
                    End If

                    If Status <> "Prebooking" Then srcServer = reader("srcServer")
                    KeteranganDetail = "Booking Date  : " & book_date & vbCrLf & _
                                       "Tipe Trip  :  " & tipetrip & vbCrLf & _
                                       "Status Return  :  " & retrip & vbCrLf & _
                                      "Agent  :  " & Agent & vbCrLf & _
                                      "BookedBy  :  " & BookedBy & vbCrLf & vbCrLf & _
                                       "WNA Adult  :  " & wna_adult & vbCrLf & _
                                      "WNA Child  :  " & wna_child & vbCrLf & _
                                      "WNI Adult  :  " & wni_adult & vbCrLf & _
                                      "WNI Child  :  " & wni_child & vbCrLf & _
                                      "FOC  :  " & foc & vbCrLf & _
                                      "Guide  :  " & guide & vbCrLf & _
                                      "Infant  :  " & infant & vbCrLf & vbCrLf & vbCrLf & _
                                      "DEPART INFO " & vbCrLf & _
                                      "Depart  :  " & departure & vbCrLf & _
                                      "Date Departure  :  " & dept_date & vbCrLf & _
                                      "Time Departure  :  " & dept_time & vbCrLf & _
                                      "Lokasi Pickup  :  " & pp_pickup & vbCrLf & _
                                      "Lokasi Drop  :  " & drop_off
                End If
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
                ' Exit Sub skips the return lookup and the memo update, but the Finally block
                ' below still closes the connection first.
                Exit Sub
            Finally
                ObjKoneksiMySQL.Close()
            End Try
            ' These "-" defaults are what the return block shows when no return row is found.
            Dim ret_departure As String = "-", ret_date As String = "-", ret_time As String = "-", ret_pickup As String = "-", ret_drop As String = "-"
            KeteranganDROP = ""
            If status_return = "YA" Then
                sSql = "SELECT * from sysoffice_prebooking where TicketNumber=@TicketNumber"
                Dim cmd1 As New MySqlCommand(sSql, ObjKoneksiMySQL)
                ' The return leg is stored as a separate prebooking row whose number is the shared
                ' xTicketNumber with "0" appended, so 123456789 becomes 1234567890. It is searched
                ' in the prebooking table whatever Status was.
                cmd1.Parameters.AddWithValue("@TicketNumber", xTicketNumber & "0")
                Dim read1 As MySqlDataReader = Nothing
                ObjKoneksiMySQL.Open()
                Try
                read1 = cmd1.ExecuteReader
                If read1.Read Then
                    ret_departure = read1("Departure") : ret_date = read1("DateDeparture") : ret_time = read1("TimeDeparture") : ret_pickup = read1("PinPointPickupDep") : ret_drop = read1("DropOffDep")
                Else
                    ret_departure = "-"
                    ret_date = "-"
                    ret_time = "-"
                    ret_pickup = "-"
                    ret_drop = "-"
                End If
                KeteranganDROP = "RETURN INFO " & vbCrLf & _
                                 "Depart  :  " & ret_departure & vbCrLf & _
                                 "Date Departure  :  " & ret_date & vbCrLf & _
                                 "Time Departure  :  " & ret_time & vbCrLf & _
                                 "Lokasi Pickup  :  " & ret_pickup & vbCrLf & _
                                 "Lokasi Drop  :  " & ret_drop
                Finally
                ' The reader is closed before the connection so the shared connection can be
                ' opened again by the next lookup.
                If read1 IsNot Nothing Then read1.Close()
                ObjKoneksiMySQL.Close()
                End Try
            End If
            ' For one-way trips KeteranganDROP stays empty, so the memo ends with two blank lines
            ' after the outbound details.
            txtmemo.Text = KeteranganDetail & vbCrLf & vbCrLf & KeteranganDROP
        Else
            Peringatan("Sedang di proses")
        End If
    End Sub

    Private Sub frmInfoPassenger_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The ticket number and status come from shared variables, so they must hold the intended
        ' values before this form loads.
        DetailPerjalanan(xTicketNumber, StatusPerjalanan)
    End Sub
End Class
