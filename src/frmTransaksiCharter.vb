Imports MySql.Data.MySqlClient
''' <summary>
''' Form for entering a new chartered-boat transaction or editing an existing one. On save it writes
''' matching rows to sysoffice_chartered and sysoffice_checkin, then calls
''' GeneratePendapatanChartered and refreshes frmInfoListCharter.
''' </summary>
Public Class frmTransaksiCharter
    ''' <summary>
    ''' Set True by EksekusiPerintah whenever a command throws. btnSimpanCargo_Click clears it
    ''' before its write sequence and checks it only afterwards, so a failure in any one of several
    ''' commands still stops the follow-up steps.
    ''' </summary>
    Private GagalEksekusi As Boolean

    ''' <summary>
    ''' The departure-time list follows the departure point: exactly "Sanur" loads Sanur trips, and
    ''' any other text, including empty, loads Lembongan trips.
    ''' </summary>
    Private Sub cmbDepart_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbDepart.SelectedIndexChanged
        If cmbDepart.Text = "Sanur" Then
            ' The list is cleared before refilling so times from the previously chosen route do
            ' not pile up.
            cmbTimeDepart.Properties.Items.Clear()
            IsiCombobox(cmbTimeDepart, "select str_time from sysoffice_trip where str_rute='Sanur'")
        Else
            cmbTimeDepart.Properties.Items.Clear()
            IsiCombobox(cmbTimeDepart, "select str_time from sysoffice_trip where str_rute='Lembongan'")
        End If
    End Sub
    ''' <summary>
    ''' Resets the form to the new-transaction state. The placeholder ticket number set here is the
    ''' exact literal btnSimpanCargo_Click compares against to choose between insert and update.
    ''' </summary>
    Sub Kosong()
        ' Display, edit and mask formats all use yyyy-MM-dd, so the text later bound as the depart
        ' date parameter is in that form.
        dtDateDepart.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtDateDepart.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepart.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtDateDepart.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepart.Properties.Mask.EditMask = "yyyy-MM-dd"
        dtDateDepart.Text = Format(Now, "yyyy-MM-dd")
        txtTicketNumber.Text = "OTOMATIS OLEH SISTEM"
        cmbBoatBrangkat.Text = ""
        cmbAgent.Text = ""
        txtBookedBy.Text = ""
        cmbDepart.Text = ""
        cmbTimeDepart.Text = ""
        txtDestination.Text = ""
        txtJumlahPax.Text = ""
        cmbPaymentType.Text = ""
        ' Starts at "0", which the save validation treats the same as an empty amount.
        txtTotalBayar.Text = "0"
        txtRemark.Text = ""
        txtKodeServer.Text = ""
    End Sub

    Private Sub EksekusiPerintah(ByVal perintah As String, ByVal ParamArray nilai() As Object)
        Try
            Dim cmd As New MySqlCommand(perintah, ObjKoneksiMySQL)
            For i As Integer = 0 To nilai.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, nilai(i))
            Next
            ' Closing first keeps Open from throwing if the shared connection was left open
            ' elsewhere.
            ObjKoneksiMySQL.Close()
            ObjKoneksiMySQL.Open()
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            GagalEksekusi = True
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Opens frmPopupAgent modally with its caption set first. The save validation also calls this
    ''' when no agent has been chosen.
    ''' </summary>
    Private Sub cmbAgent_Click(sender As Object, e As EventArgs) Handles cmbAgent.Click
        frmPopupAgent.Text = "Boat Chartered"
        frmPopupAgent.ShowDialog()
    End Sub
    ''' <summary>
    ''' Reformats the amount with group separators as it changes: 1500000 becomes "1,500,000" under
    ''' a culture using commas. Empty or non-numeric text is left untouched.
    ''' </summary>
    Private Sub txtTotalBayar_EditValueChanged(sender As Object, e As EventArgs) Handles txtTotalBayar.EditValueChanged
        If txtTotalBayar.Text = "" Or Not IsNumeric(txtTotalBayar.Text) Then
        Else
            Dim Cur As Long
            Cur = CLng(txtTotalBayar.Text)
            txtTotalBayar.Text = Format(Cur, "##,##0")
            ' Replacing Text moves the caret, so it is put back at the end for continued typing.
            txtTotalBayar.SelectionStart = Len(txtTotalBayar.Text)
        End If
    End Sub


    ''' <summary>
    ''' The form is always cleared first. In edit mode the fields are refilled from the record for
    ''' xTicketNumber. That replaces the placeholder ticket number, so saving takes the update
    ''' branch.
    ''' </summary>
    Private Sub frmTransaksiCharter_Load(sender As Object, e As EventArgs) Handles Me.Load
        Kosong()
        If Not EditChartered Then
            btnSimpanCargo.Text = "Simpan Transaksi"
        Else
            btnSimpanCargo.Text = "Update Transaksi"
            CariDetailTransaksi(xTicketNumber)
        End If
    End Sub
    ''' <summary>
    ''' Reads one chartered row by ticket number on the second connection, ObjKoneksiMySQL2, and
    ''' copies its columns into the controls. If no row matches, it warns and disposes the form.
    ''' </summary>
    Sub CariDetailTransaksi(ByVal Ticket As String)

        Try

            sSql = "select * from sysoffice_chartered where ticketnumber=@ticket"
            Dim cmdcari As New MySqlCommand(sSql, ObjKoneksiMySQL2)
            cmdcari.Parameters.AddWithValue("@ticket", Ticket)
            ObjKoneksiMySQL2.Open()
            Dim drCari As MySqlDataReader
            drCari = cmdcari.ExecuteReader
            If drCari.Read = True Then
                txtTicketNumber.Text = drCari!ticketnumber
                cmbBoatBrangkat.Text = drCari!nama_boat
                cmbAgent.Text = drCari!agent

                cmbDepart.Text = drCari!depart
                dtDateDepart.Text = drCari!depart_date
                cmbTimeDepart.Text = drCari!depart_time
                txtDestination.Text = drCari!destination

                txtBookedBy.Text = drCari!booking_by
                txtJumlahPax.Text = drCari!jumlah_pax
                cmbPaymentType.Text = drCari!payment_type
                ' Setting the amount text raises EditValueChanged, which applies the thousands
                ' formatting to the stored value.
                txtTotalBayar.Text = drCari!nominal_bayar
                txtRemark.Text = drCari!remark


            Else

                Peringatan("Kode transaksi tidak ditemukan")
                ' After disposal the reader is still closed below, and the Finally block still
                ' closes the connection.
                Me.Dispose()
            End If
            drCari.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL2.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Works in a fixed order: verify the server code, validate each field, then write. Any failed
    ''' check exits before anything is written.
    ''' </summary>
    Private Sub btnSimpanCargo_Click(sender As Object, e As EventArgs) Handles btnSimpanCargo.Click
        Try
            ' The code typed in txtKodeServer must match a password in sysoffice_user. Only the
            ' existence of a row is tested; server_kode is not read. The same text later supplies
            ' the user name and account code for the saved rows and the log.
            Dim KomKode As New MySqlCommand("Select server_kode from sysoffice_user where password =@password", ObjKoneksiMySQL)
            KomKode.Parameters.AddWithValue("@password", txtKodeServer.Text)
            ObjKoneksiMySQL.Close()
            ObjKoneksiMySQL.Open()
            Dim drKomKode As MySqlDataReader
            drKomKode = KomKode.ExecuteReader

            If drKomKode.Read Then
            Else
                drKomKode.Close()
                ObjKoneksiMySQL.Close()
                Peringatan("Kode SERVER salah.")
                txtKodeServer.Text = ""
                txtKodeServer.Focus()
                Exit Sub
            End If

            drKomKode.Close()
            ObjKoneksiMySQL.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            ObjKoneksiMySQL.Close()
            Exit Sub
        End Try
        ObjKoneksiMySQL.Close()

        ' Required fields are checked in screen order. The first empty one gets a warning and
        ' focus, and the handler stops.
        If cmbBoatBrangkat.Text = "" Then
            Peringatan("Silahkan pilih boat yang berangkat")
            cmbBoatBrangkat.Focus()
            Exit Sub
        End If
        If cmbAgent.Text = "" Then
            Peringatan("Silahkan pilih salah satu Agent")
            ' A missing agent reopens the agent popup instead of just moving focus.
            cmbAgent_Click(sender, e)

            Exit Sub
        End If
        If txtBookedBy.Text = "" Then
            Peringatan("Kolom booked by masih kosong")
            txtBookedBy.Focus()
            Exit Sub
        End If
        If cmbDepart.Text = "" Then
            Peringatan("Silahkan pilih salah satu lokasi depart")
            cmbDepart.Focus()
            Exit Sub
        End If
        If cmbTimeDepart.Text = "" Then
            Peringatan("Silahkan pilih salah satu Time depart")
            cmbTimeDepart.Focus()
            Exit Sub
        End If
        If txtDestination.Text = "" Then
            Peringatan("Kolom destination masih kosong")
            txtDestination.Focus()
            Exit Sub
        End If
        If txtJumlahPax.Text = "" Then
            Peringatan("Kolom Jumlah PAX masih kosong")
            txtJumlahPax.Focus()
            Exit Sub
        End If
        If cmbPaymentType.Text = "" Then
            Peringatan("Silahkan pilih salah satu Tipe Pembayaran")
            cmbPaymentType.Focus()
            Exit Sub
        End If
        ' The amount must be non-empty, numeric and not the literal "0".
        If txtTotalBayar.Text = "" Or Not IsNumeric(txtTotalBayar.Text) Or txtTotalBayar.Text = "0" Then
            Peringatan("Silahkan isi Nominal Pembayaran")
            txtTotalBayar.Focus()
            Exit Sub
        End If
        GagalEksekusi = False
        ' The placeholder from Kosong means a new record. Any other ticket number came from
        ' CariDetailTransaksi and means an edit.
        If txtTicketNumber.Text = "OTOMATIS OLEH SISTEM" Then

            Dim KodeCharter As String
            KodeCharter = GenerateKodeCharter()

            ' The NomerCharter counter in sysoffice_tiket is incremented right after a code is
            ' obtained, and before any row is inserted.
            sSql = "update sysoffice_tiket set NomerCharter = NomerCharter + 1"
            EksekusiQuery(sSql)

            'simpan depart 
            sSql = "insert into sysoffice_chartered values (@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11,@p12)"
            ' Thirteen values fill @p0 to @p12. Because the insert names no columns, their order
            ' must match the table's column order. CDbl then CStr removes separators, so
            ' "1,500,000" is stored as "1500000".
            EksekusiPerintah(sSql, KodeCharter, cmbBoatBrangkat.Text, cmbAgent.Text, cmbDepart.Text, dtDateDepart.Text, cmbTimeDepart.Text, txtDestination.Text, txtBookedBy.Text, txtJumlahPax.Text, _
                    cmbPaymentType.Text, CStr(CDbl(txtTotalBayar.Text)), txtRemark.Text, GetNamadariPassword(txtKodeServer.Text))

            'input ke table check in
            sSql = "insert into sysoffice_checkin values('',@p0,@p1, 'Chartered Boat',@p2,@p3,'0','0','0', '0','0','0','0',@p4,@p5,@p6, '-','-','-','-','" & _
                   "TIDAK" & "','TIDAK', @p7,@p8,@p9,'0','0','0', @p10,@p11,'0','Belum','1990-01-01','','Belum','0','0','1',@p12, '" & "Chartered" & "',0,@p13,'" & _
            "0" & "','0','0','0','-','','','0','-','-',0,'-','-','-', now(),'-')"
            ' Fourteen values fill @p0 to @p13, and the remaining columns are fixed literals. The
            ' payment type goes to @p7, @p10 and @p13, and the amount to @p9 and @p11. @p12 is the
            ' booked-by text plus the pax count, for example "Guest (12) ".
            EksekusiPerintah(sSql, Format(Now, "yyyy-MM-dd"), KodeCharter, txtBookedBy.Text, cmbAgent.Text, cmbDepart.Text, dtDateDepart.Text, cmbTimeDepart.Text, _
                   cmbPaymentType.Text, GetNamadariPassword(txtKodeServer.Text), CStr(CDbl(txtTotalBayar.Text)), cmbPaymentType.Text, CStr(CDbl(txtTotalBayar.Text)), txtBookedBy.Text & " (" & txtJumlahPax.Text & ") ", cmbPaymentType.Text)
            ' If either insert failed, the revenue, log, message, grid refresh and closing steps
            ' are skipped, and the form stays open.
            If GagalEksekusi Then Exit Sub
            ' cmbBank is enabled only for Transfer, but its text is passed whatever the payment
            ' type.
            GeneratePendapatanChartered(KodeCharter, cmbBank.Text)
            Dim akun As String = GetKodeUserdariPassword(txtKodeServer.Text)
            SaveLog(akun, "Simpan Transaksi Chartered, Tanggal :" & dtDateDepart.Text & ", Nominal Bayar Rp. " & txtTotalBayar.Text & ". Kode Transaksi : " & KodeCharter)
            PesanProses("Simpan Transaksi Chartered, Tanggal :" & dtDateDepart.Text & ", Nominal Bayar Rp. " & txtTotalBayar.Text & ". Kode Transaksi : " & KodeCharter)

        Else
            ' An edit deletes the chartered, check-in and revenue rows for this ticket, then
            ' re-inserts them under the same number. All three deletes are attempted, and any
            ' failure is only checked after the inserts.
            EksekusiPerintah("delete from sysoffice_chartered where ticketnumber=@p0", txtTicketNumber.Text)
            EksekusiPerintah("delete from sysoffice_checkin where TicketNumber=@p0", txtTicketNumber.Text)
            EksekusiPerintah("delete from sysoffice_pendapatan where ticket_number=@p0", txtTicketNumber.Text)

            sSql = "insert into sysoffice_chartered values (@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11,@p12)"
            EksekusiPerintah(sSql, txtTicketNumber.Text, cmbBoatBrangkat.Text, cmbAgent.Text, cmbDepart.Text, dtDateDepart.Text, cmbTimeDepart.Text, txtDestination.Text, txtBookedBy.Text, txtJumlahPax.Text, _
                    cmbPaymentType.Text, CStr(CDbl(txtTotalBayar.Text)), txtRemark.Text, GetNamadariPassword(txtKodeServer.Text))

            'input ke table check in
            sSql = "insert into sysoffice_checkin values('',@p0,@p1, 'Chartered Boat',@p2,@p3,'0','0','0', '0','0','0','0',@p4,@p5,@p6, '-','-','-','-','" & _
                   "TIDAK" & "','TIDAK', @p7,@p8,@p9,'0','0','0', @p10,@p11,'0','Belum','1990-01-01','','Belum','0','0','1',@p12, '" & "Chartered" & "',0,@p13,'" & _
            "0" & "','0','0','0','-','','','0','-','-',0,'-','-','-', now(),'-')"

            EksekusiPerintah(sSql, Format(Now, "yyyy-MM-dd"), txtTicketNumber.Text, txtBookedBy.Text, cmbAgent.Text, cmbDepart.Text, dtDateDepart.Text, cmbTimeDepart.Text, _
                   cmbPaymentType.Text, GetNamadariPassword((txtKodeServer.Text)), CStr(CDbl(txtTotalBayar.Text)), cmbPaymentType.Text, CStr(CDbl(txtTotalBayar.Text)), txtBookedBy.Text & " (" & txtJumlahPax.Text & ") ", cmbPaymentType.Text)
            If GagalEksekusi Then Exit Sub
            ' The revenue rows deleted above are regenerated here for the same ticket number.
            GeneratePendapatanChartered(txtTicketNumber.Text, cmbBank.Text)
            Dim akun As String = GetKodeUserdariPassword((txtKodeServer.Text))
            SaveLog(akun, "UPDATE Transaksi Chartered, Tanggal :" & dtDateDepart.Text & ", Nominal Bayar Rp. " & txtTotalBayar.Text & ". Kode Transaksi : " & txtTicketNumber.Text)
            PesanProses("UPDATE Transaksi Chartered, Tanggal :" & dtDateDepart.Text & ", Nominal Bayar Rp. " & txtTotalBayar.Text & ". Kode Transaksi : " & txtTicketNumber.Text)
        End If
        ' Reached only when no command set GagalEksekusi; the list form is refreshed before this
        ' one closes.
        frmInfoListCharter.IsiGrid()
        Me.Dispose()
    End Sub

    Private Sub cmbPaymentType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbPaymentType.SelectedIndexChanged
        ' The bank choice is enabled only for the exact text "Transfer". Any other payment type
        ' disables it.
        If cmbPaymentType.Text = "Transfer" Then
            cmbBank.Enabled = True
        Else
            cmbBank.Enabled = False
        End If

    End Sub

End Class
