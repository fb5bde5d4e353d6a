' Builds a passenger summary for one departure date and time from sysoffice_checkin, as plain text
' for the memo box and as HTML for email. On load, the date editor is set to yyyy-MM-dd with
' today's date, and the time combo is filled from sysoffice_trip. Picking a time runs
' GetDetailPaxOwner, which sums passenger counts, fetches FOC names through GetFOCDetail on a
' second connection, gets Kitas counts, then groups tickets by drop-off point. Each query opens
' and closes the shared connection around its reader. Results go to the public fields and txtmemo.
Imports MySql.Data.MySqlClient
Public Class frmInfoPaxOwner
    ''' <summary>
    ''' These are filled by GetDetailPaxOwner: isiText with the plain-text summary, isiEmail with
    ''' the HTML summary, and InfoDropEmail with the HTML drop-off lines.
    ''' </summary>
    Public isiText As String = ""
    Public isiEmail As String = ""
    ''' <summary>
    ''' GetFOCDetail resets this field, but GetDetailPaxOwner declares its own local NamaFOC, so the
    ''' name list built there does not land here.
    ''' </summary>
    Public NamaFOC As String = ""
    Public InfoDropEmail As String = ""
    Private Sub frmInfoPaxOwner_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The queries compare DateDeparture against the editor's text, so these formats decide the
        ' exact string sent as the parameter.
        Me.dtDateDepartFilter.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        Me.dtDateDepartFilter.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtDateDepartFilter.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        Me.dtDateDepartFilter.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtDateDepartFilter.Properties.Mask.EditMask = "yyyy-MM-dd"
        Me.dtDateDepartFilter.Text = Format(Now, "yyyy-MM-dd")

        ' The list is cleared first so it holds only the str_time rows returned by the query.
        Me.cmbTimeDepartFilter.Properties.Items.Clear()
        Call IsiCombobox(Me.cmbTimeDepartFilter, "select str_time from sysoffice_trip")
    End Sub
    Public Sub GetDetailPaxOwner()
        Dim CmdEmail As MySqlCommand
        Dim CmbEmail As MySqlDataReader
        Dim IsiInfo, JumlahDrop2, NamaFOC As String
        Dim FOCPax, GuidePax, WNA_Adult, WNA_Child, WNI_Adult, WNI_Child, TotalPax, InfantPax As Integer

        ' An aggregate with no GROUP BY returns exactly one row, and ifnull turns empty sums into
        ' 0, so the Integer reads below never receive DBNull. Only rows with TicketNumber_Count=1
        ' are counted.
        sSql = " Select ifnull(sum(numWNA_Adult),0) as numWNA_Adult, ifnull(sum(numWNA_Child),0) as numWNA_Child, " & _
              " ifnull(sum(numWNI_Adult),0) as numWNI_Adult, ifnull(sum(numWNI_Child),0) as numWNI_Child, ifnull(sum(numFOC),0) as numFOC, " & _
              " ifnull(sum(numGuide),0) as numGuide ,ifnull(sum(NumBaby),0) as NumBaby  from sysoffice_checkin where DateDeparture=@DateDeparture and TimeDeparture=@TimeDeparture and TicketNumber_Count=1"
        CmdEmail = New MySqlCommand(sSql, ObjKoneksiMySQL)
        CmdEmail.Parameters.AddWithValue("@DateDeparture", Me.dtDateDepartFilter.Text)
        CmdEmail.Parameters.AddWithValue("@TimeDeparture", Me.cmbTimeDepartFilter.Text)
        ObjKoneksiMySQL.Open()
        CmbEmail = CmdEmail.ExecuteReader

        If CmbEmail.Read Then
            WNA_Adult = CmbEmail.Item("numWNA_Adult")
            WNA_Child = CmbEmail.Item("numWNA_Child")
            WNI_Adult = CmbEmail.Item("numWNI_Adult")
            WNI_Child = CmbEmail.Item("numWNI_Child")
            FOCPax = CmbEmail.Item("numFOC")
            GuidePax = CmbEmail.Item("numGuide")
            InfantPax = CmbEmail.Item("NumBaby")
            ' Infants are left out of TotalPax and added in the TOTAL line instead. For example,
            ' 10 WNA adults, 2 FOC, 1 guide and 3 infants give TotalPax 13 and the line "TOTAL 13
            ' + 3 = 16 PAX".
            TotalPax = WNA_Adult + WNA_Child + WNI_Adult + WNI_Child + FOCPax + GuidePax
        End If
        CmbEmail.Close()
        ObjKoneksiMySQL.Close()

        Call GetFOCDetail()

        If FOCPax = 0 Then
            NamaFOC = ""
        Else
            ' GetFOCDetail returns each name followed by a comma, so two FOC names appear as "(
            ' Ani,Budi, )".
            NamaFOC = "( " & GetFOCDetail() & " )"
        End If

        Dim jumlahKitasAdult As Integer = 0
        Dim JumlahKitasChild As Integer = 0


        ' Both helpers receive the same date and time text used by the queries.
        jumlahKitasAdult = GetJumlahKitasAdult(Me.dtDateDepartFilter.Text, Me.cmbTimeDepartFilter.Text)
        JumlahKitasChild = GetJumlahKitasChild(Me.dtDateDepartFilter.Text, Me.cmbTimeDepartFilter.Text)

        ' Here WNA counts are shown net of Kitas, so 10 WNA adults with 3 Kitas gives "WNA Adult 7
        ' Pax" and "Kitas Adult: 3". Arithmetic binds tighter than &, so the subtraction and
        ' TotalPax + InfantPax are worked out before concatenation.
        Me.isiText = "Info Total " & Me.dtDateDepartFilter.Text & " (" & Me.cmbTimeDepartFilter.Text & ")" + vbNewLine + "" + vbNewLine + "" + _
                 "WNA Adult " & WNA_Adult - jumlahKitasAdult & " Pax " + vbNewLine + _
                 "WNA Child " & WNA_Child - JumlahKitasChild & " Pax " + vbNewLine + _
                 "Kitas Adult: " & jumlahKitasAdult & vbNewLine + _
                 "Kitas Child: " & JumlahKitasChild & vbNewLine + _
                 "WNI Adult " & WNI_Adult & " Pax " + vbNewLine + _
                 "WNI Child " & WNI_Child & " Pax " + vbNewLine + _
                 "FOC " & FOCPax & " Pax " + NamaFOC + vbNewLine + _
                 "Guide " & GuidePax & " Pax" + vbNewLine + _
                 "Infant " & InfantPax & " Pax " + vbNewLine + vbNewLine + _
                 "TOTAL " & TotalPax & " + " & InfantPax & " = " & TotalPax + InfantPax & " PAX"
        'mulai tampilkan

        sSql = ("select DropOffDep, count(TicketNumber) as 'Jumlah' from sysoffice_checkin where DateDeparture=@DateDeparture and TimeDeparture=@TimeDeparture and DropOffDep <> 'OT' group by DropOffDep ")
        ' Rows with drop-off 'OT' are excluded, and each remaining drop-off point yields its
        ' ticket count. Unlike the sum query, this one has no TicketNumber_Count filter.
        CmdEmail = New MySqlCommand(sSql, ObjKoneksiMySQL)
        CmdEmail.Parameters.AddWithValue("@DateDeparture", Me.dtDateDepartFilter.Text)
        CmdEmail.Parameters.AddWithValue("@TimeDeparture", Me.cmbTimeDepartFilter.Text)
        ObjKoneksiMySQL.Open()
        CmbEmail = CmdEmail.ExecuteReader

        Dim DropOff As String
        Me.InfoDropEmail = ""
        isiEmail = ""

        ' Each group adds one line to the plain-text list and one line to the HTML list.
        Do While CmbEmail.Read
            DropOff = CmbEmail.Item(0)
            JumlahDrop2 = CmbEmail.Item(1)
            IsiInfo = IsiInfo + JumlahDrop2 & " Pax " & DropOff + ", " + vbNewLine
            Me.InfoDropEmail = Me.InfoDropEmail & "" & JumlahDrop2 & " Pax " & DropOff + "," + "<br>" + vbNewLine
        Loop
        CmbEmail.Close()
        ObjKoneksiMySQL.Close()

        ' The email uses the raw WNA sums without subtracting Kitas and has no Kitas lines, so its
        ' figures can differ from the memo text.
        Me.isiEmail = "<b>Info Total</b> " & Me.dtDateDepartFilter.Text & " (" & Me.cmbTimeDepartFilter.Text & ")" + "<br><br>" + vbNewLine + vbNewLine + _
                "WNA Adult " & WNA_Adult & " Pax <br>" + vbNewLine + _
                "WNA Child " & WNA_Child & " Pax <br>" + vbNewLine + _
                 "WNI Adult " & WNI_Adult & " Pax <br>" + vbNewLine + _
                 "WNI Child " & WNI_Child & " Pax <br>" + vbNewLine + _
                "FOC " & FOCPax & " Pax " + NamaFOC + "" + vbNewLine + "<br>Guide " & GuidePax & " Pax <br>" + vbNewLine + _
                "Infant " & InfantPax & " Pax <br>" + vbNewLine + vbNewLine + _
                "TOTAL " & TotalPax & " + " & InfantPax & " = " & TotalPax + InfantPax & " PAX <br><br><br><br> " + _
                "<b>Info DROP</b> <br><nr>" + InfoDropEmail

        txtmemo.Text = isiText + vbNewLine + vbNewLine + "Info DROP " + vbNewLine + vbNewLine + IsiInfo
    End Sub
    ''' <summary>
    ''' Only a change of time rebuilds the summary; changing the date alone does not.
    ''' </summary>
    Private Sub cmbTimeDepartFilter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTimeDepartFilter.SelectedIndexChanged
        Call GetDetailPaxOwner()
    End Sub
    ''' <summary>
    ''' This runs on ObjKoneksiMySQL9. On an exception it shows the message and returns whatever
    ''' names were already gathered, and Finally closes the connection in every case.
    ''' </summary>
    Function GetFOCDetail() As String
        Dim isinya As String
        Try
            sSql = " Select PassangerName  from sysoffice_checkin where DateDeparture=@DateDeparture and TimeDeparture=@TimeDeparture and status='FOC'"
            NamaFOC = ""
            Dim CmdNamaFOC = New MySqlCommand(sSql, ObjKoneksiMySQL9)
            CmdNamaFOC.Parameters.AddWithValue("@DateDeparture", Me.dtDateDepartFilter.Text)
            CmdNamaFOC.Parameters.AddWithValue("@TimeDeparture", Me.cmbTimeDepartFilter.Text)
            ObjKoneksiMySQL9.Open()

            Dim DatReadera = CmdNamaFOC.ExecuteReader
            While DatReadera.Read
                isinya = isinya & DatReadera.Item(0) & ","
            End While
            DatReadera.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL9.Close()
        End Try
        Return isinya
    End Function
    Private Sub btnTambahAgent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTambahAgent.Click

    End Sub
End Class
