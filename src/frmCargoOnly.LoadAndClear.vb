' Sets up the cargo-only entry form when it opens and resets its inputs. On load it first shows
' one warning for each row in the lost cargo ticket table. It then branches on the form caption.
' "Edit Data Cargo" loads the header and up to six item rows for xTicketNumber into the controls
' and enables only the update button. Any other caption starts a blank direct-passenger entry with
' only the save button enabled. Kosong is the shared reset step, and changing the route refills
' the departure times from the trip table.
Imports MySql.Data.MySqlClient
Imports EASendMail
Partial Public Class frmCargoOnly
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmCargoOnly_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Kosong runs before the visibility defaults, so both branches below start with the same
        ' date formats and office ticket prefix.
        Kosong()
        lblTicketHilang.Visible = False
        lblAlasanHilang.Visible = False
        txtAlasanHilang.Visible = False
        CkOtomatis.Checked = True

        Try

            ' Each row in this table gives its own warning, built from the value in column index
            ' 1. The load carries on afterwards, so the warnings do not stop the form from
            ' opening.
            sSql = "select * from sysoffice_tiket_cargo_hilang"
            Dim ccmd As New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL)
            Dim drTiketHilang As MySqlDataReader
            ' The first shared connection is opened here, and the Finally block closes it whether
            ' the read succeeds or throws.
            ObjKoneksiMySQL.Open()
            drTiketHilang = ccmd.ExecuteReader()
            While drTiketHilang.Read
                Peringatan("Tidak dapat menginputkan Cargo " & vbCrLf & "Terdapat tiket hilang --> " & drTiketHilang(1))
            End While

            drTiketHilang.Close()

        Catch myerror As Exception
            MsgBox(myerror.Message)

        Finally
            ObjKoneksiMySQL.Close()

        End Try

        ' The caption is the only mode switch, so whoever opens the form must set exactly this
        ' text before the form loads.
        If Me.Text = "Edit Data Cargo" Then
            Kosong()
            btnSimpanCargo.Enabled = False
            btnUpdate.Enabled = True
            cmbAgent.Text = ""

            SaveLog(xKodeLogin, "Buka Form Update Cargo")

            sSql = "Select * from sysoffice_cargoonly where TicketNumber=@TicketNumber"
            Try
                Dim cmdPassenger1 As New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL2)
                cmdPassenger1.Parameters.AddWithValue("@TicketNumber", xTicketNumber)
                ' Closing first lets Open succeed even if the second shared connection was left
                ' open somewhere else.
                ObjKoneksiMySQL2.Close()
                ObjKoneksiMySQL2.Open()
                Dim ReadPassenger1 As MySqlDataReader
                ReadPassenger1 = cmdPassenger1.ExecuteReader
                If ReadPassenger1.Read = True Then
                    ' Mid counts from 1, so a stored "SC12345" splits into "SC" for the front box
                    ' and "12345" for the back box. Any characters past the seventh are dropped.
                    txtTicketNumber_Depan.Text = Mid(ReadPassenger1.Item("TicketNumber"), 1, 2)
                    txtTicketNumber_Belakang.Text = Mid(ReadPassenger1.Item("TicketNumber"), 3, 5)
                    txtHPBooked.Text = ReadPassenger1.Item("handphone")
                    cmbAgent.Text = ReadPassenger1.Item("Agent")
                    txtPenerima.Text = ReadPassenger1.Item("Penerima")
                    txtPengirim.Text = ReadPassenger1.Item("Pengirim")
                    cmbDepart.Text = ReadPassenger1.Item("Departure")
                    ' The date is formatted as yyyy-MM-dd to match the edit mask that Kosong puts
                    ' on this control.
                    dtDateDepart.Text = Format(ReadPassenger1.Item("DateDeparture"), "yyyy-MM-dd")
                    cmbTimeDepart.Text = ReadPassenger1.Item("Time")
                    cmbPaymentType.Text = ReadPassenger1.Item("PaymentType")
                    txtTotalHarga.Text = ReadPassenger1.Item("GrandTotal")
                    txtRemark.Text = ReadPassenger1.Item("remark")
                End If
                ReadPassenger1.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                ObjKoneksiMySQL2.Close()
            End Try

            ' The item rows come from a separate detail table keyed by the same ticket number,
            ' using the same close-then-open pattern on the second connection.
            sSql = "Select * from sysoffice_cargoonly_detail where TicketNumber=@TicketNumber"
            Try
                Dim cmdPassenger1 As New MySql.Data.MySqlClient.MySqlCommand(sSql, ObjKoneksiMySQL2)
                cmdPassenger1.Parameters.AddWithValue("@TicketNumber", xTicketNumber)
                ObjKoneksiMySQL2.Close()
                ObjKoneksiMySQL2.Open()
                Dim ReadPassenger1 As MySqlDataReader
                ReadPassenger1 = cmdPassenger1.ExecuteReader
                ' x is the 1-based position of each returned row, so rows fill the slots in the
                ' order the reader returns them. A seventh or later row is read but not shown.
                Dim x = 1
                While ReadPassenger1.Read = True
                    If x = 1 Then
                        txtItemCargo1.Text = ReadPassenger1.Item("NamaItem")
                        txtQtyCargo1.Text = ReadPassenger1.Item("qtyCargo")
                        txtHargaCargo1.Text = ReadPassenger1.Item("hargaCargo")

                    ElseIf x = 2 Then
                        txtItemCargo2.Text = ReadPassenger1.Item("NamaItem")
                        txtQtyCargo2.Text = ReadPassenger1.Item("qtyCargo")
                        txtHargaCargo2.Text = ReadPassenger1.Item("hargaCargo")

                    ElseIf x = 3 Then
                        txtItemCargo3.Text = ReadPassenger1.Item("NamaItem")
                        txtQtyCargo3.Text = ReadPassenger1.Item("qtyCargo")
                        txtHargaCargo3.Text = ReadPassenger1.Item("hargaCargo")

                    ElseIf x = 4 Then
                        txtItemCargo4.Text = ReadPassenger1.Item("NamaItem")
                        txtQtyCargo4.Text = ReadPassenger1.Item("qtyCargo")
                        txtHargaCargo4.Text = ReadPassenger1.Item("hargaCargo")

                    ElseIf x = 5 Then
                        txtItemCargo5.Text = ReadPassenger1.Item("NamaItem")
                        txtQtyCargo5.Text = ReadPassenger1.Item("qtyCargo")
                        txtHargaCargo5.Text = ReadPassenger1.Item("hargaCargo")

                    ElseIf x = 6 Then
                        txtItemCargo6.Text = ReadPassenger1.Item("NamaItem")
                        txtQtyCargo6.Text = ReadPassenger1.Item("qtyCargo")
                        txtHargaCargo6.Text = ReadPassenger1.Item("hargaCargo")

                    End If

                    x = x + 1
                End While
                ReadPassenger1.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                ObjKoneksiMySQL2.Close()
            End Try

        Else

            ' Kosong does not touch cmbAgent, so this default stays after the reset two steps
            ' below.
            cmbAgent.Text = "Direct Passenger"

            SaveLog(xKodeLogin, "Load main form Cargo Only")

            Kosong()

            btnSimpanCargo.Enabled = True
            btnUpdate.Enabled = False


        End If


        ' The back part of the ticket number is shown only at Office Sanur. At every other
        ' location only the prefix box is visible.
        If Not LokasiKantor = "Office Sanur" Then
            txtTicketNumber_Belakang.Visible = False
        Else
            txtTicketNumber_Belakang.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Kosong resets the entry fields to defaults. Both date pickers get the yyyy-MM-dd display,
    ''' edit and mask formats and today's date. The ticket prefix follows LokasiKantor: SC for
    ''' Office Sanur and LC otherwise. Item rows one to five get empty names and quantity "0", and
    ''' the contact, route, time, payment, remark and server code fields are emptied.
    ''' </summary>
    Sub Kosong()
        dtBookingDate.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtBookingDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtBookingDate.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtBookingDate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtBookingDate.Properties.Mask.EditMask = "yyyy-MM-dd"

        dtBookingDate.Text = Format(Now, "yyyy-MM-dd")

        dtDateDepart.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtDateDepart.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepart.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtDateDepart.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepart.Properties.Mask.EditMask = "yyyy-MM-dd"

        dtDateDepart.Text = Format(Now, "yyyy-MM-dd")

        Dim Depart As String
        If LokasiKantor = "Office Sanur" Then
            txtTicketNumber_Depan.Text = "SC"
            Depart = "Sanur"
        Else
            txtTicketNumber_Depan.Text = "LC"
            Depart = "Lembongan"
        End If

        txtItemCargo1.Text = ""
        txtItemCargo2.Text = ""
        txtItemCargo3.Text = ""
        txtItemCargo4.Text = ""
        txtItemCargo5.Text = ""
        txtQtyCargo1.Text = "0"
        txtQtyCargo2.Text = "0"
        txtQtyCargo3.Text = "0"
        txtQtyCargo4.Text = "0"
        txtQtyCargo5.Text = "0"

        txtBookedBy.Text = ""
        txtHPBooked.Text = ""
        txtPengirim.Text = ""
        txtPenerima.Text = ""
        cmbDepart.Text = ""
        cmbTimeDepart.Text = ""
        cmbPaymentType.Text = ""
        txtRemark.Text = ""
        txtKodeServer.Text = ""

    End Sub

    ''' <summary>
    ''' Clicking the agent box opens the agent picker as a modal dialog with a cargo-specific
    ''' caption. The load code does not change cmbAgent after the dialog closes.
    ''' </summary>
    Private Sub cmbAgent_Click(sender As System.Object, e As System.EventArgs) Handles cmbAgent.Click
        frmPopupAgent.Text = "Cargo Only | Data Agent"
        frmPopupAgent.ShowDialog()
    End Sub

    ''' <summary>
    ''' Any route text other than "Sanur", including an empty one, loads the Lembongan times. The
    ''' item list is cleared first, so only the newly queried times remain after IsiCombobox fills
    ''' it.
    ''' </summary>
    Private Sub cmbDepart_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbDepart.SelectedIndexChanged

        If cmbDepart.Text = "Sanur" Then

            cmbTimeDepart.Properties.Items.Clear()
            IsiCombobox(cmbTimeDepart, "select str_time from sysoffice_trip where str_rute='" + "Sanur" + "'")
        Else
            cmbTimeDepart.Properties.Items.Clear()
            IsiCombobox(cmbTimeDepart, "select str_time from sysoffice_trip where str_rute='" + "Lembongan" + "'")
        End If

    End Sub


End Class
