' Loads booking, cancellation, check-in and agent-fee data from MySQL into the form's DevExpress
' grids, and builds a passenger print list. Each loader replaces the shared objDataSet and
' rebuilds the shared sSql and objDataAdapter. Unless CKAll is checked, the query is limited to
' the departure date and time chosen in the filter controls. The loader then binds table 0 to a
' grid and calls a layout routine. The print button first calls HitungTotalan to fill the
' form-level passenger totals. It then walks the departure's check-in tickets on ObjKoneksiMySQL
' and reads each ticket's passengers on ObjKoneksiMySQLSub, writing one row per passenger into the
' local tb_print_easy table.
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmBookingList
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Picks one of four queries over view_prebooking. Setting the status combo to "Semua Data"
    ''' skips the payment-status filter, and checking CKAll skips the departure date and time
    ''' filter. Every branch drops rows whose remark is CANCEL, and every branch ends by binding
    ''' GridData and calling SetGrid.
    ''' </summary>
    Public Sub IsiGridPayment()

        objDataSet = New DataSet
        ' Leaves the connection closed, so Fill below opens it and closes it again on its own, as
        ' ADO.NET does for a closed connection.
        ObjKoneksiMySQL.Close()
        If cmbPaymentTypeCollect.Text = "Semua Data" Then
            If CKAll.Checked = True Then
                ' The cargo column sums qtyCargo over matching ticket numbers and falls back to 0
                ' when none exist. SisaBayar is TotalHargaTIket when downpayment is 0, for example
                ' 150000. When TotalHargaTIket is 0 it is GrandTotal minus downpayment, so 250000
                ' − 100000 gives 150000. If both are 0 the first branch wins and gives 0. If both
                ' are nonzero no branch matches and the value is NULL.
                sSql = "select id_prebooking, BookingDate, Departure, DateDeparture, TimeDeparture,TicketNumber, PassangerName, " & _
                "  numWNA_Adult, numWNA_Child, numWNI_Adult, numWNI_Child, numFOC, numGuide, NumBaby, (select ifnull(sum(qtyCargo),0) as 'cargo' from sysoffice_cargoonly_detail aa where aa.TicketNumber=view_prebooking.TicketNumber) as 'cargo', Nationality, TipeTrip,Agent,BookedBy, " & _
                " handphone, PinPointPickupDep, DropOffDep, TotalHargaExtra, downpayment, " & _
                " case when downpayment =0 then TotalHargaTIket when TotalHargaTIket =0 then (GrandTotal - downpayment) end as 'SisaBayar', remark, ServerID, " & _
                " case when downpayment = GrandTotal and TotalHargaTIket=0 then 'Lunas' when TotalHargaTIket = GrandTotal and downpayment=0 then 'Lunas' " & _
                "when downpayment > GrandTotal and TotalHargaTIket=0 then 'Fee' when TotalHargaTIket > GrandTotal and downpayment=0 then 'Fee' " & _
                "when PaymentType='Account' Then 'Piutang' when (PaymentType='Cash' and downpayment < GrandTotal) then 'Piutang' " & _
                "when (PaymentType='Cash' and TotalHargaTIket < GrandTotal) then 'Piutang' " & _
                "end " & _
                "as 'StatusPayment' " & _
                " from view_prebooking " & _
                " where remark<>'CANCEL'"
                objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
            Else
                ' Same columns as the first query, but limited to one departure through the two
                ' parameters bound after the adapter is created.
                sSql = "select id_prebooking, BookingDate, Departure, DateDeparture, TimeDeparture,TicketNumber, PassangerName, " & _
                "  numWNA_Adult, numWNA_Child, numWNI_Adult, numWNI_Child, numFOC, numGuide, NumBaby, (select ifnull(sum(qtyCargo),0) as 'cargo' from sysoffice_cargoonly_detail aa where aa.TicketNumber=view_prebooking.TicketNumber) as 'cargo', Nationality, TipeTrip,Agent,BookedBy, " & _
                " handphone, PinPointPickupDep, DropOffDep, TotalHargaExtra,downpayment, " & _
                " case when downpayment =0 then TotalHargaTIket when TotalHargaTIket =0 then (GrandTotal - downpayment) end as 'SisaBayar', remark, ServerID, " & _
                " case when downpayment = GrandTotal and TotalHargaTIket=0 then 'Lunas' when TotalHargaTIket = GrandTotal and downpayment=0 then 'Lunas' " & _
                "when downpayment > GrandTotal and TotalHargaTIket=0 then 'Fee' when TotalHargaTIket > GrandTotal and downpayment=0 then 'Fee' " & _
                "when PaymentType='Account' Then 'Piutang' when (PaymentType='Cash' and downpayment < GrandTotal) then 'Piutang' " & _
                "when (PaymentType='Cash' and TotalHargaTIket < GrandTotal) then 'Piutang' " & _
                "end " & _
                "as 'StatusPayment'" & _
                " from view_prebooking " & _
                " where  DateDeparture=@DateDeparture and TimeDeparture=@TimeDeparture and remark<>'CANCEL'"
                objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
                ' Both values are the raw control text, so the date text must already be in the
                ' format that DateDeparture compares against.
                objDataAdapter.SelectCommand.Parameters.AddWithValue("@DateDeparture", dtDateDepartFilter.Text)
                objDataAdapter.SelectCommand.Parameters.AddWithValue("@TimeDeparture", cmbTimeDepartFilter.Text)
            End If
        Else
            If CKAll.Checked = True Then
                ' StatusPayment takes the first WHEN that matches. With GrandTotal 250000:
                ' downpayment 250000 and ticket 0 gives Lunas, downpayment 300000 gives Fee, and
                ' an Account booking not settled earlier gives Piutang. The CASE is written out
                ' again in WHERE because MySQL does not let WHERE refer to a select alias.
                sSql = "select id_prebooking, BookingDate, Departure, DateDeparture, TimeDeparture,TicketNumber, PassangerName, " & _
                 "  numWNA_Adult, numWNA_Child, numWNI_Adult, numWNI_Child, numFOC, numGuide, NumBaby, (select ifnull(sum(qtyCargo),0) as 'cargo' from sysoffice_cargoonly_detail aa where aa.TicketNumber=view_prebooking.TicketNumber) as 'cargo', Nationality, TipeTrip,Agent,BookedBy, " & _
                 " handphone, PinPointPickupDep, DropOffDep, TotalHargaExtra, downpayment, " & _
                " case when downpayment =0 then TotalHargaTIket when TotalHargaTIket =0 then (GrandTotal - downpayment) end as 'SisaBayar', remark, ServerID, " & _
                " case when downpayment = GrandTotal and TotalHargaTIket=0 then 'Lunas' when TotalHargaTIket = GrandTotal and downpayment=0 then 'Lunas' " & _
                "when downpayment > GrandTotal and TotalHargaTIket=0 then 'Fee' when TotalHargaTIket > GrandTotal and downpayment=0 then 'Fee' " & _
                "when PaymentType='Account' Then 'Piutang' when (PaymentType='Cash' and downpayment < GrandTotal) then 'Piutang' " & _
                "when (PaymentType='Cash' and TotalHargaTIket < GrandTotal) then 'Piutang' " & _
                "end " & _
                "as 'StatusPayment' " & _
                " from view_prebooking " & _
                " where remark<>'CANCEL' and (case when downpayment = GrandTotal and TotalHargaTIket=0 then 'Lunas' when TotalHargaTIket = GrandTotal and downpayment=0 then 'Lunas' " & _
                "when downpayment > GrandTotal and TotalHargaTIket=0 then 'Fee' when TotalHargaTIket > GrandTotal and downpayment=0 then 'Fee' " & _
                "when PaymentType='Account' Then 'Piutang' when (PaymentType='Cash' and downpayment < GrandTotal) then 'Piutang' " & _
                "when (PaymentType='Cash' and TotalHargaTIket < GrandTotal) then 'Piutang' end)=@StatusPayment"
                objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
                ' The combo text is compared with the CASE result, so only Lunas, Fee and Piutang
                ' can match. Rows whose CASE gives NULL never appear under any status.
                objDataAdapter.SelectCommand.Parameters.AddWithValue("@StatusPayment", cmbPaymentTypeCollect.Text)
            Else
                sSql = "select id_prebooking, BookingDate, Departure, DateDeparture, TimeDeparture,TicketNumber, PassangerName, " & _
                "  numWNA_Adult, numWNA_Child, numWNI_Adult, numWNI_Child, numFOC, numGuide, NumBaby, (select ifnull(sum(qtyCargo),0) as 'cargo' from sysoffice_cargoonly_detail aa where aa.TicketNumber=view_prebooking.TicketNumber) as 'cargo', Nationality, TipeTrip,Agent,BookedBy, " & _
                " handphone, PinPointPickupDep, DropOffDep, TotalHargaExtra,downpayment, " & _
                " case when downpayment =0 then TotalHargaTIket when TotalHargaTIket =0 then (GrandTotal - downpayment) end as 'SisaBayar', remark, ServerID, " & _
                " case when downpayment = GrandTotal and TotalHargaTIket=0 then 'Lunas' when TotalHargaTIket = GrandTotal and downpayment=0 then 'Lunas' " & _
                "when downpayment > GrandTotal and TotalHargaTIket=0 then 'Fee' when TotalHargaTIket > GrandTotal and downpayment=0 then 'Fee' " & _
                "when PaymentType='Account' Then 'Piutang' when (PaymentType='Cash' and downpayment < GrandTotal) then 'Piutang' " & _
                "when (PaymentType='Cash' and TotalHargaTIket < GrandTotal) then 'Piutang' " & _
                "end " & _
                "as 'StatusPayment'" & _
                " from view_prebooking " & _
                " where  DateDeparture=@DateDeparture and TimeDeparture=@TimeDeparture and remark<>'CANCEL' and " & _
                "(case when downpayment = GrandTotal and TotalHargaTIket=0 then 'Lunas' when TotalHargaTIket = GrandTotal and downpayment=0 then 'Lunas' " & _
                "when downpayment > GrandTotal and TotalHargaTIket=0 then 'Fee' when TotalHargaTIket > GrandTotal and downpayment=0 then 'Fee' " & _
                "when PaymentType='Account' Then 'Piutang' when (PaymentType='Cash' and downpayment < GrandTotal) then 'Piutang' " & _
                "when (PaymentType='Cash' and TotalHargaTIket < GrandTotal) then 'Piutang' end)=@StatusPayment"
                ' Combines both filters: one departure plus one payment status, with three
                ' parameters in total.
                objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
                objDataAdapter.SelectCommand.Parameters.AddWithValue("@DateDeparture", dtDateDepartFilter.Text)
                objDataAdapter.SelectCommand.Parameters.AddWithValue("@TimeDeparture", cmbTimeDepartFilter.Text)
                objDataAdapter.SelectCommand.Parameters.AddWithValue("@StatusPayment", cmbPaymentTypeCollect.Text)
            End If
        End If

        ' The DataSet is new, so the "Data" table filled here is Tables(0) on the next line.
        objDataAdapter.Fill(objDataSet, "Data")
        GridData.DataSource = objDataSet.Tables(0)        '###Data Tampil di Grid###
        ObjKoneksiMySQL.Close()
        ' The column layout is applied only after the new table is bound, so it acts on the
        ' freshly created columns.
        SetGrid()
    End Sub

    ''' <summary>
    ''' Any status change reloads the payment grid at once, using the current CKAll and departure
    ''' filters.
    ''' </summary>
    Private Sub cmbPaymentTypeCollect_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbPaymentTypeCollect.SelectedIndexChanged
        IsiGridPayment()
    End Sub

    Private Sub CkCancel_CheckedChanged(sender As Object, e As EventArgs) Handles CkCancel.CheckedChanged
        ' Checked shows cancelled bookings; unchecked hands the grid back to IsiGrid2021.
        If CkCancel.Checked = True Then
            IsiGridCancelJikaAda()
        Else
            IsiGrid2021()
        End If

    End Sub

    ''' <summary>
    ''' Reads the base table sysoffice_prebooking rather than the view. It lists only CANCEL rows
    ''' with TicketNumber_Count=1 whose ticket number has no row in sysoffice_checkin. No cargo,
    ''' SisaBayar or StatusPayment columns are produced here.
    ''' </summary>
    Public Sub IsiGridCancelJikaAda()
        objDataSet = New DataSet
        ObjKoneksiMySQL.Close()
        If CKAll.Checked = True Then
            sSql = "select id_prebooking, BookingDate, Departure, DateDeparture, TimeDeparture,TicketNumber, PassangerName, " & _
             "  numWNA_Adult, numWNA_Child, numWNI_Adult, numWNI_Child, numFOC, numGuide, NumBaby,Nationality, TipeTrip,Agent,BookedBy, " & _
             " handphone, PinPointPickupDep, DropOffDep, TotalHargaExtra, downpayment, remark, ServerID " & _
             " from sysoffice_prebooking" & _
             " where TicketNumber not in (select TicketNumber from sysoffice_checkin) and TicketNumber_Count=1 and remark='CANCEL'"
            objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        Else
            sSql = "select id_prebooking, BookingDate, Departure, DateDeparture, TimeDeparture,TicketNumber, PassangerName, " & _
                 "  numWNA_Adult, numWNA_Child, numWNI_Adult, numWNI_Child, numFOC, numGuide, NumBaby,Nationality, TipeTrip,Agent,BookedBy, " & _
                 " handphone, PinPointPickupDep, DropOffDep, TotalHargaExtra, downpayment, remark, ServerID" & _
                 " from sysoffice_prebooking" & _
                 " where TicketNumber not in (select TicketNumber from sysoffice_checkin) and DateDeparture=@DateDeparture and " & _
                 "TimeDeparture=@TimeDeparture and TicketNumber_Count=1  and remark='CANCEL'"
            objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
            objDataAdapter.SelectCommand.Parameters.AddWithValue("@DateDeparture", dtDateDepartFilter.Text)
            objDataAdapter.SelectCommand.Parameters.AddWithValue("@TimeDeparture", cmbTimeDepartFilter.Text)
        End If
        objDataAdapter.Fill(objDataSet, "Data")
        GridData.DataSource = objDataSet.Tables(0)        '###Data Tampil di Grid###
        ObjKoneksiMySQL.Close()
        SetGrid()
    End Sub

    ''' <summary>
    ''' Clears the local tb_print_easy table, then refills it with one row per checked-in passenger
    ''' of the selected departure. Each row carries the departure header and the totals. The print
    ''' form is opened afterwards.
    ''' </summary>
    Private Sub btnCetakListPenumpang_Click(sender As Object, e As EventArgs) Handles btnCetakListPenumpang.Click

        '########Modul Cetak Tiket Sticker########
        EksekusiSQLLocal("delete from tb_print_easy")
        'Local

        Dim CmdTiket As MySqlCommand
        Dim rsTiket As MySqlDataReader


        Dim PelabuhanAsal As String
        Dim PelabuhanTujuan As String


        ' Only these three exact time texts set the first port as origin. Any other text,
        ' including an empty one, swaps origin and destination.
        If cmbTimeDepartFilter.Text = "08:30" Or cmbTimeDepartFilter.Text = "12:30" Or cmbTimeDepartFilter.Text = "16:00" Then
            PelabuhanAsal = "Pelabuhan Jungut Batu"
            PelabuhanTujuan = "Pelabuhan Sanur"
        Else
            PelabuhanAsal = "Pelabuhan Sanur"
            PelabuhanTujuan = "Pelabuhan Jungut Batu"
        End If


        JamBerangkat = Me.cmbTimeDepartFilter.Text
        ' Expects the date text as yyyy-MM-dd and rebuilds it as dd-MM-yyyy from fixed character
        ' positions.
        Me.TanggalBerangkat = Mid(Me.dtDateDepartFilter.Text, 9, 2) & "-" & Mid(Me.dtDateDepartFilter.Text, 6, 2) & "-" & Mid(Me.dtDateDepartFilter.Text, 1, 4)

        ' With time 08:30 this yields "dd-MM-yyyy 08:30:00".
        Me.TanggaldanJamBerangkat = Me.TanggalBerangkat & " " & Me.JamBerangkat & ":00"

        Dim NumUrut, Totalan As Integer


        ''//Menghitung Totalan Grid
        HitungTotalan()

        ' NumUrut numbers rows across the whole list. Totalan counts passengers within one ticket
        ' and is reset for each ticket.
        NumUrut = 1
        Totalan = 0


        Dim TicketNumber, PassangerName, status_nama, Nationality As String
        Dim sqlTiketList As String = ""

        Dim command2 As MySqlCommand
        Dim reader2 As MySqlDataReader
        Dim xQuerylist As String


        Dim tiketPenumpang As String = ""

        Dim statuspenumpang As String = ""

        ' The outer query selects only rows with TicketNumber_Count=1 for the departure. Each
        ' returned ticket number then drives the inner per-passenger query.
        sSql = "select TicketNumber from sysoffice_checkin WHERE DateDeparture=@DateDeparture and TimeDeparture=@TimeDeparture and TicketNumber_Count=1 "
        CmdTiket = New MySqlCommand(sSql, ObjKoneksiMySQL)
        CmdTiket.Parameters.AddWithValue("@DateDeparture", dtDateDepartFilter.Text)
        CmdTiket.Parameters.AddWithValue("@TimeDeparture", cmbTimeDepartFilter.Text)
        ' HitungTotalan closed this connection in its Finally block, which this Open needs to
        ' succeed.
        ObjKoneksiMySQL.Open()
        Try
        rsTiket = CmdTiket.ExecuteReader
        Do While rsTiket.Read
            TicketNumber = rsTiket.Item(0)
            ' Restarting at 0 makes the ticket suffix index begin again for every ticket.
            Totalan = 0


            xQuerylist = "select TicketNumber, PassangerName, status, Nationality from sysoffice_checkin WHERE TicketNumber=@TicketNumber; "
            ' The passenger reader uses the second connection because the outer reader is still
            ' open on ObjKoneksiMySQL, and one MySqlConnection serves only one open reader at a
            ' time.
            command2 = New MySqlCommand(xQuerylist, ObjKoneksiMySQLSub)
            command2.Parameters.AddWithValue("@TicketNumber", TicketNumber)
            ObjKoneksiMySQLSub.Open()
            reader2 = command2.ExecuteReader

            Do While reader2.Read

                ' A ticket with three passenger rows gets AkhiranTiket(0), AkhiranTiket(1) and
                ' AkhiranTiket(2) appended to its number.
                tiketPenumpang = reader2.Item(0) & AkhiranTiket(Totalan)
                PassangerName = reader2.Item(1)
                status_nama = reader2.Item(2)
                Nationality = reader2.Item(3)


                ' Only the exact status text INFANT is kept; every other status, empty included,
                ' is printed as ADULT.
                If status_nama = "INFANT" Then
                    statuspenumpang = "INFANT"
                Else
                    statuspenumpang = "ADULT"
                End If


                ' Values go in positional order into every column of tb_print_easy, so they must
                ' match its column order. The departure totals from HitungTotalan repeat on every
                ' row. Text fields pass through MySqlHelper.EscapeString before being quoted.
                sqlTiketList = "insert into tb_print_easy values ('" & NumUrut & "','" & MySqlHelper.EscapeString(Me.TanggaldanJamBerangkat) & "','" & MySqlHelper.EscapeString(tiketPenumpang) & "','-','" & MySqlHelper.EscapeString(PassangerName) & "','" & statuspenumpang & "','PT. TALVIVIA','TALVIVIA','" & MySqlHelper.EscapeString(Nationality) & "','Lembongan','" & Me.TotalLocal & "','" & Me.TotalAsing & "','" & Me.TotalInfant & "','" & TOtalPenumpang & "','" & MySqlHelper.EscapeString(TanggalBerangkat) & "','" & MySqlHelper.EscapeString(JamBerangkat) & "','" & MySqlHelper.EscapeString(PelabuhanAsal) & "','" & MySqlHelper.EscapeString(PelabuhanTujuan) & "')"
                EksekusiSQLLocal(sqlTiketList)
                NumUrut = NumUrut + 1
                Totalan = Totalan + 1
            Loop
            ' Closing the inner reader and connection on each pass lets the next ticket reopen
            ' ObjKoneksiMySQLSub.
            reader2.Close()
            ObjKoneksiMySQLSub.Close()
        Loop
        rsTiket.Close()
        Finally
            ' Runs even if a query or read throws, so both connections end closed. The exception
            ' still propagates and the print form is not shown.
            ObjKoneksiMySQLSub.Close()
            ObjKoneksiMySQL.Close()
        End Try

        '########Modul Cetak Tiket Sticker########

        frmPrintPassengerList.ShowDialog()

    End Sub

    ''' <summary>
    ''' Fills TotalLocal, TotalAsing, TotalInfant and TOtalPenumpang for the selected departure. The
    ''' print routine reads these totals into every row.
    ''' </summary>
    Sub HitungTotalan()
        Try
            Dim CmdCount As MySqlCommand
            Dim rsCount As MySqlDataReader
            ' Local counts WNI adults and children plus FOC and guide. Asing counts WNA adults and
            ' children, and Infant counts NumBaby. Each sum is wrapped in ifnull, so a departure
            ' with no check-ins gives 0.
            sSql = "select ifnull(sum(numWNI_Adult+numWNI_Child+numFOC+numGuide),0) as 'Local', ifnull(sum(numWNA_Adult+numWNA_Child),0) as 'Asing', ifnull(sum(NumBaby),0) as 'Infant' from sysoffice_checkin WHERE DateDeparture=@DateDeparture and TimeDeparture=@TimeDeparture and TicketNumber_Count=1; "
            CmdCount = New MySqlCommand(sSql, ObjKoneksiMySQL)
            CmdCount.Parameters.AddWithValue("@DateDeparture", dtDateDepartFilter.Text)
            CmdCount.Parameters.AddWithValue("@TimeDeparture", cmbTimeDepartFilter.Text)
            ObjKoneksiMySQL.Open()
            rsCount = CmdCount.ExecuteReader
            ' An aggregate without GROUP BY returns exactly one row, so Read succeeds whenever the
            ' query runs.
            If rsCount.Read Then
                TotalLocal = rsCount.Item(0)
                TotalAsing = rsCount.Item(1)
                TotalInfant = rsCount.Item(2)
            End If
            rsCount.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        ' For example, 10 local, 5 foreign and 2 infants give 17.
        TOtalPenumpang = TotalLocal + TotalAsing + TotalInfant

    End Sub

    ''' <summary>
    ''' Exports the check-in download grid to an Excel file chosen by the user.
    ''' </summary>
    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        Dim nmFile As String
        Dim saveFile As New SaveFileDialog
        saveFile.Filter = "Excell Workbook (*.xlsx)|*.xlsx|Excell Workbook 97-2003 (*.xls)|*.xls"
        saveFile.FilterIndex = 0
        saveFile.RestoreDirectory = True
        If saveFile.ShowDialog() = Windows.Forms.DialogResult.OK Then
            nmFile = saveFile.FileName
            ' The format follows the last character of the chosen name: "x" writes xlsx and "s"
            ' writes xls. The test is case-sensitive, so any other ending, such as an upper-case
            ' extension, writes nothing.
            If nmFile.Substring(nmFile.Length - 1, 1) = "x" Then
                GridDOwnloadExcel.ExportToXlsx(saveFile.FileName)
            ElseIf nmFile.Substring(nmFile.Length - 1, 1) = "s" Then
                GridDOwnloadExcel.ExportToXls(saveFile.FileName)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the five check-in columns for rows with TicketNumber_Count=1, either for all
    ''' departures or for the filtered one. It then binds them to GridDOwnloadExcel, the grid that
    ''' the export button writes out.
    ''' </summary>
    Public Sub IsiGridCheckinDownload()
        objDataSet = New DataSet
        ObjKoneksiMySQL.Close()

        If CKAll.Checked = True Then
            sSql = "select NumUrut, PassangerName, Nationality, jenis_kelamin, status " & _
            " from sysoffice_checkin where TicketNumber_Count=1"
            objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        Else
            sSql = "select NumUrut, PassangerName, Nationality, jenis_kelamin, status from sysoffice_checkin where  " & _
            "DateDeparture=@DateDeparture and " & _
            "TimeDeparture=@TimeDeparture and TicketNumber_Count=1"
            objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
            objDataAdapter.SelectCommand.Parameters.AddWithValue("@DateDeparture", dtDateDepartFilter.Text)
            objDataAdapter.SelectCommand.Parameters.AddWithValue("@TimeDeparture", cmbTimeDepartFilter.Text)
        End If

        objDataAdapter.Fill(objDataSet, "Data")
        GridDOwnloadExcel.DataSource = objDataSet.Tables(0)        '###Data Tampil di Grid###
        ObjKoneksiMySQL.Close()
        SetGridCheckinDownload()
    End Sub

    ''' <summary>
    ''' Columns are configured by index, so indexes 0 to 4 depend on the select order in
    ''' IsiGridCheckinDownload.
    ''' </summary>
    Public Sub SetGridCheckinDownload()
        With GridView5

            .Columns(0).Caption = "No."
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(1).Caption = "Passenger Name"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False


            .Columns(2).Caption = "Nationality"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False


            .Columns(3).Caption = "Gender"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False


            .Columns(4).Caption = "Status"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False


            ' Turning auto width off before BestFitColumns sizes each column to its content
            ' instead of stretching columns to the view width.
            .OptionsView.ColumnAutoWidth = False
            .BestFitColumns()
            .OptionsView.ShowFooter = True

            .OptionsView.ShowAutoFilterRow = True

            ' Cell merging is enabled for the view, but each of the five columns has merging
            ' disabled above.
            .OptionsView.AllowCellMerge = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
            .OptionsView.ColumnAutoWidth = False
            .OptionsView.ShowFooter = True

        End With
    End Sub

    ''' <summary>
    ''' Colours cells of the booking grid according to the ticket number and the payment status of
    ''' the row.
    ''' </summary>
    Private Sub GridView1_RowCellStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles GridView1.RowCellStyle
        Dim View As GridView
        Dim NomorTiket As String
        Dim StatusBayar As String
        View = sender
        ' Cell text is read by column position, so the result depends on the grid's column order.
        NomorTiket = View.GetRowCellDisplayText(e.RowHandle, View.Columns(5))
        StatusBayar = View.GetRowCellDisplayText(e.RowHandle, View.Columns(28))

        If e.Column.FieldName = "TicketNumber" Then
            ' Ticket numbers of 10 or more characters are highlighted in yellow.
            If Len(NomorTiket) >= 10 Then
                e.Appearance.BackColor = Color.Yellow
                e.Appearance.BackColor2 = Color.FromArgb(230, 229, 229)
            End If
        End If

        If e.Column.FieldName = "StatusPayment" Then
            ' Piutang rows turn red and Fee rows turn green; Lunas and empty statuses keep the
            ' default colour.
            If StatusBayar = "Piutang" Then
                e.Appearance.BackColor = Color.Red
                e.Appearance.BackColor2 = Color.FromArgb(230, 229, 229)
            ElseIf StatusBayar = "Fee" Then
                e.Appearance.BackColor = Color.Green
                e.Appearance.BackColor2 = Color.FromArgb(230, 229, 229)
            End If
        End If
    End Sub

    Private Sub GridView5_RowCellStyle(sender As Object, e As RowCellStyleEventArgs) Handles GridView5.RowCellStyle

    End Sub

    Public Sub IsiGridFee()
        objDataSet = New DataSet
        ObjKoneksiMySQL.Close()
        ' Only fees still partly unpaid are listed. From 2020-08-01 the payments recompute
        ' nominal_fee as what is left, so nominal_fee 20000 with FeePaidRp 30000 is shown; an
        ' earlier departure keeps its full fee, and FeePaidRp is taken off it here. Fully paid or
        ' overpaid fees are hidden, and so is a NULL in either column.
        sSql = "Select * from sysoffice_pendapatan where nominal_fee - IF(depart_date < '2020-08-01', FeePaidRp, 0)>0"
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        ' The fee table is selected with *, so the grid's columns follow the table's own column
        ' order before SetGridFee formats them.
        objDataAdapter.Fill(objDataSet, "Data")
        GridFeeAgent.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        SetGridFee()
    End Sub

End Class
