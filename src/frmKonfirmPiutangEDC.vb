' Settles or deletes the EDC receivable for the ticket in TiketNumberEDC by running SQL on
' sysoffice_piutang_edc and sysoffice_pendapatan through EksekusiQuery. Delete removes the
' receivable row and strips the 'PIUTANG EDC - ' guest-name prefix. Settlement relabels that
' prefix, renames the receivable's ticket, deducts NominalEDC from nominal_account, records the
' payment per BankEDC and logs a fee row. Both paths read TiketNumberEDC, then refresh
' frmLaporanPiutangEDC's grid.
Imports MySql.Data.MySqlClient

Public Class frmKonfirmPiutangEDC

    ''' <summary>
    ''' Nothing becomes an empty string so every quoted literal below still gets text; other values
    ''' pass through MySqlHelper.EscapeString.
    ''' </summary>
    Private Shared Function EscapeSql(ByVal nilai As String) As String
        If nilai Is Nothing Then Return ""
        Return MySqlHelper.EscapeString(nilai)
    End Function

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        ' Nothing runs unless KonfirmasiHapus returns True.
        If KonfirmasiHapus() Then
            sSql = "delete from sysoffice_piutang_edc where ticketnumber='" & EscapeSql(TiketNumberEDC) & "'"
            EksekusiQuery(sSql)

            ' REPLACE leaves guest names without the prefix unchanged.
            sSql = "update sysoffice_pendapatan set guest_name=REPLACE(guest_name, 'PIUTANG EDC - ', '') where ticket_number='" & EscapeSql(TiketNumberEDC) & "'"
            EksekusiQuery(sSql)
            PesanProses("Proses hapus sukses")
            frmLaporanPiutangEDC.IsiGrid()
        End If
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The default instance may be shown again for the next receivable, so Settlement is enabled
    ''' again each time the form becomes visible.
    ''' </summary>
    Private Sub frmKonfirmPiutangEDC_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then SimpleButton1.Enabled = True
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        ' Settlement runs once per opening of this form.
        SimpleButton1.Enabled = False
        ' The new prefix has no trailing space, so "PIUTANG EDC - Budi" becomes "Settlement EDC
        ' -Budi".
        sSql = "update sysoffice_pendapatan set guest_name=REPLACE(guest_name, 'PIUTANG EDC - ', 'Settlement EDC -') where ticket_number='" & EscapeSql(TiketNumberEDC) & "'"
        EksekusiQuery(sSql)
        ' Afterwards the row no longer matches the plain ticket, e.g. "T01" becomes "T01 -
        ' Settlement", so a later delete for "T01" finds nothing there.
        sSql = "update sysoffice_piutang_edc set ticketnumber = '" & EscapeSql(TiketNumberEDC) & " - Settlement' where ticketnumber='" & EscapeSql(TiketNumberEDC) & "'"
        EksekusiQuery(sSql)
        ' Only an exact "BCA" takes this branch; any other BankEDC value goes to the BRI columns.
        If BankEDC = "BCA" Then
            ' For example, nominal_account 500000 with NominalEDC 200000 leaves 300000.
            sSql = "update sysoffice_pendapatan set nominal_account = nominal_account - " & NominalEDC & "   where ticket_number='" & EscapeSql(TiketNumberEDC) & "'"
            EksekusiQuery(sSql)
            sSql = "update sysoffice_pendapatan set InvoicePayment_BCA =  '" & NominalEDC & "', PaidBy='EDC', PaidDate='" & Format(Now, "yyyy-MM-dd") & "'   where ticket_number='" & EscapeSql(TiketNumberEDC) & "'"
            EksekusiQuery(sSql)
            sSql = "insert into sysoffice_bayar_acc_fee values ('','" & EscapeSql(TiketNumberEDC) & "','" & Format(Now, "yyyy-MM-dd") & "','" & NominalEDC & "','Bank BCA','" & EscapeSql(NamaygLogin) & "','ACCOUNT','BCA')"
            EksekusiQuery(sSql)
        Else
            sSql = "update sysoffice_pendapatan set nominal_account = nominal_account - " & NominalEDC & "   where ticket_number ='" & EscapeSql(TiketNumberEDC) & "'"
            EksekusiQuery(sSql)
            sSql = "update sysoffice_pendapatan set InvoicePayment_BRI =  '" & NominalEDC & "', PaidBy='EDC', PaidDate='" & Format(Now, "yyyy-MM-dd") & "'   where ticket_number='" & EscapeSql(TiketNumberEDC) & "'"
            EksekusiQuery(sSql)
            sSql = "insert into sysoffice_bayar_acc_fee values ('','" & EscapeSql(TiketNumberEDC) & "','" & Format(Now, "yyyy-MM-dd") & "','" & NominalEDC & "','Bank BRI','" & EscapeSql(NamaygLogin) & "','ACCOUNT','BRI')"
            EksekusiQuery(sSql)
        End If
        ' Refreshing the report grid shows the renamed ticket.
        PesanProses("Proses sukses")
        frmLaporanPiutangEDC.IsiGrid()
    End Sub
End Class
