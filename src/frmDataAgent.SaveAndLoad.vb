' Loads, edits and saves one agent's row in the sysoffice_agent table. On load, the form either
' resets to a new-agent state through Kosong or fills its fields from the row whose kode_agent
' matches KodeAgent. The save button then inserts or updates that row. The choice between insert
' and update depends on whether txtKodeAgent holds "OTOMATIS", which Kosong sets. The load and
' insert paths share ObjKoneksiMySQL9 and sSql with code outside this file, and each opens and
' closes the connection around its own command.
Imports DevExpress.XtraEditors
Imports MySql.Data.MySqlClient
Partial Public Class frmDataAgent
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Regroups the special-package amount as it is typed, so 1234567 becomes 1,234,567, with the
    ''' group separator following the current culture. Empty or non-numeric text is left unchanged,
    ''' so partial input is never converted.
    ''' </summary>
    Private Sub txtPaketSpesial_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtPaketSpesial.EditValueChanged
        If txtPaketSpesial.Text = "" Or Not IsNumeric(txtPaketSpesial.Text) Then Exit Sub

        Dim nilai As Long
        ' Converting to Long loses any fractional part, so a value reformatted here is always a
        ' whole amount.
        nilai = txtPaketSpesial.Text
        txtPaketSpesial.Text = Format(nilai, "##,##0")
        ' Setting Text moves the caret, so it is put back at the end to let the user keep typing
        ' after the regrouped digits.
        txtPaketSpesial.SelectionStart = Len(txtPaketSpesial.Text)
    End Sub

    Private Sub btnSimpanBooking_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSimpanBooking.Click
        ' "OTOMATIS" is the code Kosong puts in place for an agent not yet saved: the database
        ' gives the new row its kode_agent (auto-increment). Any other code takes the update path.
        If txtKodeAgent.Text = "OTOMATIS" Then
            ' Only the insert path asks for confirmation; the update path below writes at once.
            If XtraMessageBox.Show("Apakah semua data sudah lengkap dan diisi dengan benar ?", "Konfirmasi Simpan", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                ' The new row gets the columns the update below sets, from the same fields; the
                ' other columns keep their defaults.
                Dim Kolom() As String = Split("nama_agent,alamat,telp,email,tgl_kontrak,wna_ow_adult_include,wna_ow_child_include,wna_rt_adult_include,wna_rt_child_include,wna_ow_adult_exclude,wna_ow_child_exclude,wna_rt_adult_exclude,wna_rt_child_exclude,wni_ow_adult_include,wni_ow_child_include,wni_rt_adult_include,wni_rt_child_include,wni_ow_adult_exclude,wni_ow_child_exclude,wni_rt_adult_exclude,wni_rt_child_exclude,hotels,activities,paket1,paket2,paket3,paket4,paket5,paket_extra", ",")
                ' Nilai must list its values in the same order as Kolom, because the loop below
                ' pairs them by index. Each CDbl reads the grouped text the fields show, so
                ' "1,234" from txtPaketSpesial gives 1234.
                Dim Nilai() As Object = {txtNamaAgent.Text, txtAlamat.Text, txtPhone.Text, txtEmail.Text, dtTanggalKontrak.Text, CDbl(txtWNAOWAdultInclude.Text), CDbl(txtWNAOWChildInclude.Text), CDbl(txtWNARTAdultInclude.Text), CDbl(txtWNARTChildInclude.Text), CDbl(txtWNAOWAdultEx.Text), CDbl(txtWNAOWChildEx.Text), CDbl(txtWNARTAdultEx.Text), CDbl(txtWNARTChildEx.Text), CDbl(txtWNIOWAdultInclude.Text), CDbl(txtWNIOWChildInclude.Text), CDbl(txtWNIRTAdultInclude.Text), CDbl(txtWNIRTChildInclude.Text), CDbl(txtWNIOWAdultEx.Text), CDbl(txtWNIOWChildEx.Text), CDbl(txtWNIRTAdultEx.Text), CDbl(txtWNIRTChildEx.Text), CDbl(txtHotel.Text), CDbl(txtActivities.Text), CDbl(txtPaket1.Text), CDbl(txtPaket2.Text), CDbl(txtPaket3.Text), CDbl(txtPaket4.Text), CDbl(txtPaket5.Text), CDbl(txtPaketSpesial.Text)}
                ' Both lists are built from Kolom, for example "insert into sysoffice_agent
                ' (nama_agent,alamat,...) values (@nama_agent,@alamat,...)", so a column added to
                ' Kolom gets its placeholder automatically.
                sSql = "insert into sysoffice_agent (" & Join(Kolom, ",") & ") values (@" & Join(Kolom, ",@") & ")"
                Dim CmdAgent As New MySqlCommand(sSql, ObjKoneksiMySQL9)
                For i As Integer = 0 To Kolom.Length - 1 : CmdAgent.Parameters.AddWithValue("@" & Kolom(i), Nilai(i)) : Next
                ' Closing first leaves the shared connection in a known closed state, since Open
                ' fails on a connection that is already open. It is closed again after the insert.
                ObjKoneksiMySQL9.Close() : ObjKoneksiMySQL9.Open() : CmdAgent.ExecuteNonQuery() : ObjKoneksiMySQL9.Close()
            End If

        Else
            ' Builds the update as literal SQL. Text fields pass through MySqlHelper.EscapeString
            ' so quotes in names or addresses cannot end the string, and numbers go in as quoted
            ' CDbl results. The row is chosen by KodeAgent, the code the form was loaded with, not
            ' by txtKodeAgent. Columns not listed here, such as tanggal_berakhir, username,
            ' password and the is* flags, keep their stored values.
            sSql = "update sysoffice_agent set " & _
                        "    nama_agent = '" & MySqlHelper.EscapeString(txtNamaAgent.Text) & "', alamat = '" & MySqlHelper.EscapeString(txtAlamat.Text) & "', telp = '" & MySqlHelper.EscapeString(txtPhone.Text) & "', email = '" & MySqlHelper.EscapeString(txtEmail.Text) & "', tgl_kontrak='" & MySqlHelper.EscapeString(dtTanggalKontrak.Text) & "', " & _
                        "wna_ow_adult_include = '" & CDbl(txtWNAOWAdultInclude.Text) & "', wna_ow_child_include = '" & CDbl(txtWNAOWChildInclude.Text) & "', wna_rt_adult_include = '" & CDbl(txtWNARTAdultInclude.Text) & "', wna_rt_child_include = '" & CDbl(txtWNARTChildInclude.Text) & "', " & _
                        "wna_ow_adult_exclude = '" & CDbl(txtWNAOWAdultEx.Text) & "', wna_ow_child_exclude = '" & CDbl(txtWNAOWChildEx.Text) & "', wna_rt_adult_exclude = '" & CDbl(txtWNARTAdultEx.Text) & "', wna_rt_child_exclude = '" & CDbl(txtWNARTChildEx.Text) & "', " & _
                        "wni_ow_adult_include = '" & CDbl(txtWNIOWAdultInclude.Text) & "', wni_ow_child_include = '" & CDbl(txtWNIOWChildInclude.Text) & "', wni_rt_adult_include = '" & CDbl(txtWNIRTAdultInclude.Text) & "', wni_rt_child_include = '" & CDbl(txtWNIRTChildInclude.Text) & "', " & _
                        "wni_ow_adult_exclude = '" & CDbl(txtWNIOWAdultEx.Text) & "', " & _
                        "wni_ow_child_exclude = '" & CDbl(txtWNIOWChildEx.Text) & "', wni_rt_adult_exclude = '" & CDbl(txtWNIRTAdultEx.Text) & "', wni_rt_child_exclude = '" & CDbl(txtWNIRTChildEx.Text) & "', hotels = '" & CDbl(txtHotel.Text) & "', activities = '" & CDbl(txtActivities.Text) & "', paket1 = '" & CDbl(txtPaket1.Text) & "', paket2 = '" & CDbl(txtPaket2.Text) & "', paket3 = '" & CDbl(txtPaket3.Text) & "', " & _
                        "paket4 = '" & CDbl(txtPaket4.Text) & "', paket5 = '" & CDbl(txtPaket5.Text) & "', paket_extra = '" & CDbl(txtPaketSpesial.Text) & "' " & _
                 "where kode_agent ='" & MySqlHelper.EscapeString(KodeAgent & "") & "'"
            EksekusiQuery(sSql)

            Exit Sub

        End If

    End Sub

    ''' <summary>
    ''' Puts the form in the new-agent state. It marks the code as "OTOMATIS" so saving inserts, and
    ''' sets both date editors to yyyy-MM-dd with today's date. Other fields are not cleared here.
    ''' </summary>
    Public Sub Kosong()
        txtKodeAgent.Text = "OTOMATIS"

        ' Display, edit and mask formats all use yyyy-MM-dd. This means dtTanggalKontrak.Text,
        ' which the save handler stores as tgl_kontrak, is in the form MySQL accepts as a date
        ' literal.
        dtTanggalKontrak.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtTanggalKontrak.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtTanggalKontrak.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtTanggalKontrak.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtTanggalKontrak.Properties.Mask.EditMask = "yyyy-MM-dd"

        dtTanggalKontrak.Text = Format(Now, "yyyy-MM-dd")


        ' tanggal_berakhir is formatted here and filled on load, but neither save path writes it.
        dtTanggalBerakhir.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtTanggalBerakhir.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtTanggalBerakhir.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtTanggalBerakhir.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtTanggalBerakhir.Properties.Mask.EditMask = "yyyy-MM-dd"

        dtTanggalBerakhir.Text = Format(Now, "yyyy-MM-dd")

    End Sub

    Private Sub frmDataAgent_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' An empty KodeAgent means a new agent. Any other value is looked up and copied into the
        ' form, and the save handler later updates that same code.
        If KodeAgent = "" Then
            Call Kosong()
        Else
            Dim CmdSub As MySqlCommand
            Dim rs As MySqlDataReader
            Try
                ' kode_agent is passed as a parameter, and the vbTab is only whitespace inside the
                ' SQL.
                sSql = "select * from sysoffice_agent where  " & vbTab & "kode_agent=@kode_agent"
                CmdSub = New MySqlCommand(sSql, ObjKoneksiMySQL9)
                CmdSub.Parameters.AddWithValue("@kode_agent", KodeAgent)
                ObjKoneksiMySQL9.Open()
                rs = CmdSub.ExecuteReader
                ' Only the first matching row is read. If none matches, the fields keep whatever
                ' they held before.
                If rs.Read Then
                    ' Each assignment converts the column value to text. A NULL column cannot be
                    ' converted, so its error jumps to the Catch and every field after it stays
                    ' unfilled.
                    txtKodeAgent.Text = rs("kode_agent")
                    txtNamaAgent.Text = rs("nama_agent")
                    txtAlamat.Text = rs("alamat")
                    txtWNAOWAdultInclude.Text = rs("wna_ow_adult_include")
                    txtWNAOWChildInclude.Text = rs("wna_ow_child_include")
                    txtWNARTAdultInclude.Text = rs("wna_rt_adult_include")
                    txtWNARTChildInclude.Text = rs("wna_rt_child_include")

                    txtWNAOWAdultEx.Text = rs("wna_ow_adult_exclude")
                    txtWNAOWChildEx.Text = rs("wna_ow_child_exclude")
                    txtWNARTAdultEx.Text = rs("wna_rt_adult_exclude")
                    txtWNARTChildEx.Text = rs("wna_rt_child_exclude")

                    txtWNIOWAdultInclude.Text = rs("wni_ow_adult_include")
                    txtWNIOWChildInclude.Text = rs("wni_ow_child_include")
                    txtWNIRTAdultInclude.Text = rs("wni_rt_adult_include")
                    txtWNIRTChildInclude.Text = rs("wni_rt_child_include")

                    txtWNIOWAdultEx.Text = rs("wni_ow_adult_exclude")
                    txtWNIOWChildEx.Text = rs("wni_ow_child_exclude")
                    txtWNIRTAdultEx.Text = rs("wni_rt_adult_exclude")
                    txtWNIRTChildEx.Text = rs("wni_rt_child_exclude")

                    txtPhone.Text = rs("telp")
                    txtEmail.Text = rs("email")
                    dtTanggalKontrak.Text = rs("tgl_kontrak")
                    dtTanggalBerakhir.Text = rs("tanggal_berakhir")
                    txtHotel.Text = rs("hotels")
                    txtActivities.Text = rs("activities")
                    txtPaket1.Text = rs("paket1")
                    txtPaket2.Text = rs("paket2")
                    txtPaket3.Text = rs("paket3")
                    txtPaket4.Text = rs("paket4")
                    txtPaket5.Text = rs("paket5")
                    txtPaketSpesial.Text = rs("paket_extra")
                    txtUsername.Text = rs("username")
                    txtPassword.Text = rs("password")

                    ' The is* columns are compared with 1, so any other value, such as 0, leaves
                    ' the box unchecked.
                    If rs("isCash") = 1 Then
                        ckCash.Checked = True

                    Else
                        ckCash.Checked = False

                    End If
                    If rs("isCredit") = 1 Then
                        ckKredit.Checked = True

                    Else
                        ckKredit.Checked = False

                    End If

                    If rs("isAccount") = 1 Then
                        ckAccount.Checked = True

                    Else
                        ckAccount.Checked = False

                    End If
                    If rs("isSaldo") = 1 Then
                        ckSaldo.Checked = True

                    Else
                        ckSaldo.Checked = False

                    End If


                End If
                rs.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                ' Runs whether or not reading failed, so the shared connection is left closed for
                ' the save handler and other users of ObjKoneksiMySQL9.
                ObjKoneksiMySQL9.Close()
            End Try
        End If
    End Sub
End Class
