' Lets the user edit and delete rows in two activity price tables, sysoffice_activity_only and
' sysoffice_activity_only_direct, each shown in its own grid. Each grid is loaded through the
' shared globals sSql, objDataSet, objDataAdapter and ObjKoneksiMySQL. Double-clicking a row
' copies its id into xKodeAcc or xKodeAccDirect and puts its name and price in the text boxes. The
' Update and Delete buttons build SQL keyed on that id, run it with EksekusiQuery, then call
' Kosong and reload the grid. A row must be double-clicked first; otherwise the id is empty and
' the statement matches only rows whose id_act is an empty string.
Imports MySql.Data.MySqlClient
Public Class frmNetActivityOnly

    ''' <summary>
    ''' Holds the id from column 0 of the row last double-clicked in the first grid, and is the key
    ''' used in the WHERE clause of its update and delete.
    ''' </summary>
    Dim xKodeAcc As String
    ''' <summary>
    ''' Same role as xKodeAcc, but for the direct grid and its table.
    ''' </summary>
    Dim xKodeAccDirect As String

    ''' <summary>
    ''' Clears the entry fields of both tabs together, so New on either tab also empties the other
    ''' tab, and forgets the rows picked by a double-click.
    ''' </summary>
    Sub Kosong()
        xKodeAcc = ""
        xKodeAccDirect = ""
        ' Assigning the Integer 0 converts it to the text "0", which also fires
        ' txtharga_EditValueChanged_1.
        txtharga.Text = 0
        txtNamaActivity.Text = ""
        txtHargaDirect.Text = 0
        txtNamaActivityDirect.Text = ""
    End Sub

    Private Sub frmNetActivityOnly_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Clearing runs before the grids load, so no id is selected until a row is double-clicked.
        Kosong()
        IsiGrid()
        IsiGridDirect()
    End Sub

    Public Sub IsiGrid()
        ' A fresh DataSet on each call means the grid binds only to the newly filled "Data" table.
        objDataSet = New DataSet
        ' The adapter opens a closed connection itself and closes it again after Fill, so closing
        ' first leaves the connection closed afterwards.
        ObjKoneksiMySQL.Close()
        ' Sorting by column 1 orders rows by the first column, which SetGrid treats as the ID.
        sSql = "select * from sysoffice_activity_only order by 1 asc"
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.Fill(objDataSet, "Data")
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        ' Columns exist only after the DataSource is bound, so SetGrid must run here. It addresses
        ' columns by position and expects id, name and price as the first three.
        SetGrid()
    End Sub

    Public Sub SetGrid()

        With GridView1
            '----------------------------------------------------------------------------------------------------------------------''
            ' Setting Kolom                                                                                                    ''
            '----------------------------------------------------------------------------------------------------------------------''
            .Columns(0).Caption = "ID Activity"
            .Columns(0).OptionsColumn.AllowEdit = False
            ' The auto-filter row matches any cell that contains the typed text, not just cells
            ' that start with it.
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(0).MaxWidth = 75

            .Columns(1).Caption = "Nama Activity"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(2).Caption = "Harga Net (Rp.)"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' With "#,##", a price of 1500000 displays as 1,500,000, and a price of 0 displays as
            ' blank because the format has no zero placeholder.
            .Columns(2).DisplayFormat.FormatString = "#,##"
            .Columns(2).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            ' Best-fit runs after the captions are set, so widths follow the new captions, with
            ' column 0 still capped at 75.
            .BestFitColumns()
            .OptionsView.ShowAutoFilterRow = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
        End With
    End Sub

    Private Sub btnNew_Click_1(sender As Object, e As EventArgs) Handles btnNew.Click
        Kosong()
        IsiGrid()
    End Sub

    Private Sub txtharga_EditValueChanged_1(sender As Object, e As EventArgs) Handles txtharga.EditValueChanged
        Dim Nilai As Long

        ' Empty or non-numeric text is left untouched, so partial input is not reformatted.
        If txtharga.Text = "" Or Not IsNumeric(txtharga.Text) Then
            Exit Sub
        End If

        ' The text converts implicitly to Long, so "1500000" becomes 1500000 and any fraction is
        ' rounded away. Format then yields "1,500,000".
        Nilai = txtharga.Text
        txtharga.Text = Format(Nilai, "##,##0")
        ' Rewriting Text would move the caret, so it is placed back at the end for further typing.
        txtharga.SelectionStart = Len(txtharga.Text)

    End Sub

    Private Sub GridData_DoubleClick(sender As Object, e As EventArgs) Handles GridData.DoubleClick
        ' Values are read from the focused row, and the Object results convert implicitly to
        ' String.
        xKodeAcc = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0))
        txtNamaActivity.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
        ' The raw price goes into the box, and EditValueChanged then reformats it with separators.
        txtharga.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
    End Sub

    Private Sub SimpleButton3_Click_1(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        If txtNamaActivity.Text = "" Then
            Peringatan("Nama Activity tidak boleh kosong")
            txtNamaActivity.Focus()
            Exit Sub
        End If
        ' OrElse stops at the first failing test, so CDbl only runs on numeric text. A price of
        ' zero is rejected.
        If txtharga.Text = "" OrElse Not IsNumeric(txtharga.Text) OrElse CDbl(txtharga.Text) = 0 Then
            Peringatan("Periksa kolom harga")
            Exit Sub
        Else
            ' The name and id pass through EscapeString, and appending "" turns a Nothing id into
            ' an empty string. The price is written as the Double converted back to text.
            sSql = "update sysoffice_activity_only set nama_act ='" & MySqlHelper.EscapeString(txtNamaActivity.Text & "") & "', harga='" & CDbl(txtharga.Text) & "' where id_act='" & MySqlHelper.EscapeString(xKodeAcc & "") & "'"

            EksekusiQuery(sSql)
            PesanProses("Update Net " & txtNamaActivity.Text & ", sukses")
            ' The update is followed by clearing both tabs and reloading this grid, so the old id
            ' cannot be reused.
            Kosong()
            IsiGrid()
        End If
    End Sub

    Private Sub SimpleButton1_Click_1(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' The delete runs only when KonfirmasiHapus returns True.
        If KonfirmasiHapus() = True Then
            sSql = "delete from sysoffice_activity_only where id_act ='" & MySqlHelper.EscapeString(xKodeAcc & "") & "'"
            EksekusiQuery(sSql)
            Kosong()
            IsiGrid()
        End If
    End Sub

#Region "Untuk Direct Passenger"

    Private Sub txtHargaDirect_EditValueChanged(sender As Object, e As EventArgs) Handles txtHargaDirect.EditValueChanged
        Dim Nilai As Long

        If txtHargaDirect.Text = "" Or Not IsNumeric(txtHargaDirect.Text) Then
            Exit Sub
        End If

        Nilai = txtHargaDirect.Text
        txtHargaDirect.Text = Format(Nilai, "##,##0")
        txtHargaDirect.SelectionStart = Len(txtHargaDirect.Text)
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        ' Kosong empties both tabs, but only the direct grid is reloaded here.
        Kosong()
        IsiGridDirect()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        If KonfirmasiHapus() = True Then
            ' Keyed on xKodeAccDirect, so a row from the direct grid must have been double-clicked
            ' first.
            sSql = "delete from sysoffice_activity_only_direct where id_act ='" & MySqlHelper.EscapeString(xKodeAccDirect & "") & "'"
            EksekusiQuery(sSql)
            Kosong()
            IsiGridDirect()
        End If
    End Sub

    Public Sub IsiGridDirect()
        ' Same loading steps as IsiGrid, but against the direct table and GridDataDirect.
        objDataSet = New DataSet
        ObjKoneksiMySQL.Close()
        sSql = "select * from sysoffice_activity_only_direct order by 1 asc"
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.Fill(objDataSet, "Data")
        GridDataDirect.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        SetGridDirect()
    End Sub

    Public Sub SetGridDirect()

        With GridView2
            '----------------------------------------------------------------------------------------------------------------------''
            ' Setting Kolom                                                                                                    ''
            '----------------------------------------------------------------------------------------------------------------------''
            .Columns(0).Caption = "ID Activity"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(0).MaxWidth = 75

            .Columns(1).Caption = "Nama Activity"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(2).Caption = "Harga Net (Rp.)"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(2).DisplayFormat.FormatString = "#,##"
            .Columns(2).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .BestFitColumns()
            .OptionsView.ShowAutoFilterRow = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
        End With
    End Sub


    Private Sub GridDataDirect_DoubleClick(sender As Object, e As EventArgs) Handles GridDataDirect.DoubleClick
        ' Fills the direct tab's fields from the focused row of GridView2, in the same way as the
        ' first grid's double-click.
        xKodeAccDirect = GridView2.GetRowCellValue(GridView2.FocusedRowHandle, GridView2.Columns(0))
        txtNamaActivityDirect.Text = GridView2.GetRowCellValue(GridView2.FocusedRowHandle, GridView2.Columns(1))
        txtHargaDirect.Text = GridView2.GetRowCellValue(GridView2.FocusedRowHandle, GridView2.Columns(2))
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        If txtNamaActivityDirect.Text = "" Then
            Peringatan("Nama Activity tidak boleh kosong")
            txtNamaActivityDirect.Focus()
            Exit Sub
        End If
        ' Same checks as the first tab's update, but the focus also returns to the price box on
        ' failure.
        If txtHargaDirect.Text = "" OrElse Not IsNumeric(txtHargaDirect.Text) OrElse CDbl(txtHargaDirect.Text) = 0 Then
            Peringatan("Periksa kolom harga")
            txtHargaDirect.Focus()
            Exit Sub
        Else
            ' Only harga is written for the direct table. The name box is only checked for
            ' emptiness and shown in the success message.
            sSql = "update sysoffice_activity_only_direct set  harga='" & CDbl(txtHargaDirect.Text) & "' where id_act='" & MySqlHelper.EscapeString(xKodeAccDirect & "") & "'"

            EksekusiQuery(sSql)
            PesanProses("Update Net " & txtNamaActivityDirect.Text & ", sukses")
            Kosong()
            ' Reloads only the direct grid, after Kosong has cleared both tabs' fields.
            IsiGridDirect()
        End If
    End Sub


#End Region


End Class
