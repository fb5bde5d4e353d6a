' Lets a user rebuild and review revenue rows per departure, for all dates or for a chosen date
' range and departure time. The Load handler formats the two date pickers, checks All and disables
' the filter controls, and CKAll_CheckedChanged toggles those controls afterwards. SimpleButton3
' reloads the grid through IsiGrid, which queries sysoffice_pendapatan with the filter rules and
' hands the result to SetGrid for captions, formats and footer sums by column position.
' SimpleButton4 runs two passes over ticket numbers, cargo-only tickets first and then checked-in
' tickets, handing each to a per-ticket routine before reloading the grid. All methods share the
' sSql string and the MySQL connection objects, so each one rebuilds sSql before using it.
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Mask
Imports System.Drawing.Printing
''' <summary>
''' Declares no fields of its own; the query text sSql, the data set, the adapter and both
''' connections are shared objects that each method resets, closes or reopens before relying on
''' them.
''' </summary>
Public Class frmProsesUlangPendapatanAcc
    ''' <summary>
    ''' Sets both date pickers to show, edit and mask dates as yyyy-MM-dd and fills them with today.
    ''' IsiGrid and the update pass send the pickers' Text straight into SQL parameters, so the text
    ''' must already be in a form MySQL compares as a date.
    ''' </summary>
    Private Sub frmProsesUlangPendapatanAcc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        dtDateDepartFilter.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilter.Properties.DisplayFormat.FormatType = FormatType.DateTime
        dtDateDepartFilter.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilter.Properties.EditFormat.FormatType = FormatType.DateTime
        dtDateDepartFilter.Properties.Mask.EditMask = "yyyy-MM-dd"
        ' Today in the same yyyy-MM-dd pattern, so with All unchecked and neither picker changed
        ' the range covers only today.
        dtDateDepartFilter.Text = Format(Now, "yyyy-MM-dd")

        ' The end picker gets the identical setup, since both texts feed the BETWEEN pair
        ' @dateFrom and @dateTo.
        dtDateDepartFilterAkhir.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilterAkhir.Properties.DisplayFormat.FormatType = FormatType.DateTime
        dtDateDepartFilterAkhir.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilterAkhir.Properties.EditFormat.FormatType = FormatType.DateTime
        dtDateDepartFilterAkhir.Properties.Mask.EditMask = "yyyy-MM-dd"
        dtDateDepartFilterAkhir.Text = Format(Now, "yyyy-MM-dd")


        ' Setting Checked raises CheckedChanged only if the box was unchecked before, so the next
        ' three lines disable the filters directly instead of relying on that event.
        CKAll.Checked = True
        dtDateDepartFilter.Enabled = False
        dtDateDepartFilterAkhir.Enabled = False
        cmbTimeDepartFilter.Enabled = False



    End Sub
    ''' <summary>
    ''' Reloads the grid from sysoffice_pendapatan with the current filters and reapplies the column
    ''' layout; called by the reload button and at the end of a successful update pass.
    ''' </summary>
    Sub IsiGrid()
        ' A fresh DataSet on every call, because filling an existing Data table again would append
        ' the new rows to the old ones and show each row twice.
        objDataSet = New DataSet
        ' Fill leaves the connection in the state it found it, so making sure it starts closed
        ' means it is closed again when Fill returns.
        Call ObjKoneksiMySQL.Close()


        ' The WHERE clause always exists so each optional filter can be appended with and. The
        ' comparison with the empty string also drops NULL ticket numbers, because NULL<>'' is not
        ' true in SQL.
        sSql = "Select * from sysoffice_pendapatan where ticket_number<>'' "
        If CKAll.Checked = False Then

            ' Here the columns are depart_date and depart_time, unlike the DateDeparture names
            ' used by the update pass. BETWEEN includes both ends, so equal start and end dates
            ' return that one day.
            sSql = sSql & "  and depart_date between @dateFrom and @dateTo"
        End If
        ' The time filter depends only on the combo text, not on CKAll: disabling the combo keeps
        ' its text, so a time other than All still filters even while All is checked.
        If cmbTimeDepartFilter.Text <> "All" Then
            sSql = sSql & " and depart_time=@timeDepart "
        End If
        ' Sorting by date and then time keeps the rows of one departure next to each other in the
        ' grid.
        sSql = sSql & " order by depart_date, depart_time"

        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        ' All three parameters are always added, whether or not the query text uses them; the
        ' dates go in as the pickers' yyyy-MM-dd text.
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@dateFrom", dtDateDepartFilter.Text)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@dateTo", dtDateDepartFilterAkhir.Text)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@timeDepart", cmbTimeDepartFilter.Text)
        ' Fill opens the closed connection, runs the query and closes it again. The table is named
        ' Data, and because the set is new, Tables(0) below is that same table.
        objDataAdapter.Fill(objDataSet, "Data")
        ' The grid creates its columns from the table's columns in query order, and that is the
        ' order SetGrid indexes by number.
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        ' Must run after the data source is set, since the columns SetGrid indexes exist only once
        ' the grid is bound.
        Call SetGrid()
    End Sub
    ''' <summary>
    ''' Configures columns purely by position, so it relies on select * returning the columns of
    ''' sysoffice_pendapatan in a fixed order, 47 or more of them. A table with fewer columns makes
    ''' Columns(n) fail, and a reordered table puts captions and formats on the wrong data. Every
    ''' configured column is read-only and filters by contains in the auto filter row.
    ''' </summary>
    Sub SetGrid()
        With GridView1

            .Columns(0).Caption = "ID"
            ' Column 0 stays in the bound table and is only hidden from view.
            .Columns(0).Visible = False

            ' Date and departure place keep merging allowed, so equal neighbouring values can be
            ' drawn as one cell whenever the view merges cells.
            .Columns(1).Caption = "Depart Date"
            .Columns(1).OptionsColumn.AllowEdit = False
            ' Contains makes text typed into the auto filter row match anywhere in the cell;
            ' typing 12, for example, also matches a value ending in 312.
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' MinWidth keeps this column at least 75 pixels wide, even after BestFitColumns runs
            ' at the end.
            .Columns(1).MinWidth = 75

            .Columns(2).Caption = "Depart From"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(2).MinWidth = 75

            .Columns(3).Caption = "Time"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(4).Caption = "Ticket Number"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(5).Caption = "Guest Name"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' MaxWidth caps the column at 200 pixels, so BestFitColumns cannot widen it past that
            ' for long names.
            .Columns(5).MaxWidth = 200

            .Columns(6).Caption = "WNA Adult"
            .Columns(6).OptionsColumn.AllowEdit = False
            .Columns(6).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' Columns 6 to 13 hold counts, so their footer sums are shown as plain numbers through
            ' {0}.
            .Columns(6).MaxWidth = 75

            ' This later False replaces the True set just above, so the count column never merges
            ' equal neighbouring cells.
            .Columns(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            ' Sum adds the column over the rows in the view; adult counts of 2, 3 and 1 give a
            ' footer of 6.
            .Columns(6).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(6).SummaryItem.DisplayFormat = "{0}"

            .Columns(7).Caption = "WNA Child"
            .Columns(7).OptionsColumn.AllowEdit = False
            .Columns(7).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(7).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(7).MaxWidth = 75

            .Columns(7).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(7).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(7).SummaryItem.DisplayFormat = "{0}"

            .Columns(8).Caption = "WNI Adult"
            .Columns(8).OptionsColumn.AllowEdit = False
            .Columns(8).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(8).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(8).MaxWidth = 75

            .Columns(8).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(8).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(8).SummaryItem.DisplayFormat = "{0}"

            .Columns(9).Caption = "WNI Child"
            .Columns(9).OptionsColumn.AllowEdit = False
            .Columns(9).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(9).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(9).MaxWidth = 75

            .Columns(9).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(9).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(9).SummaryItem.DisplayFormat = "{0}"

            .Columns(10).Caption = "FOC"
            .Columns(10).OptionsColumn.AllowEdit = False
            .Columns(10).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(10).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(10).MaxWidth = 75
            .Columns(10).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(10).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(10).SummaryItem.DisplayFormat = "{0}"

            .Columns(11).Caption = "Guide"
            .Columns(11).OptionsColumn.AllowEdit = False
            .Columns(11).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(11).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            ' Guide, infant and cargo counts get a narrower 50-pixel cap than the 75 used for the
            ' passenger counts.
            .Columns(11).MaxWidth = 50
            .Columns(11).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(11).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(11).SummaryItem.DisplayFormat = "{0}"

            .Columns(12).Caption = "Infant"
            .Columns(12).OptionsColumn.AllowEdit = False
            .Columns(12).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(12).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(12).MaxWidth = 50
            .Columns(12).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(12).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(12).SummaryItem.DisplayFormat = "{0}"


            .Columns(13).Caption = "Cargo"
            .Columns(13).OptionsColumn.AllowEdit = False
            .Columns(13).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(13).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(13).MaxWidth = 50
            .Columns(13).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(13).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(13).SummaryItem.DisplayFormat = "{0}"

            ' Columns 14 to 16 are text columns that keep merging allowed and have no footer sum.
            .Columns(14).Caption = "Tipe Trip"
            .Columns(14).OptionsColumn.AllowEdit = False
            .Columns(14).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(14).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(14).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(15).Caption = "Nationality"
            .Columns(15).OptionsColumn.AllowEdit = False
            .Columns(15).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(15).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(15).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(16).Caption = "Agent"
            .Columns(16).OptionsColumn.AllowEdit = False
            .Columns(16).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(16).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(16).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            ' From column 17 the money columns share one pattern. In cells, #,## groups thousands
            ' with no decimals, so 1500000 shows as 1,500,000, and a zero shows as an empty cell
            ' because every # digit is optional. The footer uses n2 and shows the sum with two
            ' decimals, for example Rp. 1,500,000.00 under a culture with comma grouping.
            .Columns(17).Caption = "Boat (Rp.)"
            .Columns(17).OptionsColumn.AllowEdit = False
            .Columns(17).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(17).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(17).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(17).DisplayFormat.FormatString = "#,##"
            .Columns(17).DisplayFormat.FormatType = FormatType.Custom
            ' As in the count columns, this later False replaces the True above, so money cells
            ' never merge even when neighbouring rows hold the same amount.
            .Columns(17).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(17).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(17).SummaryItem.DisplayFormat = "Rp. {0:n2}"


            .Columns(18).Caption = "Activity (Rp.)"
            .Columns(18).OptionsColumn.AllowEdit = False
            .Columns(18).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(18).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(18).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(18).DisplayFormat.FormatString = "#,##"
            .Columns(18).DisplayFormat.FormatType = FormatType.Custom

            .Columns(18).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(18).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(18).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(19).Caption = "Hotel (Rp.)"
            .Columns(19).OptionsColumn.AllowEdit = False
            .Columns(19).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(19).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(19).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(19).DisplayFormat.FormatString = "#,##"
            .Columns(19).DisplayFormat.FormatType = FormatType.Custom

            .Columns(19).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(19).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(19).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(20).Caption = "Cargo (Rp.)"
            .Columns(20).OptionsColumn.AllowEdit = False
            .Columns(20).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(20).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(20).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(20).DisplayFormat.FormatString = "#,##"
            .Columns(20).DisplayFormat.FormatType = FormatType.Custom

            .Columns(20).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(20).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(20).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(21).Caption = "Extra Charge (Rp.)"
            .Columns(21).OptionsColumn.AllowEdit = False
            .Columns(21).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(21).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(21).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(21).DisplayFormat.FormatString = "#,##"
            .Columns(21).DisplayFormat.FormatType = FormatType.Custom

            .Columns(21).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(21).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(21).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(22).Caption = "Additional (Rp.)"
            .Columns(22).OptionsColumn.AllowEdit = False
            .Columns(22).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(22).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(22).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(22).DisplayFormat.FormatString = "#,##"
            .Columns(22).DisplayFormat.FormatType = FormatType.Custom

            .Columns(22).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(22).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(22).SummaryItem.DisplayFormat = "Rp. {0:n2}"


            .Columns(23).Caption = "Cancellation Fee (Rp.)"
            .Columns(23).OptionsColumn.AllowEdit = False
            .Columns(23).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(23).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(23).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(23).DisplayFormat.FormatString = "#,##"
            .Columns(23).DisplayFormat.FormatType = FormatType.Custom

            .Columns(23).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(23).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(23).SummaryItem.DisplayFormat = "Rp. {0:n2}"


            ' The grid computes nothing per row; this total is shown and summed exactly as stored
            ' in the table.
            .Columns(24).Caption = "Total Price ~ Estimasi (Rp.)"
            .Columns(24).OptionsColumn.AllowEdit = False
            .Columns(24).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(24).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(24).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(24).DisplayFormat.FormatString = "#,##"
            .Columns(24).DisplayFormat.FormatType = FormatType.Custom

            .Columns(24).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(24).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(24).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(25).Caption = "Deposit Cash (Rp.)"
            .Columns(25).OptionsColumn.AllowEdit = False
            .Columns(25).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(25).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(25).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(25).DisplayFormat.FormatString = "#,##"
            .Columns(25).DisplayFormat.FormatType = FormatType.Custom

            .Columns(25).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(25).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(25).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(26).Caption = "Deposit BCA (Rp.)"
            .Columns(26).OptionsColumn.AllowEdit = False
            .Columns(26).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(26).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(26).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(26).DisplayFormat.FormatString = "#,##"
            .Columns(26).DisplayFormat.FormatType = FormatType.Custom

            .Columns(26).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(26).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(26).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(27).Caption = "Deposit BRI (Rp.)"
            .Columns(27).OptionsColumn.AllowEdit = False
            .Columns(27).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(27).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(27).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(27).DisplayFormat.FormatString = "#,##"
            .Columns(27).DisplayFormat.FormatType = FormatType.Custom

            .Columns(27).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(27).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(27).SummaryItem.DisplayFormat = "Rp. {0:n2}"


            .Columns(28).Caption = "Collect Cash (Rp.)"
            .Columns(28).OptionsColumn.AllowEdit = False
            .Columns(28).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(28).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(28).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(28).DisplayFormat.FormatString = "#,##"
            .Columns(28).DisplayFormat.FormatType = FormatType.Custom

            .Columns(28).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(28).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(28).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(29).Caption = "Collect BCA (Rp.)"
            .Columns(29).OptionsColumn.AllowEdit = False
            .Columns(29).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(29).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(29).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(29).DisplayFormat.FormatString = "#,##"
            .Columns(29).DisplayFormat.FormatType = FormatType.Custom

            .Columns(29).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(29).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(29).SummaryItem.DisplayFormat = "Rp. {0:n2}"


            .Columns(30).Caption = "Collect BRI (Rp.)"
            .Columns(30).OptionsColumn.AllowEdit = False
            .Columns(30).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(30).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(30).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(30).DisplayFormat.FormatString = "#,##"
            .Columns(30).DisplayFormat.FormatType = FormatType.Custom

            .Columns(30).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(30).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(30).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(31).Caption = "Jumlah Account (Rp.)"
            .Columns(31).OptionsColumn.AllowEdit = False
            .Columns(31).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(31).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(31).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(31).DisplayFormat.FormatString = "#,##"
            .Columns(31).DisplayFormat.FormatType = FormatType.Custom

            .Columns(31).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(31).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(31).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(32).Caption = "Jumlah Fee (Rp.)"
            .Columns(32).OptionsColumn.AllowEdit = False
            .Columns(32).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(32).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(32).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(32).DisplayFormat.FormatString = "#,##"
            .Columns(32).DisplayFormat.FormatType = FormatType.Custom

            .Columns(32).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(32).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(32).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            ' Columns 33 to 35 are invoice details shown as stored, with merging left on and no
            ' footer sum.
            .Columns(33).Caption = "Invoice Print Date"
            .Columns(33).OptionsColumn.AllowEdit = False
            .Columns(33).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(33).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(33).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True


            .Columns(34).Caption = "Invoice Print By"
            .Columns(34).OptionsColumn.AllowEdit = False
            .Columns(34).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(34).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(34).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(35).Caption = "Invoice No."
            .Columns(35).OptionsColumn.AllowEdit = False
            .Columns(35).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(35).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(35).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(36).Caption = "Invoice Payment Cash (Rp.)"
            .Columns(36).OptionsColumn.AllowEdit = False
            .Columns(36).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(36).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(36).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(36).DisplayFormat.FormatString = "#,##"
            .Columns(36).DisplayFormat.FormatType = FormatType.Custom

            .Columns(36).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(36).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(36).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(37).Caption = "Invoice Payment BCA (Rp.)"
            .Columns(37).OptionsColumn.AllowEdit = False
            .Columns(37).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(37).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(37).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(37).DisplayFormat.FormatString = "#,##"
            .Columns(37).DisplayFormat.FormatType = FormatType.Custom

            .Columns(37).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(37).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(37).SummaryItem.DisplayFormat = "Rp. {0:n2}"


            .Columns(38).Caption = "Invoice Payment BRI (Rp.)"
            .Columns(38).OptionsColumn.AllowEdit = False
            .Columns(38).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(38).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(38).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(38).DisplayFormat.FormatString = "#,##"
            .Columns(38).DisplayFormat.FormatType = FormatType.Custom

            .Columns(38).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(38).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(38).SummaryItem.DisplayFormat = "Rp. {0:n2}"


            ' Paid By and Paid Date are plain columns with merging on and no sum.
            .Columns(39).Caption = "Paid By"
            .Columns(39).OptionsColumn.AllowEdit = False
            .Columns(39).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(39).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(39).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True


            .Columns(40).Caption = "Paid Date"
            .Columns(40).OptionsColumn.AllowEdit = False
            .Columns(40).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(40).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(40).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True


            .Columns(41).Caption = "Account Balance Fee (Rp.)"
            .Columns(41).OptionsColumn.AllowEdit = False
            .Columns(41).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(41).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(41).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(41).DisplayFormat.FormatString = "#,##"
            .Columns(41).DisplayFormat.FormatType = FormatType.Custom

            .Columns(41).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(41).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(41).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(42).Caption = "Account Paid By Saldo (Rp.)"
            .Columns(42).OptionsColumn.AllowEdit = False
            .Columns(42).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(42).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(42).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(42).DisplayFormat.FormatString = "#,##"
            .Columns(42).DisplayFormat.FormatType = FormatType.Custom

            .Columns(42).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(42).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(42).SummaryItem.DisplayFormat = "Rp. {0:n2}"


            .Columns(43).Caption = "Fee Paid Out (Rp.)"
            .Columns(43).OptionsColumn.AllowEdit = False
            .Columns(43).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(43).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(43).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(43).DisplayFormat.FormatString = "#,##"
            .Columns(43).DisplayFormat.FormatType = FormatType.Custom

            .Columns(43).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(43).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(43).SummaryItem.DisplayFormat = "Rp. {0:n2}"


            ' Fee Paid Date, like the other date and name columns, has no format string and no
            ' sum.
            .Columns(44).Caption = "Fee Paid Date"
            .Columns(44).OptionsColumn.AllowEdit = False
            .Columns(44).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(44).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(44).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            ' Columns 45 and 46 follow the money pattern again; column 46 is the last one SetGrid
            ' touches, so any column after it keeps the grid's defaults.
            .Columns(45).Caption = "Total Invoice (Rp.)"
            .Columns(45).OptionsColumn.AllowEdit = False
            .Columns(45).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(45).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(45).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(45).DisplayFormat.FormatString = "#,##"
            .Columns(45).DisplayFormat.FormatType = FormatType.Custom

            .Columns(45).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(45).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(45).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(46).Caption = "Total Fee (Rp.)"
            .Columns(46).OptionsColumn.AllowEdit = False
            .Columns(46).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(46).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(46).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(46).DisplayFormat.FormatString = "#,##"
            .Columns(46).DisplayFormat.FormatType = FormatType.Custom

            .Columns(46).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(46).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(46).SummaryItem.DisplayFormat = "Rp. {0:n2}"


            ' Sizes each column to its content within the MinWidth and MaxWidth set above. Column
            ' auto width is turned off below, so columns keep their own widths and the grid
            ' scrolls sideways instead of squeezing every column into view.
            .BestFitColumns()
            ' The footer has to be visible for the Sum summaries above to appear.
            .OptionsView.ShowFooter = True
            .OptionsView.ShowAutoFilterRow = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
            .OptionsView.ColumnAutoWidth = False

        End With
    End Sub

    ''' <summary>
    ''' Reloads the grid with the current filters and changes no data.
    ''' </summary>
    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        Call IsiGrid()
    End Sub

    ''' <summary>
    ''' Rebuilds revenue by handing ticket numbers one at a time to GeneratePendapatanCargo and then
    ''' to GeneratePendapatanNew, and finally reloads the grid. It uses the same date and time rules
    ''' as IsiGrid but with the source tables' column names. Both passes run on ObjKoneksiMySQLSub,
    ''' each opening it for its reader and closing it afterwards.
    ''' </summary>
    Private Sub SimpleButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton4.Click
        ' Any error from here on stops the run and jumps to ProsesGagal, which closes the
        ' connection and shows the error. The success message is shown only when nothing failed.
        On Error GoTo ProsesGagal
        ' The bar is reset here, but Maximum is set only before the second pass, so during the
        ' cargo pass the bar keeps the previous run's maximum and stays at 0.
        pgLoading.Minimum = 0
        pgLoading.Value = 0

        'Pendapatan Cargo
        sSql = "select distinct TicketNumber from sysoffice_cargoonly where TicketNumber not in (select TicketNumber from sysoffice_checkin) "
        ' Like the second pass, the date range applies only while All is unchecked. NOT IN leaves
        ' out tickets already in sysoffice_checkin so that the second pass handles them instead.
        If CKAll.Checked = False Then
            ' The cargo table names its date column DateDeparture, as sysoffice_checkin does.
            sSql = sSql & " and DateDeparture between @dateFrom and @dateTo"
        End If
        ' If any TicketNumber in sysoffice_checkin is NULL, NOT IN matches nothing and this pass
        ' processes no tickets. Here the time column is Time, not TimeDeparture.
        If cmbTimeDepartFilter.Text <> "All" Then
            sSql = sSql & " and Time =@timeDepart "
        End If

        ' Opening a connection that is already open raises an error, so it is closed first,
        ' whatever state an earlier run left it in.
        Call ObjKoneksiMySQLSub.Close()
        ' The cargo command also gets all three parameters, so every filter that was appended
        ' finds its value.
        Dim sqlcmdCargo As New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQLSub)
        sqlcmdCargo.Parameters.AddWithValue("@dateFrom", dtDateDepartFilter.Text)
        sqlcmdCargo.Parameters.AddWithValue("@dateTo", dtDateDepartFilterAkhir.Text)
        sqlcmdCargo.Parameters.AddWithValue("@timeDepart", cmbTimeDepartFilter.Text)
        ObjKoneksiMySQLSub.Open()

        Dim RSTicketnumber As MySql.Data.MySqlClient.MySqlDataReader
        ' While this reader is open the connection serves only the reader, so no other command may
        ' run on ObjKoneksiMySQLSub until the reader is closed below.
        RSTicketnumber = sqlcmdCargo.ExecuteReader

        While RSTicketnumber.Read
            ' The cargo query does not exclude NULL ticket numbers, and CStr on a NULL raises an
            ' error, which stops the run at ProsesGagal. This pass does not advance the progress
            ' bar.
            Call GeneratePendapatanCargo(CStr(RSTicketnumber(0)))
        End While
        ' The reader is closed before the connection, and both are closed before the second pass
        ' reuses the same connection for its own command.
        RSTicketnumber.Close()
        ObjKoneksiMySQLSub.Close()


        ' Second pass over sysoffice_checkin. DISTINCT hands each ticket over once even if it has
        ' several check-in rows, and <>'' leaves out empty and NULL numbers, so CStr below always
        ' receives a value.
        sSql = "select distinct TicketNumber from sysoffice_checkin where TicketNumber<>'' "
        If CKAll.Checked = False Then
            sSql = sSql & "  and DateDeparture between @dateFrom and @dateTo"
        End If
        If cmbTimeDepartFilter.Text <> "All" Then
            sSql = sSql & " and TimeDeparture=@timeDepart "
        End If

        ' The connection was already closed after the cargo pass; closing it again has no effect
        ' and guarantees that Open below starts from closed.
        Call ObjKoneksiMySQLSub.Close()
        Dim sqlcmd As New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQLSub)
        sqlcmd.Parameters.AddWithValue("@dateFrom", dtDateDepartFilter.Text)
        sqlcmd.Parameters.AddWithValue("@dateTo", dtDateDepartFilterAkhir.Text)
        sqlcmd.Parameters.AddWithValue("@timeDepart", cmbTimeDepartFilter.Text)
        ObjKoneksiMySQLSub.Open()

        ' Maximum is the number of tickets this pass is about to process, since the bar advances
        ' once per checked-in ticket.
        sqlcmd.CommandText = "select count(*) from (" & sSql & ") as jumlah"
        ' count(*) comes back as a 64-bit integer, and Convert.ToInt32 narrows it for the progress
        ' bar.
        pgLoading.Maximum = Convert.ToInt32(sqlcmd.ExecuteScalar())
        ' Restoring the original text makes the reader below return the ticket numbers themselves
        ' instead of the count.
        sqlcmd.CommandText = sSql

        Dim DR As MySql.Data.MySqlClient.MySqlDataReader
        DR = sqlcmd.ExecuteReader

        While DR.Read
            ' Any error raised while a ticket is handled is caught by the On Error handler of this
            ' procedure and ends the whole run at ProsesGagal.
            Call GeneratePendapatanNew(CStr(DR(0)))
            ' Value rises by one per ticket and ends equal to Maximum when the reader returns as
            ' many rows as the count found.
            pgLoading.Value = pgLoading.Value + 1
            ' Update repaints the bar at once, because the loop runs on the UI thread and nothing
            ' else repaints the form until the handler returns.
            pgLoading.Update()
        End While
        DR.Close()
        ObjKoneksiMySQLSub.Close()


        ' The grid is reloaded only after both passes finish, so it shows every ticket processed
        ' in this run.
        Call IsiGrid()
        Call PesanProses("Proses update data pendapatan sukses")
        ' Exit Sub keeps the success path from falling through into the handler below.
        Exit Sub
ProsesGagal:
        ObjKoneksiMySQLSub.Close()
        MsgBox(Err.Description, MsgBoxStyle.Critical)
    End Sub

    ''' <summary>
    ''' Enables the date range and the time filter only while All is unchecked; the controls keep
    ''' their text while they are disabled.
    ''' </summary>
    Private Sub CKAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CKAll.CheckedChanged

        If CKAll.Checked = True Then

            dtDateDepartFilter.Enabled = False
            dtDateDepartFilterAkhir.Enabled = False
            cmbTimeDepartFilter.Enabled = False
        Else

            dtDateDepartFilter.Enabled = True
            dtDateDepartFilterAkhir.Enabled = True
            cmbTimeDepartFilter.Enabled = True
        End If
    End Sub
End Class
