' Shows a searchable list of agent names from sysoffice_agent and writes the double-clicked name
' into a control on whichever form opened this popup. The window title decides both which query
' runs and which form gets the name. Loading the form and every edit of the search box call
' IsiGrid, which fills the grid and then calls SetGrid to format its single column. The popup
' reads the shared FilterJourneyDepart and FilterJourneyReturn values and the shared connection,
' adapter and dataset but does not set the journey filters.
Imports MySql.Data.MySqlClient

Public Class frmPopupAgent
    Sub IsiGrid()
        ' A fresh dataset on each call means Tables(0) is always the "Data" table filled below.
        Objdataset = New DataSet
        ObjKoneksiMySQLAgent.Close()

        ' The trip filter applies only when both journey values are non-empty; otherwise the title
        ' picks one of the two unfiltered queries.
        If FilterJourneyDepart <> "" And FilterJourneyReturn <> "" Then
            ' The leading space in ' Direct Passenger' sorts it ahead of every agent name, and the
            ' double-click handler trims the space off. Both directions of a route match, so for
            ' depart "X" and return "Y", flag_trip may be "X - Y" or "Y - X".
            sSql = "select ' Direct Passenger' as nama_agent UNION select nama_agent from sysoffice_agent where nama_agent like @cari and status_verifikasi='Sudah' and (flag_trip = @trip1 or flag_trip = @trip2) order by nama_agent asc"
        Else
            If Text = "Update Pendapatan | Data Agent" Then
                ' Only the Update Pendapatan caller also lists agents whose status_verifikasi is
                ' not 'Sudah'.
                sSql = "select ' Direct Passenger' as nama_agent UNION select nama_agent from sysoffice_agent where nama_agent like @cari order by nama_agent asc"
            Else
                sSql = "select ' Direct Passenger' as nama_agent UNION select nama_agent from sysoffice_agent where nama_agent like @cari and status_verifikasi='Sudah' order by nama_agent asc"
            End If
        End If

        ObjDataadapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQLAgent)
        ' Wildcards on both sides give a contains match, so an empty search box lists all agents.
        ObjDataadapter.SelectCommand.Parameters.AddWithValue("@cari", "%" & txtCari.Text & "%")
        ' These parameters are added even for queries that do not reference them.
        ObjDataadapter.SelectCommand.Parameters.AddWithValue("@trip1", FilterJourneyDepart & " - " & FilterJourneyReturn)
        ObjDataadapter.SelectCommand.Parameters.AddWithValue("@trip2", FilterJourneyReturn & " - " & FilterJourneyDepart)
        ObjDataadapter.Fill(Objdataset, "Data")
        GridData.DataSource = Objdataset.Tables(0)

        ObjKoneksiMySQLAgent.Close()

        SetGrid()
    End Sub
    Sub SetGrid()
        With GridView1
            .Columns(0).Caption = "Nama Agent"
            .Columns(0).OptionsColumn.AllowEdit = False
            ' The grid's filter row matches by contains as well, refining what the SQL search
            ' already returned.
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .BestFitColumns()
            .OptionsView.ShowFooter = True
            .OptionsView.ShowAutoFilterRow = True
            .OptionsView.AllowCellMerge = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
        End With
    End Sub
    Private Sub frmPopUpAgent_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtCari.Focus()
        txtCari.Select()

        Call IsiGrid()
    End Sub

    Private Sub GridData_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridData.DoubleClick
        ' The title must match one of these strings exactly. With no match, nothing is written and
        ' the popup still closes.
        If Text = "Pre-Booking | Data Agent" Then
            frmDirectBooking.cmbAgent.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        ElseIf Text = "Edit-Booking | Data Agent" Then
            frmEditBooking.cmbAgent.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        ElseIf Text = "Checkin | Data Agent" Then
            frmCheckIn.cmbAgent.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        ElseIf Text = "Direct Checkin | Data Agent" Then
            frmDirectCheckin.cmbAgent.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        ElseIf Text = "Return Open | Data Agent" Then
            frmReturnOpen.cmbAgent.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        ElseIf Text = "Cargo Only | Data Agent" Then
            frmCargoOnly.cmbAgent.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        ElseIf Text = "Activity Only | Data Agent" Then
            frmActivityOnly.cmbAgent.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        ElseIf Text = "Boat Chartered" Then
            frmTransaksiCharter.cmbAgent.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))


        ElseIf Text = "Update Pendapatan | Data Agent" Then
            frmUpdateFeeAccount.cmbAgent.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        ElseIf Text = "Member | Data Agent" Then
            frmMember.cmbAgent.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        ElseIf Text = "Bayar Fee Gabung | Data Agent" Then
            frmBayarFeegabung.txtNamaAgent.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
            ' Also stores the name in a shared variable for the fee-payment form.
            AgentBayarFeeGabung = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))

        ElseIf Text = "Direct Checkin New Journey | Data Agent" Then
            frmDirectCheckinNewJourney.cmbAgent.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        ElseIf Text = "Pre-Booking New Journey | Data Agent" Then
            frmDirectBookingNewJourney.cmbAgent.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        ElseIf Text = "Checkin New Journey | Data Agent" Then
            frmCheckInNewJourneyBaru.cmbAgent.Text = Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)))
        End If

        ' Disposing closes the popup once a name has been handed back.
        Me.Dispose()

    End Sub

    Private Sub txtCari_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCari.EditValueChanged
        ' Each change in the search text runs a new query.
        Call IsiGrid()
    End Sub

    Private Sub frmPopUpAgent_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Escape closes the popup without passing back a name.
        If e.KeyCode = Keys.Escape Then Me.Close()

    End Sub

End Class
