Imports DevExpress.XtraEditors.Repository
Imports MySql.Data.MySqlClient
Imports System.Windows.Forms.ControlBindingsCollection
Imports EASendMail
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports System.Drawing.Printing
Imports DevExpress.XtraBars

Partial Public Class frmCargoOnly
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Saves the cargo booking for the ticket formed by joining txtTicketNumber_Depan and
    ''' txtTicketNumber_Belakang. It checks the item slots and the server code, deletes any existing
    ''' rows for that ticket, and writes one header row, one detail row per filled slot and one
    ''' receipt row per unit. It then rebuilds the income rows, shows the receipt dialog, and clears
    ''' and disposes the form.
    ''' </summary>
    Private Sub btnUpdate_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Dim hitungQty As Integer
        Dim sServer As String = GetNamadariPassword(txtKodeServer.Text)

        ' Builds one summary text from slots 1 to 5, skipping empty item names and keeping a
        ' trailing separator. For example, "Box" with qty 2 and "Bag" with qty 1 give "Box (2),
        ' Bag (1), ". The same text is copied into every receipt row.
        Dim sItem As String = ""
        If txtItemCargo1.Text <> "" Then
            sItem = sItem & txtItemCargo1.Text & " (" & txtQtyCargo1.Text & "), "
        End If

        If txtItemCargo2.Text <> "" Then
            sItem = sItem & txtItemCargo2.Text & " (" & txtQtyCargo2.Text & "), "
        End If

        If txtItemCargo3.Text <> "" Then
            sItem = sItem & txtItemCargo3.Text & " (" & txtQtyCargo3.Text & "), "
        End If

        If txtItemCargo4.Text <> "" Then
            sItem = sItem & txtItemCargo4.Text & " (" & txtQtyCargo4.Text & "), "
        End If

        If txtItemCargo5.Text <> "" Then
            sItem = sItem & txtItemCargo5.Text & " (" & txtQtyCargo5.Text & "), "
        End If

        ' Only slot 1 is required. Slots 2 to 5 can each be left empty on their own, and every
        ' later step skips an empty slot by testing its item name.
        If txtItemCargo1.Text = "" Then
            Peringatan("Minimal harus isi 1 Item Cargo")
            Exit Sub
        End If
        ' A quantity is checked only when its slot has an item name. The non-short-circuit And/Or
        ' evaluates every pair, which is harmless here because IsNumeric does not throw.
        If (txtItemCargo1.Text <> "" And Not IsNumeric(txtQtyCargo1.Text)) Or (txtItemCargo2.Text <> "" And Not IsNumeric(txtQtyCargo2.Text)) Or _
            (txtItemCargo3.Text <> "" And Not IsNumeric(txtQtyCargo3.Text)) Or (txtItemCargo4.Text <> "" And Not IsNumeric(txtQtyCargo4.Text)) Or _
            (txtItemCargo5.Text <> "" And Not IsNumeric(txtQtyCargo5.Text)) Then
            Peringatan("Qty item cargo harus diisi angka")
            Exit Sub
        End If

        Dim cekPassword As Boolean = False

        ' These two table-wide deletes go through EksekusiQuerySQL and run before the agent,
        ' depart and server-code checks below, so they take effect even when one of those checks
        ' exits.
        EksekusiQuerySQL("delete from sysoffice_cargoonly")
        EksekusiQuerySQL("delete from sysoffice_cargoonly_detail")

        Try
            If cmbAgent.Text = "" Then
                Peringatan("Silahkan pilih salah satu agent")
                cmbAgent.Focus()
                Exit Sub
            End If

            If txtKodeServer.Text = "" Then
                Peringatan("Kode server masih kosong")
                txtKodeServer.Focus()
                Exit Sub
            End If
            If cmbDepart.Text = "" Then
                Peringatan("Silahkan pilih salah satu lokasi depart")
                cmbDepart.Focus()
                Exit Sub
            End If

            If cmbTimeDepart.Text = "" Then
                Peringatan("Silahkan pilih salah satu time depart")
                cmbTimeDepart.Focus()
                Exit Sub
            End If

            If cmbTimeDepart.Text = "" Then
                Peringatan("Silahkan pilih salah satu time depart")
                cmbTimeDepart.Focus()
                Exit Sub
            End If

            ' Any row whose password equals the entered code counts as a match. When no row
            ' matches, the code field is cleared and refocused. The Finally block closes the
            ' shared connection on every path out of this Try, including Exit Sub.
            Dim CMD1 As New MySqlCommand("Select server_kode from sysoffice_user where password = @password", ObjKoneksiMySQL)
            CMD1.Parameters.AddWithValue("@password", txtKodeServer.Text)
            Dim DR1 As MySqlDataReader
            ObjKoneksiMySQL.Open()
            DR1 = CMD1.ExecuteReader
            If DR1.Read Then
                cekPassword = True
            Else
                Peringatan("Kode SERVER salah.")
                txtKodeServer.Text = ""
                txtKodeServer.Focus()
                Exit Sub
            End If
            DR1.Close()

        Catch ex As Exception
            ' Any database error is shown and the save stops before anything is deleted for the
            ' ticket; Finally still closes the connection.
            MsgBox(ex.Message)
            Exit Sub
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        ' Sums the quantities of the filled slots, relying on implicit string-to-Integer
        ' conversion. For example, slot 1 = "2" and slot 3 = "3" give 5. This total is stored in
        ' the header and in every receipt row.
        hitungQty = 0

        If txtItemCargo1.Text <> "" Then
            hitungQty = hitungQty + txtQtyCargo1.Text
        End If

        If txtItemCargo2.Text <> "" Then
            hitungQty = hitungQty + txtQtyCargo2.Text
        End If

        If txtItemCargo3.Text <> "" Then
            hitungQty = hitungQty + txtQtyCargo3.Text
        End If

        If txtItemCargo4.Text <> "" Then
            hitungQty = hitungQty + txtQtyCargo4.Text
        End If

        If txtItemCargo5.Text <> "" Then
            hitungQty = hitungQty + txtQtyCargo5.Text
        End If

        EksekusiQuery("delete from sysoffice_cargoonly where TicketNumber='" & MySqlHelper.EscapeString(txtTicketNumber_Depan.Text & txtTicketNumber_Belakang.Text) & "'")
        EksekusiQuery("delete from sysoffice_cargoonly_detail where TicketNumber='" & MySqlHelper.EscapeString(txtTicketNumber_Depan.Text & txtTicketNumber_Belakang.Text) & "'")
        EksekusiQuery("delete from sysoffice_pendapatan where ticket_number='" & MySqlHelper.EscapeString(txtTicketNumber_Depan.Text & txtTicketNumber_Belakang.Text) & "'")

        Dim noTiket As String = txtTicketNumber_Depan.Text & txtTicketNumber_Belakang.Text

        ' CDbl parses the grouped total text from HitungTotal back into a number, so "3,000" is
        ' stored as 3000 under a comma-grouping culture. The now() timestamp is taken by the
        ' database, not the client.
        sSql = "insert into sysoffice_cargoonly values ('','" & dtBookingDate.Text & "','" & MySqlHelper.EscapeString(txtTicketNumber_Depan.Text & txtTicketNumber_Belakang.Text) & "','" & cmbDepart.Text & "','" & dtDateDepart.Text & "','" & cmbTimeDepart.Text & "','" & cmbAgent.Text & "','" & MySqlHelper.EscapeString(txtBookedBy.Text) & "','" & MySqlHelper.EscapeString(txtHPBooked.Text) & "','" & MySqlHelper.EscapeString(txtPengirim.Text) & "','" & MySqlHelper.EscapeString(txtPenerima.Text) & "','" & hitungQty & "','" & cmbPaymentType.Text & "','" & CDbl(txtTotalHarga.Text) & "','" & MySqlHelper.EscapeString(txtRemark.Text) & "','" & sServer & "',now(),'" & GlobalServerUse & "')"

        EksekusiQuery(sSql)
        ' Emptying the receipt table here means that, after the loops below, it holds only rows
        ' for this ticket.
        EksekusiQuerySQL("delete from sysoffice_cargo_receipt")

        If txtItemCargo1.Text <> "" Then

            ' One detail row per slot stores the item, its quantity text as entered and its unit
            ' price parsed with CDbl.
            sSql = "insert into sysoffice_cargoonly_detail values ('','" & MySqlHelper.EscapeString(noTiket) & "','" & txtItemCargo1.Text & "','" & txtQtyCargo1.Text & "','" & CDbl(txtHargaCargo1.Text) & "')"
            EksekusiQuery(sSql)


            Dim loop1 As Integer
            ' The quantity text becomes the loop bound, so qty 3 inserts three receipt rows, each
            ' with quantity '1' and the shared summary text. A qty of 0 inserts none.
            For loop1 = 1 To txtQtyCargo1.Text
                sSql = "insert into sysoffice_cargo_receipt values ('','" & dtBookingDate.Text & "','" & noTiket & "','" & cmbDepart.Text & "','" & dtDateDepart.Text & "','" & cmbTimeDepart.Text & "','" & cmbAgent.Text & "','" & txtBookedBy.Text & "','" & txtHPBooked.Text & "','" & txtPengirim.Text & "','" & txtPenerima.Text & "','" & hitungQty & "','" & cmbPaymentType.Text & "','" & CDbl(txtTotalHarga.Text) & "','" & txtRemark.Text & "','" & sServer & "',now(),'" & GlobalServerUse & "','" & txtItemCargo1.Text & "','1','" & sItem & "')"
                EksekusiQuerySQL(sSql)
            Next
        End If

        ' Slot 2 repeats the slot 1 pattern: one detail row, then one receipt row per unit.
        If txtItemCargo2.Text <> "" Then
            sSql = "insert into sysoffice_cargoonly_detail values ('','" & MySqlHelper.EscapeString(noTiket) & "','" & txtItemCargo2.Text & "','" & txtQtyCargo2.Text & "','" & CDbl(txtHargaCargo2.Text) & "')"
            EksekusiQuery(sSql)
            Dim loop2 As Integer
            For loop2 = 1 To txtQtyCargo2.Text
                sSql = "insert into sysoffice_cargo_receipt values ('','" & dtBookingDate.Text & "','" & noTiket & "','" & cmbDepart.Text & "','" & dtDateDepart.Text & "','" & cmbTimeDepart.Text & "','" & cmbAgent.Text & "','" & txtBookedBy.Text & "','" & txtHPBooked.Text & "','" & txtPengirim.Text & "','" & txtPenerima.Text & "','" & hitungQty & "','" & cmbPaymentType.Text & "','" & CDbl(txtTotalHarga.Text) & "','" & txtRemark.Text & "','" & sServer & "',now(),'" & GlobalServerUse & "','" & txtItemCargo2.Text & "','1','" & sItem & "')"
                EksekusiQuerySQL(sSql)
            Next
        End If

        ' Slot 3 follows the same pattern.
        If txtItemCargo3.Text <> "" Then
            sSql = "insert into sysoffice_cargoonly_detail values ('','" & MySqlHelper.EscapeString(noTiket) & "','" & txtItemCargo3.Text & "','" & txtQtyCargo3.Text & "','" & CDbl(txtHargaCargo3.Text) & "')"
            EksekusiQuery(sSql)
            Dim loop3 As Integer
            For loop3 = 1 To txtQtyCargo3.Text
                sSql = "insert into sysoffice_cargo_receipt values ('','" & dtBookingDate.Text & "','" & noTiket & "','" & cmbDepart.Text & "','" & dtDateDepart.Text & "','" & cmbTimeDepart.Text & "','" & cmbAgent.Text & "','" & txtBookedBy.Text & "','" & txtHPBooked.Text & "','" & txtPengirim.Text & "','" & txtPenerima.Text & "','" & hitungQty & "','" & cmbPaymentType.Text & "','" & CDbl(txtTotalHarga.Text) & "','" & txtRemark.Text & "','" & sServer & "',now(),'" & GlobalServerUse & "','" & txtItemCargo3.Text & "','1','" & sItem & "')"
                EksekusiQuerySQL(sSql)
            Next
        End If
        ' Slot 4 follows the same pattern.
        If txtItemCargo4.Text <> "" Then
            sSql = "insert into sysoffice_cargoonly_detail values ('','" & MySqlHelper.EscapeString(noTiket) & "','" & txtItemCargo4.Text & "','" & txtQtyCargo4.Text & "','" & CDbl(txtHargaCargo4.Text) & "')"
            EksekusiQuery(sSql)
            Dim loop4 As Integer
            For loop4 = 1 To txtQtyCargo4.Text
                sSql = "insert into sysoffice_cargo_receipt values ('','" & dtBookingDate.Text & "','" & noTiket & "','" & cmbDepart.Text & "','" & dtDateDepart.Text & "','" & cmbTimeDepart.Text & "','" & cmbAgent.Text & "','" & txtBookedBy.Text & "','" & txtHPBooked.Text & "','" & txtPengirim.Text & "','" & txtPenerima.Text & "','" & hitungQty & "','" & cmbPaymentType.Text & "','" & CDbl(txtTotalHarga.Text) & "','" & txtRemark.Text & "','" & sServer & "',now(),'" & GlobalServerUse & "','" & txtItemCargo4.Text & "','1','" & sItem & "')"
                EksekusiQuerySQL(sSql)
            Next
        End If

        ' Slot 5 follows the same pattern, and it is the last slot that is saved.
        If txtItemCargo5.Text <> "" Then

            sSql = "insert into sysoffice_cargoonly_detail values ('','" & MySqlHelper.EscapeString(noTiket) & "','" & txtItemCargo5.Text & "','" & txtQtyCargo5.Text & "','" & CDbl(txtHargaCargo5.Text) & "')"
            EksekusiQuery(sSql)

            Dim loop5 As Integer
            For loop5 = 1 To txtQtyCargo5.Text
                sSql = "insert into sysoffice_cargo_receipt values ('','" & dtBookingDate.Text & "','" & noTiket & "','" & cmbDepart.Text & "','" & dtDateDepart.Text & "','" & cmbTimeDepart.Text & "','" & cmbAgent.Text & "','" & txtBookedBy.Text & "','" & txtHPBooked.Text & "','" & txtPengirim.Text & "','" & txtPenerima.Text & "','" & hitungQty & "','" & cmbPaymentType.Text & "','" & CDbl(txtTotalHarga.Text) & "','" & txtRemark.Text & "','" & sServer & "',now(),'" & GlobalServerUse & "','" & txtItemCargo5.Text & "','1','" & sItem & "')"
                EksekusiQuerySQL(sSql)
            Next
        End If

        GeneratePendapatanCargo(txtTicketNumber_Depan.Text & txtTicketNumber_Belakang.Text)

        PesanProses("Cargo Only" & vbCrLf & "Update cargo only sukses")

        ' The receipt dialog is modal, so the form is cleared and disposed only after the receipt
        ' window closes.
        frmCetakReceiptCargoOnly.ShowDialog()
        Kosong()
        Dispose()
    End Sub

    ''' <summary>
    ''' Sets the ticket prefix from the office. Only the exact text "Office Sanur" gives "SC"; any
    ''' other value gives "LC" with Lembongan. It then reports the code GenerateKodeCargo returns
    ''' for that city, without writing it into the suffix box.
    ''' </summary>
    Private Sub PictureEdit2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureEdit2.Click
        Dim lokasi_kota As String

        If LokasiKantor = "Office Sanur" Then
            txtTicketNumber_Depan.Text = "SC"
            lokasi_kota = "Sanur"
        Else
            txtTicketNumber_Depan.Text = "LC"
            lokasi_kota = "Lembongan"
        End If

        PesanProses("Nomer tiket sekarang : " & GenerateKodeCargo(lokasi_kota))
    End Sub

    ''' <summary>
    ''' Runs once the suffix box passes validation, testing the full joined ticket number. The three
    ''' lost-ticket controls and the isHilang flag are always switched together, so they stay
    ''' consistent with each other.
    ''' </summary>
    Private Sub txtTicketNumber_Belakang_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTicketNumber_Belakang.Validated
        If isTiketHilang(txtTicketNumber_Depan.Text & txtTicketNumber_Belakang.Text) Then
            PesanProses("Penginputan untuk Tiket Cargo Hilang")
            lblTicketHilang.Visible = True
            lblAlasanHilang.Visible = True
            txtAlasanHilang.Visible = True
            isHilang = True
        Else
            lblTicketHilang.Visible = False
            lblAlasanHilang.Visible = False
            txtAlasanHilang.Visible = False
            isHilang = False
        End If
    End Sub

    ''' <summary>
    ''' Hands slot 1 and the chosen agent to the modal price lookup through shared variables, which
    ''' are set before the dialog opens so it can read them.
    ''' </summary>
    Private Sub txtItemCargo1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItemCargo1.DoubleClick
        SelectedCargo = 1
        SelectedAgentCargo = cmbAgent.Text
        frmCariHargaCargo.ShowDialog()
    End Sub

    ''' <summary>
    ''' Recomputes totals over slots 1 to 6. Under On Error Resume Next, a failing CDbl (for
    ''' example, on an empty box) skips the whole assignment. The variable then keeps its default of
    ''' 0, so a total is written only when all six boxes parse.
    ''' </summary>
    Sub HitungTotal()
        On Error Resume Next
        Dim totalHarga As Decimal
        Dim totalQty As Decimal

        totalQty = CDbl(txtQtyCargo1.Text) + CDbl(txtQtyCargo2.Text) + CDbl(txtQtyCargo3.Text) + CDbl(txtQtyCargo4.Text) + CDbl(txtQtyCargo5.Text) + CDbl(txtQtyCargo6.Text)
        ' Sums quantity times price for each slot. For example, qty 2 at "1,500" plus qty 1 at
        ' "500" gives 3500.
        totalHarga = CDbl(txtQtyCargo1.Text) * CDbl(txtHargaCargo1.Text) + CDbl(txtQtyCargo2.Text) * CDbl(txtHargaCargo2.Text) + CDbl(txtQtyCargo3.Text) * CDbl(txtHargaCargo3.Text) + CDbl(txtQtyCargo4.Text) * CDbl(txtHargaCargo4.Text) + CDbl(txtQtyCargo5.Text) * CDbl(txtHargaCargo5.Text) + CDbl(txtQtyCargo6.Text) * CDbl(txtHargaCargo6.Text)

        ' The Decimal values are written without grouping, for example "3500".
        txtTotalQty.Text = (totalQty)
        txtTotalHarga.Text = (totalHarga)
    End Sub

    Private Sub txtQtyCargo1_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQtyCargo1.EditValueChanged
        On Error Resume Next
        ' Resetting to "0" first means that, if the multiplication below fails and is skipped, the
        ' box shows 0 rather than a stale subtotal.
        txtSubTotal1.Text = "0"
        txtSubTotal1.Text = CDbl(txtQtyCargo1.Text) * CDbl(txtHargaCargo1.Text)
        HitungTotal()
    End Sub

    Private Sub txtHargaCargo1_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHargaCargo1.EditValueChanged
        On Error Resume Next
        ' An empty or non-numeric price zeroes this slot's subtotal and refreshes the totals
        ' before leaving. This stops the reformatting below from running on bad text.
        If txtHargaCargo1.Text = "" Or Not IsNumeric(txtHargaCargo1.Text) Then txtSubTotal1.Text = "0" : HitungTotal() : Return
        ' CLng drops any decimals with banker's rounding, so "1500.5" becomes 1500 and "1501.5"
        ' becomes 1502.
        Dim myAngka As Long = CLng(txtHargaCargo1.Text)

        ' Regroups the price as it is typed, so "15000" becomes "15,000". Formatting an already
        ' grouped value gives the same text again.
        txtHargaCargo1.Text = Format(myAngka, "##,##0")
        ' Puts the caret back at the end, because replacing Text would otherwise move it while the
        ' user keeps typing.
        txtHargaCargo1.SelectionStart = Len(txtHargaCargo1.Text)

        txtSubTotal1.Text = CDbl(txtQtyCargo1.Text) * CDbl(txtHargaCargo1.Text)
        HitungTotal()
    End Sub

    Private Sub txtHargaCargo2_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHargaCargo2.EditValueChanged
        On Error Resume Next
        ' Slot 2 follows the same steps as the slot 1 price handler, using its own subtotal box.
        If txtHargaCargo2.Text = "" Or Not IsNumeric(txtHargaCargo2.Text) Then txtSubTotal2.Text = "0" : HitungTotal() : Return
        Dim myAngka As Long = CLng(txtHargaCargo2.Text)

        txtHargaCargo2.Text = Format(myAngka, "##,##0")
        txtHargaCargo2.SelectionStart = Len(txtHargaCargo2.Text)

        txtSubTotal2.Text = CDbl(txtQtyCargo2.Text) * CDbl(txtHargaCargo2.Text)
        HitungTotal()
    End Sub

End Class
