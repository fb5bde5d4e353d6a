' Event handlers for cargo rows 2 to 6 on frmCargoOnly. They keep each row's subtotal equal to
' quantity times price, format prices, subtotals and the total with thousands separators, and call
' HitungTotal after each subtotal change. Price edits for rows 3 to 6 and quantity edits for rows
' 2 to 6 write a raw product into the row's subtotal box. That write raises the subtotal handler,
' which reformats the number. Double-clicking an item box sets SelectedCargo and
' SelectedAgentCargo, then opens frmCariHargaCargo modally.
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Partial Public Class frmCargoOnly
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Price handler for row 3; rows 4 to 6 repeat it with their own boxes. A valid price is
    ''' rewritten in place with grouping, so typing 12500 shows "12,500" with the caret at the end.
    ''' The row subtotal is then recomputed and HitungTotal runs.
    ''' </summary>
    Private Sub txtHargaCargo3_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHargaCargo3.EditValueChanged
        ' Any runtime error moves on to the next statement instead of leaving the handler. A
        ' failed conversion or multiply therefore still reaches HitungTotal, and an overflowing
        ' CLng does too.
        On Error Resume Next
        ' Empty or non-numeric text sets the subtotal to zero and runs HitungTotal before leaving;
        ' HitungTotal cannot convert this price either, so the total shows 0 until it is numeric.
        If (txtHargaCargo3.Text = "") Or (IsNumeric(txtHargaCargo3.Text) = False) Then
            txtSubTotal3.Text = "0"
            HitungTotal()
            Exit Sub
        Else
            Dim angka As Long
            ' CLng rounds any fraction to the nearest whole number, with halves going to the even
            ' neighbour. So "12.6" becomes 13 and "12.5" becomes 12, and the decimals are dropped
            ' from the box.
            angka = CLng(txtHargaCargo3.Text)
            ' Assigning Text raises this handler again with the grouped string. That text is still
            ' numeric, so it converts back to the same value and formats to the same string.
            txtHargaCargo3.Text = Format(angka, "##,##0")
            ' Puts the caret after the last character, so typing continues at the end after the
            ' text is replaced.
            txtHargaCargo3.SelectionStart = Len(txtHargaCargo3.Text)

        End If
        ' Multiplies the two texts as numbers through late binding. Quantity "2" and price
        ' "12,500" give 25000, which is stored unformatted. The subtotal's own handler then shows
        ' it as "25,000".
        txtSubTotal3.Text = (txtQtyCargo3.Text * txtHargaCargo3.Text)
        HitungTotal()
    End Sub

    Private Sub txtHargaCargo4_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHargaCargo4.EditValueChanged
        On Error Resume Next
        If (txtHargaCargo4.Text = "") Or (IsNumeric(txtHargaCargo4.Text) = False) Then
            txtSubTotal4.Text = "0"
            HitungTotal()
            Exit Sub
        Else
            Dim angka As Long
            angka = CLng(txtHargaCargo4.Text)
            txtHargaCargo4.Text = Format(angka, "##,##0")
            txtHargaCargo4.SelectionStart = Len(txtHargaCargo4.Text)

        End If
        txtSubTotal4.Text = (txtQtyCargo4.Text * txtHargaCargo4.Text)
        HitungTotal()
    End Sub

    Private Sub txtHargaCargo5_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHargaCargo5.EditValueChanged
        On Error Resume Next
        If (txtHargaCargo5.Text = "") Or (IsNumeric(txtHargaCargo5.Text) = False) Then
            txtSubTotal5.Text = "0"
            HitungTotal()
            Exit Sub
        Else
            Dim angka As Long
            angka = CLng(txtHargaCargo5.Text)
            txtHargaCargo5.Text = Format(angka, "##,##0")
            txtHargaCargo5.SelectionStart = Len(txtHargaCargo5.Text)

        End If
        txtSubTotal5.Text = (txtQtyCargo5.Text * txtHargaCargo5.Text)
        HitungTotal()
    End Sub

    Private Sub txtHargaCargo6_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHargaCargo6.EditValueChanged
        On Error Resume Next
        If (txtHargaCargo6.Text = "") Or (IsNumeric(txtHargaCargo6.Text) = False) Then
            txtSubTotal6.Text = "0"
            HitungTotal()
            Exit Sub
        Else
            Dim angka As Long
            angka = CLng(txtHargaCargo6.Text)
            txtHargaCargo6.Text = Format(angka, "##,##0")
            txtHargaCargo6.SelectionStart = Len(txtHargaCargo6.Text)

        End If
        txtSubTotal6.Text = (txtQtyCargo6.Text * txtHargaCargo6.Text)
        HitungTotal()
    End Sub

    ''' <summary>
    ''' Row numbers 2 to 6 each have a double-click handler that differs only in the value given to
    ''' SelectedCargo. The agent currently shown in cmbAgent is copied alongside it.
    ''' </summary>
    Private Sub txtItemCargo2_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemCargo2.DoubleClick
        SelectedCargo = 2
        SelectedAgentCargo = cmbAgent.Text
        ' ShowDialog is modal, so this handler does not return until frmCariHargaCargo is closed.
        frmCariHargaCargo.ShowDialog()
    End Sub

    Private Sub txtItemCargo3_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemCargo3.DoubleClick
        SelectedCargo = 3
        SelectedAgentCargo = cmbAgent.Text
        frmCariHargaCargo.ShowDialog()
    End Sub

    Private Sub txtItemCargo4_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemCargo4.DoubleClick
        SelectedCargo = 4
        SelectedAgentCargo = cmbAgent.Text
        frmCariHargaCargo.ShowDialog()
    End Sub

    Private Sub txtItemCargo5_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemCargo5.DoubleClick
        SelectedCargo = 5
        SelectedAgentCargo = cmbAgent.Text
        frmCariHargaCargo.ShowDialog()
    End Sub

    Private Sub txtItemCargo6_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtItemCargo6.DoubleClick
        SelectedCargo = 6
        SelectedAgentCargo = cmbAgent.Text
        frmCariHargaCargo.ShowDialog()
    End Sub

    ''' <summary>
    ''' Only formats the total, for example 150000 becomes "150,000". It has no On Error Resume Next
    ''' and does not call HitungTotal. Empty or non-numeric text is left unchanged.
    ''' </summary>
    Private Sub txtTotalHarga_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTotalHarga.EditValueChanged
        If (txtTotalHarga.Text = "") Or (IsNumeric(txtTotalHarga.Text) = False) Then
            Exit Sub
        Else
            Dim angka As Long
            angka = CLng(txtTotalHarga.Text)
            txtTotalHarga.Text = Format(angka, "##,##0")
            txtTotalHarga.SelectionStart = Len(txtTotalHarga.Text)

        End If
    End Sub

    Private Sub txtQtyCargo2_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQtyCargo2.EditValueChanged
        On Error Resume Next
        ' Quantity is not checked before multiplying. Empty or non-numeric quantity makes the
        ' multiply fail, the subtotal stays at zero, and HitungTotal still runs.
        txtSubTotal2.Text = "0"
        ' With quantity "3" and price "12,500" the subtotal becomes 37500. The subtotal handler
        ' then formats it as "37,500".
        txtSubTotal2.Text = ((txtQtyCargo2.Text) * txtHargaCargo2.Text)
        HitungTotal()
    End Sub

    ''' <summary>
    ''' Same as the row 2 quantity handler, using row 3's boxes. Rows 4 to 6 follow the same
    ''' pattern.
    ''' </summary>
    Private Sub txtQtyCargo3_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQtyCargo3.EditValueChanged
        On Error Resume Next
        txtSubTotal3.Text = "0"
        txtSubTotal3.Text = ((txtQtyCargo3.Text) * txtHargaCargo3.Text)
        HitungTotal()
    End Sub

    Private Sub txtQtyCargo4_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQtyCargo4.EditValueChanged
        On Error Resume Next
        txtSubTotal4.Text = "0"
        txtSubTotal4.Text = ((txtQtyCargo4.Text) * txtHargaCargo4.Text)
        HitungTotal()
    End Sub

    Private Sub txtQtyCargo5_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQtyCargo5.EditValueChanged
        On Error Resume Next
        txtSubTotal5.Text = "0"
        txtSubTotal5.Text = ((txtQtyCargo5.Text) * txtHargaCargo5.Text)
        HitungTotal()
    End Sub

    Private Sub txtQtyCargo6_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQtyCargo6.EditValueChanged
        On Error Resume Next
        txtSubTotal6.Text = "0"
        txtSubTotal6.Text = ((txtQtyCargo6.Text) * txtHargaCargo6.Text)
        HitungTotal()
    End Sub

    ''' <summary>
    ''' Subtotal formatter for row 1; rows 2 to 6 repeat it. It only regroups the number and does
    ''' not call HitungTotal, because the price and quantity handlers call it after writing the
    ''' subtotal. Writing the formatted text raises the handler once more, and that pass gives the
    ''' same string.
    ''' </summary>
    Private Sub txtSubTotal1_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSubTotal1.EditValueChanged
        If (txtSubTotal1.Text = "") Or (IsNumeric(txtSubTotal1.Text) = False) Then
            Exit Sub
        Else
            Dim angka As Long
            ' The subtotal can hold a fractional product, for example 2.5 times 1000. CLng rounds
            ' it, so a subtotal like 2500.4 is shown as "2,500".
            angka = CLng(txtSubTotal1.Text)
            txtSubTotal1.Text = Format(angka, "##,##0")
            txtSubTotal1.SelectionStart = Len(txtSubTotal1.Text)

        End If
    End Sub

    Private Sub txtSubTotal2_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSubTotal2.EditValueChanged
        If (txtSubTotal2.Text = "") Or (IsNumeric(txtSubTotal2.Text) = False) Then
            Exit Sub
        Else
            Dim angka As Long
            angka = CLng(txtSubTotal2.Text)
            txtSubTotal2.Text = Format(angka, "##,##0")
            txtSubTotal2.SelectionStart = Len(txtSubTotal2.Text)

        End If
    End Sub

    Private Sub txtSubTotal3_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSubTotal3.EditValueChanged
        If (txtSubTotal3.Text = "") Or (IsNumeric(txtSubTotal3.Text) = False) Then
            Exit Sub
        Else
            Dim angka As Long
            angka = CLng(txtSubTotal3.Text)
            txtSubTotal3.Text = Format(angka, "##,##0")
            txtSubTotal3.SelectionStart = Len(txtSubTotal3.Text)

        End If
    End Sub

    Private Sub txtSubTotal4_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSubTotal4.EditValueChanged
        If (txtSubTotal4.Text = "") Or (IsNumeric(txtSubTotal4.Text) = False) Then
            Exit Sub
        Else
            Dim angka As Long
            angka = CLng(txtSubTotal4.Text)
            txtSubTotal4.Text = Format(angka, "##,##0")
            txtSubTotal4.SelectionStart = Len(txtSubTotal4.Text)

        End If
    End Sub

    Private Sub txtSubTotal5_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSubTotal5.EditValueChanged
        If (txtSubTotal5.Text = "") Or (IsNumeric(txtSubTotal5.Text) = False) Then
            Exit Sub
        Else
            Dim angka As Long
            angka = CLng(txtSubTotal5.Text)
            txtSubTotal5.Text = Format(angka, "##,##0")
            txtSubTotal5.SelectionStart = Len(txtSubTotal5.Text)

        End If
    End Sub

    Private Sub txtSubTotal6_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSubTotal6.EditValueChanged
        If (txtSubTotal6.Text = "") Or (IsNumeric(txtSubTotal6.Text) = False) Then
            Exit Sub
        Else
            Dim angka As Long
            angka = CLng(txtSubTotal6.Text)
            txtSubTotal6.Text = Format(angka, "##,##0")
            txtSubTotal6.SelectionStart = Len(txtSubTotal6.Text)

        End If
    End Sub


    ''' <summary>
    ''' Checking CkOtomatis makes the trailing ticket-number box read-only, and unchecking makes it
    ''' editable again. The ReadOnly flag therefore always equals the check state.
    ''' </summary>
    Private Sub CkOtomatis_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CkOtomatis.CheckedChanged
        If CkOtomatis.Checked = True Then
            txtTicketNumber_Belakang.Properties.ReadOnly = True
        Else
            txtTicketNumber_Belakang.Properties.ReadOnly = False
        End If

    End Sub

    Private Sub cmbPaymentType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPaymentType.SelectedIndexChanged

    End Sub


End Class
