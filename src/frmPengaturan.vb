''' <summary>
''' Loads the saved settings into the form, writes check-in rule changes back, and runs two
''' maintenance actions on request. On load, registry values decide which server is shown and which
''' global server connection is used. The first row of sysoffice_settings then fills the ping fields
''' and the two check-in rule combos. On save, the combos are turned back into 1/0 flags that go
''' both to the shared globals and to the database. The two fields carry these flags from load to
''' save.
''' </summary>
Public Class frmPengaturan
    ''' <summary>
    ''' Hour-of-check-in rule flag: 1 when the combo reads "Sesuai Rule", otherwise 0.
    ''' </summary>
    Private NilaiUpdate As Integer = 0
    Private NilaiUpdateTanggal As Integer = 0

    Private Sub frmPengaturan_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        dtTanggalPendapatan.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtTanggalPendapatan.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtTanggalPendapatan.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtTanggalPendapatan.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtTanggalPendapatan.Properties.Mask.EditMask = "yyyy-MM-dd"
        dtTanggalPendapatan.Text = Format(Now, "yyyy-MM-dd")

        Dim GetServer As String
        Dim GetDownload As String
        Dim GetSync As String
        ' Server, AutoDownload and AutoSync are read as strings; a missing value gives Nothing.
        GetServer = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\TALVIVIA", "Server", Nothing)
        GetDownload = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\TALVIVIA", "AutoDownload", Nothing)
        GetSync = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\TALVIVIA", "AutoSync", Nothing)

        ' The displayed server depends only on whether the stored Server value equals one fixed
        ' string; anything else, including a missing value, shows "Local Server".
        If GetServer = "203.0.113.10" Then
            cmbServer.Text = "Online Server"
        Else
            cmbServer.Text = "Local Server"
        End If

        txtAutoDownload.Text = GetDownload
        txtAutoSync.Text = GetSync

        ' GlobalServerUse is set from the combo text chosen just above, before the settings query
        ' opens ObjKoneksiMySQL.
        If cmbServer.Text = "Online Server" Then
            GlobalServerUse = GlobalServerOnline
        Else
            GlobalServerUse = GlobalServerLocal
        End If

        Try
            Dim CmdSetting As New MySql.Data.MySqlClient.MySqlCommand("Select * from sysoffice_settings", ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            Dim DrSetting As MySql.Data.MySqlClient.MySqlDataReader = CmdSetting.ExecuteReader()
            ' Only the first row is read; an empty table shows the warning and leaves the combos
            ' blank.
            If DrSetting.Read() Then
                txtPingTime.Text = DrSetting.Item("ping_time")
                txtServer.Text = DrSetting.Item("server_ping")

                NilaiUpdate = DrSetting.Item("ruleJamCheckin")
                ValidasiJamCheckin = DrSetting.Item("ruleJamCheckin")
                NilaiUpdateTanggal = DrSetting.Item("ruleTanggalCheckin")
                ValidasiTanggalCheckin = DrSetting.Item("ruleTanggalCheckin")

                ' Only a stored 1 maps to "Sesuai Rule"; for example, 0 shows "Abaikan Jam
                ' Check-In".
                If NilaiUpdate = 1 Then
                    cmbJamCheckin.Text = "Sesuai Rule"
                Else
                    cmbJamCheckin.Text = "Abaikan Jam Check-In"
                End If
                If NilaiUpdateTanggal = 1 Then
                    cmbTanggalCheckin.Text = "Sesuai Rule"
                Else
                    cmbTanggalCheckin.Text = "Abaikan Tanggal Check-In"
                End If
            Else
                Peringatan("Terjadi kesalahan koneksi")
            End If

            DrSetting.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' The Finally block closes the connection on success, on an empty result and after an
            ' exception.
            ObjKoneksiMySQL.Close()
        End Try
    End Sub

    Private Sub btnCetakForm_Click(sender As System.Object, e As System.EventArgs) Handles btnCetakForm.Click
        ' Only the exact text "Sesuai Rule" gives 1; any other combo text saves 0.
        If cmbJamCheckin.Text = "Sesuai Rule" Then
            NilaiUpdate = 1
        Else
            NilaiUpdate = 0
        End If
        If cmbTanggalCheckin.Text = "Sesuai Rule" Then
            NilaiUpdateTanggal = 1
        Else
            NilaiUpdateTanggal = 0
        End If

        ' The shared globals change before the query runs, whatever its outcome.
        ValidasiJamCheckin = NilaiUpdate
        ValidasiTanggalCheckin = NilaiUpdateTanggal

        ' With no WHERE clause, every row of sysoffice_settings receives both flags.
        sSql = "update sysoffice_settings set ruleJamCheckin='" & NilaiUpdate & "', ruleTanggalCheckin='" & ValidasiTanggalCheckin & "'"
        EksekusiQuery(sSql)
        PesanProses("Update pengaturan sukses")
    End Sub

    Private Sub PictureEdit1_Click(sender As System.Object, e As System.EventArgs) Handles PictureEdit1.Click

        Dim Yakinkan As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show("Set Update tanggal ?", "Konfirmasi", _
                MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        ' Choosing No leaves tanggalupdate unchanged.
        If Yakinkan = Windows.Forms.DialogResult.Yes Then
            sSql = "update calvator_version set tanggalupdate=now()"
            EksekusiQuery(sSql)
        End If

    End Sub

    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        ' The date text is passed in the yyyy-MM-dd form set up on load.
        PushBoatkePendapatan(dtTanggalPendapatan.Text)
    End Sub
End Class
