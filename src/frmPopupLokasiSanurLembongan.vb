' Lets the user pick a hotel as a pickup or drop-off point for another booking form. The hotel
' list comes from MySQL and is filtered by the search box and by the location group in
' keteranganLokasi. The list is reloaded on load and after every edit of the search box. A
' double-click writes the chosen hotel name into the combo box chosen by this popup's title text,
' then disposes the popup. The caller must set both the title and keteranganLokasi before showing
' it.
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraEditors
Public Class frmPopupLokasiSanurLembongan

    ''' <summary>
    ''' Rebuilds the grid from scratch on each call. It uses a new DataSet and the connection,
    ''' adapter and SQL string held outside this class, and ends with SetGrid so the columns are set
    ''' up again for the new table.
    ''' </summary>
    Public Sub IsiGrid()
        objDataSet = New DataSet
        ' Closing first ensures the connection is closed before Fill. Fill then opens the closed
        ' connection itself and closes it again when it finishes.
        ObjKoneksiMySQL.Close()
        ' Two fixed rows, ' OT' and ' Include', are unioned ahead of the real hotels. They are not
        ' subject to the name filter, so they stay visible whatever is typed. The leading space
        ' makes them sort ahead of typical hotel names in the ascending order, and the
        ' double-click handler trims the space off again. UNION also drops exact duplicate name
        ' and location pairs. Real hotels must have a location listed in sysoffice_extra under the
        ' given keterangan.
        sSql = "select ' OT' as str_nama_hotel, '-' as str_lokasi UNION select ' Include' as str_nama_hotel,  '-' as str_lokasi UNION select str_nama_hotel,str_lokasi from sysoffice_hotels where str_nama_hotel like @cari and str_lokasi in (select lokasi from sysoffice_extra where keterangan=@keterangan) order by str_nama_hotel asc"
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        ' Typing wraps the search in wildcards, so the text is matched anywhere in the name. For
        ' example, "san" becomes "%san%" and matches any hotel name containing "san". Passing it
        ' as a parameter keeps quotes typed by the user out of the SQL text.
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@cari", "%" & txtCari.Text & "%")
        ' If keteranganLokasi is Nothing, the parameter is sent as an empty string rather than
        ' null.
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@keterangan", If(keteranganLokasi, ""))
        objDataAdapter.Fill(objDataSet, "Data")
        ' The DataSet is new on each call, so Tables(0) is the "Data" table that was just filled.
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        SetGrid()
    End Sub
    ''' <summary>
    ''' Columns are addressed by position. Index 0 is str_nama_hotel and index 1 is str_lokasi,
    ''' following the select list order. If the columns in the query are reordered, the captions
    ''' here and the value read on double-click will point at the wrong column.
    ''' </summary>
    Public Sub SetGrid()
        With GridView1
            .Columns(0).Caption = "Nama Hotel"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            ' Per-column AllowMerge only takes effect together with AllowCellMerge below.
            ' Neighbouring rows with the same value, such as hotels in the same area, then show as
            ' one merged cell.
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(1).Caption = "Lokasi / Area"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' Column widths are fitted after each reload, so they follow the longest value in the
            ' current result.
            .BestFitColumns()
            .OptionsView.ShowFooter = True
            .OptionsView.ShowAutoFilterRow = True
            .OptionsView.AllowCellMerge = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
        End With
    End Sub

    ''' <summary>
    ''' Focus is put on the search box before the first load, so the user can start typing and
    ''' narrow the list straight away.
    ''' </summary>
    Private Sub frmPopupLokasiSanurLembongan_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        txtCari.Focus()
        txtCari.Select()
        IsiGrid()
    End Sub

    ''' <summary>
    ''' The branch is chosen by an exact match on this popup's title, which the opening form must
    ''' have set. Each branch writes column 0 of the focused row into the matching pickup or
    ''' drop-off combo on the target form. A title that matches no branch writes nothing, but the
    ''' popup is still disposed.
    ''' </summary>
    Private Sub GridData_DoubleClick(sender As Object, e As System.EventArgs) Handles GridData.DoubleClick
        If Me.Text = "Pre-Booking | Cari Lokasi Pickup" Then
            ' Trim removes the leading space added in the query, so selecting ' OT' puts "OT" into
            ' the combo.
            frmDirectBooking.cmbPinPoinPickupDepart.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        ElseIf Me.Text = "Pre-Booking | Cari Lokasi Drop" Then
            frmDirectBooking.cmbDropOffDepart.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        ElseIf Me.Text = "Pre-Booking | Cari Lokasi Pickup Return" Then
            frmDirectBooking.cmbPinPoinPickupReturn.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        ElseIf Me.Text = "Pre-Booking | Cari Lokasi Pickup Drop" Then
            frmDirectBooking.cmbDropOffReturn.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
            'Edit Booking
        ElseIf Me.Text = "Edit-Booking | Cari Lokasi Pickup" Then
            frmEditBooking.cmbPinPoinPickupDepart.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        ElseIf Me.Text = "Edit-Booking | Cari Lokasi Drop" Then
            frmEditBooking.cmbDropOffDepart.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        ElseIf Me.Text = "Edit-Booking | Cari Lokasi Pickup Return" Then
            frmEditBooking.cmbPinPoinPickupReturn.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        ElseIf Me.Text = "Edit-Booking | Cari Lokasi Pickup Drop" Then
            frmEditBooking.cmbDropOffReturn.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))

            'Checkin
        ElseIf Me.Text = "Checkin | Cari Lokasi Pickup" Then
            frmCheckIn.cmbPinPoinPickupDepart.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        ElseIf Me.Text = "Checkin | Cari Lokasi Drop" Then
            frmCheckIn.cmbDropOffDepart.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        ElseIf Me.Text = "Checkin | Cari Lokasi Pickup Return" Then
            frmCheckIn.cmbPinPoinPickupReturn.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        ElseIf Me.Text = "Checkin | Cari Lokasi Pickup Drop" Then
            frmCheckIn.cmbDropOffReturn.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))

            'Direct Checkin
        ElseIf Me.Text = "Direct Checkin | Cari Lokasi Pickup" Then
            frmDirectCheckin.cmbPinPoinPickupDepart.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        ElseIf Me.Text = "Direct Checkin | Cari Lokasi Drop" Then
            frmDirectCheckin.cmbDropOffDepart.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        ElseIf Me.Text = "Direct Checkin | Cari Lokasi Pickup Return" Then
            frmDirectCheckin.cmbPinPoinPickupReturn.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        ElseIf Me.Text = "Direct Checkin | Cari Lokasi Pickup Drop" Then
            frmDirectCheckin.cmbDropOffReturn.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))

            'Return Open
        ElseIf Me.Text = "Return Open | Cari Lokasi Pickup" Then
            frmReturnOpen.cmbPinPoinPickupDepart.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        ElseIf Me.Text = "Return Open | Cari Lokasi Drop" Then
            frmReturnOpen.cmbDropOffDepart.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        ElseIf Me.Text = "Return Open | Cari Lokasi Pickup Return" Then
            frmReturnOpen.cmbPinPoinPickupReturn.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        ElseIf Me.Text = "Return Open | Cari Lokasi Pickup Drop" Then
            frmReturnOpen.cmbDropOffReturn.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))

            'activity only
        ElseIf Me.Text = "Activity Only | Cari Lokasi Pickup" Then
            ' Activity Only has branches for pickup and drop only, so it has no return legs.
            frmActivityOnly.cmbPinPoinPickupDepart.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        ElseIf Me.Text = "Activity Only | Cari Lokasi Drop" Then
            frmActivityOnly.cmbDropOffDepart.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))

            'Member Checkin
        ElseIf Me.Text = "Member Checkin | Cari Lokasi Pickup" Then
            frmCheckinMember.cmbPinPoinPickupDepart.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        ElseIf Me.Text = "Member Checkin | Cari Lokasi Drop" Then
            frmCheckinMember.cmbDropOffDepart.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        ElseIf Me.Text = "Member Checkin | Cari Lokasi Pickup Drop" Then
            frmCheckinMember.cmbPinPoinPickupReturn.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        ElseIf Me.Text = "Member Checkin | Cari Lokasi Pickup Drop" Then
            frmCheckinMember.cmbDropOffReturn.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))

            'edit member
        ElseIf Me.Text = "Edit Member Checkin | Cari Lokasi Pickup" Then
            frmEditMember.cmbPinPoinPickupDepart.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        ElseIf Me.Text = "Edit Member Checkin | Cari Lokasi Drop" Then
            frmEditMember.cmbDropOffDepart.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        ElseIf Me.Text = "Edit Member Checkin | Cari Lokasi Pickup Return" Then
            frmEditMember.cmbPinPoinPickupReturn.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        ElseIf Me.Text = "Edit Member Checkin | Cari Lokasi Pickup Drop" Then
            frmEditMember.cmbDropOffReturn.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))

            'direct checkin new journey
        ElseIf Me.Text = "Direct Checkin New Journey | Cari Lokasi Pickup" Then
            frmDirectCheckinNewJourney.cmbPinPoinPickupDepart.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        ElseIf Me.Text = "Direct Checkin New Journey | Cari Lokasi Drop" Then
            frmDirectCheckinNewJourney.cmbDropOffDepart.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        ElseIf Me.Text = "Direct Checkin New Journey | Cari Lokasi Pickup Drop" Then
            frmDirectCheckinNewJourney.cmbPinPoinPickupReturn.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        ElseIf Me.Text = "Direct Checkin New Journey | Cari Lokasi Pickup Drop" Then
            frmDirectCheckinNewJourney.cmbDropOffReturn.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))

            'Pre-Booking New Journey
        ElseIf Me.Text = "Pre-Booking New Journey | Cari Lokasi Pickup" Then
            frmDirectBookingNewJourney.cmbPinPoinPickupDepart.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        ElseIf Me.Text = "Pre-Booking New Journey | Cari Lokasi Drop" Then
            frmDirectBookingNewJourney.cmbDropOffDepart.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        ElseIf Me.Text = "Pre-Booking New Journey | Cari Lokasi Pickup Drop" Then
            frmDirectBookingNewJourney.cmbPinPoinPickupReturn.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        ElseIf Me.Text = "Pre-Booking New Journey | Cari Lokasi Pickup Drop" Then
            frmDirectBookingNewJourney.cmbDropOffReturn.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))

            'Checkin New Journey
        ElseIf Me.Text = "Checkin New Journey | Cari Lokasi Pickup" Then
            ' Checkin New Journey sets three combos here. Its title list has no branch that writes
            ' cmbDropOffReturn.
            frmCheckInNewJourneyBaru.cmbPinPoinPickupDepart.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        ElseIf Me.Text = "Checkin New Journey | Cari Lokasi Drop" Then
            frmCheckInNewJourneyBaru.cmbDropOffDepart.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        ElseIf Me.Text = "Checkin New Journey | Cari Lokasi Pickup Drop" Then
            frmCheckInNewJourneyBaru.cmbPinPoinPickupReturn.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))

            'Member Checkin New Journey
        ElseIf Me.Text = "Member Checkin New Journey | Cari Lokasi Pickup" Then
            frmCheckinMemberNewJourney.cmbPinPoinPickupDepart.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        ElseIf Me.Text = "Member Checkin New Journey | Cari Lokasi Drop" Then
            frmCheckinMemberNewJourney.cmbDropOffDepart.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        ElseIf Me.Text = "Member Checkin New Journey | Cari Lokasi Pickup Drop" Then
            frmCheckinMemberNewJourney.cmbPinPoinPickupReturn.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        End If
        ' Dispose runs after any double-click, whether or not a branch matched, and closes the
        ' popup without a separate Close call.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Each change to the search text runs the full database query again. For example, typing a
    ''' five-letter word runs IsiGrid five times, once for each keystroke.
    ''' </summary>
    Private Sub txtCari_EditValueChanged(sender As Object, e As System.EventArgs) Handles txtCari.EditValueChanged
        IsiGrid()
    End Sub

    Private Sub frmPopupLokasiSanurLembongan_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Escape closes the popup without changing any field on the calling form.
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
End Class
