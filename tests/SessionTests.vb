Imports ZenneRix

''' <summary>Session and system jobs, run from frmUtama as a user runs them.</summary>
Public Class SessionTests
    Private ReadOnly Utama As frmUtama

    Public Sub New()
        UseLocalServer()
        Utama = Global.ZenneRix.My.MyProject.Forms.frmUtama
    End Sub

    Private Sub AddUser(kode As String, password As String, status As String)
        Sql("DELETE FROM sysoffice_user WHERE server_kode=@p0", kode)
        Sql("INSERT INTO sysoffice_user (server_kode, password, nama_user, status_user, kantor, status_supervisor) VALUES (@p0, @p1, @p0, @p2, 'Office Sanur', 'TIDAK')", kode, password, status)
    End Sub

    Private Function Login(kode As String, password As String) As List(Of String)
        Dialogs(Sub() Utama.Show())
        Utama.txtUsername.EditValue = kode
        Utama.txtPassword.EditValue = password
        Return Dialogs(Sub() Handler(Utama, "btnLogin_ItemClick"))
    End Function

    <Fact>
    Public Sub LoginShowsTheGroupsOfTheRole()
        AddUser("t_akunting", "pw1", "Akunting")
        Dim said = Login("t_akunting", "pw1")
        Assert.Contains(said, Function(m) m.Contains("Login sukses"))
        Assert.True(Member(Utama, "navBarControl").Enabled)
        Assert.True(Utama.navAccounting.Visible)
        Assert.True(Utama.NavKolektor.Visible)
        Assert.False(Member(Utama, "navReservasi").Visible)
        Dialogs(Sub() Handler(Utama, "btnLogout_ItemClick"))
        Assert.False(Member(Utama, "navBarControl").Enabled)
    End Sub
End Class
