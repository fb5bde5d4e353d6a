' Fills the memo with the passengers booked for activity trips on the booking list's
' departure-filter date, one text block per booking.
Imports MySql.Data.MySqlClient

Public Class frmInfoActivity

    Private Sub frmInfoActivity_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim dDate = frmBookingList.dtDateDepartFilter.Text
        Dim sTime = frmBookingList.cmbTimeDepartFilter.Text
        Dim info = ""
        Try


            ' Only rows with TicketNumber_Count=1 and one of six activity trip types are read,
            ' sorted so bookings of the same trip sit together.
            sSql = "select * from sysoffice_prebooking where DateDeparture=@DateDeparture  and TicketNumber_Count=1" &
                " and TipeTrip in ('Snorkeling Trip','One Day Trip','Stay Well Package','Nusa Penida Twin Islands','Nusa Penida West Trip','Nusa Ceningan Trip') order by TipeTrip"
            Dim CmdSelect = New MySqlCommand(sSql, ObjKoneksiMySQL)
            CmdSelect.Parameters.AddWithValue("@DateDeparture", dDate)
            ObjKoneksiMySQL.Open()
            Dim DR As MySqlDataReader = CmdSelect.ExecuteReader
            Do While DR.Read
                ' + binds tighter than &, so WNA and WNI counts are added before joining; e.g. 2
                ' and 1 adults show as 3.
                info = info & "Nama Passenger : " & DR("PassangerName") & vbNewLine &
                    "Agent : " & DR("Agent") & vbNewLine &
                    "Activity : " & DR("TipeTrip") & vbNewLine &
                    "Pax Detail,  Adult : " & DR("numWNA_Adult") + DR("numWNI_Adult") & ", Child :  " & DR("numWNA_Child") + DR("numWNI_Child") &
                    ", FOC : " & DR("numFOC") & ", Guide : " & DR("numGuide") & ", Infant : " & DR("NumBaby") & vbNewLine & vbNewLine

            Loop
            DR.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Finally closes the shared connection even after an error, so a later Open on it does
            ' not fail; the memo then gets whatever text was built, possibly none.
            ObjKoneksiMySQL.Close()
        End Try
        txtmemo.Text = info
    End Sub
End Class
