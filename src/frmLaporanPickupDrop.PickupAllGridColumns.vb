Imports MySql.Data.MySqlClient
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmLaporanPickupDrop
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub SimpleButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton8.Click
        'proses update remark Driver Drop

        Dim intRow, RowCount As Integer
        Dim Driver, NoTicket, remarkDriverDrop As String
        PgDropLembongan.Minimum = 0
        ' The maximum equals the row count and each row adds one, so the bar ends exactly full.
        ' With zero rows the loop is skipped.
        PgDropLembongan.Maximum = GridView4.RowCount
        PgDropLembongan.Value = 0
        RowCount = GridView4.RowCount
        Driver = "" : NoTicket = ""
        For intRow = 0 To RowCount - 1

            ' Column 14 holds the remark, column 9 the driver and column 1 the ticket. Changing
            ' the grid's column order breaks this save.
            If IsDBNull(GridView4.GetRowCellValue(intRow, GridView4.Columns(14))) = True Then remarkDriverDrop = "" Else remarkDriverDrop = GridView4.GetRowCellValue(intRow, GridView4.Columns(14))

            ' The literal text "Nothing" in the cell counts as no remark.
            If remarkDriverDrop = "Nothing" Then remarkDriverDrop = ""

            Driver = Convert.ToString(GridView4.GetRowCellValue(intRow, GridView4.Columns(9)))
            NoTicket = GridView4.GetRowCellValue(intRow, GridView4.Columns(1))


            ' The driver is written to both prebooking and checkin for the same ticket so the two
            ' tables agree. A Nothing driver ends up as an empty string between the quotes.
            sSql = "update sysoffice_prebooking set DriverDropOffDep='" & EscapeSqlText(Driver) & "' where TicketNumber='" & EscapeSqlText(NoTicket) & "'"
            EksekusiQuery(sSql)
            sSql = "update sysoffice_checkin set DriverDropOffDep='" & EscapeSqlText(Driver) & "' where TicketNumber='" & EscapeSqlText(NoTicket) & "'"
            EksekusiQuery(sSql)

            ' An empty remark never clears a stored remark, so the earlier text stays in the
            ' table.
            If remarkDriverDrop <> "" Then
                If CekSudahAdaRemarkDriverDrop(NoTicket) = False Then
                    ' The values are positional, so the table's columns must stay in the order
                    ' first column, ticket, remark. The first column receives an empty string.
                    sSql = "insert into sysoffice_remark_driver_drop values ('','" & EscapeSqlText(NoTicket) & "','" & EscapeSqlText(remarkDriverDrop) & "')"
                    EksekusiQuery(sSql)
                Else
                    sSql = "update sysoffice_remark_driver_drop set remark='" & EscapeSqlText(remarkDriverDrop) & "' where TicketNumber='" & EscapeSqlText(NoTicket) & "'"
                    EksekusiQuery(sSql)
                End If
            End If
            PgDropLembongan.Value = PgDropLembongan.Value + 1

        Next

        PesanProses("Update driver Drop-Off sukses")

        ' The log records the filter date and time as displayed, not the individual tickets.
        Call SaveLog(Module1.xKodeLogin, "Update driver Drop-Off untuk tanggal : " & dtDateDepartFilter.Text & ", jam : " & cmbTimeDepartFilter.Text)

        ' The grid is reloaded so it shows what was saved rather than the edited cells.
        IsiGridDropLembongan()

    End Sub

    ''' <summary>
    ''' A row is highlighted when column 15's display text has 5 or more characters. For example,
    ''' "12345" turns yellow and "1234" does not. On Error Resume Next keeps a missing column or bad
    ''' handle from breaking row drawing.
    ''' </summary>
    Private Sub GridView4_RowStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles GridView4.RowStyle
        On Error Resume Next
        Dim View As GridView = CType(sender, GridView)
        Dim strStatusCheckin As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns(15))
        If Len(strStatusCheckin) < 5 Then
        Else
            e.Appearance.BackColor = Color.Yellow
            e.Appearance.BackColor2 = Color.FromArgb(230, 229, 229)
        End If
    End Sub
    ''' <summary>
    ''' This applies the same rule as GridView4, based on column 15's display text length.
    ''' </summary>
    Private Sub GridView2_RowStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles GridView2.RowStyle
        On Error Resume Next
        Dim View As GridView = CType(sender, GridView)
        Dim strStatusCheckin As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns(15))
        If Len(strStatusCheckin) < 5 Then
        Else
            e.Appearance.BackColor = Color.Yellow
            e.Appearance.BackColor2 = Color.FromArgb(230, 229, 229)
        End If
    End Sub

    ''' <summary>
    ''' This builds one driver's drop schedule from the driver in column 9 of the focused row.
    ''' </summary>
    Private Sub GridDropLembongan_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridDropLembongan.DoubleClick
        Dim xMsg, xDriver, xTicket As String
        xMsg = ""
        xDriver = GridView4.GetRowCellValue(GridView4.FocusedRowHandle, GridView4.Columns(9))

        ' The hotel join drops any drop-off whose DropOffDep has no exactly matching hotel name,
        ' and rows with an empty or 'OT' drop-off never appear. The time must be one of the three
        ' listed departures and must also equal the filter, so any other filter time returns
        ' nothing.
        sSql = "SELECT aa.Agent, aa.TicketNumber, aa.DateDeparture, aa.TimeDeparture, aa.PassangerName, handphone, bb.str_lokasi, aa.DropOffDep, " & _
              " (SELECT CONCAT(numWNA_Adult,' Adult + ', numWNI_Adult + numWNI_Child,' Local + ',numWNA_Child,' Chd + ', NumBaby, ' Inf = ', numWNI_Adult + numWNI_Child + numWNA_Adult + numWNA_Child + NumBaby) AS 'Pax'" & _
              " FROM sysoffice_checkin cc where cc.TicketNumber_Count=1 and aa.TicketNumber = cc.TicketNumber) AS jumlah, " & _
              "  aa.DriverDropOffDep, 0, Agent, TicketNumber, aa.TipeTrip, " & _
              " ( SELECT     " & _
              " IFNULL(remark, '-')" & _
              " FROM " & _
              " sysoffice_remark_driver_drop xy " & _
              " WHERE " & _
              " xy.TicketNumber = aa.TicketNumber " & _
              " ) AS 'Remark', " & _
              " ( SELECT     " & _
              " IFNULL('Sudah', '-')" & _
              " FROM " & _
              " sysoffice_checkin zz " & _
              " WHERE " & _
              " zz.TicketNumber = aa.TicketNumber And zz.TicketNumber_Count = 1 " & _
              " ) as 'Checkin', bb.str_link_lokasi " & _
              " FROM " & _
              " sysoffice_checkin aa, sysoffice_hotels bb  " & _
              " WHERE " & _
              " DropOffDep != '' AND aa.DropOffDep != 'OT' AND aa.DropOffDep = bb.str_nama_hotel    " & _
              " AND aa.TicketNumber_Count = 1 AND aa.TimeDeparture IN('09:30', '13:30', '17:00') and  aa.TimeDeparture=@TimeDeparture and aa.DateDeparture =@DateDeparture and aa.DriverDropOffDep=@DriverDropOffDep"

        Try
            Dim sqlcmdB As New MySqlCommand(sSql, ObjKoneksiMySQL)
            sqlcmdB.Parameters.AddWithValue("@TimeDeparture", cmbTimeDepartFilter.Text)
            ' The date is matched against the editor's display text, so that format must match how
            ' DateDeparture is stored.
            sqlcmdB.Parameters.AddWithValue("@DateDeparture", dtDateDepartFilter.Text)
            ' A Nothing driver cell is sent as an empty string, which lists the tickets that have
            ' no driver assigned.
            sqlcmdB.Parameters.AddWithValue("@DriverDropOffDep", If(xDriver, ""))
            Dim readerB As MySqlDataReader
            ' The shared connection is opened here and closed in Finally, so it is released even
            ' when the query fails.
            ObjKoneksiMySQL.Open()
            readerB = sqlcmdB.ExecuteReader()
            Do While readerB.Read

                xTicket = readerB("TicketNumber")

                ' Each passenger becomes one block followed by two blank lines, with " pax"
                ' appended after the total, for example "= 5 pax".
                xMsg = xMsg & readerB("PassangerName") & ", " & readerB("jumlah") & " pax" & vbNewLine & _
              "Handphone : " & readerB("handphone") & vbNewLine & _
              "Drop di " & readerB("str_lokasi") & " - " & readerB("DropOffDep") & vbNewLine & _
              "Note : " & GetNoteDrop(xTicket) & vbNewLine & _
              "Link lokasi : " & readerB("str_link_lokasi") & vbNewLine & _
              vbNewLine & vbNewLine
            Loop
            readerB.Close()
        Catch myerror As Exception
            ' After an error the popup still opens with whatever blocks were read before it.
            MsgBox(myerror.Message)
        Finally
            ObjKoneksiMySQL.Close()

        End Try

        ' The popup opens modally even when no rows matched, showing only the heading.
        With frmPopUpMsg
            .txtmemo.Text = "D'Camel Drop Schedule" & vbNewLine & vbNewLine & xMsg
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' The column indexes follow the select order of the pickup query, so adding or moving a
    ''' selected column shifts every caption below. Columns 0 and 1 are hidden, while 14 and 15 show
    ''' Agent and Ticket Number again.
    ''' </summary>
    Sub SetGridPickupAll()
        With GridView5
            .Columns(0).Caption = "Agent" '<-- nama header column yang pertama
            .Columns(0).OptionsColumn.AllowEdit = False '<-- agar column yang pertama tidak bisa di edit
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains '<-- agar autofilter mirip seperti di excel
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center '<-- agar header berada di tengah
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(0).Visible = False
            .Columns(1).Caption = "Ticket Number" '<-- nama header column yang pertama
            .Columns(1).OptionsColumn.AllowEdit = False '<-- agar column yang pertama tidak bisa di edit
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains '<-- agar autofilter mirip seperti di excel
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center '<-- agar header berada di tengah
            .Columns(1).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(1).Visible = False
            .Columns(2).Caption = "Date Depart" '<-- nama header column yang pertama
            .Columns(2).OptionsColumn.AllowEdit = False '<-- agar column yang pertama tidak bisa di edit
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains '<-- agar autofilter mirip seperti di excel
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center '<-- agar header berada di tengah
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(3).Caption = "Location" '<-- nama header column yang pertama
            .Columns(3).OptionsColumn.AllowEdit = False '<-- agar column yang pertama tidak bisa di edit
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains '<-- agar autofilter mirip seperti di excel
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center '<-- agar header berada di tengah
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' Rows start sorted by location, which groups merged cells of the same area together.
            .Columns(3).SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
            .Columns(4).Caption = "Time" '<-- nama header column yang pertama
            .Columns(4).OptionsColumn.AllowEdit = False '<-- agar column yang pertama tidak bisa di edit
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains '<-- agar autofilter mirip seperti di excel
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center '<-- agar header berada di tengah
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(5).Caption = "Pickup Time" '<-- nama header column yang pertama
            .Columns(5).OptionsColumn.AllowEdit = False '<-- agar column yang pertama tidak bisa di edit
            .Columns(5).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains '<-- agar autofilter mirip seperti di excel
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center '<-- agar header berada di tengah
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(6).Caption = "Passanger Name" '<-- nama header column yang pertama
            .Columns(6).OptionsColumn.AllowEdit = False '<-- agar column yang pertama tidak bisa di edit
            .Columns(6).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains '<-- agar autofilter mirip seperti di excel
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center '<-- agar header berada di tengah
            .Columns(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(7).Caption = "Handphone" '<-- nama header column yang pertama
            .Columns(7).OptionsColumn.AllowEdit = False '<-- agar column yang pertama tidak bisa di edit
            .Columns(7).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains '<-- agar autofilter mirip seperti di excel
            .Columns(7).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center '<-- agar header berada di tengah
            .Columns(7).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(8).Caption = "Pickup Location / Area" '<-- nama header column yang pertama
            .Columns(8).OptionsColumn.AllowEdit = False '<-- agar column yang pertama tidak bisa di edit
            .Columns(8).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains '<-- agar autofilter mirip seperti di excel
            .Columns(8).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center '<-- agar header berada di tengah
            .Columns(8).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(9).Caption = "Hotel / Villa" '<-- nama header column yang pertama
            .Columns(9).OptionsColumn.AllowEdit = False '<-- agar column yang pertama tidak bisa di edit
            .Columns(9).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains '<-- agar autofilter mirip seperti di excel
            .Columns(9).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center '<-- agar header berada di tengah
            .Columns(9).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(10).Caption = "Pax" '<-- nama header column yang pertama
            .Columns(10).OptionsColumn.AllowEdit = False '<-- agar column yang pertama tidak bisa di edit
            .Columns(10).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains '<-- agar autofilter mirip seperti di excel
            .Columns(10).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center '<-- agar header berada di tengah
            .Columns(10).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(11).Caption = "Driver Pickup" '<-- nama header column yang pertama
            ' Only columns 11, 17 and 18 are editable. All other columns are read-only.
            .Columns(11).OptionsColumn.AllowEdit = True
            .Columns(11).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains '<-- agar autofilter mirip seperti di excel
            .Columns(11).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center '<-- agar header berada di tengah
            .Columns(11).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(12).Visible = False
            .Columns(13).Caption = "Extra" '<-- nama header column yang pertama
            .Columns(13).OptionsColumn.AllowEdit = False '<-- agar column yang pertama tidak bisa di edit
            .Columns(13).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains '<-- agar autofilter mirip seperti di excel
            .Columns(13).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center '<-- agar header berada di tengah
            .Columns(13).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' With "#,##" a value of 150000 shows as 150,000, and a zero shows as blank.
            .Columns(13).DisplayFormat.FormatString = "#,##"
            .Columns(13).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(13).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            ' The footer sums this column. For example, 150000 plus 50000 shows as "Rp.
            ' 200,000.00", with separators following the current culture.
            .Columns(13).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(13).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(14).Caption = "Agent" '<-- nama header column yang pertama
            .Columns(14).OptionsColumn.AllowEdit = False '<-- agar column yang pertama tidak bisa di edit
            .Columns(14).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains '<-- agar autofilter mirip seperti di excel
            .Columns(14).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center '<-- agar header berada di tengah
            .Columns(14).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(15).Caption = "Ticket Number" '<-- nama header column yang pertama
            .Columns(15).OptionsColumn.AllowEdit = False '<-- agar column yang pertama tidak bisa di edit
            .Columns(15).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains '<-- agar autofilter mirip seperti di excel
            .Columns(15).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center '<-- agar header berada di tengah
            .Columns(15).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(15).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(16).Caption = "Tipe Trip" '<-- nama header column yang pertama
            .Columns(16).OptionsColumn.AllowEdit = False '<-- agar column yang pertama tidak bisa di edit
            .Columns(16).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains '<-- agar autofilter mirip seperti di excel
            .Columns(16).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center '<-- agar header berada di tengah
            .Columns(16).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(17).Caption = "Remark Driver" '<-- nama header column yang pertama
            .Columns(17).OptionsColumn.AllowEdit = True
            .Columns(17).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains '<-- agar autofilter mirip seperti di excel
            .Columns(17).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
            .Columns(17).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
            .Columns(17).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(18).Caption = "Nominal" '<-- nama header column yang pertama
            .Columns(18).OptionsColumn.AllowEdit = True
            .Columns(18).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains '<-- agar autofilter mirip seperti di excel
            .Columns(18).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
            .Columns(18).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
            .Columns(18).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(18).DisplayFormat.FormatString = "#,##"
            .Columns(18).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(18).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            ' This column is summed in the footer the same way as the Extra column, as an Rp.
            ' total with two decimals.
            .Columns(18).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(18).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .BestFitColumns()
            .OptionsView.ShowAutoFilterRow = True '<-- agar pada bawah header muncul autofilter
            ' Merging only takes effect on columns whose AllowMerge is True.
            .OptionsView.AllowCellMerge = True '<-- agar view merge aktif
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut." '<-- text yang muncul saat area kosong ketika kita drag column ke area group
            .OptionsView.ColumnAutoWidth = False
        End With

        RepoNominalPickup()

    End Sub


End Class
