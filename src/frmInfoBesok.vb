' On form load, reads tomorrow's prebookings from MySQL, grouped by departure time, and fills
' txtPesan with a summary message. It uses the shared connection and the TanggalEsok value, and
' opens and closes the connection itself.
Imports MySql.Data.MySqlClient

Public Class frmInfoBesok

    Private Sub frmInfoBesok_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Counts only rows with a non-empty departure time and TicketNumber_Count of 1, splitting
        ' the total into WNA, WNI, and FOC plus babies.
        sSql = "select TimeDeparture,sum(numWNA_Adult+numWNA_Child+numWNI_Adult+numWNI_Child+numFOC+NumBaby) as 'Total', sum(numWNA_Adult+numWNA_Child) as 'Asing', sum(numWNI_Adult+numWNI_Child) as 'Local', sum(numFOC+NumBaby) as 'FOC' from sysoffice_prebooking where DateDeparture=@TanggalEsok and TimeDeparture <> '' and TicketNumber_Count=1 group by TimeDeparture order by TimeDeparture; "

        Dim Pesannya As String
        Pesannya = "INFO SEMENTARA BESOK " & TanggalEsok & vbCrLf & vbCrLf

        Try
            Dim CommandSQL As MySqlCommand = New MySqlCommand(sSql, ObjKoneksiMySQL)
            CommandSQL.Parameters.AddWithValue("@TanggalEsok", TanggalEsok)
            ObjKoneksiMySQL.Open()

            Dim DataReader As MySqlDataReader
            DataReader = CommandSQL.ExecuteReader

            While DataReader.Read
                ' Each group adds one line, e.g. "08:00 12pax, (5 asing, 6 local, 1 FOC /
                ' Infant)".
                Pesannya = Pesannya & DataReader.Item(0) & " " & DataReader.Item(1) & "pax, (" & DataReader.Item(2) & " asing, " & DataReader.Item(3) & " local, " & DataReader.Item(4) & " FOC / Infant)" & vbCrLf
            End While
            DataReader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs even after an error, in which case the message keeps just its header.
            ObjKoneksiMySQL.Close()
        End Try
        Me.txtPesan.Text = Pesannya
    End Sub
End Class
