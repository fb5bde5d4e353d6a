' Shows the rows of sysoffice_groupagent in a grid, deletes a row when the user double-clicks it,
' and writes eight price values from text boxes onto every sysoffice_agent row whose kode_agent
' appears in that group table. On load, IsiGrid fills a new DataSet through a MySQL adapter, binds
' it and then calls SetGrid, which styles columns by their position. Each price box reformats
' itself with group separators while typing, and the save handler turns those texts back into
' numbers with CDbl. The variables sSql, objDataSet, objDataAdapter and ObjKoneksiMySQL are not
' declared here and are overwritten on each call.
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Public Class frmGroupAgent

    ''' <summary>
    ''' Typing "150000" becomes "150,000" and the caret moves to the end. Setting Text re-enters
    ''' this handler, but "150,000" passes IsNumeric and formats to the same text. CLng rounds
    ''' fractions to even, so "12.5" gives 12. A value outside the Long range throws
    ''' OverflowException.
    ''' </summary>
    Private Sub txtNominalAdultOW_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNominalAdultOW.EditValueChanged
        If txtNominalAdultOW.Text = "" Or Not IsNumeric(txtNominalAdultOW.Text) Then Exit Sub
        Dim nStr As Long
        nStr = CLng(txtNominalAdultOW.Text)
        txtNominalAdultOW.Text = Format(nStr, "##,##0")
        txtNominalAdultOW.SelectionStart = Len(txtNominalAdultOW.Text)
    End Sub

    ''' <summary>
    ''' Same reformatting as the adult one-way box, so this text also reaches btnSimpan_Click with
    ''' separators.
    ''' </summary>
    Private Sub txtNominalAdultReturn_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNominalAdultReturn.EditValueChanged
        If txtNominalAdultReturn.Text = "" Or Not IsNumeric(txtNominalAdultReturn.Text) Then Exit Sub
        Dim nStr As Long
        nStr = CLng(txtNominalAdultReturn.Text)
        txtNominalAdultReturn.Text = Format(nStr, "##,##0")
        txtNominalAdultReturn.SelectionStart = Len(txtNominalAdultReturn.Text)
    End Sub

    Private Sub txtNominalChildOw_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNominalChildOw.EditValueChanged
        If txtNominalChildOw.Text = "" Or Not IsNumeric(txtNominalChildOw.Text) Then Exit Sub
        Dim nStr As Long
        nStr = CLng(txtNominalChildOw.Text)
        txtNominalChildOw.Text = Format(nStr, "##,##0")
        txtNominalChildOw.SelectionStart = Len(txtNominalChildOw.Text)
    End Sub

    Private Sub txtNominalChildReturn_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNominalChildReturn.EditValueChanged
        If txtNominalChildReturn.Text = "" Or Not IsNumeric(txtNominalChildReturn.Text) Then Exit Sub
        Dim nStr As Long
        nStr = CLng(txtNominalChildReturn.Text)
        txtNominalChildReturn.Text = Format(nStr, "##,##0")
        txtNominalChildReturn.SelectionStart = Len(txtNominalChildReturn.Text)
    End Sub

    ''' <summary>
    ''' Opened modally, so this handler continues only after the popup closes.
    ''' </summary>
    Private Sub btnTambahAgent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTambahAgent.Click
        frmPopupAgentGroup.ShowDialog()
    End Sub
    ''' <summary>
    ''' A new DataSet is created on every call, so reloading does not append rows to an earlier
    ''' table. The connection is closed first because the adapter opens a closed connection itself
    ''' and closes it again after Fill.
    ''' </summary>
    Sub IsiGrid()
        objDataSet = New DataSet
        ObjKoneksiMySQL.Close()
        sSql = "select * from sysoffice_groupagent"
        objDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.Fill(objDataSet, "Data")
        ' Tables(0) is the "Data" table filled just above.
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        SetGrid()
    End Sub
    ''' <summary>
    ''' Columns are addressed by index, so this relies on the column order of "select *". A schema
    ''' change would shift the captions and the hidden flags. Column 1 stays hidden but is the key
    ''' read by GridData_DoubleClick.
    ''' </summary>
    Public Sub SetGrid()
        With GridView1
            .Columns(0).Caption = "ID"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(0).Visible = False

            .Columns(1).Caption = "ID Agent"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(1).Visible = False

            .Columns(2).Caption = "Nama Agent"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            ' BestFitColumns runs after the captions are set, so widths account for the header
            ' text.
            .BestFitColumns()
            .OptionsView.ShowFooter = True
            .OptionsView.ShowAutoFilterRow = True
            .OptionsView.AllowCellMerge = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
        End With
    End Sub
    Private Sub frmGroupAgent_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        IsiGrid()
    End Sub

    ''' <summary>
    ''' CDbl reads the separator-formatted text, so "150,000" becomes 150000 and is written as
    ''' '150000'. An empty box makes CDbl throw. The subquery applies the same eight values to every
    ''' agent listed in sysoffice_groupagent.
    ''' </summary>
    Private Sub btnSimpan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSimpan.Click
        sSql = "update sysoffice_agent set wna_ow_adult_exclude='" & CDbl(txtNominalAdultOW.Text) & "', " & _
               "wna_ow_child_exclude='" & CDbl(txtNominalChildOw.Text) & "', " & _
               "wna_rt_adult_exclude='" & CDbl(txtNominalAdultReturn.Text) & "', " & _
               "wna_rt_child_exclude='" & CDbl(txtNominalChildReturn.Text) & "' , " & _
               "paket1='" & CDbl(txtSnorkeling.Text) & "' , " & _
               "paket2='" & CDbl(txtFullDay.Text) & "' , " & _
               "paket_extra='" & CDbl(txtNusaCeningan.Text) & "' , " & _
               "paket5='" & CDbl(txtNusaPenidaWestTrip.Text) & "'  where kode_agent in (" & _
               "select kode_Agent from sysoffice_groupagent)"
        EksekusiQuery(sSql)
        PesanProses("Update Promo grup Agent Sukses")
    End Sub

    ''' <summary>
    ''' The row is deleted only when KonfirmasiHapus returns True. The grid is then reloaded from
    ''' the database.
    ''' </summary>
    Private Sub GridData_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridData.DoubleClick
        If KonfirmasiHapus() = True Then
            ' The code comes from hidden column 1 of the focused row and is trimmed and escaped
            ' before it is inserted into the statement. Every group row with that code is removed.
            EksekusiQuery("delete from sysoffice_groupagent where kode_Agent ='" & MySql.Data.MySqlClient.MySqlHelper.EscapeString(Trim(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1)))) & "'")
            IsiGrid()
        End If
    End Sub

    ''' <summary>
    ''' Uses the same self-reformatting as the fare boxes, and its value is saved as paket1.
    ''' </summary>
    Private Sub txtSnorkeling_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSnorkeling.EditValueChanged
        If txtSnorkeling.Text = "" Or Not IsNumeric(txtSnorkeling.Text) Then Exit Sub
        Dim nStr As Long
        nStr = CLng(txtSnorkeling.Text)
        txtSnorkeling.Text = Format(nStr, "##,##0")
        txtSnorkeling.SelectionStart = Len(txtSnorkeling.Text)
    End Sub

    Private Sub txtFullDay_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFullDay.EditValueChanged
        If txtFullDay.Text = "" Or Not IsNumeric(txtFullDay.Text) Then Exit Sub
        Dim nStr As Long
        nStr = CLng(txtFullDay.Text)
        txtFullDay.Text = Format(nStr, "##,##0")
        txtFullDay.SelectionStart = Len(txtFullDay.Text)
    End Sub

    Private Sub txtNusaCeningan_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNusaCeningan.EditValueChanged
        If txtNusaCeningan.Text = "" Or Not IsNumeric(txtNusaCeningan.Text) Then Exit Sub
        Dim nStr As Long
        nStr = CLng(txtNusaCeningan.Text)
        txtNusaCeningan.Text = Format(nStr, "##,##0")
        txtNusaCeningan.SelectionStart = Len(txtNusaCeningan.Text)
    End Sub

    ''' <summary>
    ''' Its formatted value is saved as paket5 by btnSimpan_Click.
    ''' </summary>
    Private Sub txtNusaPenidaWestTrip_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNusaPenidaWestTrip.EditValueChanged
        If txtNusaPenidaWestTrip.Text = "" Or Not IsNumeric(txtNusaPenidaWestTrip.Text) Then Exit Sub
        Dim nStr As Long
        nStr = CLng(txtNusaPenidaWestTrip.Text)
        txtNusaPenidaWestTrip.Text = Format(nStr, "##,##0")
        txtNusaPenidaWestTrip.SelectionStart = Len(txtNusaPenidaWestTrip.Text)
    End Sub
End Class
