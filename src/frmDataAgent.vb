' Reformats numeric entries as the user types. Each of twenty-three edit boxes has its own
' EditValueChanged handler that waits until the text parses as a number, then rewrites it as a
' whole number with digit grouping and puts the caret back at the end. The handlers are identical
' apart from the control they touch and share no state, so they may fire in any order. Writing
' Text inside a handler raises EditValueChanged again on the same control; that pass reads the
' grouped string, which IsNumeric and CLng still accept, and produces the same text, so the value
' settles after one rewrite.
Partial Public Class frmDataAgent
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' These check boxes are public and declared WithEvents, so code outside the form can read
    ''' their state and a Handles clause can bind to their events; nothing in this file reads or
    ''' sets them.
    ''' </summary>
    Public WithEvents ckSaldo As DevExpress.XtraEditors.CheckEdit
    Public WithEvents ckAccount As DevExpress.XtraEditors.CheckEdit
    Public WithEvents ckKredit As DevExpress.XtraEditors.CheckEdit
    Public WithEvents ckCash As DevExpress.XtraEditors.CheckEdit

    Private Sub txtWNAOWAdultInclude_EditValueChanged(sender As Object, e As EventArgs) Handles txtWNAOWAdultInclude.EditValueChanged
        ' Empty or non-numeric text is returned untouched, so an entry that is not yet a number
        ' stays on screen exactly as typed, and clearing the box leaves it blank rather than
        ' showing 0.
        If txtWNAOWAdultInclude.Text = "" Or Not IsNumeric(txtWNAOWAdultInclude.Text) = True Then
            Exit Sub
        End If
        ' CLng rounds any fraction to the nearest whole number, with exact halves going to the
        ' even neighbour: "1234.6" becomes 1235 and "12.5" becomes 12, so these boxes cannot hold
        ' decimals. A number beyond the Long range passes IsNumeric yet makes CLng throw
        ' OverflowException.
        Dim curValue As Long = CLng(Me.txtWNAOWAdultInclude.Text)
        ' "##,##0" always shows at least one digit and groups thousands with the current culture's
        ' separator. Under an English culture, 1234567 shows as "1,234,567", 0 as "0" and -5000 as
        ' "-5,000".
        Me.txtWNAOWAdultInclude.Text = Format(curValue, "##,##0")
        ' Replacing Text does not keep the caret where the user was typing, and the inserted
        ' separators change the length, so the caret is moved past the last character to let the
        ' next keystroke append.
        Me.txtWNAOWAdultInclude.SelectionStart = Len(Me.txtWNAOWAdultInclude.Text)
    End Sub

    Private Sub txtWNAOWChildInclude_EditValueChanged(sender As Object, e As EventArgs) Handles txtWNAOWChildInclude.EditValueChanged
        If txtWNAOWChildInclude.Text = "" Or Not IsNumeric(txtWNAOWChildInclude.Text) = True Then
            Exit Sub
        End If
        ' The same steps as the adult handler above; a change to the formatting rule has to be
        ' repeated in every handler down to txtPaket5, or the boxes will disagree.
        Dim curValue As Long = CLng(Me.txtWNAOWChildInclude.Text)
        Me.txtWNAOWChildInclude.Text = Format(curValue, "##,##0")
        Me.txtWNAOWChildInclude.SelectionStart = Len(Me.txtWNAOWChildInclude.Text)
    End Sub

    Private Sub txtWNARTAdultInclude_EditValueChanged(sender As Object, e As EventArgs) Handles txtWNARTAdultInclude.EditValueChanged
        If txtWNARTAdultInclude.Text = "" Or Not IsNumeric(txtWNARTAdultInclude.Text) = True Then
            Exit Sub
        End If
        ' Leading zeros vanish on the rewrite: "007" is parsed as 7 and shown as "7".
        Dim curValue As Long = CLng(Me.txtWNARTAdultInclude.Text)
        Me.txtWNARTAdultInclude.Text = Format(curValue, "##,##0")
        Me.txtWNARTAdultInclude.SelectionStart = Len(Me.txtWNARTAdultInclude.Text)
    End Sub

    Private Sub txtWNARTChildInclude_EditValueChanged(sender As Object, e As EventArgs) Handles txtWNARTChildInclude.EditValueChanged
        If txtWNARTChildInclude.Text = "" Or Not IsNumeric(txtWNARTChildInclude.Text) = True Then
            Exit Sub
        End If
        ' Typing builds up progressively: "1", "10" and "100" are rewritten unchanged, and the
        ' fourth digit turns "1000" into "1,000".
        Dim curValue As Long = CLng(Me.txtWNARTChildInclude.Text)
        Me.txtWNARTChildInclude.Text = Format(curValue, "##,##0")
        Me.txtWNARTChildInclude.SelectionStart = Len(Me.txtWNARTChildInclude.Text)
    End Sub

    Private Sub txtWNAOWAdultEx_EditValueChanged(sender As Object, e As EventArgs) Handles txtWNAOWAdultEx.EditValueChanged
        If txtWNAOWAdultEx.Text = "" Or Not IsNumeric(txtWNAOWAdultEx.Text) = True Then
            Exit Sub
        End If
        ' A negative entry keeps its sign through CLng and Format, so "-2500" shows as "-2,500".
        Dim curValue As Long = CLng(Me.txtWNAOWAdultEx.Text)
        Me.txtWNAOWAdultEx.Text = Format(curValue, "##,##0")
        Me.txtWNAOWAdultEx.SelectionStart = Len(Me.txtWNAOWAdultEx.Text)
    End Sub

    Private Sub txtWNAOWChildEx_EditValueChanged(sender As Object, e As EventArgs) Handles txtWNAOWChildEx.EditValueChanged
        If txtWNAOWChildEx.Text = "" Or Not IsNumeric(txtWNAOWChildEx.Text) = True Then
            Exit Sub
        End If
        ' Pasting "2.4" shows "2", because the fraction is rounded away before formatting.
        Dim curValue As Long = CLng(Me.txtWNAOWChildEx.Text)
        Me.txtWNAOWChildEx.Text = Format(curValue, "##,##0")
        Me.txtWNAOWChildEx.SelectionStart = Len(Me.txtWNAOWChildEx.Text)
    End Sub

    Private Sub txtWNARTAdultEx_EditValueChanged(sender As Object, e As EventArgs) Handles txtWNARTAdultEx.EditValueChanged
        If txtWNARTAdultEx.Text = "" Or Not IsNumeric(txtWNARTAdultEx.Text) = True Then
            Exit Sub
        End If
        ' When the rewritten text equals the current text, such as a single digit, the
        ' reassignment and caret move still run but change nothing visible.
        Dim curValue As Long = CLng(Me.txtWNARTAdultEx.Text)
        Me.txtWNARTAdultEx.Text = Format(curValue, "##,##0")
        Me.txtWNARTAdultEx.SelectionStart = Len(Me.txtWNARTAdultEx.Text)
    End Sub

    Private Sub txtWNARTChildEx_EditValueChanged(sender As Object, e As EventArgs) Handles txtWNARTChildEx.EditValueChanged
        If txtWNARTChildEx.Text = "" Or Not IsNumeric(txtWNARTChildEx.Text) = True Then
            Exit Sub
        End If
        Dim curValue As Long = CLng(Me.txtWNARTChildEx.Text)
        Me.txtWNARTChildEx.Text = Format(curValue, "##,##0")
        Me.txtWNARTChildEx.SelectionStart = Len(Me.txtWNARTChildEx.Text)
    End Sub

    Private Sub txtWNIOWAdultInclude_EditValueChanged(sender As Object, e As EventArgs) Handles txtWNIOWAdultInclude.EditValueChanged
        If txtWNIOWAdultInclude.Text = "" Or Not IsNumeric(txtWNIOWAdultInclude.Text) = True Then
            Exit Sub
        End If
        ' The same parse, round, group and caret steps as the first handler, applied to this box
        ' alone.
        Dim curValue As Long = CLng(Me.txtWNIOWAdultInclude.Text)
        Me.txtWNIOWAdultInclude.Text = Format(curValue, "##,##0")
        Me.txtWNIOWAdultInclude.SelectionStart = Len(Me.txtWNIOWAdultInclude.Text)
    End Sub

    Private Sub txtWNIOWChildInclude_EditValueChanged(sender As Object, e As EventArgs) Handles txtWNIOWChildInclude.EditValueChanged
        If txtWNIOWChildInclude.Text = "" Or Not IsNumeric(txtWNIOWChildInclude.Text) = True Then
            Exit Sub
        End If
        Dim curValue As Long = CLng(Me.txtWNIOWChildInclude.Text)
        Me.txtWNIOWChildInclude.Text = Format(curValue, "##,##0")
        Me.txtWNIOWChildInclude.SelectionStart = Len(Me.txtWNIOWChildInclude.Text)
    End Sub

    Private Sub txtWNIRTAdultInclude_EditValueChanged(sender As Object, e As EventArgs) Handles txtWNIRTAdultInclude.EditValueChanged
        If txtWNIRTAdultInclude.Text = "" Or Not IsNumeric(txtWNIRTAdultInclude.Text) = True Then
            Exit Sub
        End If
        ' Rounding happens on every edit, so a value shown here is always a whole number, whatever
        ' was pasted.
        Dim curValue As Long = CLng(Me.txtWNIRTAdultInclude.Text)
        Me.txtWNIRTAdultInclude.Text = Format(curValue, "##,##0")
        Me.txtWNIRTAdultInclude.SelectionStart = Len(Me.txtWNIRTAdultInclude.Text)
    End Sub

    Private Sub txtWNIRTChildInclude_EditValueChanged(sender As Object, e As EventArgs) Handles txtWNIRTChildInclude.EditValueChanged
        If txtWNIRTChildInclude.Text = "" Or Not IsNumeric(txtWNIRTChildInclude.Text) = True Then
            Exit Sub
        End If
        Dim curValue As Long = CLng(Me.txtWNIRTChildInclude.Text)
        Me.txtWNIRTChildInclude.Text = Format(curValue, "##,##0")
        Me.txtWNIRTChildInclude.SelectionStart = Len(Me.txtWNIRTChildInclude.Text)
    End Sub

    Private Sub txtWNIOWAdultEx_EditValueChanged(sender As Object, e As EventArgs) Handles txtWNIOWAdultEx.EditValueChanged
        If txtWNIOWAdultEx.Text = "" Or Not IsNumeric(txtWNIOWAdultEx.Text) = True Then
            Exit Sub
        End If
        ' The same conversion as above; the box accepts anything typed, and only numeric text is
        ' regrouped.
        Dim curValue As Long = CLng(Me.txtWNIOWAdultEx.Text)
        Me.txtWNIOWAdultEx.Text = Format(curValue, "##,##0")
        Me.txtWNIOWAdultEx.SelectionStart = Len(Me.txtWNIOWAdultEx.Text)
    End Sub

    Private Sub txtWNIOWChildEx_EditValueChanged(sender As Object, e As EventArgs) Handles txtWNIOWChildEx.EditValueChanged
        If txtWNIOWChildEx.Text = "" Or Not IsNumeric(txtWNIOWChildEx.Text) = True Then
            Exit Sub
        End If
        Dim curValue As Long = CLng(Me.txtWNIOWChildEx.Text)
        Me.txtWNIOWChildEx.Text = Format(curValue, "##,##0")
        Me.txtWNIOWChildEx.SelectionStart = Len(Me.txtWNIOWChildEx.Text)
    End Sub

    Private Sub txtWNIRTAdultEx_EditValueChanged(sender As Object, e As EventArgs) Handles txtWNIRTAdultEx.EditValueChanged
        If txtWNIRTAdultEx.Text = "" Or Not IsNumeric(txtWNIRTAdultEx.Text) = True Then
            Exit Sub
        End If
        ' The grouped string depends on the current culture's separator, so the same value can
        ' look different on machines with other regional settings.
        Dim curValue As Long = CLng(Me.txtWNIRTAdultEx.Text)
        Me.txtWNIRTAdultEx.Text = Format(curValue, "##,##0")
        Me.txtWNIRTAdultEx.SelectionStart = Len(Me.txtWNIRTAdultEx.Text)
    End Sub

    Private Sub txtWNIRTChildEx_EditValueChanged(sender As Object, e As EventArgs) Handles txtWNIRTChildEx.EditValueChanged
        If txtWNIRTChildEx.Text = "" Or Not IsNumeric(txtWNIRTChildEx.Text) = True Then
            Exit Sub
        End If
        Dim curValue As Long = CLng(Me.txtWNIRTChildEx.Text)
        Me.txtWNIRTChildEx.Text = Format(curValue, "##,##0")
        Me.txtWNIRTChildEx.SelectionStart = Len(Me.txtWNIRTChildEx.Text)
    End Sub

    Private Sub txtHotel_EditValueChanged(sender As Object, e As EventArgs) Handles txtHotel.EditValueChanged
        If txtHotel.Text = "" Or Not IsNumeric(txtHotel.Text) = True Then
            Exit Sub
        End If
        ' The same formatting handler for this box; it neither checks nor limits the size or sign
        ' of the value.
        Dim curValue As Long = CLng(Me.txtHotel.Text)
        Me.txtHotel.Text = Format(curValue, "##,##0")
        Me.txtHotel.SelectionStart = Len(Me.txtHotel.Text)
    End Sub

    Private Sub txtActivities_EditValueChanged(sender As Object, e As EventArgs) Handles txtActivities.EditValueChanged
        If txtActivities.Text = "" Or Not IsNumeric(txtActivities.Text) = True Then
            Exit Sub
        End If
        ' The same steps; a non-numeric entry such as "abc" is left exactly as typed.
        Dim curValue As Long = CLng(Me.txtActivities.Text)
        Me.txtActivities.Text = Format(curValue, "##,##0")
        Me.txtActivities.SelectionStart = Len(Me.txtActivities.Text)
    End Sub

    Private Sub txtPaket1_EditValueChanged(sender As Object, e As EventArgs) Handles txtPaket1.EditValueChanged
        If txtPaket1.Text = "" Or Not IsNumeric(txtPaket1.Text) = True Then
            Exit Sub
        End If
        ' Each of the five Paket boxes has its own copy of this handler, and the five copies do
        ' not interact.
        Dim curValue As Long = CLng(Me.txtPaket1.Text)
        Me.txtPaket1.Text = Format(curValue, "##,##0")
        Me.txtPaket1.SelectionStart = Len(Me.txtPaket1.Text)
    End Sub

    Private Sub txtPaket2_EditValueChanged(sender As Object, e As EventArgs) Handles txtPaket2.EditValueChanged
        If txtPaket2.Text = "" Or Not IsNumeric(txtPaket2.Text) = True Then
            Exit Sub
        End If
        Dim curValue As Long = CLng(Me.txtPaket2.Text)
        Me.txtPaket2.Text = Format(curValue, "##,##0")
        Me.txtPaket2.SelectionStart = Len(Me.txtPaket2.Text)
    End Sub

    Private Sub txtPaket3_EditValueChanged(sender As Object, e As EventArgs) Handles txtPaket3.EditValueChanged
        If txtPaket3.Text = "" Or Not IsNumeric(txtPaket3.Text) = True Then
            Exit Sub
        End If
        ' A fractional halfway value goes to the even neighbour here too: "3.5" shows as "4" and
        ' "2.5" as "2".
        Dim curValue As Long = CLng(Me.txtPaket3.Text)
        Me.txtPaket3.Text = Format(curValue, "##,##0")
        Me.txtPaket3.SelectionStart = Len(Me.txtPaket3.Text)
    End Sub

    Private Sub txtPaket4_EditValueChanged(sender As Object, e As EventArgs) Handles txtPaket4.EditValueChanged
        If txtPaket4.Text = "" Or Not IsNumeric(txtPaket4.Text) = True Then
            Exit Sub
        End If
        Dim curValue As Long = CLng(Me.txtPaket4.Text)
        Me.txtPaket4.Text = Format(curValue, "##,##0")
        Me.txtPaket4.SelectionStart = Len(Me.txtPaket4.Text)
    End Sub

    Private Sub txtPaket5_EditValueChanged(sender As Object, e As EventArgs) Handles txtPaket5.EditValueChanged
        If txtPaket5.Text = "" Or Not IsNumeric(txtPaket5.Text) = True Then
            Exit Sub
        End If
        ' The last copy of the handler; the caret ends after the final digit, as in every other
        ' box.
        Dim curValue As Long = CLng(Me.txtPaket5.Text)
        Me.txtPaket5.Text = Format(curValue, "##,##0")
        Me.txtPaket5.SelectionStart = Len(Me.txtPaket5.Text)
    End Sub

End Class
