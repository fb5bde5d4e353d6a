Imports ZenneRix

''' <summary>Ledger, expense, report and Sales/Owner jobs (45-56), run from frmUtama as a user runs them.</summary>
Public Class LedgerSalesTests
    Private ReadOnly Utama As frmUtama

    Public Sub New()
        UseLocalServer()
        Utama = Global.ZenneRix.My.MyProject.Forms.frmUtama
    End Sub

    Private Sub Login(status As String)
        Dim kode = "h12b_" & status.ToLower()
        Sql("DELETE FROM sysoffice_user WHERE server_kode=@p0", kode)
        Sql("INSERT INTO sysoffice_user (server_kode, password, nama_user, status_user, kantor, status_supervisor) VALUES (@p0, 'pw', @p0, @p1, 'Office Sanur', 'TIDAK')", kode, status)
        Dialogs(Sub() Utama.Show())
        Utama.txtUsername.EditValue = kode
        Utama.txtPassword.EditValue = "pw"
        Dialogs(Sub() Handler(Utama, "btnLogin_ItemClick"))
    End Sub

    Private Sub Agent(nama As String, Optional saldo As Double = 0)
        Sql("DELETE FROM sysoffice_agent WHERE nama_agent=@p0", nama)
        Sql("INSERT INTO sysoffice_agent (nama_agent, alamat, telp, saldo) VALUES (@p0, 'Jl. Test', '0361', @p1)", nama, saldo)
    End Sub

    Private Function Rows(grid As Object) As DataTable
        Return CType(grid.DataSource, DataTable)
    End Function

    ' Job 45: top up an agent's saldo from frmSaldoAgent, then see it in frmLaporanSaldo.
    <Fact>
    Public Sub TopupSaldoAgentShowsInLaporanSaldo()
        Login("Akunting")
        Agent("H12B Topup", 100000)
        Sql("DELETE FROM sysoffice_history_topup WHERE nama_agent='H12B Topup'")
        Sql("DELETE FROM sysoffice_diskon_saldo WHERE nama_agent='H12B Topup'")
        Handler(Utama, "NavBarItem14_LinkClicked")
        Dim saldo = Global.ZenneRix.My.MyProject.Forms.frmSaldoAgent
        Handler(saldo, "btnSemuaAgent_Click")
        Dim view = Member(saldo, "GridView1")
        view.FocusedRowHandle = Rows(Member(saldo, "GridData")).Rows.IndexOf(Rows(Member(saldo, "GridData")).Select("nama_agent='H12B Topup'")(0))
        Dim said As List(Of String) = Nothing
        Dialogs(Sub() Handler(saldo, "GridData_DoubleClick"), onForm:=Sub(f)
                                                                          Dim add = CType(f, frmAddSaldoAgent)
                                                                          add.txtNominal.Text = "250000"
                                                                          add.cmbTypeBayar.Text = "BANK BCA"
                                                                          add.txtPersentaseDiskon.Text = "5"
                                                                          said = Dialogs(Sub() Handler(add, "btnSimpan_Click"))
                                                                      End Sub)
        Assert.Contains(said, Function(m) m.Contains("Sukses"))
        Assert.Equal(350000.0, CDbl(Scalar("SELECT saldo FROM sysoffice_agent WHERE nama_agent='H12B Topup'")))
        Assert.Equal(350000.0, CDbl(Scalar("SELECT SisaSaldo FROM sysoffice_history_topup WHERE nama_agent='H12B Topup' AND topup_bca=250000")))
        Assert.Equal(5.0, CDbl(Scalar("SELECT persentase_diskon FROM sysoffice_diskon_saldo WHERE nama_agent='H12B Topup'")))

        Handler(Utama, "NavBarItem31_LinkClicked")
        Dim laporan = Global.ZenneRix.My.MyProject.Forms.frmLaporanSaldo
        laporan.cmbFilterAgent.Text = "H12B Topup"
        Handler(laporan, "SimpleButton3_Click")
        Dim shown = Rows(Member(laporan, "GridData"))
        Assert.Equal(1, shown.Rows.Count)
        Assert.Equal(250000.0, CDbl(shown.Rows(0)("topup_bca")))
    End Sub
End Class
