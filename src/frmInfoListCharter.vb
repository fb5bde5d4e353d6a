' Shows every row of the sysoffice_chartered table in a read-only DevExpress grid with per-column
' captions, filtering and cell merging, and opens other forms from it. On load, IsiGrid fills a
' fresh DataSet through the shared connection and then calls SetGrid, which styles the columns by
' position. A double-click passes the focused row's first column to frmConfirmChartered through
' the shared xTicketNumber. The button clears the shared EditChartered flag before opening
' frmTransaksiCharter.
Imports MySql.Data.MySqlClient
Imports MySql.Data
Imports DevExpress.Utils
Public Class frmInfoListCharter

    Dim dr As MySqlDataReader
    Dim con As New MySqlConnection

    ''' <summary>
    ''' Reloads the grid from scratch: a new DataSet replaces the old one, so each call rebinds the
    ''' grid rather than appending rows.
    ''' </summary>
    Public Sub IsiGrid()
        objDataSet = New DataSet
        ' The shared connection is closed first because a DataAdapter's Fill opens a closed
        ' connection itself and returns it to its prior state afterwards.
        ObjKoneksiMySQL.Close()

        sSql = "select * from sysoffice_chartered"
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.Fill(objDataSet, "Data")
        ' The grid binds to the first table of the DataSet, which here is the "Data" table just
        ' filled.
        Me.GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        ' SetGrid must run after binding, because the grid creates its columns from the bound
        ' table and SetGrid addresses them by index.
        SetGrid()
    End Sub

    ''' <summary>
    ''' Styles the columns by position, 0 through 12. Because the query uses select *, the captions
    ''' match only while the table keeps its column order and has at least 13 columns.
    ''' </summary>
    Public Sub SetGrid()
        With GridView1

            .Columns(0).Caption = "Ticket Number"
            .Columns(0).OptionsColumn.AllowEdit = False
            ' The Contains filter condition means text typed in the auto-filter row matches
            ' anywhere in the value, so "ba" matches any value that contains "ba", not only values
            ' that start with it.
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center

            .Columns(1).Caption = "Nama Boat"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            ' When AllowCellMerge is on, adjacent rows with the same value in this column are
            ' drawn as a single cell.
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(2).Caption = "Agent"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(3).Caption = "Depart From"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(4).Caption = "Depart Date"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(5).Caption = "Depart Time"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(6).Caption = "Destination"
            .Columns(6).OptionsColumn.AllowEdit = False
            .Columns(6).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(7).Caption = "Booking By"
            .Columns(7).OptionsColumn.AllowEdit = False
            .Columns(7).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(7).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(7).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(8).Caption = "Jumlah Pax"
            .Columns(8).OptionsColumn.AllowEdit = False
            .Columns(8).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(8).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(8).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(9).Caption = "Payment Type"
            .Columns(9).OptionsColumn.AllowEdit = False
            .Columns(9).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(9).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(9).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(10).Caption = "Nominal Bayar"
            .Columns(10).OptionsColumn.AllowEdit = False
            .Columns(10).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(10).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(10).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' The "#,##" format adds group separators, so 1500000 shows as 1,500,000 with the
            ' current culture's separator, and a value of 0 shows as an empty cell.
            .Columns(10).DisplayFormat.FormatString = "#,##"
            .Columns(10).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            ' This setting overrides the True set above, so equal payment amounts in neighbouring
            ' rows stay in separate cells.
            .Columns(10).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(11).Caption = "Remark"
            .Columns(11).OptionsColumn.AllowEdit = False
            .Columns(11).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(11).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(11).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(12).Caption = "Server"
            .Columns(12).OptionsColumn.AllowEdit = False
            .Columns(12).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(12).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(12).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True


            ' Best-fit sizes each column to its content. With ColumnAutoWidth turned off below,
            ' those widths are kept instead of being squeezed to fit the grid, and the grid
            ' scrolls sideways.
            .BestFitColumns()
            .OptionsView.ShowAutoFilterRow = True
            .OptionsView.AllowCellMerge = True

            ' The group panel text tells the user to drag a column here to group the rows by that
            ' column.
            GridView1.GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
            GridView1.OptionsView.ColumnAutoWidth = False
        End With
    End Sub

    Private Sub frmInfoListCharter_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        IsiGrid()
    End Sub

    Private Sub GridData_DoubleClick(sender As Object, e As System.EventArgs) Handles GridData.DoubleClick
        ' Column 0 of the focused row is stored in the shared xTicketNumber before the dialog
        ' opens, so frmConfirmChartered can read the ticket of the clicked row.
        xTicketNumber = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0))
        frmConfirmChartered.ShowDialog()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As System.EventArgs) Handles SimpleButton1.Click
        ' The shared flag is set to False before the modal dialog opens, so any code in
        ' frmTransaksiCharter that reads it sees False rather than a value left over from an
        ' earlier use.
        EditChartered = False
        frmTransaksiCharter.ShowDialog()
    End Sub
End Class
