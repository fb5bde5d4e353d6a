Imports ZenneRix

''' <summary>Reservasi jobs 23-37 (charter, cargo, drivers, master data, members, revenue), run from frmUtama.</summary>
Public Class OperationsTests
    Private ReadOnly Utama As frmUtama
    Private Const Pw As String = "h11pw"

    Public Sub New()
        UseLocalServer()
        Utama = Global.ZenneRix.My.MyProject.Forms.frmUtama
        Sql("INSERT IGNORE INTO sysoffice_user (server_kode, password, nama_user, status_user, kantor, status_supervisor) VALUES ('h11', @p0, 'h11 user', 'Owner', 'Office Sanur', 'YA')", Pw)
        Sql("INSERT IGNORE INTO sysoffice_user (server_kode, password, nama_user, status_user, kantor, status_supervisor) VALUES ('', 'h11spv', 'h11 spv', 'Owner', 'Office Sanur', 'YA')")
    End Sub

    ''' <summary>The supervisor password (the row with an empty server_kode that frmSupervisor checks).</summary>
    Private ReadOnly Property SpvPw As String
        Get
            Return CStr(Scalar("SELECT password FROM sysoffice_user WHERE server_kode=''"))
        End Get
    End Property

    Private Function Login(kode As String, password As String) As List(Of String)
        Dialogs(Sub() Utama.Show())
        Utama.txtUsername.EditValue = kode
        Utama.txtPassword.EditValue = password
        Return Dialogs(Sub() Handler(Utama, "btnLogin_ItemClick"))
    End Function

    Private Sub Nav(name As String)
        Login("h11", Pw)
        Dialogs(Sub() Handler(Utama, name))
    End Sub

    ''' <summary>
    ''' Like Dialogs, but nested: the newest modal window is the one served, so a form handed to
    ''' onForm may run handlers that open message boxes or further forms of their own.
    ''' </summary>
    Private Function Modal(act As Action, Optional onForm As Action(Of Form) = Nothing, Optional answer As DialogResult = DialogResult.Yes) As List(Of String)
        Dim seen As New List(Of String)
        Dim served As New HashSet(Of Form)
        Dim timers As New List(Of Timer)
        ' Mono never re-enters a timer whose Tick is still running, so each form handed to onForm
        ' gets a fresh timer to serve the windows it opens.
        Dim serve As Action = Nothing
        serve = Sub()
                    Dim t As New Timer With {.Interval = 50}
                    timers.Add(t)
                    AddHandler t.Tick, Sub()
                                           Dim f = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(x) x.Modal AndAlso x.Visible)
                                           If f Is Nothing OrElse served.Contains(f) Then Return
                                           served.Add(f)
                                           If f.GetType().FullName.Contains("MessageBox") Then
                                               Dim fld = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                                               seen.Add(If(fld IsNot Nothing, CStr(fld.GetValue(f)), f.Text))
                                               f.DialogResult = answer
                                           Else
                                               seen.Add(f.Name)
                                               serve()
                                               Try
                                                   If onForm IsNot Nothing Then onForm(f)
                                               Catch ex As Exception
                                                   seen.Add(ex.ToString())
                                               End Try
                                               If Not f.IsDisposed AndAlso f.Visible AndAlso f.Modal Then f.Close()
                                           End If
                                       End Sub
                    t.Start()
                End Sub
        serve()
        Try
            act()
        Finally
            For Each t In timers
                t.Stop()
                t.Dispose()
            Next
        End Try
        Return seen
    End Function

    <Fact>
    Public Sub CharterIsSavedToCheckinAndRevenueThenDeleted()
        Sql("DELETE FROM sysoffice_chartered WHERE booking_by='h11 charter'")
        Nav("NavBarItem18_LinkClicked")
        Dim list = Global.ZenneRix.My.MyProject.Forms.frmInfoListCharter
        Dim said = Modal(Sub() Handler(list, "SimpleButton1_Click"),
                         Sub(f)
                             Dim t = DirectCast(f, frmTransaksiCharter)
                             t.cmbBoatBrangkat.Text = "h11 Boat"
                             t.cmbAgent.Text = "h11 Agent"
                             t.txtBookedBy.Text = "h11 charter"
                             t.cmbDepart.Text = "Sanur"
                             t.cmbTimeDepart.Text = "09:30"
                             t.txtDestination.Text = "Lembongan"
                             t.txtJumlahPax.Text = "12"
                             t.cmbPaymentType.Text = "Cash"
                             t.txtTotalBayar.Text = "1500000"
                             t.txtKodeServer.Text = Pw
                             Handler(t, "btnSimpanCargo_Click")
                         End Sub)
        Dim ticket = CStr(Scalar("SELECT ticketnumber FROM sysoffice_chartered WHERE booking_by='h11 charter'"))
        Assert.True(ticket IsNot Nothing, String.Join(" | ", said))
        Assert.Equal(1L, CLng(Scalar("SELECT count(*) FROM sysoffice_checkin WHERE TicketNumber=@p0", ticket)))
        Assert.Equal(1500000D, CDec(Scalar("SELECT sum(nominal_total_price) FROM sysoffice_pendapatan WHERE ticket_number=@p0", ticket)))
        Dim view = list.GridView1
        Assert.Contains(Enumerable.Range(0, view.RowCount), Function(r) CStr(view.GetRowCellValue(r, view.Columns(0))) = ticket)

        view.FocusedRowHandle = Enumerable.Range(0, view.RowCount).First(Function(r) CStr(view.GetRowCellValue(r, view.Columns(0))) = ticket)
        Dim said2 = Modal(Sub() Handler(list, "GridData_DoubleClick"),
              Sub(f)
                  If TypeOf f Is frmConfirmChartered Then Handler(f, "SimpleButton3_Click")
                  If TypeOf f Is frmSupervisor Then
                      DirectCast(f, frmSupervisor).txtPassword.Text = SpvPw
                      Handler(f, "btnVerifikasi_Click")
                  End If
              End Sub)
        Assert.Equal(0L, CLng(Scalar("SELECT count(*) FROM sysoffice_chartered WHERE ticketnumber=@p0", ticket)))
        Assert.Equal(0L, CLng(Scalar("SELECT count(*) FROM sysoffice_pendapatan WHERE ticket_number=@p0", ticket)))
    End Sub

    Private Shared Function RowOf(view As DevExpress.XtraGrid.Views.Grid.GridView, col As Integer, value As String) As Integer
        For r = 0 To view.RowCount - 1
            If CStr(view.GetRowCellValue(r, view.Columns(col))) = value Then Return r
        Next
        Return -1
    End Function

    <Fact>
    Public Sub CargoIsSavedWithAgentAndPriceLookupsIntoRevenue()
        Sql("DELETE FROM sysoffice_agent WHERE nama_agent='h11 Cargo Agent'")
        Sql("INSERT INTO sysoffice_agent (nama_agent, status_verifikasi, isCash, isAccount) VALUES ('h11 Cargo Agent', 'Sudah', 1, 1)")
        Sql("DELETE FROM sysoffice_harga_cargo WHERE nama_barang='h11 Rice'")
        Sql("INSERT INTO sysoffice_harga_cargo (nama_barang, harga, harga_agent) VALUES ('h11 Rice', 60000, 50000)")
        Sql("DELETE FROM sysoffice_cargoonly WHERE bookedby='h11 cargo'")
        Nav("NavBarItem38_LinkClicked")
        Dim said = Modal(Sub() Handler(Utama, "NavBarItem38_LinkClicked"),
            Sub(f)
                If TypeOf f Is frmCargoOnly Then
                    Dim c = DirectCast(f, frmCargoOnly)
                    Handler(c, "cmbAgent_Click")
                    Handler(c, "txtItemCargo1_DoubleClick")
                    c.txtQtyCargo1.Text = "2"
                    c.txtBookedBy.Text = "h11 cargo"
                    c.cmbDepart.Text = "Sanur"
                    c.cmbTimeDepart.Text = "09:30"
                    c.cmbPaymentType.Text = "Cash"
                    c.txtKodeServer.Text = Pw
                    Handler(c, "btnSimpanCargo_Click_1")
                ElseIf TypeOf f Is frmPopupAgent Then
                    Dim p = DirectCast(f, frmPopupAgent)
                    p.txtCari.Text = "h11 Cargo"
                    p.GridView1.FocusedRowHandle = RowOf(p.GridView1, 0, "h11 Cargo Agent")
                    Handler(p, "GridData_DoubleClick")
                ElseIf TypeOf f Is frmCariHargaCargo Then
                    Dim h = DirectCast(f, frmCariHargaCargo)
                    h.GridView1.FocusedRowHandle = RowOf(h.GridView1, 1, "h11 Rice")
                    Handler(h, "GridData_DoubleClick")
                End If
            End Sub)
        Dim ticket = CStr(Scalar("SELECT TicketNumber FROM sysoffice_cargoonly WHERE bookedby='h11 cargo'"))
        Assert.True(ticket IsNot Nothing, String.Join(" | ", said))
        Assert.StartsWith("SC", ticket)
        Assert.Equal("h11 Cargo Agent", CStr(Scalar("SELECT Agent FROM sysoffice_cargoonly WHERE TicketNumber=@p0", ticket)))
        Assert.Equal(2L, CLng(Scalar("SELECT qtyCargo FROM sysoffice_cargoonly_detail WHERE TicketNumber=@p0 AND NamaItem='h11 Rice'", ticket)))
        Assert.Equal(100000D, CDec(Scalar("SELECT sum(nominal_total_price) FROM sysoffice_pendapatan WHERE ticket_number=@p0", ticket)))
        Assert.Contains("frmCetakReceiptCargoOnly", said)
    End Sub
End Class
