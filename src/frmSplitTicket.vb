' Loads every prebooking row of one ticket into a grid, lets the user edit each row's departure
' date, time and drop-off hotel, and then splits the ticket into lettered tickets, one per
' distinct combination of those values. On load, IsiGrid fills the grid, SetGridCargo styles the
' columns and AturRepo attaches the date, time and hotel editors, in that order. Saving first
' writes each row back by id_prebooking, then renames each group, renumbers its rows with
' UpdateTicketCount and recounts its passengers with AturJumlahPax. Every write goes through
' EksekusiPerintah, which closes and reopens ObjKoneksiMySQL for each command, so readers that
' stay open during writes use ObjKoneksiMySQL2 or ObjKoneksiMySQLSub instead.
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Public Class frmSplitTicket


    Sub IsiGrid()
        objDataSet = New DataSet
        ' The connection is closed first because Fill opens a closed connection itself and closes
        ' it again when done.
        ObjKoneksiMySQL.Close()
        sSql = "SELECT TicketNumber, PassangerName, Departure, DateDeparture, TimeDeparture, id_prebooking, DropOffDep " & _
               "FROM sysoffice_prebooking WHERE TicketNumber=@TicketNumber"
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@TicketNumber", xTicketNumber)
        objDataAdapter.Fill(objDataSet, "Data")
        ' Table columns follow the SELECT order, and SetGridCargo and the save handler address
        ' them by index: 0 TicketNumber, 3 DateDeparture, 4 TimeDeparture, 5 id_prebooking, 6
        ' DropOffDep. Reordering the SELECT breaks both.
        GridData.DataSource = objDataSet.Tables(0)

        ObjKoneksiMySQL.Close()
        ' Must run after DataSource is set, because the grid columns are created from the bound
        ' table.
        SetGridCargo()

    End Sub

    Sub SetGridCargo()
        With GridView1
            ' Only columns 3, 4 and 6 are editable, and these are exactly the three values the
            ' save handler writes back.
            .Columns(0).Caption = "Ticket Number" 'datadasetin
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(0).AppearanceCell.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(0).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(1).Caption = "Passanger Name" 'datadasetin
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(2).Caption = "Departure" 'datadasetin
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(3).Caption = "DateDeparture" 'datadasetin
            .Columns(3).OptionsColumn.AllowEdit = True
            .Columns(3).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(4).Caption = "TimeDeparture" 'datadasetin
            .Columns(4).OptionsColumn.AllowEdit = True
            .Columns(4).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DefaultBoolean.False
            ' id_prebooking is hidden but still read at save time as the key of each row's update.
            .Columns(5).Visible = False

            .Columns(6).Caption = "Drop-Off" 'datadasetin
            .Columns(6).OptionsColumn.AllowEdit = True
            .Columns(6).OptionsFilter.AutoFilterCondition = AutoFilterCondition.Contains
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = HorzAlignment.Center
            .Columns(6).OptionsColumn.AllowMerge = DefaultBoolean.False
            .Columns(6).MinWidth = 220
            ' BestFitColumns runs after MinWidth is set, so the drop-off column stays at least 220
            ' wide.
            .BestFitColumns()
            .OptionsView.ShowFooter = False
            .OptionsView.ShowAutoFilterRow = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
        End With

        AturRepo()
    End Sub

    Sub AturRepo()
        ' One date editor for column 3, and two combo boxes: departure times for column 4 and
        ' hotel names for column 6.
        Dim ObjectDate As New RepositoryItemDateEdit
        Dim Waktu As New RepositoryItemComboBox
        Dim Hotel As New RepositoryItemComboBox

        With ObjectDate
            .DisplayFormat.FormatType = FormatType.DateTime
            ' Display and edit mask both use yyyy-MM-dd, the same shape the save handler builds
            ' before writing the date.
            .DisplayFormat.FormatString = "yyyy-MM-dd"
            .Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
            .Mask.EditMask = "yyyy-MM-dd"
        End With

        ' When GetDepart returns "Sanur", the times are 09:30, 13:30 and 17:00 and the hotels are
        ' those whose location is marked 'Lembongan'. Any other value gets 08:30, 12:30 and 16:00
        ' and hotels marked 'Sanur'.
        If GetDepart(xTicketNumber) = "Sanur" Then
            With Waktu
                .Items.Add("09:30")
                .Items.Add("13:30")
                .Items.Add("17:00")
            End With

            ' Hotels are joined to sysoffice_extra on location. order by 1 sorts the list by hotel
            ' name.
            sSql = "select str_nama_hotel from sysoffice_hotels aa, sysoffice_extra bb where aa.str_lokasi = bb.lokasi and bb.keterangan='Lembongan' order by 1 "
        Else
            With Waktu
                .Items.Add("08:30")
                .Items.Add("12:30")
                .Items.Add("16:00")
            End With

            sSql = "select str_nama_hotel from sysoffice_hotels aa, sysoffice_extra bb where aa.str_lokasi = bb.lokasi and bb.keterangan='Sanur' order by 1 "
        End If


        ' If the hotel query fails, the message is shown and the editors are still attached, with
        ' the hotel list holding only the names read before the failure.
        Try
            ObjKoneksiMySQL.Close()
            Dim Cmd = New MySqlCommand(sSql, ObjKoneksiMySQL)
            Dim Rd As MySqlDataReader

            ObjKoneksiMySQL.Open()
            Rd = Cmd.ExecuteReader()
            Do While Rd.Read()
                With Hotel
                    .Items.Add(Rd.Item(0))
                End With
            Loop

            Rd.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try


        ' Each editor is registered with the grid control and then assigned to its column by the
        ' same fixed indexes used in SetGridCargo.
        GridData.RepositoryItems.Add(ObjectDate)
        GridView1.Columns(3).ColumnEdit = ObjectDate

        GridData.RepositoryItems.Add(Waktu)
        GridView1.Columns(4).ColumnEdit = Waktu

        GridData.RepositoryItems.Add(Hotel)
        GridView1.Columns(6).ColumnEdit = Hotel

    End Sub

    Private Sub frmSplitTicket_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        IsiGrid()
    End Sub

    Private Sub btnSimpanBooking_Click(sender As Object, e As EventArgs) Handles btnSimpanBooking.Click
        Dim DataTicket As String = ""
        Dim KodeTicket As String = ""

        ' First pass: writes each grid row's edited values to its own prebooking row. All rows
        ' were loaded under one TicketNumber, and column 0 is read-only, so KodeTicket ends up
        ' holding that number.
        For x As Integer = 0 To GridView1.RowCount - 1
            KodeTicket = GridView1.GetRowCellValue(x, GridView1.Columns(0))
            Dim DateDeparture As String = GridView1.GetRowCellValue(x, GridView1.Columns(3))
            Dim TimeDeparture As String = GridView1.GetRowCellValue(x, GridView1.Columns(4))
            Dim PrebookingID As String = GridView1.GetRowCellValue(x, GridView1.Columns(5))
            Dim DropOffDep As String = GridView1.GetRowCellValue(x, GridView1.Columns(6))
            ' Drops the first character to form the base of the new numbers. For example, "T0457"
            ' gives "0457", and the new tickets become "0457A", "0457B" and so on. With no grid
            ' rows, KodeTicket stays empty and the split finds nothing.
            DataTicket = KodeTicket.Remove(0, 1)
            Dim TanggalPergi As New DateTime
            Dim bulan As String
            Dim tanggal As String
            TanggalPergi = Convert.ToDateTime(DateDeparture)

            ' Pads month and day to two digits, so month 3 and day 5 become "03" and "05",
            ' matching the yyyy-MM-dd editor format.
            If TanggalPergi.Month < 10 Then
                bulan = "0" & TanggalPergi.Month
            Else
                bulan = TanggalPergi.Month
            End If

            If TanggalPergi.Day < 10 Then
                tanggal = "0" & TanggalPergi.Day
            Else
                tanggal = TanggalPergi.Day
            End If

            Dim departuree As String = TanggalPergi.Year & "-" & bulan & "-" & tanggal
            sSql = "update sysoffice_prebooking set DateDeparture=@DateDeparture, TimeDeparture=@TimeDeparture, DropOffDep=@DropOffDep " & _
                    "where id_prebooking=@id_prebooking"
            Dim CmdUpdate = New MySqlCommand(sSql)
            CmdUpdate.Parameters.AddWithValue("@DateDeparture", departuree)
            ' If(x, "") turns an empty cell into an empty string, so the parameter always carries
            ' a string value.
            CmdUpdate.Parameters.AddWithValue("@TimeDeparture", If(TimeDeparture, ""))
            CmdUpdate.Parameters.AddWithValue("@DropOffDep", If(DropOffDep, ""))
            CmdUpdate.Parameters.AddWithValue("@id_prebooking", If(PrebookingID, ""))
            ' A failed update is only reported by EksekusiPerintah, and the loop moves on to the
            ' next row.
            EksekusiPerintah(CmdUpdate)
        Next

        ' i picks the suffix letter: ChrW(AscW("A") + i) gives A for 0, B for 1, C for 2.
        Dim i As Integer = 0
        Dim KodeBaru As String = ""

        ' Runs after the first pass, so each distinct date, time and drop-off combination of the
        ' old ticket becomes one new ticket.
        sSql = "SELECT distinct TicketNumber, DateDeparture, TimeDeparture, DropOffDep FROM sysoffice_prebooking WHERE TicketNumber=@TicketNumber "

        ' Uses ObjKoneksiMySQL2 so this reader stays open while EksekusiPerintah closes and
        ' reopens ObjKoneksiMySQL for every update inside the loop.
        Dim Cmd = New MySqlCommand(sSql, ObjKoneksiMySQL2)
        Cmd.Parameters.AddWithValue("@TicketNumber", KodeTicket)
        Dim Rd As MySqlDataReader = Nothing

        ObjKoneksiMySQL2.Open()
        Try
            Rd = Cmd.ExecuteReader()
            Do While Rd.Read()
                ' Matches on the old number plus the group's exact values, so only that group's
                ' rows are renamed to the new number.
                Dim CmdSplit = New MySqlCommand("update sysoffice_prebooking  " & _
                                      "set TicketNumber=@TicketNumberBaru " & _
                                      "where TicketNumber=@TicketNumber and " & _
                                      "DateDeparture=@DateDeparture and " & _
                                      "TimeDeparture =@TimeDeparture and " & _
                                      "DropOffDep=@DropOffDep")
                CmdSplit.Parameters.AddWithValue("@TicketNumberBaru", DataTicket & ChrW(AscW("A"c) + i))
                CmdSplit.Parameters.AddWithValue("@TicketNumber", KodeTicket)
                CmdSplit.Parameters.AddWithValue("@DateDeparture", Rd.Item("DateDeparture"))
                CmdSplit.Parameters.AddWithValue("@TimeDeparture", Rd.Item("TimeDeparture"))
                CmdSplit.Parameters.AddWithValue("@DropOffDep", Rd.Item("DropOffDep"))
                EksekusiPerintah(CmdSplit)

                KodeBaru = DataTicket & ChrW(AscW("A"c) + i)

                ' Both steps select rows by the new number, so they depend on the rename above
                ' having already been executed.
                UpdateTicketCount(KodeBaru)
                AturJumlahPax(KodeBaru)
                i = i + 1
            Loop
        Finally
            ' Reader and connection are closed even if a step in the loop throws.
            If Rd IsNot Nothing Then Rd.Close()

            ObjKoneksiMySQL2.Close()
        End Try

        PesanProses("Update Split Ticket Sukses")

        ' Refreshes the booking list so it shows the new ticket numbers.
        frmBookingList.IsiGrid2021()

    End Sub

    ''' <summary>
    ''' Renumbers TicketNumber_Count as 1, 2, 3 and so on, in reader order, across the rows of one
    ''' new ticket. Each row is matched by its id_prebooking.
    ''' </summary>
    Sub UpdateTicketCount(KodeBaru As String)
        Try
            sSql = "Select TicketNumber, TicketNumber_Count, id_prebooking from sysoffice_prebooking where TicketNumber=@TicketNumber"
            ' Reads on ObjKoneksiMySQLSub because EksekusiPerintah reuses ObjKoneksiMySQL for each
            ' row's update, while the caller is still holding ObjKoneksiMySQL2.
            Dim Cmd = New MySqlCommand(sSql, ObjKoneksiMySQLSub)
            Cmd.Parameters.AddWithValue("@TicketNumber", KodeBaru)
            Dim Rd As MySqlDataReader

            ObjKoneksiMySQLSub.Open()
            Rd = Cmd.ExecuteReader()
            Dim i As Integer = 1
            Do While Rd.Read()
                sSql = "update sysoffice_prebooking set TicketNumber_Count=@TicketNumber_CountBaru " & _
                       "where TicketNumber=@TicketNumber and id_prebooking=@id_prebooking"
                Dim CmdCount = New MySqlCommand(sSql)
                CmdCount.Parameters.AddWithValue("@TicketNumber_CountBaru", i.ToString())
                CmdCount.Parameters.AddWithValue("@TicketNumber", KodeBaru)
                CmdCount.Parameters.AddWithValue("@id_prebooking", Rd.Item("id_prebooking"))
                EksekusiPerintah(CmdCount)
                i = i + 1
            Loop
            Rd.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQLSub.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Counts the new ticket's rows per status and writes the seven totals onto every row of that
    ''' ticket. For example, 3 "WNA Adult" rows and 1 "INFANT" row give numWNA_Adult=3 and
    ''' NumBaby=1, with the other totals 0, on all four rows.
    ''' </summary>
    Sub AturJumlahPax(KodeBaru As String)

        Try


            Dim wna As Integer = 0
            Dim wnac As Integer = 0
            Dim wni As Integer = 0
            Dim wnic As Integer = 0
            Dim foc As Integer = 0
            Dim guide As Integer = 0
            Dim baby As Integer = 0

            sSql = "Select status, count(*) as 'jumlah' from sysoffice_prebooking where TicketNumber=@TicketNumber group by status"

            Dim Cmd = New MySqlCommand(sSql, ObjKoneksiMySQLSub)
            Cmd.Parameters.AddWithValue("@TicketNumber", KodeBaru)
            Dim Rd As MySqlDataReader

            ObjKoneksiMySQLSub.Open()
            Rd = Cmd.ExecuteReader()

            Do While Rd.Read()

                ' Status must match one of the seven texts exactly. Any other status is not
                ' counted, and a status with no rows keeps its 0.
                If Rd.Item("status") = "WNA Adult" Then
                    wna = Rd.Item("jumlah")
                ElseIf Rd.Item("status") = "WNA Child" Then
                    wnac = Rd.Item("jumlah")
                ElseIf Rd.Item("status") = "WNI Adult" Then
                    wni = Rd.Item("jumlah")
                ElseIf Rd.Item("status") = "WNI Child" Then
                    wnic = Rd.Item("jumlah")
                ElseIf Rd.Item("status") = "FOC" Then
                    foc = Rd.Item("jumlah")
                ElseIf Rd.Item("status") = "GUIDE" Then
                    guide = Rd.Item("jumlah")
                ElseIf Rd.Item("status") = "INFANT" Then
                    baby = Rd.Item("jumlah")
                End If

            Loop

            ' Runs once after the loop, so all seven counters are final before the single update
            ' is written.
            sSql = " update sysoffice_prebooking set  numWNA_Adult=@wna, " & _
                            "numWNA_Child=@wnac, numWNI_Adult=@wni, " & _
                            "numWNI_Child=@wnic, numFOC=@foc, numGuide=@guide, NumBaby=@baby  " & _
                            "where TicketNumber=@TicketNumber"

            Dim CmdPax = New MySqlCommand(sSql)
            CmdPax.Parameters.AddWithValue("@wna", wna.ToString())
            CmdPax.Parameters.AddWithValue("@wnac", wnac.ToString())
            CmdPax.Parameters.AddWithValue("@wni", wni.ToString())
            CmdPax.Parameters.AddWithValue("@wnic", wnic.ToString())
            CmdPax.Parameters.AddWithValue("@foc", foc.ToString())
            CmdPax.Parameters.AddWithValue("@guide", guide.ToString())
            CmdPax.Parameters.AddWithValue("@baby", baby.ToString())
            CmdPax.Parameters.AddWithValue("@TicketNumber", KodeBaru)
            EksekusiPerintah(CmdPax)
            Rd.Close()


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQLSub.Close()
        End Try


    End Sub

    ''' <summary>
    ''' Closes first so each command runs on a freshly opened ObjKoneksiMySQL whatever state it was
    ''' in. Callers build commands without a connection because it is attached here. Errors are
    ''' shown in a message box and not rethrown, so the caller carries on with its next step.
    ''' </summary>
    Private Sub EksekusiPerintah(Cmd As MySqlCommand)
        Try
            ObjKoneksiMySQL.Close()
            Cmd.Connection = ObjKoneksiMySQL
            ObjKoneksiMySQL.Open()
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Sub
End Class
