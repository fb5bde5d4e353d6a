' Runs the booking list form: loading, refreshing, and routing a double-clicked booking row. Load
' sets the date filter to today, fills the time and boat combos, and picks a departure time from
' the clock. The refresh button re-queries the booking, check-in and prebooking grids and the
' passenger counts for the chosen date and time. A double-click deletes a prebooking, blocks the
' row, or opens a confirmation dialog, passing the row's values through shared variables such as
' xTicketNumber and CheckinReturn. Handlers that open dialogs first switch off both auto-refresh
' checkboxes.
Imports MySql.Data.MySqlClient

Partial Public Class frmBookingList
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmBookingList_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Display and edit formats are both yyyy-MM-dd so that the control's Text has that shape,
        ' because the text itself is passed as the date parameter to the queries and helpers
        ' below.
        dtDateDepartFilter.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilter.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepartFilter.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilter.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepartFilter.Properties.Mask.EditMask = "yyyy-MM-dd"

        dtDateDepartFilter.Text = Format(Now, "yyyy-MM-dd")

        CKAll.Checked = False
        IsiCombobox(cmbTimeDepartFilter, "select str_time from sysoffice_trip")

        '-- nilai default terdakat jam sekarang
        DefaultJam = TimeOfDay.ToString("HH:mm")

        ' These are string comparisons, which follow time order only because HH:mm is zero-padded
        ' 24-hour text. For example, at 10:15 "10:15" is above "09:30" and not above "12:30", so
        ' index 2 is chosen. Times after 17:00 fall back to index 0. The indexes are positions in
        ' the order sysoffice_trip returned, and the later branches need at least six items.
        If DefaultJam <= "08:30" Then
            cmbTimeDepartFilter.SelectedIndex = 0
        ElseIf DefaultJam <= "09:30" Then
            cmbTimeDepartFilter.SelectedIndex = 1
        ElseIf DefaultJam <= "12:30" Then
            cmbTimeDepartFilter.SelectedIndex = 2
        ElseIf DefaultJam <= "13:30" Then
            cmbTimeDepartFilter.SelectedIndex = 3
        ElseIf DefaultJam <= "16:00" Then
            cmbTimeDepartFilter.SelectedIndex = 4
        ElseIf DefaultJam <= "17:00" Then
            cmbTimeDepartFilter.SelectedIndex = 5
        Else
            cmbTimeDepartFilter.SelectedIndex = 0
        End If

        IsiCheckedCombobox(cmbBoat, "select nama_boat from sysoffice_boat")

        ckKantor.Text = "Tampilkan hanya data " & LokasiKantor

        ' SimpanKeDefaultMaxMax runs only when both filters have text. Otherwise the user only
        ' gets a warning and loading goes on.
        If dtDateDepartFilter.Text <> "" And cmbTimeDepartFilter.Text <> "" Then
            SimpanKeDefaultMaxMax()
        Else
            Peringatan("Terjadi kesalahan" & vbCrLf & "silahkan isi filter tanggal depart dan jam depart")
        End If

        ' The boat combo's text is replaced with whatever GetBoatRunning returns for the selected
        ' date and time.
        cmbBoat.Text = GetBoatRunning(dtDateDepartFilter.Text, cmbTimeDepartFilter.Text)

        CkAutoRefresh.Checked = False
        CkCheckinRefresh.Checked = False

        txtKataKunci.Focus()
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        ObjKoneksiMySQL.Close()
        ' Clears the shared search text before the grids are refilled.
        KodePencarian = ""

        ' A duplicate ticket only raises a warning, and the refresh still continues.
        If CekDobelTiket() Then
            Peringatan("Terdapat Tiket Double, silahkan diperbaiki terlebih dahulu")
        End If

        IsiGrid2021()
        IsiGridCheckin2021()
        IsiGridPrebooking()

        txtJumlahPenumpangBooking.Text = JumlahPenumpangBelumCheckin(dtDateDepartFilter.Text, cmbTimeDepartFilter.Text)
        txtJumlahPenumpangCheckin.Text = JumlahPenumpangSekarangCheckin(dtDateDepartFilter.Text, cmbTimeDepartFilter.Text)
        txtJumlahPenumpangBookingInfant.Text = JumlahPenumpangSekarangInfant(dtDateDepartFilter.Text, cmbTimeDepartFilter.Text)
        txtJumlahPenumpangCheckinInfant.Text = JumlahPenumpangSekarangInfantCheckin(dtDateDepartFilter.Text, cmbTimeDepartFilter.Text)
        ' The total is computed by calling both count functions again instead of reusing the two
        ' text boxes above.
        txtTotalSementara.Text = JumlahPenumpangSekarangCheckin(dtDateDepartFilter.Text, cmbTimeDepartFilter.Text) + JumlahPenumpangBelumCheckin(dtDateDepartFilter.Text, cmbTimeDepartFilter.Text)

        cmbBoat.Text = GetBoatRunning(dtDateDepartFilter.Text, cmbTimeDepartFilter.Text)
        ' The check-in boat name mirrors the value just put into the boat combo.
        txtNamaBoatCheckin.Text = cmbBoat.Text
    End Sub

    Private Sub GridData_DoubleClick(sender As Object, e As EventArgs) Handles GridData.DoubleClick
        ' Every failing statement is skipped silently from here on. This is why Err is cleared
        ' before the delete and checked afterwards.
        On Error Resume Next

        '-- defaultnya
        NextCheckInForm = "NEW"

        CkAutoRefresh.Checked = False
        CkCheckinRefresh.Checked = False

        ' Cells are read by column position: 5 ticket, 28 payment status, 6 name, 24 down payment.
        ' Reordering the grid's columns changes what these variables receive.
        xTicketNumber = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(5))
        StatusPayment = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(28))
        xNamaBerangkat = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(6))
        GlobalNominalDP = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(24))

        '-- cegah agar jika sudah check-in tidak di checkin ulang
        If HanyaSekaliLogin(xTicketNumber) = True Then
            ' The check-in grid is refreshed so the user sees the row already there.
            Peringatan("Data ini sudah Check-In, silahkan pilih data yang lain !")

            IsiGridCheckin2021()
        Else
            ' Tickets starting with "A" and longer than 9 characters are treated as prebookings,
            ' and the only action offered on them is deletion.
            If Mid(xTicketNumber, 1, 1) = "A" And Len(xTicketNumber) > 9 Then

                If KonfirmasiHapus() Then
                    Err.Clear()
                    ObjKoneksiMySQL.Close()
                    Using cmdHapus As New MySqlCommand("delete from sysoffice_prebooking where TicketNumber=@TicketNumber", ObjKoneksiMySQL)
                        cmdHapus.Parameters.AddWithValue("@TicketNumber", xTicketNumber)
                        ObjKoneksiMySQL.Open()
                        cmdHapus.ExecuteNonQuery()
                    End Using
                    ObjKoneksiMySQL.Close()
                    ' Because of On Error Resume Next, a failure in Open or ExecuteNonQuery shows
                    ' up only here, as a nonzero Err.Number.
                    If Err.Number <> 0 Then
                        Peringatan("Proses hapus gagal")
                        Exit Sub
                    End If
                    PesanProses("Proses hapus sukses")

                    IsiGrid2021()
                    ' A deleted ticket opens no dialog. When the delete is declined, the steps
                    ' below still run.
                    Exit Sub
                End If
            Else
                ' Only tickets of exactly 9 characters are checked with MasihAdaTiketBerangkat,
                ' and a True result stops here without opening a dialog.
                If Len(xTicketNumber) = 9 Then
                    If MasihAdaTiketBerangkat(xTicketNumber) = True Then
                        Peringatan("Tidak bisa melakukan Check-In untuk data ini !")

                        Exit Sub
                    End If
                End If
            End If

            ' Length decides the direction. A 12-character ticket sets CheckinReturn to True, and
            ' a 9-character one sets it to False.
            If Len(xTicketNumber) > 9 Then
                CheckinReturn = True
            Else
                CheckinReturn = False
            End If

            Dim namaPenumpang As String
            namaPenumpang = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(6))

            ' The match is case-sensitive. The member dialog gets the ticket through
            ' KodePrebookingMember rather than through CopyTabletoTable.
            If namaPenumpang.Contains("MEMBER") Then
                KodePrebookingMember = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(5))
                frmKonfirmPrebookingMember.ShowDialog()
            Else
                ' An empty ticket opens no dialog.
                If xTicketNumber <> "" Then
                    CopyTabletoTable(xTicketNumber)
                    frmKonfirm.ShowDialog()
                End If
            End If

        End If

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        ' Refresh is turned off so the grids are not reloaded while the modal dialog is open.
        CkAutoRefresh.Checked = False
        CkCheckinRefresh.Checked = False

        frmDirectBooking.ShowDialog()
    End Sub

    Private Sub BookingToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BookingToolStripMenuItem.Click
        ' The menu item runs the same code as the button.
        SimpleButton1_Click(sender, e)
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

        CkAutoRefresh.Checked = False
        CkCheckinRefresh.Checked = False

        frmDirectCheckin.ShowDialog()
    End Sub

    Private Sub DirectToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DirectToolStripMenuItem.Click
        SimpleButton2_Click(sender, e)
    End Sub

    Private Sub CKAll_CheckedChanged(sender As Object, e As EventArgs) Handles CKAll.CheckedChanged
        ' With CKAll checked the date and time filters are disabled, and IsiGridCheckin2021 then
        ' loads nothing unless search text is set.
        If CKAll.Checked = True Then
            dtDateDepartFilter.Enabled = False
            cmbTimeDepartFilter.Enabled = False
        Else
            dtDateDepartFilter.Enabled = True
            cmbTimeDepartFilter.Enabled = True
        End If
    End Sub

    Public Sub IsiGridCheckin2021()
        ' Clears the member prebooking code every time the check-in grid is reloaded.
        KodePrebookingMember = ""
        objDataSet = New DataSet
        ObjKoneksiMySQL.Close()

        ' The check-in view is combined with cargo-only rows for the same date and time. UNION
        ' matches columns by position, so each cargo select must keep the view's column count and
        ' order. Cargo rows have zero passenger counts, and JumlahItem goes in the cargo column.
        ' For tickets shorter than 8 characters, Cash puts GrandTotal in the cash columns, BANK
        ' BCA and BANK BRI put it in the card columns, and Account gives 0. For tickets longer
        ' than 8 characters every amount is 0, and 8-character tickets match neither select. Any
        ' other PaymentType leaves the CASE columns NULL. UNION also drops rows that are exact
        ' duplicates.
        If CKAll.Checked = False Then
            sSql = "select * from sysoffice_checkin_view where DateDeparture=@DateDeparture and TimeDeparture=@TimeDeparture" &
                "  UNION  SELECT    id_cargo,    BookingDate,    Departure,    DateDeparture,    TIME,    TicketNumber,    CONCAT(Penerima,' / ',Pengirim) ,    0 AS 'numWNA_Adult',    0 AS 'numWNA_Child',    0 AS 'numWNI_Adult',    0 AS 'numWNI_Child',    0 AS 'numFOC',    0 AS 'numGuide',    0 AS 'numBaby',    JumlahItem AS 'cargo', '-' AS 'nationality', 'Cargo' AS 'TipeTrip',    Agent,    bookedby,    handphone, 'OT' AS 'PinPointPickupDep', '-' AS 'DriverPinPointDep', 'OT' AS 'DropOffDep', '-' AS 'DriverDropOffDep',    0 AS 'TotalHargaExtra',    0 AS 'downpayment',    0 AS 'cancelation',        0 AS 'ColCCHide', " &
                "        case PaymentType         when 'Cash' then GrandTotal         when 'Account' then 0        when 'BANK BCA' then 0         when 'BANK BRI' then 0     end as 'CollectCash',    case PaymentType         when 'Cash' then GrandTotal        when 'Account' then 0        when 'BANK BCA' then 0        when 'BANK BRI' then 0    end as 'GTotalCash',    0 as 'DPCC',    0 as 'InfoCancelCC', " &
                "   case PaymentType        when 'Cash' then 0         when 'Account' then 0        when 'BANK BCA' then GrandTotal         when 'BANK BRI' then GrandTotal     end as 'CollectCC',    case PaymentType        when 'Cash' then 0        when 'Account' then 0        when 'BANK BCA' then GrandTotal         when 'BANK BRI' then GrandTotal     end as 'GTCollectCC', 'Cargo Only' AS 'remark',    SERVER AS 'ServerID', PaymentType, 0 as 'AdditionalCharges'  FROM  sysoffice_cargoonly      where DateDeparture=@DateDeparture and Time=@TimeDeparture and length(TicketNumber)<8" &
                "  UNION  SELECT    id_cargo,    BookingDate,    Departure,    DateDeparture,    TIME,    TicketNumber,    CONCAT(Penerima,' / ',Pengirim) ,    0 AS 'numWNA_Adult',    0 AS 'numWNA_Child',    0 AS 'numWNI_Adult',    0 AS 'numWNI_Child',    0 AS 'numFOC',    0 AS 'numGuide',    0 AS 'numBaby',    JumlahItem AS 'cargo', '-' AS 'nationality', 'Cargo' AS 'TipeTrip',    Agent,    bookedby,    handphone, 'OT' AS 'PinPointPickupDep', '-' AS 'DriverPinPointDep', 'OT' AS 'DropOffDep', '-' AS 'DriverDropOffDep',    0 AS 'TotalHargaExtra',    0 AS 'downpayment',    0 AS 'cancelation',        0 AS 'ColCCHide', " &
                "        case PaymentType         when 'Cash' then 0         when 'Account' then 0        when 'BANK BCA' then 0         when 'BANK BRI' then 0     end as 'CollectCash',    case PaymentType         when 'Cash' then 0        when 'Account' then 0        when 'BANK BCA' then 0        when 'BANK BRI' then 0    end as 'GTotalCash',    0 as 'DPCC',    0 as 'InfoCancelCC', " &
                "   case PaymentType        when 'Cash' then 0         when 'Account' then 0        when 'BANK BCA' then 0         when 'BANK BRI' then 0     end as 'CollectCC',    case PaymentType        when 'Cash' then 0        when 'Account' then 0        when 'BANK BCA' then 0         when 'BANK BRI' then 0     end as 'GTCollectCC', 'Cargo Only' AS 'remark',    SERVER AS 'ServerID', PaymentType, 0 as 'AdditionalCharges'  FROM  sysoffice_cargoonly      where DateDeparture=@DateDeparture and Time=@TimeDeparture and length(TicketNumber) >8 "
            objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
            objDataAdapter.SelectCommand.Parameters.AddWithValue("@DateDeparture", dtDateDepartFilter.Text)
            objDataAdapter.SelectCommand.Parameters.AddWithValue("@TimeDeparture", cmbTimeDepartFilter.Text)
        End If

        ' Search text replaces any adapter built above. It searches sysoffice_checkin on any date
        ' by ticket, agent, name or time with a LIKE %text% match, and only rows with
        ' TicketNumber_Count=1 are included.
        If KodePencarianChechin <> "" Then
            sSql = "select id_prebooking, BookingDate, Departure, DateDeparture, TimeDeparture,TicketNumber, PassangerName,   numWNA_Adult, numWNA_Child, numWNI_Adult, numWNI_Child, numFOC, numGuide, NumBaby,  (select ifnull(sum(qtyCargo),0) as 'cargo' from sysoffice_cargoonly_detail abc where abc.TicketNumber=aa.TicketNumber limit 1) as 'cargo', Nationality, TipeTrip,Agent,BookedBy,  handphone, PinPointPickupDep,DriverPinPointDep, DropOffDep,DriverDropOffDep, TotalHargaExtra, downpayment," &
                "(select ifnull(nominal_cancel,0) as 'nominal' from sysoffice_transaksi_cancel xx where xx.TicketNumber=aa.TicketNumber limit 1) as 'cancel', case when PaymentType='Credit' then TotalHargaTIket when PaymentType='Cash' then '0' when PaymentType='Account' then '0' end as 'CollectCC', case when PaymentType='Cash' then TotalHargaTIket when PaymentType='Credit' then '0' when PaymentType='Account' then '0' end as 'CollectCash', remark, ServerID, PaymentType from sysoffice_checkin aa" &
                " where TicketNumber_Count=1 and (TicketNumber like @KodeCari or Agent like @KodeCari or PassangerName like @KodeCari or TimeDeparture like @KodeCari)"
            objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
            objDataAdapter.SelectCommand.Parameters.AddWithValue("@KodeCari", "%" & KodePencarianChechin & "%")
        End If

        ' Reached only when neither adapter was built, so the grid is cleared instead of filled.
        If CKAll.Checked = True And KodePencarianChechin = "" Then
            GridDataCheckin.DataSource = Nothing
            Exit Sub
        End If

        ' Fill opens the closed connection itself and closes it again when done.
        objDataAdapter.Fill(objDataSet, "Data")
        GridDataCheckin.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        ' Grid layout is applied after binding, so it sees the new columns.
        SetGridCheckin()
    End Sub
End Class
