' Loads one check-in row, picked by the ticket number in xTicketNumber, into the form's controls
' and private fields, and on save turns that booking into a refund. Setting the agent and ticket
' boxes during load fires their handlers: one rebuilds the payment-type list from the agent's
' flags, the other fills the refund amount. The save button then runs three updates in order
' through EksekusiPerintah. The two share the GagalEksekusi flag, so the first failure stops the
' rest. The pendapatan update uses ObjKoneksiMySQL; the other two use ObjKoneksiMySQL2.
Imports MySql.Data.MySqlClient
Public Class frmCancellationCheckin

    ''' <summary>
    ''' The load handler fills these from the check-in row. The count and nominal fields among them
    ''' get 0 (stored as the string "0") instead of values from the row.
    ''' </summary>
    Private AdaReturn As String
    Private adaExtra As String
    Private WNA_Adult As Integer
    Private WNA_Child As Integer
    Private WNI_Adult As Integer
    Private WNI_Child As Integer
    Private Num_AmbilNetAgent As Decimal
    Private dtBookingDate As String
    Private txtTicketNumber As String
    Private cmbAgent As String
    Private cmbTrip As String
    Private txtBookedBy As String
    Private cmbAdaCargo As String
    Private txtNumWNAAdult As String
    Private txtNumWNAChild As String
    Private txtNumWNIADult As String
    Private txtNumWNICHild As String
    Private txtNumFOC As String
    Private txtNumGuide As String
    Private txtNumInfant As String
    Private cmbDepart As String
    Private cmbAdaReturn As String
    Private dtDateDepart As String
    Private cmbTimeDepart As String
    Private cmbPinPoinPickupDepart As String
    Private txtDriverPinPoinDepart As String
    Private cmbDropOffDepart As String
    Private txtDriverDropOffDepart As String
    Private txtNominalExtra As String
    Private txtNominalAdditional As String
    Private cmbPaymentTypeCollect As String
    Private TempJumlahCollect As String
    Private cmbBank As String
    Private txtNominalCargo As String
    Private txtEstimasiTotal As String
    Private TempDownPayment As String
    Private txtSisaPembayaran As String
    Private txtHPBooked As String
    Private txtRemark As String
    Private PassName As String
    ''' <summary>
    ''' Reset at the start of each save and set by EksekusiPerintah on the first failing command.
    ''' </summary>
    Private GagalEksekusi As Boolean

    Private Sub frmCancellationCheckin_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim oDataReader As MySqlDataReader

        sSql = "select * from sysoffice_checkin where TicketNumber=@TicketNumber"
        Try
            Dim oCommand = New MySqlCommand(sSql, ObjKoneksiMySQL2)
            ' The ticket number goes in as a parameter, so its text is never spliced into the SQL.
            oCommand.Parameters.AddWithValue("@TicketNumber", xTicketNumber)
            ObjKoneksiMySQL2.Open()
            oDataReader = oCommand.ExecuteReader()

            If oDataReader.Read Then
                ' Setting txtAgent fires txtAgent_EditValueChanged, which clears and refills
                ' cmbPaymentTypeCheckin. That is why the payment type is only assigned below,
                ' after the refill.
                txtAgent.Text = oDataReader.Item("Agent").ToString
                txtBookingDate.Text = oDataReader.Item("BookingDate").ToString
                txtDepart.Text = oDataReader.Item("Departure").ToString
                ' Setting the ticket number fires its handler, which fills txtNominalRefund. The
                ' negative-refund check at the end of this block reads that value.
                txtNomerTiket.Text = oDataReader.Item("TicketNumber").ToString
                txtTime.Text = oDataReader.Item("TimeDeparture").ToString
                cmbPaymentTypeCheckin.Text = oDataReader.Item("PaymentType").ToString

                ' These reads convert without ToString, so a NULL in any of these columns throws
                ' into the Catch below, and the fields after it stay unset.
                AdaReturn = oDataReader("status_return")
                ' A zero extra total gives "TIDAK"; any other value gives "YA".
                If oDataReader("TotalHargaExtra") = 0 Then
                    adaExtra = "TIDAK"
                Else
                    adaExtra = "YA"
                End If
               
                WNA_Adult = oDataReader("numWNA_Adult")
                WNA_Child = oDataReader("numWNA_Child")
                WNI_Adult = oDataReader("numWNI_Adult")
                WNI_Child = oDataReader("numWNI_Child")


                dtBookingDate = oDataReader.Item("BookingDate").ToString
                txtTicketNumber = oDataReader.Item("TicketNumber").ToString
                cmbAgent = oDataReader.Item("Agent").ToString
                cmbTrip = oDataReader.Item("TipeTrip").ToString
                txtBookedBy = oDataReader.Item("BookedBy").ToString
                cmbAdaCargo = oDataReader.Item("status_cargo").ToString
                txtNumWNAAdult = 0
                txtNumWNAChild = 0
                txtNumWNIADult = 0
                txtNumWNICHild = 0
                txtNumFOC = 0
                txtNumGuide = 0
                txtNumInfant = 0
                cmbDepart = oDataReader.Item("Departure").ToString
                cmbAdaReturn = oDataReader.Item("status_return").ToString
                dtDateDepart = oDataReader.Item("DateDeparture").ToString
                cmbTimeDepart = oDataReader.Item("TimeDeparture").ToString
                cmbPinPoinPickupDepart = oDataReader.Item("PinPointPickupDep").ToString
                txtDriverPinPoinDepart = oDataReader.Item("DriverPinPointDep").ToString
                cmbDropOffDepart = oDataReader.Item("DropOffDep").ToString
                txtDriverDropOffDepart = oDataReader.Item("DriverDropOffDep").ToString
                txtNominalExtra = 0
                txtNominalAdditional = 0
                cmbPaymentTypeCollect = oDataReader.Item("PaymentType").ToString
                TempJumlahCollect = oDataReader.Item("TotalHargaTIket").ToString
                cmbBank = oDataReader.Item("bank").ToString
                txtNominalCargo = 0
                txtEstimasiTotal = 0
                TempDownPayment = 0
                txtSisaPembayaran = 0
                txtHPBooked = oDataReader.Item("handphone").ToString
                txtRemark = oDataReader.Item("remark").ToString

                ' After load the payment type is locked, and only the negative-refund rule below
                ' changes it.
                cmbPaymentTypeCheckin.Properties.ReadOnly = True
                PassName = oDataReader.Item("PassangerName").ToString

                ' A negative refund forces "Account", and that selects the Account branch of the
                ' pendapatan update on save.
                If txtNominalRefund.Text < 0 Then
                    cmbPaymentTypeCheckin.Text = "Account"
                End If

            Else
                ' If the ticket is not found, every field keeps its default and the controls keep
                ' whatever they held.
                Peringatan("Ticket Number tidak ditemukan")
            End If
            oDataReader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL2.Close()
        End Try
        ' This runs after the Finally, whether the load succeeded or not.
        Num_AmbilNetAgent = 0
    End Sub

    Private Sub frmCancellationCheckin_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub txtAgent_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtAgent.EditValueChanged
        ' Each of these stays 0 unless its flag is set, so a disabled payment method adds id 0 to
        ' the list.
        Dim Cash As Integer
        Dim Credit As Integer
        Dim Saldo As Integer
        Dim Accounting As Integer
        Dim IsiCash As Integer
        Dim IsiCredit As Integer
        Dim IsiSaldo As Integer
        Dim IsiAccount As Integer

        Dim sSql1 As String = ""


        Dim sSql2 As String = ""
        Dim oDataReader As MySqlDataReader

        Try
            sSql = "select isCash, isCredit,isSaldo, isAccount,telp  from sysoffice_agent where nama_agent=@nama_agent "
            Dim oCommand = New MySqlCommand(sSql, ObjKoneksiMySQL)
            oCommand.Parameters.AddWithValue("@nama_agent", txtAgent.Text)
            ObjKoneksiMySQL.Open()
            oDataReader = oCommand.ExecuteReader()

            ' If the agent name has no row, all four flags stay 0 and the list becomes
            ' ('0','0','0').
            If oDataReader.Read Then
                IsiCash = oDataReader(0)
                IsiCredit = oDataReader(1)
                IsiSaldo = oDataReader(2)
                IsiAccount = oDataReader(3)
            End If

            ' Each flag maps to a fixed id: cash 1, credit 2, saldo 3, account 4.
            If IsiCash = 1 Then
                Cash = 1
            End If

            If IsiCredit = 1 Then
                Credit = 2
            End If
            If IsiSaldo = 1 Then
                Saldo = 3
            End If
            If IsiAccount = 1 Then
                Accounting = 4
            End If

            ' Example: with isCash=1, isCredit=0 and isSaldo=1, sSql2 ends with in ('1','0','3').
            sSql1 = "SELECT PaymentType as id, PaymentType as name FROM sysoffice_PaymenType where id in ('" & Cash & "','" & Credit & "','" & Saldo & "','" & Accounting & "')"
            sSql2 = "SELECT PaymentType as id, PaymentType as name FROM sysoffice_PaymenType where id in ('" & Cash & "','" & Credit & "','" & Saldo & "')"

            oDataReader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try

        cmbPaymentTypeCheckin.Properties.Items.Clear()
        ' Only the three-id query fills the combo, so id 4 never comes from the agent's flags.
        IsiCombobox(cmbPaymentTypeCheckin, sSql2)

    End Sub

    ''' <summary>
    ''' Runs three separate commands with no shared transaction. A failed step shows a message,
    ''' the later steps are skipped, and the success message appears only when every step succeeds.
    ''' </summary>
    Private Sub btnSimpanCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnSimpanCancel.Click
        GagalEksekusi = False


        ' The refund is recalculated with "Cash" rather than read from the formatted box, and is
        ' stored as a string.
        sSql = "update sysoffice_checkin set nominal_refund = @nominal_refund where TicketNumber=@TicketNumber"
        Dim oCommandRefund = New MySqlCommand(sSql, ObjKoneksiMySQL2)
        oCommandRefund.Parameters.AddWithValue("@nominal_refund", CStr(GetJumlahRefund(txtNomerTiket.Text, "Cash")))
        oCommandRefund.Parameters.AddWithValue("@TicketNumber", Me.txtNomerTiket.Text)
        EksekusiPerintah(oCommandRefund)

        ' This zeroes every passenger count and money column on the check-in row and sets its
        ' remark to 'REFUND'. The refund amount written just before is the only money value left
        ' on the row.
        sSql = " update sysoffice_checkin set numWNA_Adult=0, numWNA_Child=0, numWNI_Adult=0,  numWNI_Child=0, numFOC=0, numGuide=0, NumBaby=0,TotalHargaTiket=0, AdditionalCharges=0,  downpayment=0, sisabayar=0, jumlah_bayar=0, remark='REFUND' where TicketNumber=@TicketNumber"
        Dim oCommandCheckin = New MySqlCommand(sSql, ObjKoneksiMySQL2)
        oCommandCheckin.Parameters.AddWithValue("@TicketNumber", txtNomerTiket.Text)
        EksekusiPerintah(oCommandCheckin)

        ' The payment type, locked on load, decides whether the account amount is kept.
        If cmbPaymentTypeCheckin.Text = "Account" Then

            ' MySQL evaluates single-table UPDATE assignments left to right, so
            ' nominal_total_price is computed before nominal_boat and nominal_additional are
            ' zeroed. Example: total 500, boat 300, activity 50, hotel 0, additional 20 gives 500
            ' - 370 = 130. Moving the zeroing earlier would subtract zeros. nominal_account keeps
            ' the extra charge plus cargo.
            sSql = " update sysoffice_pendapatan  set wna_adult=0, wna_child=0, wni_adult=0,  wni_child=0, foc=0, guide=0, infant=0, cargo=0,  nominal_total_price = nominal_total_price - (nominal_boat + nominal_activity + nominal_hotel + nominal_additional),  nominal_collect_cash=0, nominal_collect_BCA=0, nominal_collect_BRI=0, nominal_boat=0, nominal_additional=0,  nominal_account= (nominal_extra_charge+nominal_cargo), nominal_fee=0 where ticket_number=@ticket_number"
            Dim oCommandPendapatan = New MySqlCommand(sSql, ObjKoneksiMySQL)
            oCommandPendapatan.Parameters.AddWithValue("@ticket_number", txtNomerTiket.Text)
            EksekusiPerintah(oCommandPendapatan)

        Else

            ' This is the same statement as the Account branch, except nominal_account is set to
            ' 0.
            sSql = " update sysoffice_pendapatan  set wna_adult=0, wna_child=0, wni_adult=0,  wni_child=0, foc=0, guide=0, infant=0, cargo=0,  nominal_total_price = nominal_total_price - (nominal_boat + nominal_activity + nominal_hotel + nominal_additional),  nominal_collect_cash=0, nominal_collect_BCA=0, nominal_collect_BRI=0, nominal_boat=0, nominal_additional=0,  nominal_account=0, nominal_fee=0 where ticket_number=@ticket_number"
            Dim oCommandPendapatan = New MySqlCommand(sSql, ObjKoneksiMySQL)
            oCommandPendapatan.Parameters.AddWithValue("@ticket_number", txtNomerTiket.Text)
            EksekusiPerintah(oCommandPendapatan)

        End If
        ' The message shows only if none of the three commands set the failure flag.
        If Not GagalEksekusi Then PesanProses("Proses Refund sukses.")

    End Sub

    ''' <summary>
    ''' Opens and closes the command's own connection for each call. Errors are shown, not rethrown,
    ''' and mark the save as failed, so the later calls of the same save do nothing.
    ''' </summary>
    Private Sub EksekusiPerintah(ByVal oCommand As MySqlCommand)
        ' After a failure earlier in the same save, the command is skipped without touching its
        ' connection.
        If GagalEksekusi Then Return
        Try
            oCommand.Connection.Open()
            oCommand.ExecuteNonQuery()
        Catch ex As Exception
            GagalEksekusi = True
            MsgBox(ex.Message)
        Finally
            oCommand.Connection.Close()
        End Try
    End Sub

    Private Sub txtNomerTiket_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtNomerTiket.EditValueChanged
        ' The refund is recomputed, always with "Cash", whenever the ticket number changes,
        ' including when load sets it.
        txtNominalRefund.Text = GetJumlahRefund(txtNomerTiket.Text, "Cash")
    End Sub

    Private Sub txtNominalRefund_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtNominalRefund.EditValueChanged
        ' Empty or non-numeric text is left as typed.
        If txtNominalRefund.Text = "" Or Not IsNumeric(Me.txtNominalRefund.Text) Then
        Else
            Dim nilai As Long = CLng(txtNominalRefund.Text)
            ' Example: 1500000 becomes "1,500,000", with the group separator of the current
            ' culture. Writing Text here fires this handler again, but the formatted text
            ' reformats to itself, so the cycle stops.
            txtNominalRefund.Text = Format(nilai, "##,##0")
            ' This moves the caret to the end, so typing continues after the reformatted digits.
            txtNominalRefund.SelectionStart = Len(txtNominalRefund.Text)
        End If
    End Sub
End Class
