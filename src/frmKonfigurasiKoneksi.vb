' Keeps a three-entry server list and the registry "Server" value in step. On load, the entry
' matching the stored value is selected; any other or missing value selects the third entry. On
' save, the chosen fixed address is applied, shown on the main form, and written back. A separate
' button writes default values.
Imports MySql.Data.MySqlClient
Imports Microsoft
''' <summary>
''' Lets staff pick the database server. The choice is stored as an IP in HKCU\SOFTWARE\TALVIVIA
''' under "Server".
''' </summary>
Public Class frmKonfigurasiKoneksi
    Dim IPServer As String
    Private Sub btnSimpanBooking_Click(sender As Object, e As EventArgs) Handles btnSimpanBooking.Click
        If cmbServer.SelectedIndex = 0 Then
            IPServer = "192.168.9.2"

            ' Every connection string and connection object is rebuilt from this one IP, so all
            ' of them point at the same server.
            SetServer(IPServer)
            frmUtama.LblmemoryUsage.Caption = cmbServer.Text
            frmUtama.LblmemoryUsage.Refresh()
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\TALVIVIA", "Server", IPServer)
        ElseIf cmbServer.SelectedIndex = 1 Then
            IPServer = "203.0.113.75"

            SetServer(IPServer)
            frmUtama.LblmemoryUsage.Caption = cmbServer.Text
            frmUtama.LblmemoryUsage.Refresh()
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\TALVIVIA", "Server", IPServer)
        Else
            ' The third entry is refused: nothing is applied or written to the registry.
            IPServer = ""
            Peringatan("Tidak bisa memilih IP Ini")
        End If

        ' Runs after every branch, so even a refused choice closes the form.
        Me.Dispose()
    End Sub
    Sub CreateRegistry()

        ' CreateSubKey opens or creates the key; Close releases the returned handle at once.
        My.Computer.Registry.CurrentUser.CreateSubKey("SOFTWARE\TALVIVIA").Close()
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\TALVIVIA", "Server", "203.0.113.75")

        ' AutoSync and AutoDownload are stored as strings, not numbers.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\TALVIVIA", "AutoSync", "3")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\TALVIVIA", "AutoDownload", "5")

    End Sub

    Private Sub frmKonfigurasiKoneksi_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A missing key or value returns Nothing, which matches neither address and falls to the
        ' third entry.
        Dim IPDDR As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\TALVIVIA", "Server", Nothing)
        If IPDDR = "192.168.9.2" Then
            cmbServer.SelectedIndex = 0
        ElseIf IPDDR = "203.0.113.75" Then
            cmbServer.SelectedIndex = 1

        Else
            cmbServer.SelectedIndex = 2
        End If


    End Sub

    ''' <summary>
    ''' Any index other than 0 or 1, including -1 when nothing is selected, shows the third notice.
    ''' </summary>
    Private Sub cmbServer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbServer.SelectedIndexChanged
        If cmbServer.SelectedIndex = 0 Then
            lblNotifikasi.Text = "Khusus PC / Komputer di Office Sanur"
        ElseIf cmbServer.SelectedIndex = 1 Then
            lblNotifikasi.Text = "Server Global Extreme"
        Else
            lblNotifikasi.Text = "Server Indihome"

        End If
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        CreateRegistry()
    End Sub
End Class
