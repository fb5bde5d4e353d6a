' Shows cargo bookings joined with their item lines for a departure-date range and an optional
' departure time, and sums revenue per payment type. Load sets both date editors to today as
' yyyy-MM-dd and the time filter to "All", then runs IsiGrid (query, then SetGridCargo layout) and
' HitungTotalan (four sum queries, then the grand total); the refresh button repeats that same
' pair. Every query uses the shared connection ObjKoneksiMySQL and the shared sSql string, so each
' step closes the connection when it finishes, leaving it closed for the next step.
' Double-clicking an item row opens a confirmation dialog for that cargo, and a separate button
' walks the day's ticket numbers upward from the smallest to record missing ones.
Imports MySql.Data.MySqlClient
Public Class frmPopUpCargoDetails
    ''' <summary>
    ''' The export format is chosen by the last character of the chosen name: "report.xlsx" ends in
    ''' x and goes to ExportToXlsx, while "report.xls" ends in s and goes to ExportToXls. A name
    ''' ending in anything else writes no file and shows no message.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Dim saveFileDialog1 As New SaveFileDialog()
        saveFileDialog1.Filter = "Excell Workbook (*.xlsx)|*.xlsx|Excell Workbook 97-2003 (*.xls)|*.xls"
        saveFileDialog1.FilterIndex = 0
        saveFileDialog1.RestoreDirectory = True

        If saveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

            If saveFileDialog1.FileName.Substring(saveFileDialog1.FileName.Length - 1, 1) = "x" Then

                GridData.ExportToXlsx(saveFileDialog1.FileName)
            ElseIf saveFileDialog1.FileName.Substring(saveFileDialog1.FileName.Length - 1, 1) = "s" Then
                GridData.ExportToXls(saveFileDialog1.FileName)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Builds a new DataSet on each call, so earlier results never pile up as extra tables, and
    ''' binds its first table to the grid. SetGridCargo must run after the binding, because it
    ''' configures columns that exist only once the data source is set.
    ''' </summary>
    Sub IsiGrid()
        objDataSet = New DataSet
        ' The connection is closed before Fill because a data adapter opens a closed connection
        ' itself and closes it again afterwards. If another step had left it open, Fill would
        ' reuse it and leave it open.
        ObjKoneksiMySQL.Close()
        'Isi grid dengan data
        sSql = "select aa.id_cargo, aa.Departure, aa.DateDeparture, aa.Time, aa.Agent,aa.Pengirim, aa.Penerima, aa.JumlahItem, aa.PaymentType, aa.GrandTotal, aa.server, aa.TicketNumber , bb.NamaItem, bb.qtyCargo, UPPER(aa.server) from sysoffice_cargoonly aa, sysoffice_cargoonly_detail bb where aa.DateDeparture between @tglMulai and @tglSelesai and aa.TicketNumber=bb.TicketNumber "
        ' "All" is the sentinel meaning no time filter. @jam is still bound below in both cases,
        ' taking the combo text either way.
        If cmbTimeDepartFilter.Text <> "All" Then
            sSql = sSql & " and aa.Time=@jam"
        End If
        sSql = sSql & " ORDER by aa.DateDeparture, aa.id_cargo"
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        ' The editors' text is passed as the date bound. Load fixes its format to yyyy-MM-dd, and
        ' BETWEEN includes both ends, so choosing the same start and end date gives that one day.
        ' A start date later than the end date returns no rows.
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@tglMulai", dtDateDepartFilter.Text)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@tglSelesai", dtDateDepartFilterSelesai.Text)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@jam", cmbTimeDepartFilter.Text)
        objDataAdapter.Fill(objDataSet, "Data")
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()

        SetGridCargo()
    End Sub

    ''' <summary>
    ''' Every column is looked up by index, so the bound table needs at least 15 columns, or the
    ''' lookups fail. Columns 0 (ID) and 10 (server) stay hidden but remain readable. The ticket,
    ''' item, quantity and server-code columns are never merged, while the header columns merge
    ''' equal adjacent cells once AllowCellMerge is enabled at the end.
    ''' </summary>
    Sub SetGridCargo()

        With GridView1

            .Columns(0).Caption = "ID"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).Visible = False
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(1).Caption = "Departure"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(2).Caption = "DateDeparture"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(3).Caption = "Time"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(4).Caption = "Agent"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(5).Caption = "Pengirim"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(6).Caption = "Penerima"
            .Columns(6).OptionsColumn.AllowEdit = False
            .Columns(6).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(7).Caption = "JumlahItem"
            .Columns(7).OptionsColumn.AllowEdit = False
            .Columns(7).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(7).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(7).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(8).Caption = "PaymentType"
            .Columns(8).OptionsColumn.AllowEdit = False
            .Columns(8).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(8).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(8).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(9).Caption = "GrandTotal"
            .Columns(9).OptionsColumn.AllowEdit = False
            .Columns(9).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(9).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(9).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' The custom format adds thousands separators with no decimals, so 1500000 displays as
            ' 1,500,000, with the separator depending on the current culture.
            .Columns(9).DisplayFormat.FormatString = "#,##"
            .Columns(9).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(9).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' The sum is taken over the grid rows and shown with two decimals and an "Rp. "
            ' prefix.
            .Columns(9).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(9).SummaryItem.DisplayFormat = "Rp. {0:n2}"

            .Columns(10).Caption = "Server"
            .Columns(10).OptionsColumn.AllowEdit = False
            .Columns(10).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(10).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(10).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(10).Visible = False

            .Columns(11).Caption = "Ticket Number"
            .Columns(11).OptionsColumn.AllowEdit = False
            .Columns(11).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(11).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(11).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            ' Grouping by ticket number gathers the item rows of one ticket under one group row.
            ' AutoExpandAllGroups below keeps those groups open, so the items are visible without
            ' clicking.
            .Columns(11).Group()

            .Columns(12).Caption = "Nama Item Cargo"
            .Columns(12).OptionsColumn.AllowEdit = False
            .Columns(12).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(12).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(12).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(13).Caption = "Qty"
            .Columns(13).OptionsColumn.AllowEdit = False
            .Columns(13).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(13).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(13).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(14).Caption = "Kode Server"
            .Columns(14).OptionsColumn.AllowEdit = False
            .Columns(14).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(14).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(14).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
        End With

        GridView1.BestFitColumns()
        GridView1.OptionsBehavior.AutoExpandAllGroups = True

        GridView1.OptionsView.ShowAutoFilterRow = True
        GridView1.OptionsView.AllowCellMerge = True

        GridView1.GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
        GridView1.OptionsView.ColumnAutoWidth = False

    End Sub
    ''' <summary>
    ''' Both date editors are forced to yyyy-MM-dd for display, editing and masking because their
    ''' Text goes straight into the queries as a date parameter. The filters must be set before
    ''' IsiGrid and HitungTotalan, since both read them.
    ''' </summary>
    Private Sub frmPopUpCargoDetails_Load(sender As Object, e As EventArgs) Handles Me.Load
        dtDateDepartFilter.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilter.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepartFilter.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilter.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepartFilter.Properties.Mask.EditMask = ("yyyy-MM-dd")
        dtDateDepartFilter.Text = Format(Now(), "yyyy-MM-dd")

        dtDateDepartFilterSelesai.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilterSelesai.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepartFilterSelesai.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilterSelesai.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepartFilterSelesai.Properties.Mask.EditMask = ("yyyy-MM-dd")
        dtDateDepartFilterSelesai.Text = Format(Now(), "yyyy-MM-dd")

        cmbTimeDepartFilter.Text = "All"

        IsiGrid()

        HitungTotalan()

        ' The time choices are filled from the str_time values of sysoffice_trip only after the
        ' first load has already run with "All".
        IsiCombobox(cmbTimeDepartFilter, "select str_time from sysoffice_trip")
    End Sub

    ''' <summary>
    ''' Runs four queries that differ only in the PaymentType literal and the target box: Account
    ''' goes to txtTotalAccount, Cash to txtTotalCash, Bank BCA to txtBCA and Bank BRI to txtBRI.
    ''' They read only the cargo header table, so each ticket's GrandTotal counts once however many
    ''' items it has. Rows with any other PaymentType are left out of every box and out of txtTotal.
    ''' </summary>
    Sub HitungTotalan()

        ' Each block has its own Try, so a failing query shows its message and the other three
        ' still run. Finally closes the shared connection so the next block's Open does not meet
        ' an already open connection.
        Try
            ' ifnull(sum(...),0) turns an empty range into 0 instead of NULL, so Read returns a
            ' row even when nothing matches.
            sSql = "SELECT ifnull(sum(GrandTotal),0) as 'Nominal' FROM sysoffice_cargoonly  WHERE PaymentType='Account' "
            sSql = sSql & "  and DateDeparture between @tglMulai and @tglSelesai"

            If Not cmbTimeDepartFilter.Text = "All" Then
                sSql = sSql & " and Time=@jam"
            End If
            Dim cmddataCargo1 As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmddataCargo1.Parameters.AddWithValue("@tglMulai", dtDateDepartFilter.Text)
            cmddataCargo1.Parameters.AddWithValue("@tglSelesai", dtDateDepartFilterSelesai.Text)
            cmddataCargo1.Parameters.AddWithValue("@jam", cmbTimeDepartFilter.Text)

            ObjKoneksiMySQL.Open()
            Dim drdataCargo1 As MySqlDataReader = cmddataCargo1.ExecuteReader
            If drdataCargo1.Read Then

                ' Assigning the raw sum raises txtTotalAccount_EditValueChanged, which rewrites it
                ' with group separators. For example, 1500000 becomes 1,500,000.
                txtTotalAccount.Text = drdataCargo1(0)
            Else
                txtTotalAccount.Text = "0"
            End If

            drdataCargo1.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            sSql = "SELECT ifnull(sum(GrandTotal),0) as 'Nominal' FROM sysoffice_cargoonly  WHERE PaymentType='Cash' "
            sSql = sSql & "  and DateDeparture between @tglMulai and @tglSelesai"

            If Not cmbTimeDepartFilter.Text = "All" Then
                sSql = sSql & " and Time=@jam"
            End If
            Dim cmddataCargo2 As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmddataCargo2.Parameters.AddWithValue("@tglMulai", dtDateDepartFilter.Text)
            cmddataCargo2.Parameters.AddWithValue("@tglSelesai", dtDateDepartFilterSelesai.Text)
            cmddataCargo2.Parameters.AddWithValue("@jam", cmbTimeDepartFilter.Text)

            ObjKoneksiMySQL.Open()
            Dim drdataCargo2 As MySqlDataReader = cmddataCargo2.ExecuteReader
            If drdataCargo2.Read Then

                ' The same reformatting happens here through txtTotalCash_EditValueChanged.
                txtTotalCash.Text = drdataCargo2(0)
            Else
                txtTotalCash.Text = "0"
            End If

            drdataCargo2.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            sSql = "SELECT ifnull(sum(GrandTotal),0) as 'Nominal' FROM sysoffice_cargoonly  WHERE PaymentType='Bank BCA' "
            sSql = sSql & "  and DateDeparture between @tglMulai and @tglSelesai"

            If Not cmbTimeDepartFilter.Text = "All" Then
                sSql = sSql & " and Time=@jam"
            End If
            Dim cmddataCargo3 As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmddataCargo3.Parameters.AddWithValue("@tglMulai", dtDateDepartFilter.Text)
            cmddataCargo3.Parameters.AddWithValue("@tglSelesai", dtDateDepartFilterSelesai.Text)
            cmddataCargo3.Parameters.AddWithValue("@jam", cmbTimeDepartFilter.Text)

            ObjKoneksiMySQL.Open()
            Dim drdataCargo3 As MySqlDataReader = cmddataCargo3.ExecuteReader
            If drdataCargo3.Read Then

                ' txtBCA_EditValueChanged reformats this value in the same way.
                txtBCA.Text = drdataCargo3(0)
            Else
                txtBCA.Text = "0"
            End If

            drdataCargo3.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        Try
            sSql = "SELECT ifnull(sum(GrandTotal),0) as 'Nominal' FROM sysoffice_cargoonly  WHERE PaymentType='Bank BRI' "
            sSql = sSql & "  and DateDeparture between @tglMulai and @tglSelesai"

            If Not cmbTimeDepartFilter.Text = "All" Then
                sSql = sSql & " and Time=@jam"
            End If
            Dim cmddataCargo4 As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmddataCargo4.Parameters.AddWithValue("@tglMulai", dtDateDepartFilter.Text)
            cmddataCargo4.Parameters.AddWithValue("@tglSelesai", dtDateDepartFilterSelesai.Text)
            cmddataCargo4.Parameters.AddWithValue("@jam", cmbTimeDepartFilter.Text)

            ObjKoneksiMySQL.Open()
            Dim drdataCargo4 As MySqlDataReader = cmddataCargo4.ExecuteReader
            If drdataCargo4.Read Then

                ' txtBRI_EditValueChanged reformats this value in the same way.
                txtBRI.Text = drdataCargo4(0)
            Else
                txtBRI.Text = "0"
            End If

            drdataCargo4.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try


        ' Adds the four boxes as they are now displayed. Format and CDbl both follow the current
        ' culture, so "1,000,000" reads back as 1000000. For example, cash 1,000,000 plus BCA
        ' 250,000 plus BRI 0 plus account 500,000 gives 1750000, which txtTotal_EditValueChanged
        ' shows as 1,750,000. A box whose query failed keeps its previous text, and that text is
        ' what gets added.
        txtTotal.Text = CDbl(txtTotalCash.Text) + CDbl(txtBCA.Text) + CDbl(txtBRI.Text) + CDbl(txtTotalAccount.Text)
    End Sub

    ''' <summary>
    ''' Refreshes in the same order as Load: grid first, then the totals, both from the current
    ''' filter values.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        IsiGrid()
        HitungTotalan()
    End Sub

    Private Sub GridData_DoubleClick(sender As Object, e As EventArgs) Handles GridData.DoubleClick
        ' The ID column is hidden but its value can still be read. Both shared values are set
        ' before the dialog opens. A ticket's group row holds no item, so it opens nothing.
        If GridView1.IsGroupRow(GridView1.FocusedRowHandle) Then
            Exit Sub
        End If
        xKodeCargo = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)) 'ID
        xTicketNumber = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(11)) 'Ticket Number

        ' The dialog is modal. The grid is not reloaded when it closes, so edits made there appear
        ' only after the next refresh.
        frmKonfirmCargo.ShowDialog()
    End Sub

    ''' <summary>
    ''' Setting Text inside this handler raises the event again. The second pass formats the same
    ''' number into identical text, so the cycle ends. CLng rounds to the nearest even integer at
    ''' .5, so 1500.5 shows as 1,500. Empty or non-numeric text is left untouched, and moving
    ''' SelectionStart to the end keeps the caret after the last digit.
    ''' </summary>
    Private Sub txtTotalCash_EditValueChanged(sender As Object, e As EventArgs) Handles txtTotalCash.EditValueChanged
        If txtTotalCash.Text = "" Or IsNumeric(txtTotalCash.Text) = False Then Exit Sub
        Dim dValue As Long
        dValue = CLng(txtTotalCash.Text)
        txtTotalCash.Text = Format(dValue, "##,##0")
        txtTotalCash.SelectionStart = Len(txtTotalCash.Text)


    End Sub

    ''' <summary>
    ''' Works the same way as the cash handler: sums for Account lose their decimals in the display
    ''' and in the total built from it.
    ''' </summary>
    Private Sub txtTotalAccount_EditValueChanged(sender As Object, e As EventArgs) Handles txtTotalAccount.EditValueChanged
        If txtTotalAccount.Text = "" Or IsNumeric(txtTotalAccount.Text) = False Then Exit Sub
        Dim dValue As Long
        dValue = CLng(txtTotalAccount.Text)
        txtTotalAccount.Text = Format(dValue, "##,##0")
        txtTotalAccount.SelectionStart = Len(txtTotalAccount.Text)
    End Sub

    ''' <summary>
    ''' Checks one day's tickets for gaps. The office location picks the departure and prefix:
    ''' "Office Sanur" gives Sanur with SC, and any other location gives Lembongan with LC. Only the
    ''' start date editor is used, and the time filter is ignored.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim nomerTiketKecil As Integer
        Dim nomerTiketBerikutnya As Integer

        Dim NomerTiketUrut As String
        Dim NomerTiketKasi As String
        Dim i As Integer
        Dim JumlahData As Integer = 0
        Dim BerangkatDari As String = ""
        Dim NomerTiketSistem As String
        Dim NomerTiketLabel As String = ""
        Dim TextTiketHilang As String
        If LokasiKantor = "Office Sanur" Then
            BerangkatDari = "Sanur"
            NomerTiketLabel = "SC"
        Else
            BerangkatDari = "Lembongan"
            NomerTiketLabel = "LC"
        End If

        ' This count fixes how many consecutive numbers the loop checks, starting at the smallest
        ' ticket. With the smallest at 37 and a count of 3, it checks 37, 38 and 39. If the
        ' tickets are 37, 38 and 40, then 39 is reported and 40 is never checked.
        JumlahData = GetJumlahDataCargo(BerangkatDari, dtDateDepartFilter.Text)

        nomerTiketKecil = GetTiketTerkecil(BerangkatDari, dtDateDepartFilter.Text)
        NomerTiketUrut = nomerTiketKecil

        NomerTiketKasi = ""
        Dim JumlahSelisih As Integer = 0
        TextTiketHilang = ""
        For i = 1 To JumlahData
            ' Pads the number to five digits after the prefix, so 37 becomes SC00037. A number of
            ' six or more digits matches no branch, so NomerTiketKasi keeps the previous pass's
            ' value, or the empty string on the first pass.
            If Len(nomerTiketKecil.ToString) = 1 Then
                NomerTiketKasi = NomerTiketLabel + "0000" + nomerTiketKecil.ToString
            ElseIf Len(nomerTiketKecil.ToString) = 2 Then
                NomerTiketKasi = NomerTiketLabel + "000" + nomerTiketKecil.ToString
            ElseIf Len(nomerTiketKecil.ToString) = 3 Then
                NomerTiketKasi = NomerTiketLabel + "00" + nomerTiketKecil.ToString
            ElseIf Len(nomerTiketKecil.ToString) = 4 Then
                NomerTiketKasi = NomerTiketLabel + "0" + nomerTiketKecil.ToString
            ElseIf Len(nomerTiketKecil.ToString) = 5 Then
                NomerTiketKasi = NomerTiketLabel + nomerTiketKecil.ToString

            End If
            ' Needs an exact match on date, departure and full ticket text, so the prefix and
            ' padding must match the stored format for a ticket to count as present.
            sSql = "SELECT TicketNumber FROM sysoffice_cargoonly WHERE DateDeparture=@tgl and Departure=@departure and TicketNumber=@tiket order by TicketNumber"
            Dim cmdTiketSistem As New MySqlCommand(sSql, ObjKoneksiMySQL)
            cmdTiketSistem.Parameters.AddWithValue("@tgl", dtDateDepartFilter.Text)
            cmdTiketSistem.Parameters.AddWithValue("@departure", BerangkatDari)
            cmdTiketSistem.Parameters.AddWithValue("@tiket", NomerTiketKasi)

            ObjKoneksiMySQL.Open()
            Dim drdTiketSistem As MySqlDataReader = cmdTiketSistem.ExecuteReader
            If drdTiketSistem.Read Then
                NomerTiketSistem = drdTiketSistem(0)
            Else
                ' Each missing number is stored in sysoffice_tiket_cargo_hilang, counted and added
                ' to the list. A warning is also shown for every missing number, so several gaps
                ' produce several dialogs.
                EksekusiQuery("insert into sysoffice_tiket_cargo_hilang values ('','" & NomerTiketKasi & "')")
                JumlahSelisih = JumlahSelisih + 1
                TextTiketHilang = TextTiketHilang & NomerTiketKasi & ", "
                Peringatan("Nomer tiket " & NomerTiketKasi & ", tidak terdapat disistem" & vbCrLf & _
                   "silahkan periksa nomer tiket pada nota manual" & vbCrLf & _
                   vbCrLf & _
                   "Silahkan input tiket tersebut.")
            End If
            drdTiketSistem.Close()
            ObjKoneksiMySQL.Close()

            ' Advancing by one each pass makes the loop test consecutive numbers, not the stored
            ' tickets themselves.
            nomerTiketKecil = nomerTiketKecil + 1

        Next
        Dim NomerTiket As String = ""
        ' A single confirmation appears only when nothing was missing. Otherwise the per-ticket
        ' warnings already shown are the only feedback.
        If JumlahSelisih = 0 Then

            PesanProses("Semua tiket sudah terurut dengan benar.")
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Applies the same reformatting and rounding as the cash handler, here for the Bank BCA sum.
    ''' </summary>
    Private Sub txtBCA_EditValueChanged(sender As Object, e As EventArgs) Handles txtBCA.EditValueChanged
        If txtBCA.Text = "" Or IsNumeric(txtBCA.Text) = False Then Exit Sub
        Dim dValue As Long
        dValue = CLng(txtBCA.Text)
        txtBCA.Text = Format(dValue, "##,##0")
        txtBCA.SelectionStart = Len(txtBCA.Text)
    End Sub

    ''' <summary>
    ''' Applies the same reformatting and rounding as the cash handler, here for the Bank BRI sum.
    ''' </summary>
    Private Sub txtBRI_EditValueChanged(sender As Object, e As EventArgs) Handles txtBRI.EditValueChanged
        If txtBRI.Text = "" Or IsNumeric(txtBRI.Text) = False Then Exit Sub
        Dim dValue As Long
        dValue = CLng(txtBRI.Text)
        txtBRI.Text = Format(dValue, "##,##0")
        txtBRI.SelectionStart = Len(txtBRI.Text)
    End Sub

    ''' <summary>
    ''' HitungTotalan assigns a Double sum here. This handler rounds it with CLng and adds group
    ''' separators, so 1750000.4 shows as 1,750,000.
    ''' </summary>
    Private Sub txtTotal_EditValueChanged(sender As Object, e As EventArgs) Handles txtTotal.EditValueChanged
        If txtTotal.Text = "" Or IsNumeric(txtTotal.Text) = False Then Exit Sub
        Dim dValue As Long
        dValue = CLng(txtTotal.Text)
        txtTotal.Text = Format(dValue, "##,##0")
        txtTotal.SelectionStart = Len(txtTotal.Text)
    End Sub
End Class
