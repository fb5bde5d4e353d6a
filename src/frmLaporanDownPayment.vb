' Builds a down-payment report from the sysoffice_downpayment_2021 table: it fills a DevExpress
' grid with the matching rows and shows three sets of totals (cash, BCA and BRI), each with its
' debet and sisa sums, in text boxes. Both the form load and the SimpleButton3 refresh run the
' same sequence: IsiGrid loads and configures the grid, then HitungTotalCash, HitungTotalBCA and
' HitungTotalBRI each run one aggregate query. Every query builds the same WHERE clauses from the
' user's role, the office location and the All checkbox, and AddFilterParameters supplies their
' values. All of them share the class-wide sSql string and the single ObjKoneksiMySQL connection,
' which each step closes before the next one runs, so the calls must stay sequential. The grid can
' also be exported to Excel, and Akunting or Owner users can double-click a BCA or BRI row to open
' a date-edit dialog.
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraPrinting
Public Class frmLaporanDownPayment

    Private dr As MySqlDataReader
    Private con As New MySqlConnection

    ''' <summary>
    ''' Scratch totals reused by all three Hitung methods, each of which overwrites them; after a
    ''' load or refresh that completes, they hold the BRI figures because HitungTotalBRI runs last.
    ''' </summary>
    Dim xKredit As Decimal
    Dim xDebet As Decimal
    Dim xSisa As Decimal
    Dim FilterKantor As String
    Dim StatusAll As Boolean

    ''' <summary>
    ''' Adds all four parameters to every command, whether or not the query text uses them, so the
    ''' builders can append any clause without tracking which placeholders are present; the dates go
    ''' in as the editors' yyyy-MM-dd text.
    ''' </summary>
    Private Sub AddFilterParameters(ByVal cmd As MySqlCommand)
        cmd.Parameters.AddWithValue("@ServerKredit", NamaygLogin)
        cmd.Parameters.AddWithValue("@DateDepartAwal", dtDateDepartFilter.Text)
        cmd.Parameters.AddWithValue("@DateDepartAkhir", dtDateDepartFilterAkhir.Text)
        cmd.Parameters.AddWithValue("@TimeDeparture", cmbTimeDepartFilter.Text)
    End Sub

    ''' <summary>
    ''' Rebuilds sSql from the current filter state, fills a new DataSet through objDataAdapter on
    ''' the shared connection, binds the first table to the grid and then formats its columns.
    ''' </summary>
    Sub IsiGrid()

        objDataSet = New DataSet
        ' DbDataAdapter.Fill opens a closed connection and closes it again afterwards, but it
        ' leaves an already open one open; closing first makes sure the connection ends up closed
        ' after Fill.
        ObjKoneksiMySQL.Close()

        ' The always-present BookingDate condition lets every later filter be appended as a plain
        ' "and ..." clause.
        sSql = "select  * from sysoffice_downpayment_2021 WHERE BookingDate <> '' "
        ' Only Reservasi users are restricted: they see the departure times of their own office
        ' (Office Sanur gets 09:30, 13:30 and 17:00 plus the Transfer variants, any other office
        ' gets the 08:30, 12:30 and 16:00 set) or any row whose ServerKredit equals their login
        ' name. The OR is wrapped in parentheses so it cannot swallow the other conditions.
        If StatusUserLogin = "Reservasi" Then
            If LokasiKantor = "Office Sanur" Then
                sSql = sSql & " and (TimeDeparture in ('09:30','13:30','17:00','09:30 Transfer','13:30 Transfer','17:00 Transfer') or ServerKredit=@ServerKredit) "
            Else
                sSql = sSql & " and (TimeDeparture in ('08:30','12:30','16:00','08:30 Transfer','12:30 Transfer','16:00 Transfer') or ServerKredit=@ServerKredit)"
            End If

        End If

        ' With All checked, no date or time limit applies. Otherwise BETWEEN includes both ends,
        ' so when both editors show the same day only that day's departures match. The time clause
        ' is nested, so choosing "All" in the combo keeps just the date range.
        If Not (CKAll.Checked) Then
            sSql = sSql & " and DateDeparture between @DateDepartAwal and @DateDepartAkhir "
            If Not (cmbTimeDepartFilter.Text = "All") Then
                sSql = sSql & " and TimeDeparture = @TimeDeparture "
            End If
        End If

        sSql = sSql & " order by DateDeparture, TimeDeparture"

        ' The parameters must be added to the adapter's SelectCommand before Fill, because the SQL
        ' text only contains the @ placeholders.
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        AddFilterParameters(objDataAdapter.SelectCommand)
        objDataAdapter.Fill(objDataSet, "Data")

        ' Tables(0) is the "Data" table just filled, because the DataSet is created fresh on each
        ' call.
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()

        ' SetGrid has to run after binding because it addresses the columns the grid generated
        ' from the bound table, by position.
        SetGrid()

    End Sub

    ''' <summary>
    ''' Configures the columns by index 0 to 15, so it depends on the SELECT * column order of
    ''' sysoffice_downpayment_2021. If the table has fewer than sixteen columns, the indexer fails.
    ''' </summary>
    Sub SetGrid()

        With GridView1


            ' The ID column keeps its settings but is hidden, and merging is turned off for it.
            .Columns(0).Caption = "ID"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).Visible = False
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(1).Caption = "Booking Date"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(2).Caption = "Ticket Number"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(3).Caption = "Departure"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(4).Caption = "Date Departure"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(5).Caption = "Time Departure"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(6).Caption = "Passanger Name"
            .Columns(6).OptionsColumn.AllowEdit = False
            .Columns(6).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(7).Caption = "Agent"
            .Columns(7).OptionsColumn.AllowEdit = False
            .Columns(7).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(7).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(7).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(8).Caption = "Server Prebooking"
            .Columns(8).OptionsColumn.AllowEdit = False
            .Columns(8).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(8).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(8).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            ' Money columns: AllowMerge is set True and then False, and the later False is what
            ' applies. The custom "#,##" format shows 0 as an empty cell. The footer sums the
            ' column, so 1500000 appears as "Rp. 1,500,000.00" with the current culture's
            ' separators.
            .Columns(9).Caption = "DP Cash (Rp.)"
            .Columns(9).OptionsColumn.AllowEdit = False
            .Columns(9).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(9).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(9).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(9).DisplayFormat.FormatString = "#,##"
            .Columns(9).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(9).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(9).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(9).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(9).MinWidth = 110

            ' Same money-column setup as column 9, applied to the BCA amounts.
            .Columns(10).Caption = "DP BCA (Rp.)"
            .Columns(10).OptionsColumn.AllowEdit = False
            .Columns(10).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(10).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(10).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(10).DisplayFormat.FormatString = "#,##"
            .Columns(10).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(10).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(10).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(10).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(10).MinWidth = 110

            ' Same money-column setup, applied to the BRI amounts.
            .Columns(11).Caption = "DP BRI (Rp.)"
            .Columns(11).OptionsColumn.AllowEdit = False
            .Columns(11).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(11).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(11).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(11).DisplayFormat.FormatString = "#,##"
            .Columns(11).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(11).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(11).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(11).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(11).MinWidth = 110

            ' This column stays in the bound data but is hidden from view and from the export.
            .Columns(12).Caption = "Tanggal Debit"
            .Columns(12).OptionsColumn.AllowEdit = False
            .Columns(12).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(12).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(12).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(12).Visible = False

            .Columns(13).Caption = "Server Checkin"
            .Columns(13).OptionsColumn.AllowEdit = False
            .Columns(13).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(13).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(13).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            ' Debet and Sisa use the same money-column setup, so their footers also show the sum
            ' over the filtered rows.
            .Columns(14).Caption = "Debet (Rp.)"
            .Columns(14).OptionsColumn.AllowEdit = False
            .Columns(14).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(14).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(14).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(14).DisplayFormat.FormatString = "#,##"
            .Columns(14).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(14).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(14).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(14).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(14).MinWidth = 110

            .Columns(15).Caption = "Sisa (Rp.)"
            .Columns(15).OptionsColumn.AllowEdit = False
            .Columns(15).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(15).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(15).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(15).DisplayFormat.FormatString = "#,##"
            .Columns(15).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(15).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(15).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(15).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .Columns(15).MinWidth = 110

            ' Sizes the columns to their content. ColumnAutoWidth is turned off below, so the
            ' widths are kept and the grid scrolls horizontally instead of squeezing the columns.
            .BestFitColumns()

            ' The footer must be visible for the SummaryItem sums on the money columns to appear.
            .OptionsView.ShowFooter = True
            .OptionsView.ShowAutoFilterRow = True

            ' Adjacent rows with equal values are merged into one cell only in columns that still
            ' have AllowMerge True. Several rows for the same departure can show as one cell,
            ' while every money amount stays on its own row.
            .OptionsView.AllowCellMerge = True

            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
            .OptionsView.ColumnAutoWidth = False
        End With

    End Sub

    ''' <summary>
    ''' Fills the time combo, derives FilterKantor from the office, loads the grid and totals, then
    ''' sets up the date editors and leaves the filter in the All state.
    ''' </summary>
    Private Sub frmLaporanDownPayment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        cmbTimeDepartFilter.Properties.Items.Clear()
        ' The combo is cleared first so that reopening the form does not duplicate the str_time
        ' entries from sysoffice_trip.
        IsiCombobox(cmbTimeDepartFilter, "select str_time from sysoffice_trip")

        If LokasiKantor = "Office Sanur" Then FilterKantor = "Sanur" Else FilterKantor = "Lembongan"

        ' The grid and totals are loaded here, before the lines below set the date editors and
        ' CKAll.
        IsiGrid()
        HitungTotalCash()
        HitungTotalBCA()
        HitungTotalBRI()
        lblDownPayment.Text = "Form Laporan Down Payment " & LokasiKantor

        ' Display format, edit format and mask all use yyyy-MM-dd, so the Text that
        ' AddFilterParameters sends compares correctly against DateDeparture as a string range.
        dtDateDepartFilter.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilter.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepartFilter.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilter.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepartFilter.Properties.Mask.EditMask = "yyyy-MM-dd"
        dtDateDepartFilter.Text = Format(Now, "yyyy-MM-dd")

        dtDateDepartFilterAkhir.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilterAkhir.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepartFilterAkhir.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilterAkhir.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepartFilterAkhir.Properties.Mask.EditMask = "yyyy-MM-dd"
        dtDateDepartFilterAkhir.Text = Format(Now, "yyyy-MM-dd")

        ' Setting Checked also raises CKAll.CheckedChanged, which disables the same controls and
        ' resets the time combo again.
        StatusAll = True
        CKAll.Checked = True

        dtDateDepartFilter.Enabled = False
        cmbTimeDepartFilter.Enabled = False
        dtDateDepartFilterAkhir.Enabled = False
        cmbTimeDepartFilter.Text = "All"

        ' Both date editors keep today's date and stay disabled after being formatted. A date
        ' range applies only once the user unchecks All.
        dtDateDepartFilter.Text = Format(Now, "yyyy-MM-dd")
        dtDateDepartFilterAkhir.Text = Format(Now, "yyyy-MM-dd")

    End Sub

    ''' <summary>
    ''' Exports the grid as currently shown, with filters, grouping and hidden columns applied, to
    ''' the file type picked in the save dialog.
    ''' </summary>
    Private Sub SimpleButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton6.Click
        Dim saveFileDialog As New SaveFileDialog()

        saveFileDialog.Filter = "Excell Workbook (*.xlsx)|*.xlsx|Excell Workbook 97-2003 (*.xls)|*.xls"

        saveFileDialog.FilterIndex = 0

        saveFileDialog.RestoreDirectory = True

        If saveFileDialog.ShowDialog() = DialogResult.OK Then

            ' The format is chosen from the last character of the file name: "report.xlsx" ends in
            ' x and goes to ExportToXlsx, "report.xls" ends in s and goes to ExportToXls. A name
            ' with any other ending is not exported.
            If saveFileDialog.FileName.Substring(saveFileDialog.FileName.Length - 1, 1) = "x" Then

                GridData.ExportToXlsx(saveFileDialog.FileName)

            ElseIf saveFileDialog.FileName.Substring(saveFileDialog.FileName.Length - 1, 1) = "s" Then

                GridData.ExportToXls(saveFileDialog.FileName)

            End If

        End If
    End Sub

    ''' <summary>
    ''' Refresh re-runs the same sequence as Load with the current filter controls, but without
    ''' re-initialising them.
    ''' </summary>
    Private Sub SimpleButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        IsiGrid()
        HitungTotalCash()
        HitungTotalBCA()
        HitungTotalBRI()

    End Sub

    ''' <summary>
    ''' Reads the cash down-payment total and the matching debet and sisa sums into the three Cash
    ''' text boxes.
    ''' </summary>
    Sub HitungTotalCash()
        Try
            ' Only rows with a cash down payment are summed, so Debet and Sisa are totals over
            ' those rows alone. For example, rows (DP_Cash 100, Debet 40, Sisa 60) and (DP_Cash 0,
            ' Debet 10, Sisa 5) give 100, 40 and 60. ifnull turns the NULL sum of an empty match
            ' into 0.
            sSql = "select ifnull(sum(DP_Cash),0) as 'DP_Cash', ifnull(sum(Debet), 0) as 'Debet', ifnull(sum(Sisa), 0) as 'Sisa' from sysoffice_downpayment_2021 where DP_Cash>0 "

            ' Same role and office restriction as IsiGrid, so the totals cover the same rows the
            ' grid can show.
            If StatusUserLogin = "Reservasi" Then
                If LokasiKantor = "Office Sanur" Then
                    sSql = sSql & " and (TimeDeparture in ('09:30','13:30','17:00','09:30 Transfer','13:30 Transfer','17:00 Transfer') or ServerKredit=@ServerKredit) "
                Else
                    sSql = sSql & " and (TimeDeparture in ('08:30','12:30','16:00','08:30 Transfer','12:30 Transfer','16:00 Transfer') or ServerKredit=@ServerKredit)"
                End If

            End If

            ' Same date and time filtering as IsiGrid.
            If Not (CKAll.Checked) Then
                sSql = sSql & " and DateDeparture between @DateDepartAwal and @DateDepartAkhir "
                If Not (cmbTimeDepartFilter.Text = "All") Then
                    sSql = sSql & " and TimeDeparture = @TimeDeparture "
                End If
            End If

            sSql = sSql & " order by DateDeparture, TimeDeparture"

            Dim cmd As MySqlCommand
            cmd = New MySqlCommand(sSql, ObjKoneksiMySQL)
            AddFilterParameters(cmd)
            ' ExecuteReader needs an open connection. The Finally block closes it even when the
            ' query fails, so the next total method can open it again.
            ObjKoneksiMySQL.Open()
            Dim reader As MySqlDataReader = cmd.ExecuteReader()
            ' Thanks to ifnull none of the three values is DBNull, so converting them to Decimal
            ' does not fail on empty results.
            If reader.Read Then
                xKredit = reader(0)
                xDebet = reader(1)
                xSisa = reader(2)

                ' Assigning a value to Text raises the box's EditValueChanged handler, which
                ' regroups the digits.
                txtKreditCash.Text = xKredit
                txtDebetCash.Text = xDebet
                txtSisaCash.Text = xSisa

            Else

                txtKreditCash.Text = 0
                txtDebetCash.Text = 0
                txtSisaCash.Text = 0
            End If

            reader.Close()
        Catch ex As Exception
            ' On a database error a message is shown and the boxes keep their previous values.
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Same as HitungTotalCash but filtered and summed on DP_BCA. The first column keeps the alias
    ''' DP_Cash, but it is read by position, so the alias has no effect.
    ''' </summary>
    Sub HitungTotalBCA()
        Try
            sSql = "select ifnull(sum(DP_BCA),0) as 'DP_Cash', ifnull(sum(Debet), 0) as 'Debet', ifnull(sum(Sisa), 0) as 'Sisa' from sysoffice_downpayment_2021 where DP_BCA>0 "

            If StatusUserLogin = "Reservasi" Then
                If LokasiKantor = "Office Sanur" Then
                    sSql = sSql & " and (TimeDeparture in ('09:30','13:30','17:00','09:30 Transfer','13:30 Transfer','17:00 Transfer') or ServerKredit=@ServerKredit) "
                Else
                    sSql = sSql & " and (TimeDeparture in ('08:30','12:30','16:00','08:30 Transfer','12:30 Transfer','16:00 Transfer') or ServerKredit=@ServerKredit)"
                End If

            End If

            If Not (CKAll.Checked) Then
                sSql = sSql & " and DateDeparture between @DateDepartAwal and @DateDepartAkhir "
                If Not (cmbTimeDepartFilter.Text = "All") Then
                    sSql = sSql & " and TimeDeparture = @TimeDeparture "
                End If
            End If

            sSql = sSql & " order by DateDeparture, TimeDeparture"

            Dim cmd As MySqlCommand
            cmd = New MySqlCommand(sSql, ObjKoneksiMySQL)
            AddFilterParameters(cmd)
            ObjKoneksiMySQL.Open()
            Dim reader As MySqlDataReader = cmd.ExecuteReader()
            If reader.Read Then
                xKredit = reader(0)
                xDebet = reader(1)
                xSisa = reader(2)

                txtKreditBCA.Text = xKredit
                txtDebetBCA.Text = xDebet
                txtSisaBCA.Text = xSisa

            Else

                txtKreditBCA.Text = 0
                txtDebetBCA.Text = 0
                txtSisaBCA.Text = 0
            End If

            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Same as HitungTotalCash but filtered and summed on DP_BRI, writing the BRI text boxes.
    ''' </summary>
    Sub HitungTotalBRI()
        Try
            sSql = "select ifnull(sum(DP_BRI),0) as 'DP_Cash', ifnull(sum(Debet), 0) as 'Debet', ifnull(sum(Sisa), 0) as 'Sisa' from sysoffice_downpayment_2021 where DP_BRI>0 "

            If StatusUserLogin = "Reservasi" Then
                If LokasiKantor = "Office Sanur" Then
                    sSql = sSql & " and (TimeDeparture in ('09:30','13:30','17:00','09:30 Transfer','13:30 Transfer','17:00 Transfer') or ServerKredit=@ServerKredit) "
                Else
                    sSql = sSql & " and (TimeDeparture in ('08:30','12:30','16:00','08:30 Transfer','12:30 Transfer','16:00 Transfer') or ServerKredit=@ServerKredit)"
                End If

            End If

            If Not (CKAll.Checked) Then
                sSql = sSql & " and DateDeparture between @DateDepartAwal and @DateDepartAkhir "
                If Not (cmbTimeDepartFilter.Text = "All") Then
                    sSql = sSql & " and TimeDeparture = @TimeDeparture "
                End If
            End If

            sSql = sSql & " order by DateDeparture, TimeDeparture"

            Dim cmd As MySqlCommand
            cmd = New MySqlCommand(sSql, ObjKoneksiMySQL)
            AddFilterParameters(cmd)
            ObjKoneksiMySQL.Open()
            Dim reader As MySqlDataReader = cmd.ExecuteReader()
            If reader.Read Then
                xKredit = reader(0)
                xDebet = reader(1)
                xSisa = reader(2)

                txtKreditBRI.Text = xKredit
                txtDebetBRI.Text = xDebet
                txtSisaBRI.Text = xSisa

            Else

                txtKreditBRI.Text = 0
                txtDebetBRI.Text = 0
                txtSisaBRI.Text = 0
            End If

            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Sub

    Private Sub CKAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If CKAll.Checked = True Then
            dtDateDepartFilter.Enabled = False
        Else
            dtDateDepartFilter.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Enables or disables the three filter controls as All is toggled. Checking All also resets
    ''' the combo to "All", so unchecking it later filters by date range only until the user picks a
    ''' time.
    ''' </summary>
    Private Sub CKAll_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CKAll.CheckedChanged
        If CKAll.Checked = True Then
            dtDateDepartFilter.Enabled = False
            cmbTimeDepartFilter.Enabled = False
            dtDateDepartFilterAkhir.Enabled = False
            cmbTimeDepartFilter.Text = "All"
            StatusAll = True
        Else
            dtDateDepartFilter.Enabled = True
            cmbTimeDepartFilter.Enabled = True
            dtDateDepartFilterAkhir.Enabled = True
            StatusAll = False
        End If
    End Sub

    ''' <summary>
    ''' Regroups the digits whenever the value changes. An empty or non-numeric value is left
    ''' untouched so that nothing breaks while the user is typing.
    ''' </summary>
    Private Sub txtKreditCash_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKreditCash.EditValueChanged
        If txtKreditCash.Text = "" Or IsNumeric(txtKreditCash.Text) = False Then
            Exit Sub
        Else
            Dim number As Long
            ' CLng rounds any fraction with banker's rounding, so 1500.5 becomes 1500 and the box
            ' shows whole rupiah only.
            number = CLng(txtKreditCash.Text)
            ' "##,##0" turns 1500000 into "1,500,000" with the current culture's separator.
            ' IsNumeric and CLng accept that grouped text, so when this handler runs again on its
            ' own output it produces the same string.
            txtKreditCash.Text = Format(number, "##,##0")
            ' Writing Text moves the caret, so it is put back at the end of the text.
            txtKreditCash.SelectionStart = Len(txtKreditCash.Text)
        End If

    End Sub

    ''' <summary>
    ''' Same digit-grouping behaviour as the Cash credit box, applied to the cash debet total.
    ''' </summary>
    Private Sub txtDebetCash_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDebetCash.EditValueChanged
        If txtDebetCash.Text = "" Or IsNumeric(txtDebetCash.Text) = False Then
            Exit Sub
        Else
            Dim number As Long
            number = CLng(txtDebetCash.Text)
            txtDebetCash.Text = Format(number, "##,##0")
            txtDebetCash.SelectionStart = Len(txtDebetCash.Text)
        End If
    End Sub

    ''' <summary>
    ''' Same digit-grouping behaviour, applied to the cash sisa total.
    ''' </summary>
    Private Sub txtSisaCash_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSisaCash.EditValueChanged
        If txtSisaCash.Text = "" Or IsNumeric(txtSisaCash.Text) = False Then
            Exit Sub
        Else
            Dim number As Long
            number = CLng(txtSisaCash.Text)
            txtSisaCash.Text = Format(number, "##,##0")
            txtSisaCash.SelectionStart = Len(txtSisaCash.Text)
        End If
    End Sub

    ''' <summary>
    ''' Same digit-grouping behaviour, applied to the BCA credit total.
    ''' </summary>
    Private Sub txtKreditBCA_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKreditBCA.EditValueChanged
        If txtKreditBCA.Text = "" Or IsNumeric(txtKreditBCA.Text) = False Then
            Exit Sub
        Else
            Dim number As Long
            number = CLng(txtKreditBCA.Text)
            txtKreditBCA.Text = Format(number, "##,##0")
            txtKreditBCA.SelectionStart = Len(txtKreditBCA.Text)
        End If
    End Sub

    ''' <summary>
    ''' Same digit-grouping behaviour, applied to the BCA debet total.
    ''' </summary>
    Private Sub txtDebetBCA_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDebetBCA.EditValueChanged
        If txtDebetBCA.Text = "" Or IsNumeric(txtDebetBCA.Text) = False Then
            Exit Sub
        Else
            Dim number As Long
            number = CLng(txtDebetBCA.Text)
            txtDebetBCA.Text = Format(number, "##,##0")
            txtDebetBCA.SelectionStart = Len(txtDebetBCA.Text)
        End If
    End Sub

    ''' <summary>
    ''' Same digit-grouping behaviour, applied to the BCA sisa total.
    ''' </summary>
    Private Sub txtSisaBCA_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSisaBCA.EditValueChanged
        If txtSisaBCA.Text = "" Or IsNumeric(txtSisaBCA.Text) = False Then
            Exit Sub
        Else
            Dim number As Long
            number = CLng(txtSisaBCA.Text)
            txtSisaBCA.Text = Format(number, "##,##0")
            txtSisaBCA.SelectionStart = Len(txtSisaBCA.Text)
        End If
    End Sub

    ''' <summary>
    ''' Same digit-grouping behaviour, applied to the BRI credit total.
    ''' </summary>
    Private Sub txtKreditBRI_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKreditBRI.EditValueChanged
        If txtKreditBRI.Text = "" Or IsNumeric(txtKreditBRI.Text) = False Then
            Exit Sub
        Else
            Dim number As Long
            number = CLng(txtKreditBRI.Text)
            txtKreditBRI.Text = Format(number, "##,##0")
            txtKreditBRI.SelectionStart = Len(txtKreditBRI.Text)
        End If
    End Sub

    ''' <summary>
    ''' Same digit-grouping behaviour, applied to the BRI debet total.
    ''' </summary>
    Private Sub txtDebetBRI_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDebetBRI.EditValueChanged
        If txtDebetBRI.Text = "" Or IsNumeric(txtDebetBRI.Text) = False Then
            Exit Sub
        Else
            Dim number As Long
            number = CLng(txtDebetBRI.Text)
            txtDebetBRI.Text = Format(number, "##,##0")
            txtDebetBRI.SelectionStart = Len(txtDebetBRI.Text)
        End If
    End Sub

    ''' <summary>
    ''' Same digit-grouping behaviour, applied to the BRI sisa total.
    ''' </summary>
    Private Sub txtSisaBRI_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSisaBRI.EditValueChanged
        If txtSisaBRI.Text = "" Or IsNumeric(txtSisaBRI.Text) = False Then
            Exit Sub
        Else
            Dim number As Long
            number = CLng(txtSisaBRI.Text)
            txtSisaBRI.Text = Format(number, "##,##0")
            txtSisaBRI.SelectionStart = Len(txtSisaBRI.Text)
        End If
    End Sub

    ''' <summary>
    ''' For Akunting and Owner users, copies the focused row's booking date, ticket number and BCA
    ''' and BRI amounts into shared variables, then opens the edit dialog modally. Any other role
    ''' gets a warning instead.
    ''' </summary>
    Private Sub GridData_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridData.DoubleClick
        If StatusUserLogin = "Akunting" Or StatusUserLogin = "Owner" Then
            ' Columns are read by position (1, 2, 10, 11), matching the captions SetGrid assigns,
            ' so a change in the table's column order changes what gets copied.
            TanggalBookingDownPayment = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
            TicketNumberDownPayment = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
            BCADownPayment = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(10))
            BRIDownPayment = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(11))


            ' A row with neither a BCA nor a BRI amount, such as a cash-only down payment, is
            ' refused, so the dialog only opens for bank payments.
            If BCADownPayment = 0 And BRIDownPayment = 0 Then
                Peringatan("Edit Tanggal Hanya untuk Pembayaran BCA dan BRI")
            Else
                ' ShowDialog blocks until the dialog closes. The values it works with are the
                ' shared variables set just above.
                frmEditTanggalDownPayment.ShowDialog()
            End If

        Else
            Peringatan("Hanya untuk Owner dan Akunting")
        End If
    End Sub
End Class
