' Records a balance top-up for one agent and shows that agent's top-up history in a grid. Editing
' the agent name reloads the history through IsiGrid and SetGrid, and reads the agent's stored
' discount percentage. Saving does several things in order: it replaces the discount row, checks
' the nominal and the payment type, and adds the amount to the agent's balance. It then logs a
' history row, writes the resulting remaining balance onto the newest history row, refreshes
' frmSaldoAgent and closes this form. The SQL text, data set, adapter and connections are shared
' variables declared outside this class.
Imports MySql.Data.MySqlClient
Imports System.Drawing.Font
Public Class frmAddSaldoAgent 
    ''' <summary>
    ''' The date editor uses yyyy-MM-dd for display, editing and input mask, and starts at today.
    ''' Its text is inserted as-is into the history row on save, so it must keep this form.
    ''' </summary>
    Private Sub frmAddSaldoAgent_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dtTanggal.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtTanggal.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtTanggal.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtTanggal.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtTanggal.Properties.Mask.EditMask = "yyyy-MM-dd"
        dtTanggal.Text = Format(Now, "yyyy-MM-dd")
    End Sub
    ''' <summary>
    ''' The grid is filled with this agent's history rows in kode_history order, with the name
    ''' passed as a parameter. The column order of the select is what SetGrid's indexes 0 to 7 rely
    ''' on, so both must change together.
    ''' </summary>
    Sub IsiGrid()
        objDataSet = New DataSet
        ' With the connection closed, Fill opens it for the query and closes it again, leaving it
        ' in the state it found it.
        ObjKoneksiMySQL.Close()
        sSql = "select kode_history, nama_agent, tanggal, topup_cash, topup_bca, topup_bri,SaldoOut,  SisaSaldo as 'Jumlah' from sysoffice_history_topup where nama_agent=@nama_agent order by kode_history"
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@nama_agent", txtAgent.Text)
        objDataAdapter.Fill(objDataSet, "Data")
        ' The data set is new on each call, so table 0 is the "Data" table just filled.
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        SetGrid()
    End Sub

    ''' <summary>
    ''' Columns are addressed by position and must already exist, so this runs only after DataSource
    ''' is set. Column 0 is the hidden kode_history, 1 the name, 2 the date, 3 to 5 the per-channel
    ''' amounts, 6 SaldoOut and 7 the Jumlah balance.
    ''' </summary>
    Sub SetGrid()
        With GridView1
            .Columns(0).Caption = "ID"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).Visible = False
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            '-------------------------------------------------------------------------------
            .Columns(1).Caption = "Nama Agent"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            '---------------------------------------------------------------------------------
            .Columns(2).Caption = "Tanggal"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            '-------------------------------------------------------------------------------------
            .Columns(3).Caption = "Saldo Cash (Rp.)"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            '-----------------------------------------------------------------------------------------------
            .Columns(3).DisplayFormat.FormatString = "#,##"
            .Columns(3).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            ' This later setting overrides the True set above, so equal cash amounts in adjacent
            ' rows are not merged.
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(3).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(3).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            '-----------------------------------------------------------------------------------------------
            '-------------------------------------------------------------------------------------
            .Columns(4).Caption = "Saldo BCA (Rp.)"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            '-----------------------------------------------------------------------------------------------
            .Columns(4).DisplayFormat.FormatString = "#,##"
            .Columns(4).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(4).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(4).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            '-----------------------------------------------------------------------------------------------
            '-------------------------------------------------------------------------------------
            .Columns(5).Caption = "Saldo BRI (Rp.)"
            .Columns(5).OptionsColumn.AllowEdit = False
            .Columns(5).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(5).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            '-----------------------------------------------------------------------------------------------
            .Columns(5).DisplayFormat.FormatString = "#,##"
            .Columns(5).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(5).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(5).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            '-----------------------------------------------------------------------------------------------

            'Saldo Keluar
            '----------------------------------------------------------------------------------------------
            .Columns(6).Caption = "Saldo Keluar"
            .Columns(6).OptionsColumn.AllowEdit = False
            .Columns(6).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            '-----------------------------------------------------------------------------------------------
            .Columns(6).DisplayFormat.FormatString = "#,##"
            .Columns(6).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(6).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns(6).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            '-----------------------------------------------------------------------------------------------
            '-------------------------------------------------------------------------------------
            .Columns(7).Caption = "Saldo Total (Rp.)"
            .Columns(7).OptionsColumn.AllowEdit = False
            .Columns(7).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(7).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(7).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            '-----------------------------------------------------------------------------------------------
            .Columns(7).DisplayFormat.FormatString = "#,##"
            .Columns(7).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            '-----------------------------------------------------------------------------------------------
            .BestFitColumns()
            .OptionsView.ShowFooter = True
            .OptionsView.ShowAutoFilterRow = True
            ' Cell merging only affects the columns left with AllowMerge True: name, date and
            ' balance.
            .OptionsView.AllowCellMerge = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
            ' Auto width is off after the best fit, so columns keep their fitted widths and the
            ' grid scrolls sideways instead of squeezing them.
            .OptionsView.ColumnAutoWidth = False
        End With
    End Sub

   

    ''' <summary>
    ''' The nominal is reformatted with group separators while typing, e.g. 1500000 becomes
    ''' 1,500,000 under such a culture. Grouped text still passes IsNumeric and CLng, so a repeat
    ''' pass yields the same text. CLng rounds any fraction to a whole number, and a value beyond
    ''' the Long range throws.
    ''' </summary>
    Private Sub txtNominal_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtNominal.EditValueChanged
        If txtNominal.Text = "" Or IsNumeric(txtNominal.Text) = False Then
            Exit Sub
        End If

        Dim Nomor As Long

        Nomor = CLng(txtNominal.Text)
        txtNominal.Text = Format(Nomor, "##,##0")
        ' Replacing Text moves the caret, so it is put back at the end for continued typing.
        txtNominal.SelectionStart = Len(txtNominal.Text)
    End Sub

    ''' <summary>
    ''' Any check that fails shows a warning and exits before the steps after it run.
    ''' </summary>
    Private Sub btnSimpan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSimpan.Click
       
        If Not IsNumeric(txtPersentaseDiskon.Text) Then
            Peringatan("Silahkan periksa kolom persentase diskon")
            Exit Sub
        End If
        ' Deleting before inserting leaves this agent with one discount row from this form,
        ' whatever was stored before.
        sSql = "delete from sysoffice_diskon_saldo where nama_agent='" & MySqlHelper.EscapeString(txtAgent.Text) & "'"
        EksekusiQuery(sSql)
        sSql = "insert into sysoffice_diskon_saldo values ('','" & MySqlHelper.EscapeString(txtAgent.Text) & "','" & CDbl(txtPersentaseDiskon.Text) & "')"
        EksekusiQuery(sSql)
        Dim Bca, Cash, Bri, SaldoTotal As Decimal
        Dim id As String
        ' Empty or non-numeric text and a nominal of exactly zero are turned back with a warning.
        If Not IsNumeric(txtNominal.Text) OrElse CDbl(txtNominal.Text) = 0 Then
            Peringatan("Silahkan periksa kolom nominal")
            Exit Sub
        End If
        If cmbTypeBayar.Text <> "Cash" AndAlso cmbTypeBayar.Text <> "BANK BCA" AndAlso cmbTypeBayar.Text <> "BANK BRI" Then
            Peringatan("Silahkan pilih type bayar")
            Exit Sub
        End If
        ' The amount is added on the server side. Invariant culture gives a plain number with a
        ' dot decimal, e.g. 1500000 is sent as "1500000".
        sSql = "update sysoffice_agent set saldo = saldo + '" & CDbl(txtNominal.Text).ToString(System.Globalization.CultureInfo.InvariantCulture) & "' where nama_agent='" & MySqlHelper.EscapeString(txtAgent.Text) & "'"
        EksekusiQuery(sSql)
      
        
        ' Only the chosen channel gets the amount; the other two stay 0. For example, 500000 by
        ' BANK BRI is logged as Cash 0, Bca 0, Bri 500000. A save with no channel picked is
        ' turned back above.
        If cmbTypeBayar.Text = "Cash" Then
            Cash = CDbl(txtNominal.Text)
            Bca = 0
            bri = 0
        ElseIf cmbTypeBayar.Text = "BANK BCA" Then
            Cash = 0
            Bca = CDbl(txtNominal.Text)
            bri = 0
        ElseIf cmbTypeBayar.Text = "BANK BRI" Then
            Cash = 0
            Bca = 0
            bri = CDbl(txtNominal.Text)
        End If

        ' The values follow the table's column order positionally. The two literal '0' fields come
        ' before the note and the login code. SisaSaldo is filled in afterwards at the update
        ' step.
        sSql = "insert into sysoffice_history_topup values ('','-','" & MySqlHelper.EscapeString(txtAgent.Text) & "','" & dtTanggal.Text & "','" & Cash.ToString(System.Globalization.CultureInfo.InvariantCulture) & "','" & Bca.ToString(System.Globalization.CultureInfo.InvariantCulture) & "','" & bri.ToString(System.Globalization.CultureInfo.InvariantCulture) & "','0','0','" & MySqlHelper.EscapeString(txtNote.Text) & "','" & xKodeLogin & "')"
        EksekusiQuery(sSql)
        SaldoTotal = 0
        ' The balance is read only after both the saldo update and the history insert have run.
        ' The id used to pick the row to stamp is fetched after the insert, so the row just added
        ' is the one it can return.
        SaldoTotal = GetSisaSaldoAgent(txtAgent.Text)
        id = GetMaxIDHistoryTopup(txtAgent.Text)
        ' Both the agent name and the id restrict the update, so only one history row of this
        ' agent gets the balance figure.
        sSql = "update sysoffice_history_topup set SisaSaldo = '" & SaldoTotal.ToString(System.Globalization.CultureInfo.InvariantCulture) & "' where nama_agent='" & MySqlHelper.EscapeString(txtAgent.Text) & "' and kode_history='" & id & "'"
        EksekusiQuery(sSql)
       
        PesanProses("Simpan Topup Saldo Sukses.")
        ' The list form's grid is refreshed before Dispose closes this form, so the new top-up is
        ' visible there at once.
        frmSaldoAgent.IsiGrid()
        Dispose()
    End Sub

    ''' <summary>
    ''' Every edit of the agent name runs two queries, reloading the history grid and looking up the
    ''' discount.
    ''' </summary>
    Private Sub txtAgent_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtAgent.EditValueChanged
        IsiGrid()
        Try
            Dim CMD As New MySqlCommand("SELECT persentase_diskon from sysoffice_diskon_saldo where nama_agent=@nama_agent ", ObjKoneksiMySQL9)
            CMD.Parameters.AddWithValue("@nama_agent", txtAgent.Text)
            Dim dr As MySqlDataReader
            ObjKoneksiMySQL9.Open()
            dr = CMD.ExecuteReader
            ' If the agent has no discount row, the field keeps whatever value it held before
            ' rather than being cleared.
            If dr.Read Then
                txtPersentaseDiskon.Text = dr(0).ToString
            End If
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' The discount connection is closed here whether the lookup succeeded or showed an
            ' error. This lets the next name edit open it again.
            ObjKoneksiMySQL9.Close()
        End Try
    End Sub
End Class
