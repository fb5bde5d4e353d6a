' Lets the user pick a cargo item and its price from a grid, then copies the choice into one of
' six cargo slots on whichever booking or check-in form opened it. On load, IsiGrid reads every
' row of sysoffice_harga_cargo through the shared MySQL connection. It takes either the passenger
' price or the agent price, depending on SelectedAgentCargo, binds the result and calls SetGrid,
' which labels and formats the three columns by position. A double-click reads the focused row,
' uses this form's caption to choose the target form and SelectedCargo to choose the slot, then
' disposes this form. Callers must therefore set SelectedAgentCargo before the form loads, and set
' the caption and SelectedCargo before the user double-clicks.
Imports DevExpress.XtraGrid.Views.Grid
Imports MySql.Data.MySqlClient

Public Class frmCariHargaCargo
#Region "Isi Grid"
    ''' <summary>
    ''' Reloads the price list into GridData. Both query branches return the same three columns,
    ''' id_harga, nama_barang and harga, in that order, and SetGrid and the double-click handler
    ''' read them by index 0, 1 and 2.
    ''' </summary>
    Public Sub IsiGrid()
        ' A fresh DataSet on each call means a reload never appends rows to a table left over from
        ' an earlier load.
        objDataSet = New DataSet
        ' Closing first means the adapter finds the connection closed, so Fill opens it for the
        ' query and closes it again afterwards; a connection that was already open would be left
        ' open by Fill.
        ObjKoneksiMySQL.Close()
        ' This is an exact, case-sensitive match under VB's default binary compare. Only the text
        ' "Direct Passenger" gets the harga column; every other value, including an empty one,
        ' gets harga_agent.
        If SelectedAgentCargo = "Direct Passenger" Then
            sSql = "select id_harga, nama_barang, harga from sysoffice_harga_cargo order by nama_barang"
        Else
            ' harga_agent is aliased to harga so the bound column keeps the same name and position
            ' as in the passenger query, and nothing downstream needs to know which price was
            ' chosen.
            sSql = "select id_harga, nama_barang, harga_agent as 'harga' from sysoffice_harga_cargo  order by nama_barang"
        End If

        ' The adapter runs the text held in sSql on the shared connection; sSql is overwritten on
        ' every call, so it only means something right here.
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        ' Fill adds a table named Data. Because it is the only table in the new DataSet, Tables(0)
        ' on the next lines is that table.
        objDataAdapter.Fill(objDataSet, "Data")
        ' Clearing the source first makes the grid drop the old binding and build its columns from
        ' the new table. That is why SetGrid has to run after the binding and not before.
        GridData.DataSource = Nothing
        GridData.DataSource = objDataSet.Tables(0)
        ' Fill has already closed the connection it opened, so this second close simply leaves the
        ' shared connection closed for its next user.
        ObjKoneksiMySQL.Close()
        ' The grid's columns exist only once a table is bound, so formatting is applied here and
        ' never earlier.
        SetGrid()
    End Sub
#End Region

#Region "Set Grid"
    ''' <summary>
    ''' Configures GridView1 by column index and assumes exactly the column order from IsiGrid.
    ''' Adding or reordering columns in the query would shift every caption and format below.
    ''' </summary>
    Public Sub SetGrid()
        With GridView1
            .Columns(0).Caption = "ID"
            .Columns(0).OptionsColumn.AllowEdit = False
            ' The Contains condition means that text typed into the filter row matches anywhere in
            ' the cell, not only at its start.
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' The ID stays in the bound row but is hidden; the double-click handler reads only
            ' columns 1 and 2.
            .Columns(0).Visible = False

            .Columns(1).Caption = "Nama Barang"
            ' Like the other two columns, this one is read-only, so the list can only be picked
            ' from, never edited.
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            ' With cell merging switched on for the view, adjacent rows with the same name are
            ' drawn as one merged cell.
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(2).Caption = "Harga"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' AllowMerge on the price column is assigned three times and only the last value,
            ' False, takes effect, so equal neighbouring prices are never merged.
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' "#,##" shows thousands separators and no decimals. For example, 1500000 shows as
            ' 1,500,000 under a culture with a comma separator, and 12500.75 rounds to 12,501. A
            ' price of 0 shows as an empty cell, because the pattern has no mandatory digit.
            .Columns(2).DisplayFormat.FormatString = "#,##"
            .Columns(2).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            ' Sizes the columns to their current content, so it has to run after the data is bound
            ' and the captions are set.
            .BestFitColumns()
            .OptionsView.ShowFooter = True
            ' Shows the filter row above the data, where the Contains conditions set above apply
            ' as the user types.
            .OptionsView.ShowAutoFilterRow = True
            ' This view-level switch is what makes the per-column AllowMerge settings above take
            ' effect at all.
            .OptionsView.AllowCellMerge = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
        End With
    End Sub
#End Region

    ''' <summary>
    ''' The price list is loaded once, when the form loads. SelectedAgentCargo is read only at that
    ''' moment, so changing it later does not change the prices in an open form.
    ''' </summary>
    Private Sub frmCariHargaCargo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        IsiGrid()
    End Sub

    ''' <summary>
    ''' Copies the focused row's name (column 1) and price (column 2) into cargo slot SelectedCargo
    ''' of the form chosen by this form's caption. It then sets that slot's quantity to 1 and
    ''' disposes this form.
    ''' </summary>
    Private Sub GridData_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridData.DoubleClick
        ' Captions are compared exactly. "Direct Checkin" goes to frmDirectCheckin, "Checkin" to
        ' frmCheckIn, "Edit Checkin" to frmEditBooking, "Member Checkin" to frmCheckinMember,
        ' "Prebooking" to frmDirectBooking, "Member Checkin New Journey" to
        ' frmCheckinMemberNewJourney, and any other caption to frmCargoOnly.
        If Me.Text = "Direct Checkin" Then
            ' SelectedCargo picks one of six slots. A value outside 1 to 6 writes nothing, yet
            ' this form is still disposed at the end.
            If SelectedCargo = 1 Then
                ' The writes go to the default instance of frmDirectCheckin, so the values appear
                ' only if that instance is the one the user is working in.
                With frmDirectCheckin
                    ' The cell value comes back as an Object and reaches the text box through VB's
                    ' implicit conversion to String.
                    .txtItemCargo1.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
                    ' GetRowCellValue returns the underlying value, not the formatted display, so
                    ' the price reaches the text box without thousands separators: 1500000, not
                    ' 1,500,000.
                    .txtHargaCargo1.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
                    ' The integer 1 is converted to the text "1" and serves as the default
                    ' quantity for a newly picked item.
                    .txtQtyCargo1.Text = 1
                    ' Focus moves to the quantity box so the user can change the count straight
                    ' away on the target form.
                    .txtQtyCargo1.Focus()
                End With
            ElseIf SelectedCargo = 2 Then
                With frmDirectCheckin
                    .txtItemCargo2.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
                    .txtHargaCargo2.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
                    .txtQtyCargo2.Text = 1
                    .txtQtyCargo2.Focus()
                End With
            ElseIf SelectedCargo = 3 Then
                With frmDirectCheckin
                    .txtItemCargo3.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
                    .txtHargaCargo3.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
                    .txtQtyCargo3.Text = 1
                    .txtQtyCargo3.Focus()
                End With
            ElseIf SelectedCargo = 4 Then
                With frmDirectCheckin
                    .txtItemCargo4.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
                    .txtHargaCargo4.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
                    .txtQtyCargo4.Text = 1
                    .txtQtyCargo4.Focus()
                End With
            ElseIf SelectedCargo = 5 Then
                With frmDirectCheckin
                    .txtItemCargo5.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
                    .txtHargaCargo5.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
                    .txtQtyCargo5.Text = 1
                    .txtQtyCargo5.Focus()
                End With
            ElseIf SelectedCargo = 6 Then
                With frmDirectCheckin
                    .txtItemCargo6.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
                    .txtHargaCargo6.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
                    .txtQtyCargo6.Text = 1
                    .txtQtyCargo6.Focus()
                End With
            End If
        ElseIf Me.Text = "Checkin" Then
            ' The same six-slot pattern as above, here writing to the default instance of
            ' frmCheckIn.
            If SelectedCargo = 1 Then
                With frmCheckIn
                    .txtItemCargo1.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
                    .txtHargaCargo1.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
                    .txtQtyCargo1.Text = 1
                    .txtQtyCargo1.Focus()
                End With
            ElseIf SelectedCargo = 2 Then
                With frmCheckIn
                    .txtItemCargo2.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
                    .txtHargaCargo2.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
                    .txtQtyCargo2.Text = 1
                    .txtQtyCargo2.Focus()
                End With
            ElseIf SelectedCargo = 3 Then
                With frmCheckIn
                    .txtItemCargo3.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
                    .txtHargaCargo3.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
                    .txtQtyCargo3.Text = 1
                    .txtQtyCargo3.Focus()
                End With
            ElseIf SelectedCargo = 4 Then
                With frmCheckIn
                    .txtItemCargo4.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
                    .txtHargaCargo4.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
                    .txtQtyCargo4.Text = 1
                    .txtQtyCargo4.Focus()
                End With
            ElseIf SelectedCargo = 5 Then
                With frmCheckIn
                    .txtItemCargo5.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
                    .txtHargaCargo5.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
                    .txtQtyCargo5.Text = 1
                    .txtQtyCargo5.Focus()
                End With
            ElseIf SelectedCargo = 6 Then
                With frmCheckIn
                    .txtItemCargo6.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
                    .txtHargaCargo6.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
                    .txtQtyCargo6.Text = 1
                    .txtQtyCargo6.Focus()
                End With
            End If
        ElseIf Me.Text = "Edit Checkin" Then
            ' The "Edit Checkin" caption writes to frmEditBooking, using the same six-slot pattern
            ' and field names.
            If SelectedCargo = 1 Then
                With frmEditBooking
                    .txtItemCargo1.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
                    .txtHargaCargo1.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
                    .txtQtyCargo1.Text = 1
                    .txtQtyCargo1.Focus()
                End With
            ElseIf SelectedCargo = 2 Then
                With frmEditBooking
                    .txtItemCargo2.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
                    .txtHargaCargo2.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
                    .txtQtyCargo2.Text = 1
                    .txtQtyCargo2.Focus()
                End With
            ElseIf SelectedCargo = 3 Then
                With frmEditBooking
                    .txtItemCargo3.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
                    .txtHargaCargo3.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
                    .txtQtyCargo3.Text = 1
                    .txtQtyCargo3.Focus()
                End With
            ElseIf SelectedCargo = 4 Then
                With frmEditBooking
                    .txtItemCargo4.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
                    .txtHargaCargo4.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
                    .txtQtyCargo4.Text = 1
                    .txtQtyCargo4.Focus()
                End With
            ElseIf SelectedCargo = 5 Then
                With frmEditBooking
                    .txtItemCargo5.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
                    .txtHargaCargo5.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
                    .txtQtyCargo5.Text = 1
                    .txtQtyCargo5.Focus()
                End With
            ElseIf SelectedCargo = 6 Then
                With frmEditBooking
                    .txtItemCargo6.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
                    .txtHargaCargo6.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
                    .txtQtyCargo6.Text = 1
                    .txtQtyCargo6.Focus()
                End With
            End If
        ElseIf Me.Text = "Member Checkin" Then
            ' The "Member Checkin" caption fills the slots of frmCheckinMember, again with
            ' quantity 1 and focus on the quantity box.
            If SelectedCargo = 1 Then
                With frmCheckinMember
                    .txtItemCargo1.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
                    .txtHargaCargo1.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
                    .txtQtyCargo1.Text = 1
                    .txtQtyCargo1.Focus()
                End With
            ElseIf SelectedCargo = 2 Then
                With frmCheckinMember
                    .txtItemCargo2.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
                    .txtHargaCargo2.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
                    .txtQtyCargo2.Text = 1
                    .txtQtyCargo2.Focus()
                End With
            ElseIf SelectedCargo = 3 Then
                With frmCheckinMember
                    .txtItemCargo3.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
                    .txtHargaCargo3.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
                    .txtQtyCargo3.Text = 1
                    .txtQtyCargo3.Focus()
                End With
            ElseIf SelectedCargo = 4 Then
                With frmCheckinMember
                    .txtItemCargo4.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
                    .txtHargaCargo4.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
                    .txtQtyCargo4.Text = 1
                    .txtQtyCargo4.Focus()
                End With
            ElseIf SelectedCargo = 5 Then
                With frmCheckinMember
                    .txtItemCargo5.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
                    .txtHargaCargo5.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
                    .txtQtyCargo5.Text = 1
                    .txtQtyCargo5.Focus()
                End With
            ElseIf SelectedCargo = 6 Then
                With frmCheckinMember
                    .txtItemCargo6.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
                    .txtHargaCargo6.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
                    .txtQtyCargo6.Text = 1
                    .txtQtyCargo6.Focus()
                End With
            End If
        ElseIf Me.Text = "Prebooking" Then
            ' The "Prebooking" caption writes to frmDirectBooking with the same slot layout.
            If SelectedCargo = 1 Then
                With frmDirectBooking
                    .txtItemCargo1.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
                    .txtHargaCargo1.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
                    .txtQtyCargo1.Text = 1
                    .txtQtyCargo1.Focus()
                End With
            ElseIf SelectedCargo = 2 Then
                With frmDirectBooking
                    .txtItemCargo2.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
                    .txtHargaCargo2.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
                    .txtQtyCargo2.Text = 1
                    .txtQtyCargo2.Focus()
                End With
            ElseIf SelectedCargo = 3 Then
                With frmDirectBooking
                    .txtItemCargo3.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
                    .txtHargaCargo3.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
                    .txtQtyCargo3.Text = 1
                    .txtQtyCargo3.Focus()
                End With
            ElseIf SelectedCargo = 4 Then
                With frmDirectBooking
                    .txtItemCargo4.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
                    .txtHargaCargo4.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
                    .txtQtyCargo4.Text = 1
                    .txtQtyCargo4.Focus()
                End With
            ElseIf SelectedCargo = 5 Then
                With frmDirectBooking
                    .txtItemCargo5.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
                    .txtHargaCargo5.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
                    .txtQtyCargo5.Text = 1
                    .txtQtyCargo5.Focus()
                End With
            ElseIf SelectedCargo = 6 Then
                With frmDirectBooking
                    .txtItemCargo6.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
                    .txtHargaCargo6.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
                    .txtQtyCargo6.Text = 1
                    .txtQtyCargo6.Focus()
                End With
            End If
        ElseIf Me.Text = "Member Checkin New Journey" Then
            ' The "Member Checkin New Journey" caption writes to frmCheckinMemberNewJourney.
            ' Because captions are compared exactly, this does not collide with the shorter
            ' "Member Checkin" branch.
            If SelectedCargo = 1 Then
                With frmCheckinMemberNewJourney
                    .txtItemCargo1.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
                    .txtHargaCargo1.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
                    .txtQtyCargo1.Text = 1
                    .txtQtyCargo1.Focus()
                End With
            ElseIf SelectedCargo = 2 Then
                With frmCheckinMemberNewJourney
                    .txtItemCargo2.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
                    .txtHargaCargo2.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
                    .txtQtyCargo2.Text = 1
                    .txtQtyCargo2.Focus()
                End With
            ElseIf SelectedCargo = 3 Then
                With frmCheckinMemberNewJourney
                    .txtItemCargo3.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
                    .txtHargaCargo3.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
                    .txtQtyCargo3.Text = 1
                    .txtQtyCargo3.Focus()
                End With
            ElseIf SelectedCargo = 4 Then
                With frmCheckinMemberNewJourney
                    .txtItemCargo4.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
                    .txtHargaCargo4.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
                    .txtQtyCargo4.Text = 1
                    .txtQtyCargo4.Focus()
                End With
            ElseIf SelectedCargo = 5 Then
                With frmCheckinMemberNewJourney
                    .txtItemCargo5.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
                    .txtHargaCargo5.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
                    .txtQtyCargo5.Text = 1
                    .txtQtyCargo5.Focus()
                End With
            ElseIf SelectedCargo = 6 Then
                With frmCheckinMemberNewJourney
                    .txtItemCargo6.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
                    .txtHargaCargo6.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
                    .txtQtyCargo6.Text = 1
                    .txtQtyCargo6.Focus()
                End With
            End If
        Else
            ' The fallback for any caption not matched above, including an unchanged or empty one;
            ' in every such case the pick goes to frmCargoOnly.
            If SelectedCargo = 1 Then
                With frmCargoOnly
                    .txtItemCargo1.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
                    .txtHargaCargo1.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
                    .txtQtyCargo1.Text = 1
                    .txtQtyCargo1.Focus()
                End With
            ElseIf SelectedCargo = 2 Then
                With frmCargoOnly
                    .txtItemCargo2.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
                    .txtHargaCargo2.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
                    .txtQtyCargo2.Text = 1
                    .txtQtyCargo2.Focus()
                End With
            ElseIf SelectedCargo = 3 Then
                With frmCargoOnly
                    .txtItemCargo3.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
                    .txtHargaCargo3.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
                    .txtQtyCargo3.Text = 1
                    .txtQtyCargo3.Focus()
                End With
            ElseIf SelectedCargo = 4 Then
                With frmCargoOnly
                    .txtItemCargo4.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
                    .txtHargaCargo4.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
                    .txtQtyCargo4.Text = 1
                    .txtQtyCargo4.Focus()
                End With
            ElseIf SelectedCargo = 5 Then
                With frmCargoOnly
                    .txtItemCargo5.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
                    .txtHargaCargo5.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
                    .txtQtyCargo5.Text = 1
                    .txtQtyCargo5.Focus()
                End With
            ElseIf SelectedCargo = 6 Then
                With frmCargoOnly
                    .txtItemCargo6.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
                    .txtHargaCargo6.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
                    .txtQtyCargo6.Text = 1
                    .txtQtyCargo6.Focus()
                End With
            End If
        End If
        ' Runs on every double-click, whether or not a slot was filled, so each selection closes
        ' the list. A newly created instance reloads the prices through its Load handler.
        Me.Dispose()
    End Sub
End Class
