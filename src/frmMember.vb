' Member-maintenance form that keeps one MySQL table of members and a small card table in a second
' database. Loading the form, saving and refreshing all call IsiGrid, which reloads every member
' row into the grid and re-applies the column layout by position, so the grid and the edit fields
' depend on the table's column order. Double-clicking a row copies it into the edit fields. Save
' then inserts or updates that member, depending on whether the current code already exists. The
' barcode and card buttons render the member code to a JPEG on drive E, and the card button also
' stages one row for frmCetakMember.
Imports MySql.Data.MySqlClient
Imports MySql.Data
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports System.Drawing.Drawing2D
Imports System.Data.DataSet
Imports System.Data

Public Class frmMember


    ''' <summary>
    ''' Shows the agent popup modally with a fixed title. Save also calls this handler directly when
    ''' the agent field is empty.
    ''' </summary>
    Private Sub cmbAgent_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAgent.Click
        frmPopupAgent.Text = "Member | Data Agent"
        frmPopupAgent.ShowDialog()
    End Sub

    Private Sub txtDiskonMember_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDiskonMember.EditValueChanged
        ' An empty or non-numeric entry is left untouched, so the user can clear the field or type
        ' freely without conversion errors.
        If txtDiskonMember.Text = "" Or Not IsNumeric(txtDiskonMember.Text) Then
        Else
            Dim total As Long
            ' The implicit string-to-Long conversion follows the current culture and accepts
            ' grouped input. With comma grouping, "1,500" becomes 1500, so text this handler has
            ' already formatted converts cleanly.
            total = txtDiskonMember.Text
            ' Re-applies digit grouping as the user types: 12345 becomes "12,345". Assigning the
            ' same formatted text again leaves it unchanged, so the reformatting settles after one
            ' pass.
            txtDiskonMember.Text = Format(total, "##,##0")
            ' Setting Text moves the caret, so it is put back at the end to let typing continue
            ' after the last digit.
            txtDiskonMember.SelectionStart = Len(txtDiskonMember.Text)
        End If
    End Sub


    Private Sub frmMember_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads the grid before the other fields are set up, so existing members are visible right
        ' away.
        IsiGrid()
        IsiCheckedCombobox(cmbTimeNew, "select trip from sysoffice_member_trip")
        ' Both date editors get the same yyyy-MM-dd display, edit and mask formats. Their Text is
        ' what the save SQL embeds, so it must stay in this form.
        dtExpire.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtExpire.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtExpire.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtExpire.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtExpire.Properties.Mask.EditMask = "yyyy-MM-dd"
        dtExpire.Text = Format(Now(), "yyyy-MM-dd")

        dtTanggalLahir.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtTanggalLahir.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtTanggalLahir.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtTanggalLahir.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtTanggalLahir.Properties.Mask.EditMask = "yyyy-MM-dd"
        dtTanggalLahir.Text = Format(Now(), "yyyy-MM-dd")

        ' The form opens on a freshly generated code, so Save on an untouched form takes the
        ' insert path.
        txtKodeMember.Text = GenerateKodeMember()

    End Sub

    ''' <summary>
    ''' Escapes text for use inside a quoted MySQL literal and turns Nothing into an empty string.
    ''' It is used for every value sent through EksekusiQuery.
    ''' </summary>
    Private Function AmanMySql(ByVal nilai As String) As String
        If nilai Is Nothing Then Return ""
        Return MySqlHelper.EscapeString(nilai)
    End Function

    ''' <summary>
    ''' Quotes text for the second database by doubling single quotes, so "it's" becomes "it''s".
    ''' Nothing becomes an empty string. It is used only for the EksekusiQuerySQL insert in the card
    ''' handler.
    ''' </summary>
    Private Function AmanSql(ByVal nilai As String) As String
        If nilai Is Nothing Then Return ""
        Return Replace(nilai, "'", "''")
    End Function

    Private Sub btnSimpan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSimpan.Click
        ' The checks run in order and stop at the first failure. A missing agent also reopens the
        ' agent popup before the method exits.
        If cmbAgent.Text = "" Then
            Peringatan("Silahkan isi Agent")
            cmbAgent_Click(sender, e)
            Exit Sub
        ElseIf txtNamaMember.Text = "" Then
            Peringatan("Nama Member masih kosong")
            Exit Sub
        ElseIf dtTanggalLahir.Text = "" Or dtTanggalLahir.Text = "0000-00-00" Then
            Peringatan("Tanggal Lahir Harus isi")
            Exit Sub
        ElseIf txtKTPKitas.Text = "" Then
            Peringatan("Nomer KTP / Kitas masih kosong")
            Exit Sub
        End If
        ' A code that isAdaMember does not report as existing is inserted. Any other code updates
        ' the row whose nomer_member matches.
        If isAdaMember(txtKodeMember.Text) = False Then
            ' The positional VALUES list must match the table's column order, which is also what
            ' SetGrid and the double-click handler assume. Status validasi starts as 'Belum', and
            ' the hidden thirteenth column starts at '0'. An empty discount becomes 0; otherwise
            ' the grouped text is converted with CDbl, so "1,500" gives 1500.
            sSql = "insert into sysoffice_member values ('" & AmanMySql(txtKodeMember.Text) & "','" & AmanMySql(cmbAgent.Text) & "','" & AmanMySql(txtNamaMember.Text) & "','" & AmanMySql(txtCompany.Text) & "','" & AmanMySql(cmbNationality.Text) & "','" & AmanMySql(txtPhoneWA.Text) & "','" & AmanMySql(cmbStatus.Text) & "','" & AmanMySql(txtKTPKitas.Text) & "','" & AmanMySql(cmbJenisKelamin.Text) & "','" & AmanMySql(dtExpire.Text) & "','" & CDbl(IIf(txtDiskonMember.Text = "", 0, txtDiskonMember.Text)) & "','Belum','0','" & AmanMySql(txtJumlahFreeCheckin.Text) & "','" & AmanMySql(dtTanggalLahir.Text) & "')"
            EksekusiQuery(sSql)
        Else
            ' Every edit resets status_validasi to 'Belum', including for a member marked 'Tidak
            ' Aktif'. The hidden thirteenth column is not listed, so its stored value is kept.
            sSql = "update sysoffice_member set agent='" & AmanMySql(cmbAgent.Text) & "', nama_member='" & AmanMySql(txtNamaMember.Text) & "', company='" & AmanMySql(txtCompany.Text) & "', nationality='" & AmanMySql(cmbNationality.Text) & "', phone='" & AmanMySql(txtPhoneWA.Text) & "', tanggal_lahir='" & AmanMySql(dtTanggalLahir.Text) & "', status_='" & AmanMySql(cmbStatus.Text) & "', kitas_ktp='" & AmanMySql(txtKTPKitas.Text) & "', jenis_kelamin='" & AmanMySql(cmbJenisKelamin.Text) & "', tgl_expire='" & AmanMySql(dtExpire.Text) & "', diskon='" & CDbl(IIf(txtDiskonMember.Text = "", 0, txtDiskonMember.Text)) & "', status_validasi='Belum', mininum_checkin_free = '" & AmanMySql(txtJumlahFreeCheckin.Text) & "' where nomer_member='" & AmanMySql(txtKodeMember.Text) & "'"
            EksekusiQuery(sSql)
        End If

        PesanProses("Proses Sukses.")
        ' Reloads the grid and issues a new code after each save, so the next Save inserts a new
        ' member instead of overwriting this one.
        IsiGrid()
        txtKodeMember.Text = GenerateKodeMember()

    End Sub

    ''' <summary>
    ''' Replaces the shared objDataSet and objDataAdapter with a fresh load of every member row. The
    ''' first table of the dataset becomes the grid source, and column captions are then applied by
    ''' position.
    ''' </summary>
    Public Sub IsiGrid()
        objDataSet = New DataSet
        ' Closes the shared connection first so the adapter works from a closed connection. Fill
        ' then opens it and closes it again on its own.
        ObjKoneksiMySQL.Close()
        sSql = "select * from sysoffice_member"
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.Fill(objDataSet, "Data")
        GridData.DataSource = (objDataSet.Tables(0))
        ObjKoneksiMySQL.Close()
        SetGrid()
    End Sub
    ''' <summary>
    ''' Columns are addressed by index, so the query behind the grid must return at least 15 columns
    ''' in the order the insert writes them. Every column is made read-only, and its auto-filter
    ''' matches on "contains".
    ''' </summary>
    Public Sub SetGrid()
        With GridView1
            'Kolom0
            .Columns.Item(0).Caption = "Kode Member"
            .Columns.Item(0).OptionsColumn.AllowEdit = False
            .Columns.Item(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns.Item(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns.Item(0).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns.Item(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False


            'Kolom1
            .Columns.Item(1).Caption = "Agent"
            .Columns.Item(1).OptionsColumn.AllowEdit = False
            .Columns.Item(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns.Item(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns.Item(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            'Kolom2
            .Columns.Item(2).Caption = "Nama Member"
            .Columns.Item(2).OptionsColumn.AllowEdit = False
            .Columns.Item(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns.Item(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns.Item(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            'Kolom3
            .Columns.Item(3).Caption = "Company"
            .Columns.Item(3).OptionsColumn.AllowEdit = False
            .Columns.Item(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns.Item(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns.Item(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True


            'Kolom4
            .Columns.Item(4).Caption = "Nationality"
            .Columns.Item(4).OptionsColumn.AllowEdit = False
            .Columns.Item(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns.Item(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns.Item(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            'Kolom5
            .Columns.Item(5).Caption = "Phone / WA"
            .Columns.Item(5).OptionsColumn.AllowEdit = False
            .Columns.Item(5).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns.Item(5).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns.Item(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            'Kolom6
            .Columns.Item(6).Caption = "Status"
            .Columns.Item(6).OptionsColumn.AllowEdit = False
            .Columns.Item(6).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns.Item(6).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns.Item(6).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            'Kolom7
            .Columns.Item(7).Caption = "No Kitas / KTP"
            .Columns.Item(7).OptionsColumn.AllowEdit = False
            .Columns.Item(7).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns.Item(7).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns.Item(7).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            'Kolom8
            .Columns.Item(8).Caption = "Jenis Kelamin"
            .Columns.Item(8).OptionsColumn.AllowEdit = False
            .Columns.Item(8).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns.Item(8).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns.Item(8).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            'Kolom9
            .Columns.Item(9).Caption = "Tgl. Expire"
            .Columns.Item(9).OptionsColumn.AllowEdit = False
            .Columns.Item(9).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns.Item(9).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns.Item(9).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            'Kolom10
            .Columns.Item(10).Caption = "Diskon (%)"
            .Columns.Item(10).OptionsColumn.AllowEdit = False
            .Columns.Item(10).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns.Item(10).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            ' With this custom pattern, 1500 displays as "1,500", and 0 displays as empty text
            ' because "#" drops insignificant zeros.
            .Columns.Item(10).DisplayFormat.FormatString = "#,##"
            .Columns.Item(10).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns.Item(10).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            'Kolom11
            .Columns.Item(11).Caption = "Status Validasi"
            .Columns.Item(11).OptionsColumn.AllowEdit = False
            .Columns.Item(11).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns.Item(11).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns.Item(11).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            'Kolom12
            .Columns.Item(12).Visible = False

            'Kolom13
            .Columns.Item(13).Caption = "Jumlah Checkin Free"
            .Columns.Item(13).OptionsColumn.AllowEdit = False
            .Columns.Item(13).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns.Item(13).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns.Item(13).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            'Kolom14
            .Columns.Item(14).Caption = "Tanggal Lahir"
            .Columns.Item(14).OptionsColumn.AllowEdit = False
            .Columns.Item(14).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns.Item(14).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns.Item(14).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .OptionsView.ShowAutoFilterRow = True
            ' Cell merging is switched off for the whole view, so the per-column AllowMerge
            ' settings above only take effect if this is set to True.
            .OptionsView.AllowCellMerge = False
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
            .OptionsView.ColumnAutoWidth = True
        End With
    End Sub

    ''' <summary>
    ''' Colours each row by its status validasi (column 11): pale yellow for 'Belum' and light red
    ''' for 'Tidak Aktif'. Other values keep the default appearance.
    ''' </summary>
    Private Sub GridView1_RowStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles GridView1.RowStyle
        ' Any error here is ignored, so a row whose cell text cannot be read is simply drawn
        ' without custom colours.
        On Error Resume Next
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        Dim dat As String
        ' Compares display text, not the raw value, so a change to column 11's display format
        ' would also change which rows get coloured.
        dat = view.GetRowCellDisplayText(e.RowHandle, view.Columns(11))
        If dat = "Belum" Then
            e.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
            e.Appearance.BackColor2 = Color.FromArgb(230, 229, 229)
        ElseIf dat = "Tidak Aktif" Then
            e.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(163, Byte), Integer))
            e.Appearance.BackColor2 = Color.FromArgb(230, 229, 229)
        End If

    End Sub

    ''' <summary>
    ''' Copies the focused row into the editors by column index, making the loaded code the target
    ''' of the next Save's update. Status validasi is not loaded, because Save always writes
    ''' 'Belum'.
    ''' </summary>
    Private Sub GridData_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridData.DoubleClick
        txtKodeMember.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0))
        cmbAgent.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1))
        txtNamaMember.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2))
        txtCompany.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(3))
        cmbNationality.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(4))
        txtPhoneWA.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(5))
        cmbStatus.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(6))
        txtKTPKitas.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(7))
        cmbJenisKelamin.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(8))
        ' Both date cells are formatted to yyyy-MM-dd so they match the editors' masks and the
        ' literals that Save builds.
        dtExpire.Text = Format(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(9)), "yyyy-MM-dd")
        txtDiskonMember.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(10))
        txtJumlahCheckin.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(12))
        txtJumlahFreeCheckin.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(13))
        dtTanggalLahir.Text = Format(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(14)), "yyyy-MM-dd")

    End Sub

    ''' <summary>
    ''' Prepares the form for a new member with a fresh code, today's expiry date and a zero
    ''' discount. Phone, gender, birth date and both check-in fields keep whatever they held.
    ''' </summary>
    Sub Kosong()
        txtKodeMember.Text = GenerateKodeMember()
        cmbAgent.Text = ""
        txtNamaMember.Text = ""
        txtCompany.Text = ""
        cmbNationality.Text = ""
        cmbStatus.Text = ""
        txtKTPKitas.Text = ""
        dtExpire.Text = Format(Now(), "yyyy-MM-dd")
        txtDiskonMember.Text = 0
    End Sub

    ''' <summary>
    ''' Clears the editors first, then reloads the grid, so the form ends on a new code with current
    ''' data.
    ''' </summary>
    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        Kosong()
        IsiGrid()
    End Sub

    ''' <summary>
    ''' Members are not removed from the table. After confirmation, the row is marked 'Tidak Aktif',
    ''' which RowStyle then colours light red.
    ''' </summary>
    Private Sub btnHapus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHapus.Click
        If DevExpress.XtraEditors.XtraMessageBox.Show("Set Member ini menjadi tidak aktif?", "Konfirmasi", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            ' The key comes from the code box, so the member affected is whichever code is loaded
            ' at that moment.
            sSql = "update sysoffice_member set status_validasi='Tidak Aktif' where  nomer_member ='" & AmanMySql(txtKodeMember.Text) & "'"
            EksekusiQuery(sSql)
            Kosong()
            IsiGrid()
        End If

    End Sub

    ''' <summary>
    ''' Draws the barcode text box as it currently appears onto a bitmap of the same size and saves
    ''' it as E:\BC&lt;code&gt;.jpeg.
    ''' </summary>
    Private Sub btnDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDownload.Click
        ' The code is wrapped in asterisks before drawing. The same text is set again in the card
        ' handler.
        txtBarcode.Text = "*" + txtKodeMember.Text + "*"
        Dim bitmap As New Bitmap(txtBarcode.Width, txtBarcode.Height)
        txtBarcode.DrawToBitmap(bitmap, New Rectangle(0, 0, txtBarcode.Width, txtBarcode.Height))
        Dim delFile As String()
        Dim ctr As Integer
        ' Any earlier file with exactly this name is found and deleted before saving. For code
        ' M01, the result is E:\BC M01.jpeg without a space: E:\BCM01.jpeg.
        delFile = System.IO.Directory.GetFiles("E:\", "BC" + txtKodeMember.Text + ".jpeg")
        If delFile.Length > 0 Then
            For ctr = 0 To delFile.Length - 1
                System.IO.File.Delete(delFile(ctr))
            Next ctr
        End If
        bitmap.Save("E:\BC" + txtKodeMember.Text + ".jpeg")
        bitmap.Dispose()
        PesanProses("Download sukses, Path file : E:\BC" + txtKodeMember.Text + ".jpeg")
    End Sub

    ''' <summary>
    ''' Rebuilds the nationality list whenever the status changes. WNI statuses get three fixed
    ''' entries, Guide, FOC and Infant get every country, and all other statuses get every country
    ''' except those three entries and a blank one.
    ''' </summary>
    Private Sub cmbStatus_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStatus.SelectedIndexChanged
        If cmbStatus.Text = "WNI Adult" Or cmbStatus.Text = "WNI Child" Then
            cmbNationality.Properties.Items.Clear()
            cmbNationality.Properties.Items.Add("Bali")
            cmbNationality.Properties.Items.Add("Lembongan")
            cmbNationality.Properties.Items.Add("Indonesia")

        ElseIf cmbStatus.Text = "Guide" Or cmbStatus.Text = "FOC" Or cmbStatus.Text = "Infant" Then
            cmbNationality.Properties.Items.Clear()
            ' Unlike the last branch, this query does not exclude Bali, Lembongan, Indonesia or
            ' the blank country.
            IsiCombobox(cmbNationality, "select country from sysoffice_country  order by kode_country asc")
        Else
            cmbNationality.Properties.Items.Clear()
            IsiCombobox(cmbNationality, "select country from sysoffice_country where country not in ('Lembongan','Bali','Indonesia',' ') order by kode_country asc")
        End If
    End Sub

    ''' <summary>
    ''' Writes the same barcode image as the download button, then stages this member's details for
    ''' frmCetakMember.
    ''' </summary>
    Private Sub btnCetakKartu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCetakKartu.Click
        txtBarcode.Text = "*" + txtKodeMember.Text + "*"
        Dim bitmap As New Bitmap(txtBarcode.Width, txtBarcode.Height)
        txtBarcode.DrawToBitmap(bitmap, New Rectangle(0, 0, txtBarcode.Width, txtBarcode.Height))
        Dim delFile As String()
        Dim ctr As Integer
        delFile = System.IO.Directory.GetFiles("E:\", "BC" + txtKodeMember.Text + ".jpeg")
        If delFile.Length > 0 Then
            For ctr = 0 To delFile.Length - 1
                System.IO.File.Delete(delFile(ctr))
            Next ctr
        End If
        bitmap.Save("E:\BC" + txtKodeMember.Text + ".jpeg")
        bitmap.Dispose()

        ' Empties the member table first, so after the insert it holds only the member on screen
        ' when the card form opens.
        EksekusiQuerySQL("delete from member")
        ' The nine values are positional. The last two are file URIs built from the code: a photo
        ' expected at E:\member\<code>.jpg and the barcode image just saved at E:\BC<code>.jpeg.
        sSql = "insert into member values ('" & AmanSql(txtNamaMember.Text) & "','" & AmanSql(cmbJenisKelamin.Text) & "','" & AmanSql(txtCompany.Text) & "','" & AmanSql(cmbNationality.Text) & "','" & AmanSql(txtKTPKitas.Text) & "','" & AmanSql(dtExpire.Text) & "','" & AmanSql(txtKodeMember.Text) & "','file:////E:\member\" & AmanSql(txtKodeMember.Text) & ".jpg" & "','file:////E:\BC" & AmanSql(txtKodeMember.Text) & ".jpeg" & "')"
        EksekusiQuerySQL(sSql)

        ' The card form opens modally only after the image file and the staged row are both in
        ' place.
        frmCetakMember.ShowDialog()
    End Sub

End Class
