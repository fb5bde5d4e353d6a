''' <summary>
''' Lists the passengers for one chosen departure date and time who have no entry in easy_log.
''' Double-clicking a row sends that ticket to a web push endpoint. The form also builds a passenger
''' manifest in tb_print_easy from either the check-in table or the prebooking table. Both print
''' handlers follow the same order: choose the port labels, empty tb_print_easy, compute the totals
''' into the shared fields, then insert one numbered row per passenger and open
''' frmPrintPassengerEasyBook. The totals and GagalHitungTotal must be set before the inserts,
''' because every inserted row copies the totals.
''' </summary>
Public Class frmMonitoringEasybook
    ''' <summary>
    ''' Departure time exactly as shown in cmbTimeDepart; it is copied into every manifest row.
    ''' </summary>
    Private JamBerangkat As String

    ''' <summary>
    ''' Departure date rearranged from the picker's yyyy-MM-dd text into dd-MM-yyyy.
    ''' </summary>
    Private TanggalBerangkat As String

    ''' <summary>
    ''' Date and time joined as "dd-MM-yyyy HH:mm:00" for the manifest's first date column.
    ''' </summary>
    Private TanggaldanJamBerangkat As String

    ''' <summary>
    ''' Set by the totals routines; the sum of WNI adults, WNI children, FOC and guides.
    ''' </summary>
    Private TotalLocal As Integer

    ''' <summary>
    ''' Set by the totals routines; the sum of WNA adults and WNA children.
    ''' </summary>
    Private TotalAsing As Integer

    Private TotalInfant As Integer

    Private TOtalPenumpang As Integer

    ''' <summary>
    ''' Set to True when a totals query throws, so the print handler stops before inserting any
    ''' rows.
    ''' </summary>
    Private GagalHitungTotal As Boolean
    ''' <summary>
    ''' Letter suffixes for the passenger rows under one ticket number: the first row gets A, the
    ''' second B, and so on. A ticket with more than 26 rows would index past the end of the array.
    ''' </summary>
    Dim AkhiranTiket() As String = {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"}

    ''' <summary>
    ''' The picker's display and edit formats are both yyyy-MM-dd, because the SQL parameters and
    ''' the Mid slicing in the print handlers read dtDateDepart.Text in that layout.
    ''' </summary>
    Private Sub frmMonitoringEasybook_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dtDateDepart.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtDateDepart.Properties.DisplayFormat.FormatType = Global.DevExpress.Utils.FormatType.DateTime

        dtDateDepart.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtDateDepart.Properties.EditFormat.FormatType = Global.DevExpress.Utils.FormatType.DateTime

        dtDateDepart.Properties.Mask.EditMask = "yyyy-MM-dd"

        dtDateDepart.Text = Format(Now, "yyyy-MM-dd")
        cmbTimeDepart.SelectedIndex = 0


    End Sub

    ''' <summary>
    ''' Reloads the grid from the shared connection; the column indexes used in SetGrid follow the
    ''' order of the select list.
    ''' </summary>
    Sub IsiGrid()
        objDataSet = New DataSet
        ' Fill opens a closed connection itself and closes it again afterwards, so the connection
        ' is closed first to leave it in that state.
        ObjKoneksiMySQL.Close()
        ' Rows must match the chosen time and also one of these three times, so any other selected
        ' time returns an empty grid.
        sSql = "select TicketNumber, PassangerName,DateDeparture, TimeDeparture from sysoffice_checkin where TimeDeparture in ('09:30','13:30','17:00') and DateDeparture=@DateDeparture and TimeDeparture=@TimeDeparture and TicketNumber not in (select ticket_number from easy_log)"
        objDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@DateDeparture", dtDateDepart.Text)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@TimeDeparture", cmbTimeDepart.Text)
        objDataAdapter.Fill(objDataSet, "Data")
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        ' Called after binding, because the grid columns exist only once the data source is set.
        SetGrid()
    End Sub

    ''' <summary>
    ''' Makes every column read-only, filters by substring, and shows the auto filter row.
    ''' </summary>
    Sub SetGrid()
        With GridView1
            .Columns(0).Caption = "Tiket Number"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).Caption = "Passanger Name"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).Caption = "Depart Date"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(3).Caption = "Depart Time"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .BestFitColumns()

            .OptionsView.ShowAutoFilterRow = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
        End With
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        IsiGrid()
    End Sub
    'push easybook per ticket number
    Private Sub GridData_DoubleClick(sender As Object, e As EventArgs) Handles GridData.DoubleClick
        ' Column 0 is TicketNumber, read from the focused row.
        Dim Tiket As String = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0))
        If KonfirmPush() = True Then
            ' Runs only when KonfirmPush returns True.
            WebBrowser1.Navigate("https://service.ferry-operator.example/easy/push.php?tiket=" & Tiket)
        End If
        ' Navigate returns before the page has loaded, so this refresh can run before the push has
        ' finished.
        IsiGrid()
    End Sub

    Private Sub btnPrintPassengerList_Click(sender As Object, e As EventArgs) Handles btnPrintPassengerList.Click
        Dim LabelKapal1 As String
        Dim LabelKapal2 As String
        ' The 08:30, 12:30 and 16:00 sailings list Jungut Batu first; every other time, including
        ' 09:30, lists Sanur first.
        If cmbTimeDepart.Text = "08:30" Or cmbTimeDepart.Text = "12:30" Or cmbTimeDepart.Text = "16:00" Then
            LabelKapal1 = "Pelabuhan Jungut Batu"
            LabelKapal2 = "Pelabuhan Sanur"
        Else
            LabelKapal1 = "Pelabuhan Sanur"
            LabelKapal2 = "Pelabuhan Jungut Batu"
        End If
        ' The table is emptied before anything else, so the print form sees only this run's rows.
        ' It stays empty if the totals step fails below.
        EksekusiSQLLocal("delete from tb_print_easy")
        Dim sqlinsert As String = ""

        Dim TiketNumber As String = ""

        Dim PassangerName As String
        Dim JenisTiket As String
        Dim Nationality As String


        Dim NoUrutTiket As Integer
        JamBerangkat = cmbTimeDepart.Text
        ' Mid is 1-based: characters 9-10 give the day, 6-7 the month and 1-4 the year, so
        ' yyyy-MM-dd becomes dd-MM-yyyy.
        TanggalBerangkat = Mid(dtDateDepart.Text, 9, 2) & "-" & Mid(dtDateDepart.Text, 6, 2) & "-" & Mid(dtDateDepart.Text, 1, 4)
        TanggaldanJamBerangkat = TanggalBerangkat & " " & JamBerangkat & ":00"
        ' Totals are computed before the loop because every inserted row repeats them.
        HitungTotalan()
        If GagalHitungTotal Then Exit Sub
        ' The row number runs across all tickets, while the suffix index restarts for each ticket.
        NoUrutTiket = 1
        Dim NoUrutAkhiranTiket As Integer = 0


        Dim TempJenisTiket As String = ""

        'collect data utama (main)
        sSql = "select TicketNumber from sysoffice_checkin WHERE DateDeparture=@DateDeparture and TimeDeparture=@TimeDeparture and TicketNumber_Count=1 "
        ' Selects only the rows flagged TicketNumber_Count=1; each of these ticket numbers then
        ' drives a second query for every row with that number.
        Dim sqlcmd = New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL)
        sqlcmd.Parameters.AddWithValue("@DateDeparture", dtDateDepart.Text)
        sqlcmd.Parameters.AddWithValue("@TimeDeparture", cmbTimeDepart.Text)
        Dim LihatData As MySql.Data.MySqlClient.MySqlDataReader
        ObjKoneksiMySQL.Open()
        Try

        LihatData = sqlcmd.ExecuteReader

        Do While LihatData.Read
            TiketNumber = LihatData.Item(0)

            ' Example: a ticket with three rows followed by one with two gives row numbers 1 to 5
            ' and suffixes A, B, C, then A, B.
            NoUrutAkhiranTiket = 0
            'Collect data Peserta dan Data Utama
            Dim sqlsub As String = "select TicketNumber, PassangerName, status, Nationality from sysoffice_checkin WHERE TicketNumber=@TicketNumber; "

            ' A second connection is used because a MySQL connection allows only one open reader,
            ' and the outer reader is still open.
            Dim sqlcmdsub = New MySql.Data.MySqlClient.MySqlCommand(sqlsub, ObjKoneksiMySQLSub)
            sqlcmdsub.Parameters.AddWithValue("@TicketNumber", TiketNumber)
            Dim LihatDataSub As MySql.Data.MySqlClient.MySqlDataReader
            ObjKoneksiMySQLSub.Open()
            LihatDataSub = sqlcmdsub.ExecuteReader
            Do While LihatDataSub.Read

                TiketNumber = LihatDataSub.Item(0) & AkhiranTiket(NoUrutAkhiranTiket)
                PassangerName = LihatDataSub.Item(1)
                JenisTiket = LihatDataSub.Item(2)
                Nationality = LihatDataSub.Item(3)
                ' Any status other than INFANT is printed as ADULT.
                If JenisTiket = "INFANT" Then
                    TempJenisTiket = "INFANT"
                Else
                    TempJenisTiket = "ADULT"
                End If

                ' Values follow the column order of tb_print_easy. Ticket, name and nationality
                ' pass through EscapeString; the other values are concatenated directly.
                sqlinsert = "insert into tb_print_easy values ('" & NoUrutTiket & "','" & TanggaldanJamBerangkat & "','" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(TiketNumber) & "','-','" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(PassangerName) & "','" & TempJenisTiket & "','PT. FERRYCO','FERRYCO','" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(Nationality) & "','Lembongan','" & TotalLocal & "','" & TotalAsing & "','" & TotalInfant & "','" & TOtalPenumpang & "','" & TanggalBerangkat & "','" & JamBerangkat & "','" & LabelKapal1 & "','" & LabelKapal2 & "')"
                EksekusiSQLLocal(sqlinsert)

                NoUrutTiket = NoUrutTiket + 1
                NoUrutAkhiranTiket = NoUrutAkhiranTiket + 1
            Loop
            ' The sub reader and connection are closed for each ticket so that the next ticket can
            ' open them again.
            LihatDataSub.Close()
            ObjKoneksiMySQLSub.Close()
            'akhir
        Loop
        LihatData.Close()
        Finally
            ' Both connections are closed even when the loop throws. With no Catch, the exception
            ' still propagates and the dialog is not shown.
            ObjKoneksiMySQLSub.Close()
            ObjKoneksiMySQL.Close()
        End Try
        ' The manifest opens modally only after every insert has run.
        frmPrintPassengerEasyBook.ShowDialog()
    End Sub

    ''' <summary>
    ''' Fills the three totals from the main check-in rows. The sum of local, foreign and infant
    ''' passengers becomes TOtalPenumpang.
    ''' </summary>
    Sub HitungTotalan()
        Try
            GagalHitungTotal = False
            ' SUM over no matching rows gives NULL, so IFNULL turns it into 0.
            sSql = "select ifnull(sum(numWNI_Adult+numWNI_Child+numFOC+numGuide),0) as 'Local', ifnull(sum(numWNA_Adult+numWNA_Child),0) as 'Asing', ifnull(sum(NumBaby),0) as 'Infant' from sysoffice_checkin WHERE DateDeparture=@DateDeparture and TimeDeparture=@TimeDeparture and TicketNumber_Count=1; "
            Dim sqlcmd = New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL)
            sqlcmd.Parameters.AddWithValue("@DateDeparture", dtDateDepart.Text)
            sqlcmd.Parameters.AddWithValue("@TimeDeparture", cmbTimeDepart.Text)
            Dim LihatData As MySql.Data.MySqlClient.MySqlDataReader
            ObjKoneksiMySQL.Open()
            LihatData = sqlcmd.ExecuteReader
            ' An aggregate query without GROUP BY returns one row, so this branch normally runs.
            If LihatData.Read Then

                TotalLocal = LihatData.Item(0)
                TotalAsing = LihatData.Item(1)
                TotalInfant = LihatData.Item(2)
            End If
            LihatData.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            ' The error is shown, and the flag makes the caller exit before inserting.
            GagalHitungTotal = True
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        ' This runs even after a failure. Example: 12 local, 30 foreign and 2 infants give 44.
        TOtalPenumpang = TotalLocal + TotalAsing + TotalInfant

    End Sub

    ''' <summary>
    ''' Same flow as the check-in print, but it reads sysoffice_prebooking for both the totals and
    ''' the passenger rows.
    ''' </summary>
    Private Sub btnPrintPassengerListPrebooking_Click(sender As Object, e As EventArgs) Handles btnPrintPassengerListPrebooking.Click
        Dim LabelKapal1 As String
        Dim LabelKapal2 As String
        If cmbTimeDepart.Text = "08:30" Or cmbTimeDepart.Text = "12:30" Or cmbTimeDepart.Text = "16:00" Then
            LabelKapal1 = "Pelabuhan Jungut Batu"
            LabelKapal2 = "Pelabuhan Sanur"
        Else
            LabelKapal1 = "Pelabuhan Sanur"
            LabelKapal2 = "Pelabuhan Jungut Batu"
        End If
        EksekusiSQLLocal("delete from tb_print_easy")
        Dim sqlinsert As String = ""

        Dim TiketNumber As String = ""

        Dim PassangerName As String
        Dim JenisTiket As String
        Dim Nationality As String


        Dim NoUrutTiket As Integer
        JamBerangkat = cmbTimeDepart.Text
        TanggalBerangkat = Mid(dtDateDepart.Text, 9, 2) & "-" & Mid(dtDateDepart.Text, 6, 2) & "-" & Mid(dtDateDepart.Text, 1, 4)
        TanggaldanJamBerangkat = TanggalBerangkat & " " & JamBerangkat & ":00"
        ' Uses the prebooking totals, so the printed totals match the rows inserted below.
        HitungTotalanPreebooking()
        If GagalHitungTotal Then Exit Sub
        NoUrutTiket = 1
        Dim NoUrutAkhiranTiket As Integer = 0


        Dim TempJenisTiket As String = ""

        'collect data utama (main)
        sSql = "select TicketNumber from sysoffice_prebooking WHERE DateDeparture=@DateDeparture and TimeDeparture=@TimeDeparture and TicketNumber_Count=1 "
        Dim sqlcmd = New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL)
        sqlcmd.Parameters.AddWithValue("@DateDeparture", dtDateDepart.Text)
        sqlcmd.Parameters.AddWithValue("@TimeDeparture", cmbTimeDepart.Text)
        Dim LihatData As MySql.Data.MySqlClient.MySqlDataReader
        ObjKoneksiMySQL.Open()
        Try

        LihatData = sqlcmd.ExecuteReader

        Do While LihatData.Read
            TiketNumber = LihatData.Item(0)

            NoUrutAkhiranTiket = 0
            'Collect data Peserta dan Data Utama
            Dim sqlsub As String = "select TicketNumber, PassangerName, status, Nationality from sysoffice_prebooking WHERE TicketNumber=@TicketNumber; "

            Dim sqlcmdsub = New MySql.Data.MySqlClient.MySqlCommand(sqlsub, ObjKoneksiMySQLSub)
            sqlcmdsub.Parameters.AddWithValue("@TicketNumber", TiketNumber)
            Dim LihatDataSub As MySql.Data.MySqlClient.MySqlDataReader
            ObjKoneksiMySQLSub.Open()
            LihatDataSub = sqlcmdsub.ExecuteReader
            Do While LihatDataSub.Read

                ' Same letter suffixing as the check-in print, restarting at A for each ticket.
                TiketNumber = LihatDataSub.Item(0) & AkhiranTiket(NoUrutAkhiranTiket)
                PassangerName = LihatDataSub.Item(1)
                JenisTiket = LihatDataSub.Item(2)
                Nationality = LihatDataSub.Item(3)
                If JenisTiket = "INFANT" Then
                    TempJenisTiket = "INFANT"
                Else
                    TempJenisTiket = "ADULT"
                End If

                ' Same column layout as the check-in insert, so the same print form can show
                ' either list.
                sqlinsert = "insert into tb_print_easy values ('" & NoUrutTiket & "','" & TanggaldanJamBerangkat & "','" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(TiketNumber) & "','-','" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(PassangerName) & "','" & TempJenisTiket & "','PT. FERRYCO','FERRYCO','" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(Nationality) & "','Lembongan','" & TotalLocal & "','" & TotalAsing & "','" & TotalInfant & "','" & TOtalPenumpang & "','" & TanggalBerangkat & "','" & JamBerangkat & "','" & LabelKapal1 & "','" & LabelKapal2 & "')"
                EksekusiSQLLocal(sqlinsert)

                NoUrutTiket = NoUrutTiket + 1
                NoUrutAkhiranTiket = NoUrutAkhiranTiket + 1
            Loop
            LihatDataSub.Close()
            ObjKoneksiMySQLSub.Close()
            'akhir
        Loop
        LihatData.Close()
        Finally
            ObjKoneksiMySQLSub.Close()
            ObjKoneksiMySQL.Close()
        End Try
        ' Opens the shared print form, which shows whatever this run left in tb_print_easy.
        frmPrintPassengerEasyBook.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same totals calculation as HitungTotalan, but over sysoffice_prebooking; it sets the same
    ''' shared fields and failure flag.
    ''' </summary>
    Sub HitungTotalanPreebooking()
        Try
            GagalHitungTotal = False
            sSql = "select ifnull(sum(numWNI_Adult+numWNI_Child+numFOC+numGuide),0) as 'Local', ifnull(sum(numWNA_Adult+numWNA_Child),0) as 'Asing', ifnull(sum(NumBaby),0) as 'Infant' from sysoffice_prebooking WHERE DateDeparture=@DateDeparture and TimeDeparture=@TimeDeparture and TicketNumber_Count=1; "
            Dim sqlcmd = New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL)
            sqlcmd.Parameters.AddWithValue("@DateDeparture", dtDateDepart.Text)
            sqlcmd.Parameters.AddWithValue("@TimeDeparture", cmbTimeDepart.Text)
            Dim LihatData As MySql.Data.MySqlClient.MySqlDataReader
            ObjKoneksiMySQL.Open()
            LihatData = sqlcmd.ExecuteReader
            If LihatData.Read Then

                TotalLocal = LihatData.Item(0)
                TotalAsing = LihatData.Item(1)
                TotalInfant = LihatData.Item(2)
            End If
            LihatData.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            GagalHitungTotal = True
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        ' The grand total is summed here as well, since every prebooking row repeats it.
        TOtalPenumpang = TotalLocal + TotalAsing + TotalInfant
    End Sub
End Class
