' Configures two DevExpress grid views of the same pickup report: GridView1 through
' SetGridPickupSanur and GridView3 through SetGridPickupLembongan. Both address columns only by
' position 0 to 16, so the bound data must already have produced at least seventeen columns in the
' expected order before either method runs. Each method sets captions, read-only state,
' contains-style filtering, header alignment and cell merging, then sizes the columns. The
' Lembongan method additionally calls AturRepoPickupLembongan after its view is set up, while only
' the Sanur method imposes a default sort.
Imports System.Windows.Forms
Imports DevExpress
Imports DevExpress.XtraEditors
Imports System.Drawing
Imports DevExpress.XtraPrintingLinks
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing
Imports DevExpress.Utils

Partial Public Class frmLaporanPickupDrop
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Setting Grid"

    ''' <summary>
    ''' Call after GridView1 is bound, because each Columns(n) access assumes that index exists. A
    ''' source with fewer columns fails at the first missing position. A source whose columns are
    ''' reordered gets the wrong captions silently.
    ''' </summary>
    Public Sub SetGridPickupSanur()

        ' Only columns 10 and 16 are left editable, so a user can fill in the driver and the
        ' driver remark. Every other column is read-only.
        With GridView1
            ' Agent at position 0 is hidden here; the visible Agent column is position 13. The
            ' same pattern holds for Ticket Number at 1 and 14.
            .Columns(0).Caption = "Agent"
            .Columns(0).OptionsColumn.AllowEdit = False
            ' With Contains, typing "san" in the auto filter row keeps any row whose Agent text
            ' includes "san" anywhere, not just at the start.
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = Utils.HorzAlignment.Center
            .Columns(0).OptionsColumn.AllowMerge = Utils.DefaultBoolean.True
            .Columns(0).Visible = False

            .Columns(1).Caption = "Ticket Number"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = Utils.HorzAlignment.Center
            .Columns(1).AppearanceCell.TextOptions.HAlignment = Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = Utils.DefaultBoolean.False
            .Columns(1).Visible = False

            .Columns(2).Caption = "Date Depart"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = Utils.DefaultBoolean.True

            .Columns(3).Caption = "Time"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = Utils.HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = Utils.DefaultBoolean.True

            .Columns(4).Caption = "Pickup Time"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = Utils.HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = Utils.DefaultBoolean.True

            .Columns(5).Caption = "Passanger Name"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = Utils.HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = Utils.DefaultBoolean.True

            .Columns(6).Caption = "Handphone"
            .Columns(6).OptionsColumn.AllowEdit = False
            .Columns(6).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = Utils.HorzAlignment.Center
            .Columns(6).OptionsColumn.AllowMerge = Utils.DefaultBoolean.True


            ' Merge is enabled so that consecutive rows sharing an area show as one tall cell once
            ' AllowCellMerge is turned on below.
            .Columns(7).Caption = "Pickup Location / Area"
            .Columns(7).OptionsColumn.AllowEdit = False
            .Columns(7).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(7).AppearanceHeader.TextOptions.HAlignment = Utils.HorzAlignment.Center
            .Columns(7).OptionsColumn.AllowMerge = Utils.DefaultBoolean.True
            ' Sorting by pickup area places equal areas next to each other. Merging only joins
            ' adjacent equal cells, so this is what lets the area column merge into blocks. For
            ' example, three rows for the same area that were scattered become one merged cell.
            .Columns(7).SortOrder = DevExpress.Data.ColumnSortOrder.Ascending

            .Columns(8).Caption = "Hotel / Villa"
            .Columns(8).OptionsColumn.AllowEdit = False
            .Columns(8).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(8).AppearanceHeader.TextOptions.HAlignment = Utils.HorzAlignment.Center
            .Columns(8).OptionsColumn.AllowMerge = Utils.DefaultBoolean.False

            .Columns(9).Caption = "Pax"
            .Columns(9).OptionsColumn.AllowEdit = False
            .Columns(9).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(9).AppearanceHeader.TextOptions.HAlignment = Utils.HorzAlignment.Center
            .Columns(9).OptionsColumn.AllowMerge = Utils.DefaultBoolean.False

            ' Driver Pickup is editable and never merged, so each row keeps its own cell.
            ' Assigning a driver to one passenger therefore does not visually cover neighbouring
            ' rows.
            .Columns(10).Caption = "Driver Pickup"
            .Columns(10).OptionsColumn.AllowEdit = True
            .Columns(10).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(10).AppearanceHeader.TextOptions.HAlignment = Utils.HorzAlignment.Center
            .Columns(10).OptionsColumn.AllowMerge = Utils.DefaultBoolean.False

            ' Position 11 is hidden and receives no caption or other settings.
            .Columns(11).Visible = False

            .Columns(12).Caption = "Extra"
            .Columns(12).OptionsColumn.AllowEdit = False
            .Columns(12).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(12).AppearanceHeader.TextOptions.HAlignment = Utils.HorzAlignment.Center
            .Columns(12).OptionsColumn.AllowMerge = Utils.DefaultBoolean.True
            ' The custom "#,##" format has no mandatory digit, so 1500000 shows with group
            ' separators (for example "1,500,000" under an English culture), while 0 shows as an
            ' empty cell.
            .Columns(12).DisplayFormat.FormatString = "#,##"
            .Columns(12).DisplayFormat.FormatType = Utils.FormatType.Custom
            ' This later assignment wins over the earlier True, so Extra cells are never merged
            ' and each row's amount stays visible on its own.
            .Columns(12).OptionsColumn.AllowMerge = Utils.DefaultBoolean.False
            ' The footer total sums Extra over the rows in view. With rows of 150000 and 250000,
            ' it shows "Rp. 400,000.00" in an English culture. The separators follow the current
            ' culture.
            .Columns(12).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(12).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(13).Caption = "Agent"
            .Columns(13).OptionsColumn.AllowEdit = False
            .Columns(13).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(13).AppearanceHeader.TextOptions.HAlignment = Utils.HorzAlignment.Center
            .Columns(13).OptionsColumn.AllowMerge = Utils.DefaultBoolean.True

            .Columns(14).Caption = "Ticket Number"
            .Columns(14).OptionsColumn.AllowEdit = False
            .Columns(14).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(14).AppearanceHeader.TextOptions.HAlignment = Utils.HorzAlignment.Center
            .Columns(14).AppearanceCell.TextOptions.HAlignment = Utils.HorzAlignment.Center
            .Columns(14).OptionsColumn.AllowMerge = Utils.DefaultBoolean.False

            .Columns(15).Caption = "Tipe Trip"
            .Columns(15).OptionsColumn.AllowEdit = False
            .Columns(15).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(15).AppearanceHeader.TextOptions.HAlignment = Utils.HorzAlignment.Center
            .Columns(15).OptionsColumn.AllowMerge = Utils.DefaultBoolean.True

            ' Remark Driver keeps default alignment for both header and cells, unlike the centred
            ' headers elsewhere, because it holds free text typed in by the user.
            .Columns(16).Caption = "Remark Driver"
            .Columns(16).OptionsColumn.AllowEdit = True
            .Columns(16).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(16).AppearanceHeader.TextOptions.HAlignment = Utils.HorzAlignment.Default
            .Columns(16).AppearanceCell.TextOptions.HAlignment = Utils.HorzAlignment.Default
            .Columns(16).OptionsColumn.AllowMerge = Utils.DefaultBoolean.False

            
            ' Widths are fitted to the data already loaded, so rows loaded later are not
            ' re-measured unless this is called again.
            .BestFitColumns()
            .OptionsView.ShowAutoFilterRow = True
            ' This view-level switch is what makes the per-column AllowMerge settings take effect.
            ' Without it, no column merges regardless of its own flag.
            .OptionsView.AllowCellMerge = True
            ' The text is in Indonesian and asks the user to drag a column into this panel to
            ' group the rows by it.
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."

            ' Turning off auto width keeps the fitted widths instead of squeezing all seventeen
            ' columns into the view's width, so the grid scrolls horizontally when they do not
            ' fit.
            .OptionsView.ColumnAutoWidth = False
        End With
    End Sub

    ''' <summary>
    ''' Mirrors SetGridPickupSanur for GridView3, with the same positional assumptions about columns
    ''' 0 to 16.
    ''' </summary>
    Public Sub SetGridPickupLembongan()
        With GridView3
            .Columns(0).Caption = "Agent"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = Utils.HorzAlignment.Center
            .Columns(0).OptionsColumn.AllowMerge = Utils.DefaultBoolean.True
            .Columns(0).Visible = False

            .Columns(1).Caption = "Ticket Number"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = Utils.HorzAlignment.Center
            .Columns(1).AppearanceCell.TextOptions.HAlignment = Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = Utils.DefaultBoolean.False
            .Columns(1).Visible = False

            .Columns(2).Caption = "Date Depart"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = Utils.DefaultBoolean.True

            .Columns(3).Caption = "Time"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = Utils.HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = Utils.DefaultBoolean.True

            .Columns(4).Caption = "Pickup Time"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = Utils.HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = Utils.DefaultBoolean.True

            .Columns(5).Caption = "Passanger Name"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = Utils.HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = Utils.DefaultBoolean.True

            .Columns(6).Caption = "Handphone"
            .Columns(6).OptionsColumn.AllowEdit = False
            .Columns(6).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = Utils.HorzAlignment.Center
            .Columns(6).OptionsColumn.AllowMerge = Utils.DefaultBoolean.True


            ' Unlike the Sanur grid, no sort is set on the area column here. Merged area cells
            ' therefore only form where the incoming row order already places equal areas next to
            ' each other.
            .Columns(7).Caption = "Pickup Location / Area"
            .Columns(7).OptionsColumn.AllowEdit = False
            .Columns(7).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(7).AppearanceHeader.TextOptions.HAlignment = Utils.HorzAlignment.Center
            .Columns(7).OptionsColumn.AllowMerge = Utils.DefaultBoolean.True

            .Columns(8).Caption = "Hotel / Villa"
            .Columns(8).OptionsColumn.AllowEdit = False
            .Columns(8).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(8).AppearanceHeader.TextOptions.HAlignment = Utils.HorzAlignment.Center
            .Columns(8).OptionsColumn.AllowMerge = Utils.DefaultBoolean.False

            .Columns(9).Caption = "Pax"
            .Columns(9).OptionsColumn.AllowEdit = False
            .Columns(9).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(9).AppearanceHeader.TextOptions.HAlignment = Utils.HorzAlignment.Center
            .Columns(9).OptionsColumn.AllowMerge = Utils.DefaultBoolean.False

            .Columns(10).Caption = "Driver Pickup"
            .Columns(10).OptionsColumn.AllowEdit = True
            .Columns(10).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(10).AppearanceHeader.TextOptions.HAlignment = Utils.HorzAlignment.Center
            .Columns(10).OptionsColumn.AllowMerge = Utils.DefaultBoolean.False

            .Columns(11).Visible = False

            ' As in the Sanur grid, the second AllowMerge assignment below leaves Extra unmerged.
            ' Its footer shows the culture-formatted sum with an "Rp." prefix.
            .Columns(12).Caption = "Extra"
            .Columns(12).OptionsColumn.AllowEdit = False
            .Columns(12).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(12).AppearanceHeader.TextOptions.HAlignment = Utils.HorzAlignment.Center
            .Columns(12).OptionsColumn.AllowMerge = Utils.DefaultBoolean.True
            .Columns(12).DisplayFormat.FormatString = "#,##"
            .Columns(12).DisplayFormat.FormatType = Utils.FormatType.Custom
            .Columns(12).OptionsColumn.AllowMerge = Utils.DefaultBoolean.False
            .Columns(12).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(12).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(13).Caption = "Agent"
            .Columns(13).OptionsColumn.AllowEdit = False
            .Columns(13).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(13).AppearanceHeader.TextOptions.HAlignment = Utils.HorzAlignment.Center
            .Columns(13).OptionsColumn.AllowMerge = Utils.DefaultBoolean.True

            .Columns(14).Caption = "Ticket Number"
            .Columns(14).OptionsColumn.AllowEdit = False
            .Columns(14).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(14).AppearanceHeader.TextOptions.HAlignment = Utils.HorzAlignment.Center
            .Columns(14).AppearanceCell.TextOptions.HAlignment = Utils.HorzAlignment.Center
            .Columns(14).OptionsColumn.AllowMerge = Utils.DefaultBoolean.False


            .Columns(15).Caption = "Tipe Trip"
            .Columns(15).OptionsColumn.AllowEdit = False
            .Columns(15).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(15).AppearanceHeader.TextOptions.HAlignment = Utils.HorzAlignment.Center
            .Columns(15).OptionsColumn.AllowMerge = Utils.DefaultBoolean.True

            ' This column and Driver Pickup at 205 are the only editable cells in GridView3.
            .Columns(16).Caption = "Remark Driver"
            .Columns(16).OptionsColumn.AllowEdit = True
            .Columns(16).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(16).AppearanceHeader.TextOptions.HAlignment = Utils.HorzAlignment.Default
            .Columns(16).AppearanceCell.TextOptions.HAlignment = Utils.HorzAlignment.Default
            .Columns(16).OptionsColumn.AllowMerge = Utils.DefaultBoolean.False

            ' The sizing and view options match the Sanur grid, so the two reports look and filter
            ' the same way.
            .BestFitColumns()
            .OptionsView.ShowAutoFilterRow = True
            .OptionsView.AllowCellMerge = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."

            .OptionsView.ColumnAutoWidth = False

        End With
        ' Runs only after the With block, so the columns already carry their final captions and
        ' edit settings when AturRepoPickupLembongan is called. SetGridPickupSanur has no matching
        ' call.
        AturRepoPickupLembongan()
    End Sub

#End Region

End Class
