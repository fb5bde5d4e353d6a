' Lists members whose validation status is 'Sudah' and whose expiry date has not passed, in a
' DevExpress grid, and hands the picked member code to another form. On load, IsiGrid runs the
' query, binds the result and then calls SetGrid, which styles the grid's columns by position. It
' works through the shared objDataSet, objDataAdapter, sSql and ObjKoneksiMySQL objects. A
' double-click writes the focused row's first column into the member-code box of the form chosen
' by this form's caption, triggers that form's add routine, and disposes this picker.
Imports MySql.Data.MySqlClient

Public Class frmCariMember
    Sub IsiGrid()
        objDataSet = New DataSet
        ' The connection is closed before the fill because the data adapter opens a closed
        ' connection itself and leaves it closed again afterwards.
        ObjKoneksiMySQL.Close()
        ' Today's date is formatted as yyyy-MM-dd so that it compares against tgl_expire in the
        ' same order as a date, and the >= keeps a member expiring today in the list.
        sSql = "select * from sysoffice_member where status_validasi='Sudah' and tgl_expire >= '" & Format(Now, "yyyy-MM-dd") & "'"
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.Fill(objDataSet, "Data")
        ' Tables(0) is the "Data" table just filled. Binding it makes the grid create one column
        ' per field of the select *, in table order, so SetGrid's indexes depend on the table's
        ' column order.
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        ' Must run after binding because the grid columns only exist then. It addresses columns 0
        ' to 13, so the result needs at least fourteen fields.
        SetGrid()
    End Sub

    Sub SetGrid()
        With GridView1
            .Columns(0).Caption = "Kode Member"
            .Columns(0).OptionsColumn.AllowEdit = False
            ' With the auto filter row shown, typing in it keeps rows whose value contains the
            ' text anywhere, not only at the start.
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(1).Caption = "Agent"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' The MinWidth values matter because automatic column width is switched off at the end
            ' of SetGrid, so columns keep their own widths.
            .Columns(1).MinWidth = 100

            .Columns(2).Caption = "Nama Member"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(2).MinWidth = 120

            .Columns(3).Caption = "Company"
            .Columns(3).OptionsColumn.AllowEdit = False
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(3).MinWidth = 120

            .Columns(4).Caption = "Nationality"
            .Columns(4).OptionsColumn.AllowEdit = False
            .Columns(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            ' Column 5 is hidden without any caption or options, so it stays in the data but is
            ' never shown.
            .Columns(5).Visible = False

            .Columns(6).Caption = "Status"
            .Columns(6).OptionsColumn.AllowEdit = False
            .Columns(6).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(6).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(7).Caption = "No Kitas / KTP"
            .Columns(7).OptionsColumn.AllowEdit = False
            .Columns(7).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(7).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(7).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .Columns(8).Caption = "Jenis Kelamin"
            .Columns(8).OptionsColumn.AllowEdit = False
            .Columns(8).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(8).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(8).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' Columns 8 to 13 get captions and options but are then hidden, so they stay available
            ' for filtering logic or for being shown later without further setup.
            .Columns(8).Visible = False

            .Columns(9).Caption = "Tgl. Expire"
            .Columns(9).OptionsColumn.AllowEdit = False
            .Columns(9).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(9).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(9).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(9).Visible = False

            .Columns(10).Caption = "Harga Oneway"
            .Columns(10).OptionsColumn.AllowEdit = False
            .Columns(10).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(10).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            ' The custom "#,##" pattern groups thousands, so 1500000 shows as 1,500,000. A zero
            ' price shows as an empty cell because "#" prints no digit for zero.
            .Columns(10).DisplayFormat.FormatString = "#,##"
            .Columns(10).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(10).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(10).Visible = False

            .Columns(11).Caption = "Harga Return"
            .Columns(11).OptionsColumn.AllowEdit = False
            .Columns(11).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(11).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(11).DisplayFormat.FormatString = "#,##"
            .Columns(11).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns(11).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns(11).Visible = False

            .Columns(12).Caption = "Status Validasi"
            .Columns(12).OptionsColumn.AllowEdit = False
            .Columns(12).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(12).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(12).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns(13).Visible = False

            .Columns(12).Visible = False

            .OptionsView.ShowAutoFilterRow = True
            ' With cell merging off for the whole view, the per-column AllowMerge values set above
            ' do not merge any cells.
            .OptionsView.AllowCellMerge = False
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
            ' With automatic width off, columns are not squeezed to fit the view, and a horizontal
            ' scrollbar appears when they are wider.
            .OptionsView.ColumnAutoWidth = False
        End With
    End Sub

    Private Sub frmCariMember_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        IsiGrid()
    End Sub

    Private Sub GridData_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridData.DoubleClick
        ' The caller picks the target screen by setting this form's Text to exactly "Member New
        ' Journey", or "Edit Member Checkin" for frmEditMember. Any other caption sends the code to
        ' frmCheckinMember.
        If Me.Text = "Member New Journey" Then
            ' Column 0 holds the member code of the focused row. The value is converted implicitly
            ' to the text box's string.
            frmCheckinMemberNewJourney.txtKodeMember.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0))
            ' The add handler is called directly, as if its button had been clicked, so the target
            ' form loads the member from the code just written. The order of these two lines
            ' matters.
            frmCheckinMemberNewJourney.btnAdd_Click(sender, e)
        ElseIf Me.Text = "Edit Member Checkin" Then
            frmEditMember.txtKodeMember.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0))
            frmEditMember.btnAdd_Click(sender, e)
        Else
            frmCheckinMember.txtKodeMember.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0))
            frmCheckinMember.btnAdd_Click(sender, e)
        End If

        ' Disposes this picker after whichever branch ran, so each pick needs a fresh instance of
        ' the form.
        Me.Dispose()
    End Sub
End Class
