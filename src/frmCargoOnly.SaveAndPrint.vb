' Handles a cargo-only booking form: choosing an agent and saving the booking. A change of agent
' reads the agent's payment flags and phone from sysoffice_agent, then refills cmbPaymentType from
' sysoffice_PaymenType ids picked by those flags. Saving advances a per-office counter and builds
' the ticket number with GenerateKodeCargo. It then checks the inputs and the server code against
' sysoffice_user. When CkOtomatis is checked, it writes a header row, one detail row per filled
' item line and one receipt row per unit of quantity. Every step shares sSql and ObjKoneksiMySQL,
' and each reader opens and closes that connection itself.
Imports MySql.Data.MySqlClient
Partial Public Class frmCargoOnly
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub cmbAgent_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAgent.EditValueChanged
        ' These ids start at 0, and any flag that is not 1 leaves its id at 0, so the IN list
        ' below always has five entries. For example, isCash=1, isCredit=0, isSaldo=1 and
        ' isAccount=0 give ('1','0','0','4','5').
        Dim scekAgen As Integer
        Dim scekAgen2 As Integer
        Dim scekAgen3 As Integer
        Dim scekAgen4 As Integer
        Dim sPay, sPay1, sPay2, sPay3 As Integer
        Dim scekPayment As Integer
        Dim sAgenAda As Integer
        Dim sListPayment As String = ""
        Dim sListPayment2 As String = ""

        sListPayment2 = ""
        sListPayment = ""

        Try

            'cek isCash dan isCredit 
            sSql = "select isCash, isCredit,isSaldo, isAccount,telp  from sysoffice_agent where nama_agent=@nama_agent "
            Dim CmdCekAgen As New MySqlCommand(sSql, ObjKoneksiMySQL)
            CmdCekAgen.Parameters.AddWithValue("@nama_agent", Convert.ToString(cmbAgent.EditValue))
            ObjKoneksiMySQL.Open()
            Dim DrCekAgen As MySqlDataReader = CmdCekAgen.ExecuteReader
            ' If no agent row matches, every flag stays 0 and txtHPBooked keeps its previous text.
            ' The list then holds only ids 0 and 5.
            If DrCekAgen.Read Then
                ' Each flag column is assigned to an Integer, so a NULL value fails the conversion
                ' and ends up in the Catch.
                sPay = DrCekAgen.Item(0)
                sPay1 = DrCekAgen.Item(1)
                sPay2 = DrCekAgen.Item(2)
                sPay3 = DrCekAgen.Item(3)
                sAgenAda = 1
                txtHPBooked.Text = DrCekAgen.Item(4).ToString
            End If

            If sPay = 1 Then
                scekAgen = 1
            End If
            If sPay1 = 1 Then
                scekAgen2 = 2
            End If
            ' The mapping is not in column order: isAccount (sPay3) selects id 3 and isSaldo
            ' (sPay2) selects id 4.
            If sPay3 = 1 Then
                scekAgen3 = 3
            End If
            If sPay2 = 1 Then
                scekAgen4 = 4
            End If
            ' Id 5 is always offered, whatever the agent's flags are.
            scekPayment = 5
            sListPayment = "SELECT PaymentType as id, PaymentType as name FROM sysoffice_PaymenType where id in ('" & scekAgen & "','" & scekAgen2 & "','" & scekAgen3 & "','" & scekAgen4 & "','" & scekPayment & "') order by id "
            ' sListPayment2 is the same as sListPayment except that it leaves out scekAgen4.
            sListPayment2 = "SELECT PaymentType as id, PaymentType as name FROM sysoffice_PaymenType where id in ('" & scekAgen & "','" & scekAgen2 & "','" & scekAgen3 & "','" & scekPayment & "') order by id "
            DrCekAgen.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' The Finally closes the connection on both paths, including an error raised while the
            ' reader is still open.
            ObjKoneksiMySQL.Close()
        End Try

        ' This runs even after a caught error and uses whatever sListPayment holds at that point.
        ' If the error came before the list was built, it is still "".
        cmbPaymentType.Properties.Items.Clear()
        IsiCombobox(cmbPaymentType, sListPayment)
        ' "None" is added after the queried types, so it is always the last entry.
        cmbPaymentType.Properties.Items.Add("None")

    End Sub

    Private Sub btnCetakForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCetakForm.Click
        ' Show opens the details popup without blocking, so this form stays usable.
        frmPopUpCargoDetails.Show()
    End Sub

    Private Sub btnSimpanCargo_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSimpanCargo.Click
        Dim LokasiCargo As String
        Dim NoTicket As String

        ' LokasiKantor sets the ticket prefix, the location passed to GenerateKodeCargo and which
        ' counter column is raised by one. Any value other than "Office Sanur" takes the Lembongan
        ' branch.
        If LokasiKantor = "Office Sanur" Then
            txtTicketNumber_Depan.Text = "SC"
            LokasiCargo = "Sanur"
            sSql = "update sysoffice_tiket_cargo set cargo_sanur = cargo_sanur+1"
            EksekusiQuery(sSql)
        Else
            txtTicketNumber_Depan.Text = "LC"
            LokasiCargo = "Lembongan"
            sSql = "update sysoffice_tiket_cargo set cargo_lembongan = cargo_lembongan+1"
            EksekusiQuery(sSql)
        End If
        ' NoTicket ties together the header, the detail and receipt rows and the
        ' GeneratePendapatanCargo call.
        NoTicket = GenerateKodeCargo(LokasiCargo)

        ' A booking flagged by isHilang cannot go ahead without a reason in txtAlasanHilang.
        If isHilang Then
            If txtAlasanHilang.Text = "" Then
                Peringatan("Transaksi tiket hilang, wajib mengisi alasan")
                Exit Sub
            End If
        End If

        ' Only the first item row is required. Rows 2 to 6 are each optional and are handled
        ' independently.
        If txtItemCargo1.Text = "" Then
            Peringatan("Minimal harus isi 1 Item Cargo")
            Exit Sub
        End If
        ' Every filled item row needs a numeric quantity, as the counts and receipt rows below
        ' convert it.
        If (txtItemCargo1.Text <> "" And Not IsNumeric(txtQtyCargo1.Text)) Or (txtItemCargo2.Text <> "" And Not IsNumeric(txtQtyCargo2.Text)) Or _
            (txtItemCargo3.Text <> "" And Not IsNumeric(txtQtyCargo3.Text)) Or (txtItemCargo4.Text <> "" And Not IsNumeric(txtQtyCargo4.Text)) Or _
            (txtItemCargo5.Text <> "" And Not IsNumeric(txtQtyCargo5.Text)) Or (txtItemCargo6.Text <> "" And Not IsNumeric(txtQtyCargo6.Text)) Then
            Peringatan("Qty item cargo harus diisi angka")
            Exit Sub
        End If

        Dim hitungQty As Integer
        Dim cekServer As Boolean = False
        ' These two tables are emptied with EksekusiQuerySQL before the field checks, so they are
        ' cleared even when a later check exits. The inserts below use EksekusiQuery instead.
        EksekusiQuerySQL("delete from sysoffice_cargoonly")
        EksekusiQuerySQL("delete from sysoffice_cargoonly_detail")

        Try
            ' Checks run in order, and only the first empty field is reported and focused.
            If cmbAgent.Text = "" Then
                Peringatan("Silahkan pilih salah satu agent")
                cmbAgent.Focus()
                Exit Sub
            ElseIf txtKodeServer.Text = "" Then
                Peringatan("Kode server masih kosong")
                txtKodeServer.Focus()
                Exit Sub
            ElseIf cmbDepart.Text = "" Then
                Peringatan("Silahkan pilih salah satu lokasi depart")
                cmbDepart.Focus()
                Exit Sub
            ElseIf cmbTimeDepart.Text = "" Then
                Peringatan("Silahkan pilih salah satu time depart")
                cmbTimeDepart.Focus()
                Exit Sub
            ElseIf cmbTimeDepart.Text = "" Then
                Peringatan("Silahkan pilih salah satu time depart")
                cmbTimeDepart.Focus()
                Exit Sub
            ElseIf cmbPaymentType.Text = "" Then
                Peringatan("Silahkan pilih salah satu Payment Type")
                cmbPaymentType.Focus()
                Exit Sub
            End If

            ' The typed server code is matched against the password column. Any matching row
            ' passes, and the server_kode value itself is not read.
            Dim SqlServerExist As New MySqlCommand("Select server_kode from sysoffice_user where password =@password", ObjKoneksiMySQL)
            SqlServerExist.Parameters.AddWithValue("@password", txtKodeServer.Text)
            ObjKoneksiMySQL.Open()
            Dim DrServerExist As MySqlDataReader = SqlServerExist.ExecuteReader
            If DrServerExist.Read Then
                cekServer = True
            Else
                Peringatan("Kode SERVER salah.")
                txtKodeServer.Text = ""
                txtKodeServer.Focus()
                ' Exit Sub inside the Try still runs the Finally, so the connection is closed.
                Exit Sub
            End If
            DrServerExist.Close()

        Catch ex As Exception
            ' Any database error here stops the save before anything is inserted.
            MsgBox(ex.Message)
            Exit Sub
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        ' hitungQty counts only rows whose item name is filled, even if a quantity was typed
        ' elsewhere. Quantities of 2 and 3 give 5.
        hitungQty = 0
        If Not txtItemCargo1.Text = "" Then
            ' Each step converts with CDbl and rounds with CInt, which uses banker's rounding. For
            ' quantities 1.5 and 2.5: 0+1.5=1.5 rounds to 2, then 2+2.5=4.5 rounds to 4.
            hitungQty = CInt(hitungQty + CDbl(txtQtyCargo1.Text))
        End If
        If Not txtItemCargo2.Text = "" Then
            hitungQty = CInt(hitungQty + CDbl(txtQtyCargo2.Text))
        End If
        If Not txtItemCargo3.Text = "" Then
            hitungQty = CInt(hitungQty + CDbl(txtQtyCargo3.Text))
        End If
        If Not txtItemCargo4.Text = "" Then
            hitungQty = CInt(hitungQty + CDbl(txtQtyCargo4.Text))
        End If
        If Not txtItemCargo5.Text = "" Then
            hitungQty = CInt(hitungQty + CDbl(txtQtyCargo5.Text))
        End If
        If Not txtItemCargo6.Text = "" Then
            hitungQty = CInt(hitungQty + CDbl(txtQtyCargo6.Text))
        End If

        ' When CkOtomatis is unchecked nothing is inserted, but the code still falls through to
        ' GeneratePendapatanCargo and the receipt dialog.
        If Not CkOtomatis.Checked Then
        Else
            ' The name is looked up with the same server code that passed the check above.
            Dim namaServer As String = GetNamadariPassword(txtKodeServer.Text)
            Dim Barang As String = ""

            ' Barang becomes a summary such as "Box (2), Bag (1), " with a trailing comma and
            ' space. The same string is stored on every receipt row.
            If Not txtItemCargo1.Text = "" Then
                Barang = Barang + txtItemCargo1.Text + " (" + txtQtyCargo1.Text + "), "
            End If
            If Not txtItemCargo2.Text = "" Then
                Barang = Barang + txtItemCargo2.Text + " (" + txtQtyCargo2.Text + "), "
            End If
            If Not txtItemCargo3.Text = "" Then
                Barang = Barang + txtItemCargo3.Text + " (" + txtQtyCargo3.Text + "), "
            End If

            If Not txtItemCargo4.Text = "" Then
                Barang = Barang + txtItemCargo4.Text + " (" + txtQtyCargo4.Text + "), "
            End If
            If Not txtItemCargo5.Text = "" Then
                Barang = Barang + txtItemCargo5.Text + " (" + txtQtyCargo5.Text + "), "
            End If
            If Not txtItemCargo6.Text = "" Then
                Barang = Barang + txtItemCargo6.Text + " (" + txtQtyCargo6.Text + "), "
            End If


            ' The first column gets '', and text values go through Esc. hitungQty and
            ' CDbl(txtTotalHarga.Text) are concatenated as they are, so the total must be numeric
            ' text.
            sSql = "insert into sysoffice_cargoonly values ('','" & Esc(dtBookingDate.Text) & "','" & Esc(NoTicket) & "','" & Esc(cmbDepart.Text) & "','" & _
                Esc(dtDateDepart.Text) & "','" & Esc(cmbTimeDepart.Text) & "','" & Esc(cmbAgent.Text) & "','" & Esc(txtBookedBy.Text) & "','" & Esc(txtHPBooked.Text) & "','" & Esc(txtPengirim.Text) & "','" & _
                Esc(txtPenerima.Text) & "','" & hitungQty & "','" & Esc(cmbPaymentType.Text) & "','" & CDbl(txtTotalHarga.Text) & "','" & Esc(txtRemark.Text) & "','" & _
                Esc(namaServer) & "',now(),'" & Esc(GlobalServerUse) & "')"

            EksekusiQuery(sSql)

            ' The receipt table is cleared before this booking's rows are added, so it then holds
            ' only this ticket's receipts.
            EksekusiQuerySQL("delete from sysoffice_cargo_receipt")

            'per barang dan qty
            If Not txtItemCargo1.Text = "" Then
                ' The detail row stores the quantity as the escaped text typed by the user. The
                ' price is converted with CDbl, so txtHargaCargo1 must be numeric.
                sSql = "insert into sysoffice_cargoonly_detail values ('','" & Esc(NoTicket) & "','" & Esc(txtItemCargo1.Text) & "','" & Esc(txtQtyCargo1.Text) & "','" & CDbl(txtHargaCargo1.Text) & "')"
                EksekusiQuery(sSql)

                'per barang / qty
                For i As Integer = 1 To CInt(txtQtyCargo1.Text)
                    sSql = "insert into sysoffice_cargo_receipt values ('','" & Esc(dtBookingDate.Text) & "','" & Esc(NoTicket) & "','" & Esc(cmbDepart.Text) & "','" & _
                    Esc(dtDateDepart.Text) & "','" & Esc(cmbTimeDepart.Text) & "','" & Esc(cmbAgent.Text) & "','" & Esc(txtBookedBy.Text) & "','" & Esc(txtHPBooked.Text) & "','" & Esc(txtPengirim.Text) & "','" & _
                    Esc(txtPenerima.Text) & "','" & hitungQty & "','" & Esc(cmbPaymentType.Text) & "','" & CDbl(txtTotalHarga.Text) & "','" & Esc(txtRemark.Text) & "','" & _
                    Esc(namaServer) & "',now(),'" & Esc(GlobalServerUse) & "','" & Esc(txtItemCargo1.Text) & "','" & 1 & "','" & Esc(Barang) & "')"
                    EksekusiQuerySQL(sSql)
                Next
            End If

            ' Rows 2 to 6 repeat the row 1 pattern, with their own item, quantity and price boxes.
            If Not txtItemCargo2.Text = "" Then
                sSql = "insert into sysoffice_cargoonly_detail values ('','" & Esc(NoTicket) & "','" & Esc(txtItemCargo2.Text) & "','" & Esc(txtQtyCargo2.Text) & "','" & CDbl(txtHargaCargo2.Text) & "')"
                EksekusiQuery(sSql)

                For i As Integer = 1 To CInt(txtQtyCargo2.Text)
                    sSql = "insert into sysoffice_cargo_receipt values ('','" & Esc(dtBookingDate.Text) & "','" & Esc(NoTicket) & "','" & Esc(cmbDepart.Text) & "','" & _
                    Esc(dtDateDepart.Text) & "','" & Esc(cmbTimeDepart.Text) & "','" & Esc(cmbAgent.Text) & "','" & Esc(txtBookedBy.Text) & "','" & Esc(txtHPBooked.Text) & "','" & Esc(txtPengirim.Text) & "','" & _
                    Esc(txtPenerima.Text) & "','" & hitungQty & "','" & Esc(cmbPaymentType.Text) & "','" & CDbl(txtTotalHarga.Text) & "','" & Esc(txtRemark.Text) & "','" & _
                    Esc(namaServer) & "',now(),'" & Esc(GlobalServerUse) & "','" & Esc(txtItemCargo2.Text) & "','" & 1 & "','" & Esc(Barang) & "')"
                    EksekusiQuerySQL(sSql)
                Next
            End If

            If Not txtItemCargo3.Text = "" Then
                sSql = "insert into sysoffice_cargoonly_detail values ('','" & Esc(NoTicket) & "','" & Esc(txtItemCargo3.Text) & "','" & Esc(txtQtyCargo3.Text) & "','" & CDbl(txtHargaCargo3.Text) & "')"
                EksekusiQuery(sSql)

                For i As Integer = 1 To CInt(txtQtyCargo3.Text)
                    sSql = "insert into sysoffice_cargo_receipt values ('','" & Esc(dtBookingDate.Text) & "','" & Esc(NoTicket) & "','" & Esc(cmbDepart.Text) & "','" & _
                    Esc(dtDateDepart.Text) & "','" & Esc(cmbTimeDepart.Text) & "','" & Esc(cmbAgent.Text) & "','" & Esc(txtBookedBy.Text) & "','" & Esc(txtHPBooked.Text) & "','" & Esc(txtPengirim.Text) & "','" & _
                    Esc(txtPenerima.Text) & "','" & hitungQty & "','" & Esc(cmbPaymentType.Text) & "','" & CDbl(txtTotalHarga.Text) & "','" & Esc(txtRemark.Text) & "','" & _
                    Esc(namaServer) & "',now(),'" & Esc(GlobalServerUse) & "','" & Esc(txtItemCargo3.Text) & "','" & 1 & "','" & Esc(Barang) & "')"
                    EksekusiQuerySQL(sSql)
                Next
            End If


            If Not txtItemCargo4.Text = "" Then
                sSql = "insert into sysoffice_cargoonly_detail values ('','" & Esc(NoTicket) & "','" & Esc(txtItemCargo4.Text) & "','" & Esc(txtQtyCargo4.Text) & "','" & CDbl(txtHargaCargo4.Text) & "')"
                EksekusiQuery(sSql)

                For i As Integer = 1 To CInt(txtQtyCargo4.Text)
                    sSql = "insert into sysoffice_cargo_receipt values ('','" & Esc(dtBookingDate.Text) & "','" & Esc(NoTicket) & "','" & Esc(cmbDepart.Text) & "','" & _
                    Esc(dtDateDepart.Text) & "','" & Esc(cmbTimeDepart.Text) & "','" & Esc(cmbAgent.Text) & "','" & Esc(txtBookedBy.Text) & "','" & Esc(txtHPBooked.Text) & "','" & Esc(txtPengirim.Text) & "','" & _
                    Esc(txtPenerima.Text) & "','" & hitungQty & "','" & Esc(cmbPaymentType.Text) & "','" & CDbl(txtTotalHarga.Text) & "','" & Esc(txtRemark.Text) & "','" & _
                    Esc(namaServer) & "',now(),'" & Esc(GlobalServerUse) & "','" & Esc(txtItemCargo4.Text) & "','" & 1 & "','" & Esc(Barang) & "')"
                    EksekusiQuerySQL(sSql)
                Next
            End If

            If Not txtItemCargo5.Text = "" Then
                sSql = "insert into sysoffice_cargoonly_detail values ('','" & Esc(NoTicket) & "','" & Esc(txtItemCargo5.Text) & "','" & Esc(txtQtyCargo5.Text) & "','" & CDbl(txtHargaCargo5.Text) & "')"
                EksekusiQuery(sSql)

                For i As Integer = 1 To CInt(txtQtyCargo5.Text)
                    sSql = "insert into sysoffice_cargo_receipt values ('','" & Esc(dtBookingDate.Text) & "','" & Esc(NoTicket) & "','" & Esc(cmbDepart.Text) & "','" & _
                    Esc(dtDateDepart.Text) & "','" & Esc(cmbTimeDepart.Text) & "','" & Esc(cmbAgent.Text) & "','" & Esc(txtBookedBy.Text) & "','" & Esc(txtHPBooked.Text) & "','" & Esc(txtPengirim.Text) & "','" & _
                    Esc(txtPenerima.Text) & "','" & hitungQty & "','" & Esc(cmbPaymentType.Text) & "','" & CDbl(txtTotalHarga.Text) & "','" & Esc(txtRemark.Text) & "','" & _
                    Esc(namaServer) & "',now(),'" & Esc(GlobalServerUse) & "','" & Esc(txtItemCargo5.Text) & "','" & 1 & "','" & Esc(Barang) & "')"
                    EksekusiQuerySQL(sSql)
                Next
            End If

            If Not txtItemCargo6.Text = "" Then
                sSql = "insert into sysoffice_cargoonly_detail values ('','" & Esc(NoTicket) & "','" & Esc(txtItemCargo6.Text) & "','" & Esc(txtQtyCargo6.Text) & "','" & CDbl(txtHargaCargo6.Text) & "')"
                EksekusiQuery(sSql)

                For i As Integer = 1 To CInt(txtQtyCargo6.Text)
                    sSql = "insert into sysoffice_cargo_receipt values ('','" & Esc(dtBookingDate.Text) & "','" & Esc(NoTicket) & "','" & Esc(cmbDepart.Text) & "','" & _
                    Esc(dtDateDepart.Text) & "','" & Esc(cmbTimeDepart.Text) & "','" & Esc(cmbAgent.Text) & "','" & Esc(txtBookedBy.Text) & "','" & Esc(txtHPBooked.Text) & "','" & Esc(txtPengirim.Text) & "','" & _
                    Esc(txtPenerima.Text) & "','" & hitungQty & "','" & Esc(cmbPaymentType.Text) & "','" & CDbl(txtTotalHarga.Text) & "','" & Esc(txtRemark.Text) & "','" & _
                    Esc(namaServer) & "',now(),'" & Esc(GlobalServerUse) & "','" & Esc(txtItemCargo6.Text) & "','" & 1 & "','" & Esc(Barang) & "')"
                    EksekusiQuerySQL(sSql)
                Next
            End If
        End If


        ' Revenue is generated before the receipt dialog, and ShowDialog blocks until that dialog
        ' closes. Only after that are the fields cleared with Kosong and the form released with
        ' Dispose.
        GeneratePendapatanCargo(NoTicket)
        frmCetakReceiptCargoOnly.ShowDialog()
        Kosong()
        Dispose()

    End Sub

    ''' <summary>
    ''' Nothing becomes "" so concatenation never sees Nothing. Other text goes through
    ''' MySqlHelper.EscapeString, which escapes quotes and backslashes so the value can sit inside a
    ''' single-quoted SQL literal.
    ''' </summary>
    Private Function Esc(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return MySqlHelper.EscapeString(value)
    End Function

End Class
