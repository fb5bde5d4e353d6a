' Handles the main ribbon window's login, logout and menu navigation. A login is either typed in
' or replayed from credentials kept in the current user's registry, and is checked with CekLogin.
' On success the handler shows nav-bar groups by StatusUserLogin, puts the user's name in the
' status bar, enables the nav bar and logout button, and derives a suggested check-in time from
' the clock and LokasiKantor. A typed login writes the user code and a DPAPI-protected password
' through LindungiPassword, and the replay path reads them back through BukaPassword, so the two
' must stay paired; logout blanks both values. LoadPengaturan fills shared settings from the first
' row of the office settings table, and the remaining handlers open other forms as MDI children of
' this window or as modal dialogs.
Imports ExtentedBasicFunction.Koneksi
Imports ExtentedBasicFunction.Logistik
Imports System.Net.NetworkInformation
Imports ExtentedBasicFunction.Konversi
Imports ExtentedBasicFunction.Sistem
Imports System.Threading.Thread
Imports ExtentedBasicFunction

Partial Public Class frmUtama
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Nav bar holding all the role groups; only a successful login enables it, and a failed login
    ''' or a logout disables it, so none of its links respond in between.
    ''' </summary>
    Private WithEvents navBarControl As DevExpress.XtraNavBar.NavBarControl
    ''' <summary>
    ''' Group that the login handlers show for the Reservasi and Owner roles and hide for Akunting,
    ''' Sales and Collector.
    ''' </summary>
    Private WithEvents navReservasi As DevExpress.XtraNavBar.NavBarGroup

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Refreshed on every tick; the date is dd-MM-yyyy and the time uses the hh pattern, a
        ' 12-hour hour with no AM/PM marker.
        lblJam.Caption = "Tanggal : " & Now.ToString("dd-MM-yyyy") & " - Jam : " & Now.ToString("hh:mm:ss")
    End Sub

    Private Sub iExit_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles iExit.ItemClick
        Application.Exit()
    End Sub

    Private Sub btnLogin_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLogin.ItemClick
        ' The empty checks come first, so CekLogin is only reached with both fields filled. With
        ' an Object EditValue, a Nothing value also compares equal to "" under VB's comparison
        ' rules, so an untouched box triggers the same warning.
        If txtUsername.EditValue = "" Then
            Peringatan("Kode Server masih kosong")
        ElseIf txtPassword.EditValue = "" Then
            Peringatan("Password masih kosong")
        ElseIf CekLogin(txtUsername.EditValue, txtPassword.EditValue) = True Then

            ' Every listed role sets all five groups, so switching roles fully replaces the
            ' previous visibility. A StatusUserLogin value other than these five leaves every
            ' group as it was. Akunting also gets the Kolektor group, and Owner gets all five.
            If StatusUserLogin = "Reservasi" Then
                navReservasi.Visible = True
                navAccounting.Visible = False
                NavSales.Visible = False
                navOwner.Visible = False
                NavKolektor.Visible = False

            ElseIf StatusUserLogin = "Akunting" Then
                navReservasi.Visible = False
                navAccounting.Visible = True
                NavSales.Visible = False
                navOwner.Visible = False
                NavKolektor.Visible = True

            ElseIf StatusUserLogin = "Owner" Then
                navAccounting.Visible = True
                navReservasi.Visible = True
                NavSales.Visible = True
                navOwner.Visible = True
                NavKolektor.Visible = True

            ElseIf StatusUserLogin = "Sales" Then
                navAccounting.Visible = False
                navReservasi.Visible = False
                NavSales.Visible = True
                navOwner.Visible = False
                NavKolektor.Visible = False

            ElseIf StatusUserLogin = "Collector" Then
                navReservasi.Visible = False
                navAccounting.Visible = False
                NavSales.Visible = False
                navOwner.Visible = False
                NavKolektor.Visible = True

            End If

            ' The user code is stored as plain text and the password only after LindungiPassword.
            ' These two values let BarButtonItem3 log in again without typing, and the protected
            ' password can only be read back under the same Windows user.
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\TALVIVIA", "User", txtUsername.EditValue)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\TALVIVIA", "Password", LindungiPassword(CStr(txtPassword.EditValue)))

            ' The name from GetNama goes to both the status-bar caption and the welcome message;
            ' it is looked up again for NamaygLogin below.
            lblUserLogin.Caption = "User Login : " & GetNama(txtUsername.EditValue)
            PesanProses("Login sukses," & vbCrLf & "selamat datang " & GetNama(txtUsername.EditValue))

            navBarControl.Enabled = True
            btnLogout.Enabled = True
            btnLogin.Enabled = False
            ' Records the logged-in code and display name in shared variables declared outside
            ' this file.
            xKodeLogin = txtUsername.EditValue
            NamaygLogin = GetNama(txtUsername.EditValue)

            ' HH gives a zero-padded 24-hour time, so the comparisons below work as plain string
            ' comparisons, character by character. For Sanur, 10:45 <= "11:00" gives 09:30, 14:10
            ' gives 13:30 and 16:20 falls to 17:00.
            DefaultJam = TimeOfDay.ToString("HH:mm")
            Dim JamCheckin As String = ""

            ' Only these two office names get a slot; any other LokasiKantor leaves JamCheckin
            ' empty, and the caption is cleared.
            If LokasiKantor = "Office Sanur" Then
                If DefaultJam <= "11:00" Then
                    JamCheckin = "09:30"
                ElseIf DefaultJam <= "15:00" Then
                    JamCheckin = "13:30"
                Else
                    JamCheckin = "17:00"
                End If
            ElseIf LokasiKantor = "Office Lembongan" Then
                ' Bounds are inclusive: at Lembongan 09:30 still gives 08:30, while 09:31 moves to
                ' 12:30 and 13:31 to 16:00.
                If DefaultJam <= "09:30" Then
                    JamCheckin = "08:30"
                ElseIf DefaultJam <= "13:30" Then
                    JamCheckin = "12:30"
                Else
                    JamCheckin = "16:00"
                End If
            End If
            lblJamCheckin.Caption = JamCheckin
        Else
            ' A failed check disables the nav bar and logout button but leaves group visibility as
            ' it was; they are unusable only because the whole nav bar is disabled.
            Peringatan("Login GAGAL, kode server atau password salah")
            txtPassword.EditValue = ""
            txtUsername.EditValue = ""

            navBarControl.Enabled = False
            btnLogout.Enabled = False
            btnLogin.Enabled = True

        End If
        ' Runs after every branch, including the empty-field warnings, so both boxes are always
        ' blank after a click.
        txtPassword.EditValue = ""
        txtUsername.EditValue = ""
    End Sub

    ''' <summary>
    ''' Disables the nav bar and hides three of the role groups; the next successful login sets all
    ''' five groups again.
    ''' </summary>
    Private Sub btnLogout_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnLogout.ItemClick
        navBarControl.Enabled = False
        btnLogout.Enabled = False
        btnLogin.Enabled = True

        navAccounting.Visible = False
        navReservasi.Visible = False
        NavSales.Visible = False

        ' After this, BarButtonItem3 reads empty strings instead of the previous credentials, and
        ' BukaPassword passes the empty password through unchanged.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\TALVIVIA", "User", "")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\TALVIVIA", "Password", "")
    End Sub

    ''' <summary>
    ''' Encrypts with Windows DPAPI in CurrentUser scope and returns Base64 text that fits a
    ''' registry string value. No extra entropy is passed, so BukaPassword must also pass Nothing.
    ''' Nothing or empty input returns "" rather than protecting zero bytes.
    ''' </summary>
    Private Shared Function LindungiPassword(ByVal teks As String) As String
        If String.IsNullOrEmpty(teks) Then Return ""
        Dim data As Byte() = System.Security.Cryptography.ProtectedData.Protect(System.Text.Encoding.UTF8.GetBytes(teks), Nothing, System.Security.Cryptography.DataProtectionScope.CurrentUser)
        Return Convert.ToBase64String(data)
    End Function

    ''' <summary>
    ''' Reverses LindungiPassword. Nothing or empty input comes back unchanged. If the text is not
    ''' valid Base64 or cannot be unprotected for this Windows user, the catch returns the input as
    ''' is, so a password stored unprotected still reaches CekLogin as typed.
    ''' </summary>
    Private Shared Function BukaPassword(ByVal teks As String) As String
        If String.IsNullOrEmpty(teks) Then Return teks
        Try
            Dim data As Byte() = System.Security.Cryptography.ProtectedData.Unprotect(Convert.FromBase64String(teks), Nothing, System.Security.Cryptography.DataProtectionScope.CurrentUser)
            Return System.Text.Encoding.UTF8.GetString(data)
        Catch ex As Exception
            Return teks
        End Try
    End Function

    Private Sub iAbout_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles iAbout.ItemClick
        ' The About button opens frmUpdateSistem as a modal dialog.
        frmUpdateSistem.ShowDialog()
    End Sub

    Private Sub NavBarItem2_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem2.LinkClicked
        frmDefaultMaxBoat.ShowDialog()
    End Sub

    Private Sub TimerPing_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerPing.Tick

    End Sub

    ''' <summary>
    ''' Reads only the first row of sysoffice_settings. The first two columns are taken by position
    ''' into xPingTime and xServerPing, so that table's column order matters; the three rule fields
    ''' are taken by column name. An empty table or any exception shows the same connection warning,
    ''' and any value assigned before an exception keeps its new value. Finally closes the shared
    ''' connection on every path.
    ''' </summary>
    Public Sub LoadPengaturan()
        Try
            Dim cmd As New MySql.Data.MySqlClient.MySqlCommand("Select * from sysoffice_settings", ObjKoneksiMySQL)
            ObjKoneksiMySQL.Open()
            Dim rs As MySql.Data.MySqlClient.MySqlDataReader
            rs = cmd.ExecuteReader
            If rs.Read Then
                xPingTime = rs(0)
                xServerPing = rs(1)
                isLoginSettings = rs("isLogin")
                ValidasiJamCheckin = rs("ruleJamCheckin")
                ValidasiTanggalCheckin = rs("ruleTanggalCheckin")
            Else
                Peringatan("Terjadi kesalahan koneksi")
            End If
            rs.Close()
        Catch ex As Exception
            Peringatan("Terjadi kesalahan koneksi")
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Sub

    Private Sub NavBarItem3_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem3.LinkClicked
        ' VB's default form instance is shown as a child inside this MDI window. A second click
        ' reuses the same instance while it is open, and a closed one is replaced by a fresh
        ' instance on the next access.
        With frmLaporanDownPayment
            .MdiParent = Me
            .Show()
        End With
    End Sub


    Private Sub NavBarItem4_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem4.LinkClicked
        With frmTambahDataHotel
            .MdiParent = Me
            .Show()
        End With
    End Sub

    Private Sub NavBarItem5_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem5.LinkClicked
        With frmLaporanPickupDrop
            .MdiParent = Me
            .Show()
        End With
    End Sub

    Private Sub NavBarItem6_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem6.LinkClicked
        ' ShowDialog blocks this window until the driver form is closed, unlike the MDI children
        ' opened with Show.
        frmTambahDataDriver.ShowDialog()
    End Sub

    Private Sub NavBarItem7_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem7.LinkClicked
        With frmPendapatan
            .MdiParent = Me
            .Show()
        End With
    End Sub

    Private Sub NavBarItem10_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem10.LinkClicked
        ' NavBarItem10 and NavBarItem9 open the same dialog and differ only in the text written to
        ' its lblStatusKontrol before it is shown, so that assignment must stay ahead of
        ' ShowDialog.
        frmCetakInvoice.lblStatusKontrol.Text = "Form Cetak Invoice"
        frmCetakInvoice.ShowDialog()
    End Sub

    Private Sub NavBarItem9_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem9.LinkClicked
        frmCetakInvoice.lblStatusKontrol.Text = "Form Cetak Invoice (PIUTANG)"
        frmCetakInvoice.ShowDialog()
    End Sub

    Private Sub NavBarItem8_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem8.LinkClicked
        ' NavBarItem32 opens this same default instance, so both links lead to one window.
        With frmPendapatanKolektor2021
            .MdiParent = Me
            .Show()
        End With
    End Sub

    Private Sub NavBarItem11_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem11.LinkClicked
        ' NavBarItem34 opens this same form too.
        With frmLaporanPiutang2021
            .MdiParent = Me
            .Show()
        End With
    End Sub

    Private Sub NavBarItem12_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem12.LinkClicked
        With frmLaporanNet
            .MdiParent = Me
            .Show()
        End With
    End Sub

    Private Sub NavBarItem13_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem13.LinkClicked
        With frmLaporanBruto
            .MdiParent = Me
            .Show()
        End With
    End Sub

    Private Sub NavBarItem15_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem15.LinkClicked
        With frmProsesUlangAcc
            .MdiParent = Me
            .Show()
        End With
    End Sub

    Private Sub NavBarItem16_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem16.LinkClicked
        With frmArea
            .MdiParent = Me
            .Show()
        End With
    End Sub

    Private Sub NavBarItem17_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem17.LinkClicked
        ' NavBarItem29 opens this same form as well.
        With frmLaporanUmumDriver
            .MdiParent = Me
            .Show()
        End With
    End Sub

    Private Sub NavBarItem18_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem18.LinkClicked
        With frmInfoListCharter
            .MdiParent = Me
            .Show()
        End With
    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        frmCheckinProblem.ShowDialog()
    End Sub

    Private Sub BarButtonItem2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        ' The settings dialog is checked by role here because this is a ribbon button, not a
        ' nav-bar link; every role other than Owner gets only a warning.
        If StatusUserLogin = "Owner" Then
            frmPengaturan.ShowDialog()
        Else
            Peringatan("Menu ini hanya boleh untuk owner")
        End If
    End Sub

    Private Sub btnMonitoring_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMonitoring.ItemClick
        frmMonitoringSystem.ShowDialog()
    End Sub

    Private Sub NavBarItem1_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem1.LinkClicked
        frmGroupAgent.ShowDialog()
    End Sub

    Private Sub NavBarItem20_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem20.LinkClicked
        With frmCetakDataAgent
            .MdiParent = Me
            .Show()
        End With
    End Sub

    Private Sub BarButtonItem5_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        frmInfoPaxOwner.ShowDialog()
    End Sub

    Private Sub BarButtonItem3_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick

        ' Replays the last typed login from the values btnLogin_ItemClick stored. The lowercase
        ' Software in this path names the same key, since registry key names ignore case. If
        ' nothing was stored, GetValue returns Nothing for both, and BukaPassword passes that
        ' Nothing through.
        Dim User As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\TALVIVIA", "User", Nothing)
        Dim Password As String = BukaPassword(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\TALVIVIA", "Password", Nothing))
        ' NamaygLogin is set before the check, so it keeps GetNama(User) even when CekLogin then
        ' fails.
        NamaygLogin = GetNama(User)
        ' Uses the same role, caption and check-in logic as the typed login, but writes nothing
        ' back to the registry. Changes to the role table or the slot times have to be made in
        ' both handlers.
        If CekLogin(User, Password) = True Then

            If StatusUserLogin = "Reservasi" Then
                navReservasi.Visible = True
                navAccounting.Visible = False
                NavSales.Visible = False
                navOwner.Visible = False
                NavKolektor.Visible = False

            ElseIf StatusUserLogin = "Akunting" Then
                navReservasi.Visible = False
                navAccounting.Visible = True
                NavSales.Visible = False
                navOwner.Visible = False
                NavKolektor.Visible = True

            ElseIf StatusUserLogin = "Owner" Then
                navAccounting.Visible = True
                navReservasi.Visible = True
                NavSales.Visible = True
                navOwner.Visible = True
                NavKolektor.Visible = True

            ElseIf StatusUserLogin = "Sales" Then
                navAccounting.Visible = False
                navReservasi.Visible = False
                NavSales.Visible = True
                navOwner.Visible = False
                NavKolektor.Visible = False

            ElseIf StatusUserLogin = "Collector" Then
                navReservasi.Visible = False
                navAccounting.Visible = False
                NavSales.Visible = False
                navOwner.Visible = False
                NavKolektor.Visible = True

            End If

            lblUserLogin.Caption = "User Login : " & GetNama(User)
            PesanProses("Login sukses," & vbCrLf & "selamat datang " & GetNama(User))

            navBarControl.Enabled = True
            btnLogout.Enabled = True
            btnLogin.Enabled = False
            xKodeLogin = User

            ' Same zero-padded HH:mm comparison as the typed login: for Lembongan, 13:00 gives
            ' 12:30 and 15:45 gives 16:00.
            DefaultJam = TimeOfDay.ToString("HH:mm")
            Dim JamCheckin As String = ""

            If LokasiKantor = "Office Sanur" Then
                If DefaultJam <= "11:00" Then
                    JamCheckin = "09:30"
                ElseIf DefaultJam <= "15:00" Then
                    JamCheckin = "13:30"
                Else
                    JamCheckin = "17:00"
                End If
            ElseIf LokasiKantor = "Office Lembongan" Then
                If DefaultJam <= "09:30" Then
                    JamCheckin = "08:30"
                ElseIf DefaultJam <= "13:30" Then
                    JamCheckin = "12:30"
                Else
                    JamCheckin = "16:00"
                End If
            End If
            lblJamCheckin.Caption = JamCheckin
        Else
            ' The failure path clears the text boxes here too, even though this login did not read
            ' them.
            Peringatan("Login GAGAL, kode server atau password salah")
            txtPassword.EditValue = ""
            txtUsername.EditValue = ""

            navBarControl.Enabled = False
            btnLogout.Enabled = False
            btnLogin.Enabled = True

        End If

    End Sub

    Private Sub NavBarItem23_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem23.LinkClicked
        ' Cargo details open as an MDI child here, not as a popup dialog.
        With frmPopUpCargoDetails
            .MdiParent = Me
            .Show()
        End With
    End Sub

    Private Sub NavBarItem22_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem22.LinkClicked
        With frmProsesUlangPendapatanAcc
            .MdiParent = Me
            .Show()
        End With
    End Sub

    Private Sub BarButtonItem8_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)

    End Sub

    Private Sub btnActivityOnly_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles btnActivityOnly.LinkClicked
        With frmNetActivityOnly
            .MdiParent = Me
            .Show()
        End With
    End Sub

    Private Sub NavBarItem24_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem24.LinkClicked
        With frmLaporanAccOnly
            .MdiParent = Me
            .Show()
        End With
    End Sub

    Private Sub NavBarItem25_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem25.LinkClicked
        With frmlaporanPaxSales
            .MdiParent = Me
            .Show()
        End With
    End Sub

    Private Sub NavBarItem26_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem26.LinkClicked
        ' NavBarItem20 opens this same form, so both links lead to one window.
        With frmCetakDataAgent
            .MdiParent = Me
            .Show()
        End With
    End Sub

    Private Sub NavBarItem27_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem27.LinkClicked
        ' Agent names are edited in a modal dialog that blocks the main window until it closes.
        frmEditNamaAgent.ShowDialog()
    End Sub

    Private Sub NavBarItem28_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem28.LinkClicked
        With frmLog
            .MdiParent = Me
            .Show()
        End With
    End Sub

    Private Sub NavBarItem29_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem29.LinkClicked
        With frmLaporanUmumDriver
            .MdiParent = Me
            .Show()
        End With
    End Sub

    Private Sub NavBarItem30_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem30.LinkClicked
        ' Cargo-only data opens as a modal dialog, unlike the cargo details link above.
        frmCargoOnly.ShowDialog()
    End Sub

    Private Sub BarButtonItem6_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)

    End Sub
    Private Sub NavBarItem31_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem31.LinkClicked
        With frmLaporanSaldo
            .MdiParent = Me
            .Show()
        End With
    End Sub

    Private Sub NavBarItem32_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem32.LinkClicked
        With frmPendapatanKolektor2021
            .MdiParent = Me
            .Show()
        End With
    End Sub

    Private Sub NavBarItem34_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem34.LinkClicked
        With frmLaporanPiutang2021
            .MdiParent = Me
            .Show()
        End With
    End Sub

    Private Sub NavBarItem35_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem35.LinkClicked
        ' The With block only calls ShowDialog, so this fee update runs modally with no MDI parent
        ' set.
        With frmUpdateFeePiutang
            .ShowDialog()
        End With
    End Sub

    Private Sub NavBarItem36_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem36.LinkClicked
        With frmUpdateFeeAccount
            .ShowDialog()
        End With
    End Sub

    Private Sub NavBarItem37_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem37.LinkClicked
        ' Opens the income input view as an MDI child, in the same way as the report links above.
        With frmViewInputPendapatan
            .MdiParent = Me
            .Show()
        End With
    End Sub
End Class
