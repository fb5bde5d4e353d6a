''' <summary>
''' Marks a booking as not departed: it saves the entered reason as the remark on both the outbound
''' ticket and its return ticket, zeroes every passenger count on both, and renames the outbound
''' passenger with the earlier headcount in parentheses; it then refreshes the booking list grid and
''' closes the form.
''' </summary>
Public Class frmKonfirmTidakBerangkat

    Private Sub btnVerifikasi_Click(sender As Object, e As EventArgs) Handles btnVerifikasi.Click

        Dim TicketNumberPergi As String = xTicketNumber
        ' The return ticket is the outbound number with "0" appended, so "T123" becomes "T1230".
        Dim TicketNumberPulang As String = xTicketNumber & "0"
        Dim jumlahpax As Integer = 0

        ' Taken before the updates below zero the counts.
        jumlahpax = JumlahPaxTidakBerangkat(xTicketNumber)

        'update remark
        sSql = " update sysoffice_prebooking set remark='" & EscapeSql(Me.txtAlasan.Text) & "'  where TicketNumber='" & EscapeSql(TicketNumberPergi) & "'"
        EksekusiQuery(sSql)
        sSql = " update sysoffice_prebooking set remark='" & EscapeSql(Me.txtAlasan.Text) & "'  where TicketNumber='" & EscapeSql(TicketNumberPulang) & "'"
        EksekusiQuery(sSql)

        '***** Rubah kemudian namanya ditambahkan ()
        sSql = " update sysoffice_prebooking set numWNA_Adult=0, numWNA_Child=0, numWNI_Adult=0,  numWNI_Child=0, numFOC=0, numGuide=0, NumBaby=0, PassangerName = '" & EscapeSql(xNamaBerangkat) & " (" & CStr(jumlahpax) & ")'  where TicketNumber='" & EscapeSql(TicketNumberPergi) & "'"
        EksekusiQuery(sSql)
        ' The return row keeps its passenger name; only its counts are zeroed.
        sSql = " update sysoffice_prebooking set numWNA_Adult=0, numWNA_Child=0, numWNI_Adult=0,  numWNI_Child=0, numFOC=0, numGuide=0, NumBaby=0 where TicketNumber='" & EscapeSql(TicketNumberPulang) & "'"
        EksekusiQuery(sSql)

        PesanProses("Proses suskes")

        frmBookingList.IsiGrid2021()

        Me.Dispose()
  
    End Sub

    Private Shared Function EscapeSql(ByVal value As String) As String
        If value Is Nothing Then Return ""
        ' Backslashes are doubled before quotes, so O'Brien\ becomes O''Brien\\; Nothing becomes
        ' an empty string.
        Return value.Replace("\", "\\").Replace("'", "''")
    End Function
End Class
