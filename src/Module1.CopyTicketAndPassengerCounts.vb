' Copies one ticket's check-in rows from MySQL into an OLE DB table and supplies per-departure
' counts: boat capacity, booked, checked-in, infant and not-yet-checked-in passengers, and the
' next queue number. Every method uses the shared ObjKoneksiMySQL and sSql, opening the connection
' for each query and closing it again, so a caller must not hold that connection open when calling
' in. Errors are shown with MsgBox and not rethrown, so a failed function returns its default of
' 0.
Imports MySql.Data.MySqlClient
Imports MessagingToolkit.QRCode.Codec
Imports MessagingToolkit.QRCode.Codec.Data
Imports MessagingToolkit.QRCode.ErrorCorrectLevel
Imports System.Drawing.Printing
Imports System.Drawing.Bitmap
Imports System.Drawing.Text
Imports System.Drawing.Imaging
Imports System.Collections.Generic
Partial Module Module1

    'Deklarasi

    Public Sub CopyTabletoTableTicket(ByVal TicketNumber As String)
        ' Left as Nothing when no remark row exists; the later "" & concatenation turns that into
        ' an empty string in the copied row.
        Dim RemarkDepart As String
        Dim RemarkPulang As String
        ' Departure, date and time of the related prebooking, copied into every inserted row.
        Dim DepartureSebelumnya As String
        Dim DateSebelumnya As String
        Dim TimeSebelumnya As String

        Dim MaxPass As Integer


        Try
            'remark Depart
            sSql = "select remark from sysoffice_remark_driver where TicketNumber=@TicketNumber"
            Dim cmdremarkDepart As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmdremarkDepart.Parameters.AddWithValue("@TicketNumber", TicketNumber)
            ObjKoneksiMySQL.Open()
            Dim drremarkdepart As MySqlDataReader = cmdremarkDepart.ExecuteReader
            If drremarkdepart.Read Then
                RemarkDepart = drremarkdepart(0)
            End If
            drremarkdepart.Close()
            ObjKoneksiMySQL.Close()

            'remark Pulang
            sSql = "select remark from sysoffice_remark_driver_drop where TicketNumber=@TicketNumber"
            Dim cmdremarkPulang As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmdremarkPulang.Parameters.AddWithValue("@TicketNumber", TicketNumber)
            ObjKoneksiMySQL.Open()
            Dim drremarkPulang As MySqlDataReader = cmdremarkPulang.ExecuteReader

            If drremarkPulang.Read Then
                RemarkPulang = drremarkPulang(0)

            End If
            drremarkPulang.Close()
            ObjKoneksiMySQL.Close()

            'isi variabel untuk data ODRP
            sSql = "select Departure, DateDeparture, TimeDeparture from sysoffice_prebooking where  TicketNumber =@TicketNumber"
            Dim cmdODRP As New MySqlCommand(sSql, ObjKoneksiMySQL)
            ' The prebooking lookup uses the ticket number with "0" appended, so ticket "T123" is
            ' looked up as "T1230".
            cmdODRP.Parameters.AddWithValue("@TicketNumber", TicketNumber & "0")
            ObjKoneksiMySQL.Open()
            Dim drODRP As MySqlDataReader = cmdODRP.ExecuteReader
            If drODRP.Read Then
                DepartureSebelumnya = drODRP(0).ToString
                DateSebelumnya = drODRP(1).ToString
                TimeSebelumnya = drODRP(2).ToString
            Else
                ' With no matching prebooking, all three fields become "-" rather than empty.
                DepartureSebelumnya = "-"
                DateSebelumnya = "-"
                TimeSebelumnya = "-"
            End If
            drODRP.Close()
            ObjKoneksiMySQL.Close()

            'pengambilan data penumpang
            MaxPass = 0
            sSql = "select * from sysoffice_checkin where  TicketNumber =@TicketNumber"
            Dim cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmd.Parameters.AddWithValue("@TicketNumber", TicketNumber)

            ' The clear runs once per call, before the check-in reader is opened and before any
            ' insert is queued.
            EksekusiQuerySQL("delete from sysoffice_checkin")

            ObjKoneksiMySQL.Open()

            Dim dr As MySqlDataReader = cmd.ExecuteReader
            ' Inserts are only queued while the MySQL reader is open; they run afterwards in one
            ' pass on the OLE DB connection.
            Dim InsertCommands As New List(Of OleDb.OleDbCommand)
            'pengisian data yang diambil di database sysoffice_checkin
            While dr.Read
                Dim Keterangan, InsertCopy, TyTour As String
                Keterangan = ""

                ' Each non-zero category adds a " Label : n," fragment, so 2 WNA adults and 1
                ' infant give " WNA Adult : 2, Infant : 1,".
                If dr("numWNA_Adult") > 0 Then Keterangan += " WNA Adult : " & dr("numWNA_Adult") & ","
                If dr("numWNA_Child") > 0 Then Keterangan += " WNA Child : " & dr("numWNA_Child") & ","
                If dr("numWNI_Adult") > 0 Then Keterangan += " WNI Adult : " & dr("numWNI_Adult") & ","
                If dr("numWNI_Child") > 0 Then Keterangan += " WNI Child : " & dr("numWNI_Child") & ","
                If dr("numFOC") > 0 Then Keterangan += " FOC : " & dr("numFOC") & ","
                If dr("numGuide") > 0 Then Keterangan += " Guide : " & dr("numGuide") & ","
                If dr("NumBaby") > 0 Then Keterangan += " Infant : " & dr("NumBaby") & ","

                ' The total is taken from the current row only and overwritten on each row; for 2
                ' WNA adults, 1 WNI child and 1 infant it is 4.
                MaxPass = dr("numWNA_Adult") + dr("numWNA_Child") + dr("numWNI_Adult") + dr("numWNI_Child") + dr("numFOC") + dr("numGuide") + dr("NumBaby")

                ' Drops the trailing comma; the leading space stays, and a row with all counts
                ' zero gives an empty string.
                Keterangan = Keterangan.TrimEnd(","c)

                'Tyyp Tour
                TyTour = ""
                ' Column 20 holds a flag; "YA" maps to "Return" and any other value, including
                ' empty, maps to "One Way".
                If dr(20).ToString = "YA" Then
                    TyTour = "Return"
                Else
                    TyTour = "One Way"
                End If

                Dim Nilai As New List(Of String)
                ' Copies columns 1 to 51, so column 0 is never copied, and position 20 gets the
                ' tour type instead of the raw flag.
                For i As Integer = 1 To 51
                    If i = 20 Then
                        Nilai.Add(TyTour)
                    Else
                        Nilai.Add("" & dr(i))
                    End If
                Next
                ' Six values follow the 51 copied columns, so each insert carries 57 values, @p0
                ' to @p56.
                Nilai.Add(Keterangan)
                Nilai.Add("" & DepartureSebelumnya)
                Nilai.Add("" & DateSebelumnya)
                Nilai.Add("" & TimeSebelumnya)
                Nilai.Add("" & RemarkDepart)
                Nilai.Add("" & RemarkPulang)

                ' The copy goes to the Access staging table the delete above emptied.
                Dim InsertCmd As New OleDb.OleDbCommand()
                ' Each row gets its own command, so parameters from one row never mix with
                ' another's.
                InsertCmd.Connection = ObjKoneksiOLEDB
                Dim NamaParam As New List(Of String)
                For j As Integer = 0 To Nilai.Count - 1
                    NamaParam.Add("@p" & j)
                    ' OLE DB binds parameters by position, so the order they are added must match
                    ' the placeholder order in the statement.
                    InsertCmd.Parameters.AddWithValue("@p" & j, Nilai(j))
                Next
                ' The insert has no column list, so the target table must have exactly 57 columns
                ' in this order.
                InsertCopy = "insert into sysoffice_checkin values(" & String.Join(",", NamaParam.ToArray()) & ")"
                InsertCmd.CommandText = InsertCopy
                InsertCommands.Add(InsertCmd)

            End While

            dr.Close()

            ' The OLE DB connection is opened once, after the MySQL reader is closed, for all the
            ' queued inserts.
            ObjKoneksiOLEDB.Open()
            For Each InsertCmd As OleDb.OleDbCommand In InsertCommands
                InsertCmd.ExecuteNonQuery()
            Next
            ObjKoneksiOLEDB.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

            ObjKoneksiMySQL.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Returns the boat capacity mapped to one departure date and time.
    ''' </summary>
    Function LoadMaxKapal(ByVal DateDeparture As String, ByVal TimeDeparture As String) As Integer
        Try
            Dim cmdKapasitas As New MySqlCommand("Select kapasitas_max from sysoffice_boat_mapping where date_depart=@DateDeparture and time_depart=@TimeDeparture", ObjKoneksiMySQL)
            cmdKapasitas.Parameters.AddWithValue("@DateDeparture", DateDeparture)
            cmdKapasitas.Parameters.AddWithValue("@TimeDeparture", TimeDeparture)
            ObjKoneksiMySQL.Open()
            Dim drKapasitas As MySqlDataReader = cmdKapasitas.ExecuteReader
            If drKapasitas.Read Then
                LoadMaxKapal = drKapasitas(0)
            Else
                ' With no mapping row for that date and time, capacity falls back to 220; on an
                ' exception it stays 0.
                LoadMaxKapal = 220
            End If
            drKapasitas.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

    End Function


    ''' <summary>
    ''' Sums booked passengers for one departure from prebooking, leaving out infants (NumBaby) and
    ''' counting only rows with TicketNumber_Count=1.
    ''' </summary>
    Function JumlahPenumpangSekarang(ByVal DateDeparture As String, ByVal TimeDeparture As String) As Integer
        Try
            sSql = "SELECT DateDeparture,TimeDeparture, sum(numWNA_Adult + numWNA_Child + numWNI_Adult + numWNI_Child + numFOC + numGuide) as Jum FROM sysoffice_prebooking where DateDeparture=@DateDeparture and TimeDeparture=@TimeDeparture and TicketNumber_Count=1 group by DateDeparture,TimeDeparture"
            Dim JumPen As New MySqlCommand(sSql, ObjKoneksiMySQL)
            JumPen.Parameters.AddWithValue("@DateDeparture", DateDeparture)
            JumPen.Parameters.AddWithValue("@TimeDeparture", TimeDeparture)
            ObjKoneksiMySQL.Open()
            Dim drjumlah As MySqlDataReader = JumPen.ExecuteReader

            ' Because of the GROUP BY, a departure with no matching rows returns no row at all,
            ' which gives 0 here.
            If drjumlah.Read Then
                ' Column 2 is the Jum sum; columns 0 and 1 only echo the grouping keys.
                JumlahPenumpangSekarang = drjumlah(2)
            Else
                JumlahPenumpangSekarang = 0
            End If
            drjumlah.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function
    ''' <summary>
    ''' Same count as JumlahPenumpangSekarang but over sysoffice_checkin, so it reports passengers
    ''' already checked in.
    ''' </summary>
    Function JumlahPenumpangSekarangCheckin(ByVal DateDeparture As String, ByVal TimeDeparture As String) As Integer
        Try
            sSql = "SELECT DateDeparture,TimeDeparture, ifnull(sum(numWNA_Adult + numWNA_Child + numWNI_Adult + numWNI_Child + numFOC + numGuide),0) as Jum FROM sysoffice_checkin where DateDeparture=@DateDeparture and TimeDeparture=@TimeDeparture  and TicketNumber_Count=1 group by DateDeparture,TimeDeparture"
            Dim JumPen As New MySqlCommand(sSql, ObjKoneksiMySQL)
            JumPen.Parameters.AddWithValue("@DateDeparture", DateDeparture)
            JumPen.Parameters.AddWithValue("@TimeDeparture", TimeDeparture)
            ObjKoneksiMySQL.Open()
            Dim drjumlah As MySqlDataReader = JumPen.ExecuteReader

            If drjumlah.Read Then
                JumlahPenumpangSekarangCheckin = drjumlah(2)
            Else
                JumlahPenumpangSekarangCheckin = 0
            End If
            drjumlah.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function
    ''' <summary>
    ''' Counts infants on bookings for the departure that have no check-in row, matched either by
    ''' TicketNumber with TicketNumber_Count=1 or by srcServer.
    ''' </summary>
    Function JumlahPenumpangSekarangInfant(ByVal DateDeparture As String, ByVal TimeDeparture As String) As Integer
        Try
            sSql = "SELECT DateDeparture,TimeDeparture, ifnull(sum(NumBaby),0) as Jum FROM sysoffice_prebooking where DateDeparture=@DateDeparture and TimeDeparture=@TimeDeparture and TicketNumber_Count=1 and TicketNumber not in (select TicketNumber from sysoffice_checkin where TicketNumber_Count=1)  and TicketNumber not in (select srcServer from sysoffice_checkin) group by DateDeparture,TimeDeparture"
            Dim JumPen As New MySqlCommand(sSql, ObjKoneksiMySQL)
            JumPen.Parameters.AddWithValue("@DateDeparture", DateDeparture)
            JumPen.Parameters.AddWithValue("@TimeDeparture", TimeDeparture)
            ObjKoneksiMySQL.Open()
            Dim drjumlah As MySqlDataReader = JumPen.ExecuteReader

            If drjumlah.Read Then
                JumlahPenumpangSekarangInfant = drjumlah(2)
            Else
                JumlahPenumpangSekarangInfant = 0
            End If
            drjumlah.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function
    ''' <summary>
    ''' Counts infants already checked in for one departure, over rows with TicketNumber_Count=1.
    ''' </summary>
    Function JumlahPenumpangSekarangInfantCheckin(ByVal DateDeparture As String, ByVal TimeDeparture As String) As Integer
        Try
            sSql = "SELECT DateDeparture,TimeDeparture, ifnull(sum(NumBaby),0) as Jum FROM sysoffice_checkin where DateDeparture=@DateDeparture and TimeDeparture=@TimeDeparture and TicketNumber_Count=1 group by DateDeparture,TimeDeparture"
            Dim JumPen As New MySqlCommand(sSql, ObjKoneksiMySQL)
            JumPen.Parameters.AddWithValue("@DateDeparture", DateDeparture)
            JumPen.Parameters.AddWithValue("@TimeDeparture", TimeDeparture)
            ObjKoneksiMySQL.Open()
            Dim drjumlah As MySqlDataReader = JumPen.ExecuteReader

            If drjumlah.Read Then
                JumlahPenumpangSekarangInfantCheckin = drjumlah(2)
            Else
                JumlahPenumpangSekarangInfantCheckin = 0
            End If
            drjumlah.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function


    ''' <summary>
    ''' Counts non-infant passengers booked for the departure whose ticket has no check-in row,
    ''' using the same two exclusions as the infant query.
    ''' </summary>
    Function JumlahPenumpangBelumCheckin(ByVal DateDeparture As String, ByVal TimeDeparture As String) As Integer
        JumlahPenumpangBelumCheckin = 0
        Try

            ' With no GROUP BY, the aggregate always yields exactly one row, and ifnull turns the
            ' NULL sum of an empty set into 0.
            sSql = " SELECT ifnull((SUM(numWNA_Adult) + SUM(numWNA_Child) + SUM(numWNI_Adult) + SUM(numWNI_Child) + SUM(numFOC) + SUM(numGuide)),0) AS 'Sisa'  FROM sysoffice_prebooking WHERE DateDeparture = @DateDeparture AND TimeDeparture = @TimeDeparture  AND TicketNumber_Count = 1 AND TicketNumber NOT IN ( SELECT TicketNumber FROM sysoffice_checkin WHERE TicketNumber_Count = 1 )  and TicketNumber not in (select srcServer from sysoffice_checkin)"

            Dim JumBelumCheckin As New MySqlCommand(sSql, ObjKoneksiMySQL)
            JumBelumCheckin.Parameters.AddWithValue("@DateDeparture", DateDeparture)
            JumBelumCheckin.Parameters.AddWithValue("@TimeDeparture", TimeDeparture)
            ObjKoneksiMySQL.Open()
            Dim drjumlah As MySqlDataReader = JumBelumCheckin.ExecuteReader
            If drjumlah.Read Then
                ' Reads column 0, the Sisa total, because this query has no grouping columns.
                JumlahPenumpangBelumCheckin = drjumlah(0)
            Else
                JumlahPenumpangBelumCheckin = 0
            End If
            drjumlah.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function


    ''' <summary>
    ''' Gives the next queue number for a departure: the highest NumUrut in check-in plus one, over
    ''' all rows for that date and time whatever TicketNumber_Count is.
    ''' </summary>
    Function NumberUrutPassanger(ByVal DateDeparture As String, ByVal TimeDeparture As String) As Integer

        Try

            sSql = "SELECT ifnull(max(NumUrut),0) as Jumlah FROM sysoffice_checkin where DateDeparture=@DateDeparture and TimeDeparture=@TimeDeparture group by DateDeparture,TimeDeparture"
            Dim JumPen As New MySqlCommand(sSql, ObjKoneksiMySQL)
            JumPen.Parameters.AddWithValue("@DateDeparture", DateDeparture)
            JumPen.Parameters.AddWithValue("@TimeDeparture", TimeDeparture)
            ObjKoneksiMySQL.Open()
            Dim drjumlah As MySqlDataReader = JumPen.ExecuteReader

            ' With no check-in rows the grouped query returns nothing, so the first passenger gets
            ' 1.
            If drjumlah.Read Then
                NumberUrutPassanger = drjumlah(0)
            Else
                NumberUrutPassanger = 0
            End If
            ' Adds one to the highest number found, so a highest NumUrut of 7 returns 8.
            NumberUrutPassanger = NumberUrutPassanger + 1
            drjumlah.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function


End Module
