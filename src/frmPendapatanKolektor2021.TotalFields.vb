' Formats the form's amount text boxes as grouped whole numbers each time their value changes,
' rebuilds the sysoffice_pendapatan_piutang table for the current and previous month, exports
' GridData to an Excel file, and opens other forms as dialogs. Every formatting handler follows
' one pattern and touches only its own control, so the boxes share no state and can be filled in
' any order. The rebuild button works through the form-level month and year fields and the shared
' sSql string, and relies on EksekusiQuery to run each statement in turn.
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports System.Net.Mail
Imports EASendMail


Partial Public Class frmPendapatanKolektor2021
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Price Change"
    'Bulan - bulan Lalu
    Private Sub txtBCALalu_EditValueChanged(sender As Object, e As EventArgs) Handles txtBCALalu.EditValueChanged
        ' Empty or non-numeric text leaves the box as typed, so a partial entry such as "-" is not
        ' rejected mid-typing. Because Or does not short-circuit, IsNumeric also runs on empty
        ' text, which has no effect on the result.
        If txtBCALalu.Text = "" Or Not IsNumeric(txtBCALalu.Text) Then Exit Sub
        ' CLng rounds a fractional entry to the nearest whole number, with halves going to the
        ' even neighbour, so 12.5 becomes 12 and 13.5 becomes 14. A number outside the Long range
        ' raises an OverflowException that this handler does not catch.
        Dim _temp As Long = CLng(txtBCALalu.Text)
        ' "##,##0" inserts group separators and always keeps at least one digit, so 1234567 shows
        ' as 1,234,567 and 0 shows as 0. Assigning Text can raise this event again, but the
        ' formatted string parses back to the same Long and formats to the same text, so the
        ' second pass settles.
        txtBCALalu.Text = Format(_temp, "##,##0")
        ' Replacing the text resets the caret, so it is moved to the end to let typing continue
        ' after the last digit.
        txtBCALalu.SelectionStart = Len(txtBCALalu.Text)
    End Sub
#End Region
#Region "Price Change"
    'Bulan - bulan Sebelum
    Private Sub txtBCASebelum_EditValueChanged(sender As Object, e As EventArgs) Handles txtBCASebelum.EditValueChanged
        ' Like every handler here, this one reads and writes only its own box, so editing one
        ' period never reformats another.
        If txtBCASebelum.Text = "" Or Not IsNumeric(txtBCASebelum.Text) Then Exit Sub
        Dim _temp As Long = CLng(txtBCASebelum.Text)
        txtBCASebelum.Text = Format(_temp, "##,##0")
        txtBCASebelum.SelectionStart = Len(txtBCASebelum.Text)
    End Sub
#End Region
#Region "Price Change"
    'Bulan - bulan Berjalan
    Private Sub txtBCABerjalan_EditValueChanged(sender As Object, e As EventArgs) Handles txtBCABerjalan.EditValueChanged
        If txtBCABerjalan.Text = "" Or Not IsNumeric(txtBCABerjalan.Text) Then Exit Sub
        Dim _temp As Long = CLng(txtBCABerjalan.Text)
        txtBCABerjalan.Text = Format(_temp, "##,##0")
        txtBCABerjalan.SelectionStart = Len(txtBCABerjalan.Text)
    End Sub
#End Region
#Region "Price Change"
    'Bulan - bulan Total
    Private Sub txtBCATotal_EditValueChanged(sender As Object, e As EventArgs) Handles txtBCATotal.EditValueChanged
        If txtBCATotal.Text = "" Or Not IsNumeric(txtBCATotal.Text) Then Exit Sub
        Dim _temp As Long = CLng(txtBCATotal.Text)
        txtBCATotal.Text = Format(_temp, "##,##0")
        txtBCATotal.SelectionStart = Len(txtBCATotal.Text)
    End Sub
#End Region
#Region "Price Change"
    'Bulan - bulan Lalu

    Private Sub txtBriLalu_EditValueChanged(sender As Object, e As EventArgs) Handles txtBriLalu.EditValueChanged
        ' A value typed with separators, such as 2,500, passes IsNumeric and CLng under the
        ' current culture's number settings and is written back unchanged.
        If txtBriLalu.Text = "" Or Not IsNumeric(txtBriLalu.Text) Then Exit Sub
        Dim _temp As Long = CLng(txtBriLalu.Text)
        txtBriLalu.Text = Format(_temp, "##,##0")
        txtBriLalu.SelectionStart = Len(txtBriLalu.Text)
    End Sub
#End Region
#Region "Price Change"
    'Bulan - bulan Sebelum
    Private Sub txtBRISebelum_EditValueChanged(sender As Object, e As EventArgs) Handles txtBRISebelum.EditValueChanged
        If txtBRISebelum.Text = "" Or Not IsNumeric(txtBRISebelum.Text) Then Exit Sub
        Dim _temp As Long = CLng(txtBRISebelum.Text)
        txtBRISebelum.Text = Format(_temp, "##,##0")
        txtBRISebelum.SelectionStart = Len(txtBRISebelum.Text)
    End Sub
#End Region
#Region "Price Change"
    'Bulan - bulan Berjalan
    Private Sub txtBRIBerjalan_EditValueChanged(sender As Object, e As EventArgs) Handles txtBRIBerjalan.EditValueChanged
        If txtBRIBerjalan.Text = "" Or Not IsNumeric(txtBRIBerjalan.Text) Then Exit Sub
        Dim _temp As Long = CLng(txtBRIBerjalan.Text)
        txtBRIBerjalan.Text = Format(_temp, "##,##0")
        txtBRIBerjalan.SelectionStart = Len(txtBRIBerjalan.Text)
    End Sub
#End Region
#Region "Price Change"
    'Bulan - bulan Total
    Private Sub txtBRITotal_EditValueChanged(sender As Object, e As EventArgs) Handles txtBRITotal.EditValueChanged
        If txtBRITotal.Text = "" Or Not IsNumeric(txtBRITotal.Text) Then Exit Sub
        Dim _temp As Long = CLng(txtBRITotal.Text)
        txtBRITotal.Text = Format(_temp, "##,##0")
        txtBRITotal.SelectionStart = Len(txtBRITotal.Text)
    End Sub
#End Region
#Region "Price Change"
    'Bulan - bulan Lalu

    Private Sub txtCashLalu_EditValueChanged(sender As Object, e As EventArgs) Handles txtCashLalu.EditValueChanged
        ' A fraction typed here is lost from the display: 1500.4 is stored back as 1,500, and
        ' 1500.6 as 1,501.
        If txtCashLalu.Text = "" Or Not IsNumeric(txtCashLalu.Text) Then Exit Sub
        Dim _temp As Long = CLng(txtCashLalu.Text)
        txtCashLalu.Text = Format(_temp, "##,##0")
        txtCashLalu.SelectionStart = Len(txtCashLalu.Text)
    End Sub
#End Region
#Region "Price Change"
    'Bulan - bulan Sebelum
    Private Sub txtCashSebelum_EditValueChanged(sender As Object, e As EventArgs) Handles txtCashSebelum.EditValueChanged
        If txtCashSebelum.Text = "" Or Not IsNumeric(txtCashSebelum.Text) Then Exit Sub
        Dim _temp As Long = CLng(txtCashSebelum.Text)
        txtCashSebelum.Text = Format(_temp, "##,##0")
        txtCashSebelum.SelectionStart = Len(txtCashSebelum.Text)
    End Sub
#End Region
#Region "Price Change"
    'Bulan - bulan Berjalan
    Private Sub txtCashBerjalan_EditValueChanged(sender As Object, e As EventArgs) Handles txtCashBerjalan.EditValueChanged
        If txtCashBerjalan.Text = "" Or Not IsNumeric(txtCashBerjalan.Text) Then Exit Sub
        Dim _temp As Long = CLng(txtCashBerjalan.Text)
        txtCashBerjalan.Text = Format(_temp, "##,##0")
        txtCashBerjalan.SelectionStart = Len(txtCashBerjalan.Text)
    End Sub
#End Region
#Region "Price Change"
    'Bulan - bulan Total
    Private Sub txtCashTotal_EditValueChanged(sender As Object, e As EventArgs) Handles txtCashTotal.EditValueChanged
        If txtCashTotal.Text = "" Or Not IsNumeric(txtCashTotal.Text) Then Exit Sub
        Dim _temp As Long = CLng(txtCashTotal.Text)
        txtCashTotal.Text = Format(_temp, "##,##0")
        txtCashTotal.SelectionStart = Len(txtCashTotal.Text)
    End Sub
#End Region
#Region "Price Change"
    ''' <summary>
    ''' The total boxes use the same rule, so any value assigned to their Text, whether typed or set
    ''' from code, ends up in grouped whole-number form.
    ''' </summary>
    Private Sub txtTotalBulanLalu_EditValueChanged(sender As Object, e As EventArgs) Handles txtTotalBulanLalu.EditValueChanged
        If txtTotalBulanLalu.Text = "" Or Not IsNumeric(txtTotalBulanLalu.Text) Then Exit Sub
        Dim _temp As Long = CLng(txtTotalBulanLalu.Text)
        txtTotalBulanLalu.Text = Format(_temp, "##,##0")
        txtTotalBulanLalu.SelectionStart = Len(txtTotalBulanLalu.Text)
    End Sub
#End Region
#Region "Price Change"
    Private Sub txtTotalBulanSebelum_EditValueChanged(sender As Object, e As EventArgs) Handles txtTotalBulanSebelum.EditValueChanged
        If txtTotalBulanSebelum.Text = "" Or Not IsNumeric(txtTotalBulanSebelum.Text) Then Exit Sub
        Dim _temp As Long = CLng(txtTotalBulanSebelum.Text)
        txtTotalBulanSebelum.Text = Format(_temp, "##,##0")
        txtTotalBulanSebelum.SelectionStart = Len(txtTotalBulanSebelum.Text)
    End Sub
#End Region
#Region "Price Change"
    Private Sub txtTotalBulanBerjalan_EditValueChanged(sender As Object, e As EventArgs) Handles txtTotalBulanBerjalan.EditValueChanged
        If txtTotalBulanBerjalan.Text = "" Or Not IsNumeric(txtTotalBulanBerjalan.Text) Then Exit Sub
        Dim _temp As Long = CLng(txtTotalBulanBerjalan.Text)
        txtTotalBulanBerjalan.Text = Format(_temp, "##,##0")
        txtTotalBulanBerjalan.SelectionStart = Len(txtTotalBulanBerjalan.Text)
    End Sub
#End Region
#Region "Price Change"
    Private Sub txtTotalGrandTotal_EditValueChanged(sender As Object, e As EventArgs) Handles txtTotalGrandTotal.EditValueChanged
        If txtTotalGrandTotal.Text = "" Or Not IsNumeric(txtTotalGrandTotal.Text) Then Exit Sub
        Dim _temp As Long = CLng(txtTotalGrandTotal.Text)
        txtTotalGrandTotal.Text = Format(_temp, "##,##0")
        txtTotalGrandTotal.SelectionStart = Len(txtTotalGrandTotal.Text)
    End Sub
#End Region


    ''' <summary>
    ''' Any code reading this box must strip the group separators, because after this handler runs,
    ''' Text holds a formatted string such as 12,345 rather than a plain number.
    ''' </summary>
    Private Sub txtSisaPiutangLalu_EditValueChanged(sender As Object, e As EventArgs) Handles txtSisaPiutangLalu.EditValueChanged
        If txtSisaPiutangLalu.Text = "" Or Not IsNumeric(txtSisaPiutangLalu.Text) Then Exit Sub
        Dim _temp As Long = CLng(txtSisaPiutangLalu.Text)
        txtSisaPiutangLalu.Text = Format(_temp, "##,##0")
        txtSisaPiutangLalu.SelectionStart = Len(txtSisaPiutangLalu.Text)
    End Sub

    Private Sub txtSisaPiutangSebelum_EditValueChanged(sender As Object, e As EventArgs) Handles txtSisaPiutangSebelum.EditValueChanged
        If txtSisaPiutangSebelum.Text = "" Or Not IsNumeric(txtSisaPiutangSebelum.Text) Then Exit Sub
        Dim _temp As Long = CLng(txtSisaPiutangSebelum.Text)
        txtSisaPiutangSebelum.Text = Format(_temp, "##,##0")
        txtSisaPiutangSebelum.SelectionStart = Len(txtSisaPiutangSebelum.Text)
    End Sub

    Private Sub txtSisaPiutangBerjalan_EditValueChanged(sender As Object, e As EventArgs) Handles txtSisaPiutangBerjalan.EditValueChanged
        If txtSisaPiutangBerjalan.Text = "" Or Not IsNumeric(txtSisaPiutangBerjalan.Text) Then Exit Sub
        Dim _temp As Long = CLng(txtSisaPiutangBerjalan.Text)
        txtSisaPiutangBerjalan.Text = Format(_temp, "##,##0")
        txtSisaPiutangBerjalan.SelectionStart = Len(txtSisaPiutangBerjalan.Text)
    End Sub

    Private Sub txtSisaPiutanGTotal_EditValueChanged(sender As Object, e As EventArgs) Handles txtSisaPiutanGTotal.EditValueChanged
        If txtSisaPiutanGTotal.Text = "" Or Not IsNumeric(txtSisaPiutanGTotal.Text) Then Exit Sub
        Dim _temp As Long = CLng(txtSisaPiutanGTotal.Text)
        txtSisaPiutanGTotal.Text = Format(_temp, "##,##0")
        txtSisaPiutanGTotal.SelectionStart = Len(txtSisaPiutanGTotal.Text)
    End Sub

#Region "Pembayaran Fee"
    ''' <summary>
    ''' Negative entries keep their sign: -7500 is shown as -7,500.
    ''' </summary>
    Private Sub txtPembayaranFeeLalu_EditValueChanged(sender As Object, e As EventArgs) Handles txtPembayaranFeeLalu.EditValueChanged
        If txtPembayaranFeeLalu.Text = "" Or Not IsNumeric(txtPembayaranFeeLalu.Text) Then Exit Sub
        Dim _temp As Long = CLng(txtPembayaranFeeLalu.Text)
        txtPembayaranFeeLalu.Text = Format(_temp, "##,##0")
        txtPembayaranFeeLalu.SelectionStart = Len(txtPembayaranFeeLalu.Text)
    End Sub
#End Region

#Region "Pembayaran Fee"
    Private Sub txtPembayaranFeeSebelum_EditValueChanged(sender As Object, e As EventArgs) Handles txtPembayaranFeeSebelum.EditValueChanged
        If txtPembayaranFeeSebelum.Text = "" Or Not IsNumeric(txtPembayaranFeeSebelum.Text) Then Exit Sub
        Dim _temp As Long = CLng(txtPembayaranFeeSebelum.Text)
        txtPembayaranFeeSebelum.Text = Format(_temp, "##,##0")
        txtPembayaranFeeSebelum.SelectionStart = Len(txtPembayaranFeeSebelum.Text)
    End Sub
#End Region

#Region "Pembayaran Fee"
    Private Sub txtPembayaranFeeBerjalan_EditValueChanged(sender As Object, e As EventArgs) Handles txtPembayaranFeeBerjalan.EditValueChanged
        If txtPembayaranFeeBerjalan.Text = "" Or Not IsNumeric(txtPembayaranFeeBerjalan.Text) Then Exit Sub
        Dim _temp As Long = CLng(txtPembayaranFeeBerjalan.Text)
        txtPembayaranFeeBerjalan.Text = Format(_temp, "##,##0")
        txtPembayaranFeeBerjalan.SelectionStart = Len(txtPembayaranFeeBerjalan.Text)
    End Sub
#End Region


#Region "Pembayaran Fee"
    Private Sub txtPembayaranFeeTotal_EditValueChanged(sender As Object, e As EventArgs) Handles txtPembayaranFeeTotal.EditValueChanged
        If txtPembayaranFeeTotal.Text = "" Or Not IsNumeric(txtPembayaranFeeTotal.Text) Then Exit Sub
        Dim _temp As Long = CLng(txtPembayaranFeeTotal.Text)
        txtPembayaranFeeTotal.Text = Format(_temp, "##,##0")
        txtPembayaranFeeTotal.SelectionStart = Len(txtPembayaranFeeTotal.Text)
    End Sub
#End Region

#Region "Sisa Fee"
    ''' <summary>
    ''' Clearing the box stops at the first check, so an empty box stays empty and is not turned
    ''' into 0.
    ''' </summary>
    Private Sub txtSisaFeeLalu_EditValueChanged(sender As Object, e As EventArgs) Handles txtSisaFeeLalu.EditValueChanged
        If txtSisaFeeLalu.Text = "" Or Not IsNumeric(txtSisaFeeLalu.Text) Then Exit Sub
        Dim _temp As Long = CLng(txtSisaFeeLalu.Text)
        txtSisaFeeLalu.Text = Format(_temp, "##,##0")
        txtSisaFeeLalu.SelectionStart = Len(txtSisaFeeLalu.Text)
    End Sub
#End Region


#Region "Sisa Fee"
    Private Sub txtSisaFeeSebelum_EditValueChanged(sender As Object, e As EventArgs) Handles txtSisaFeeSebelum.EditValueChanged
        If txtSisaFeeSebelum.Text = "" Or Not IsNumeric(txtSisaFeeSebelum.Text) Then Exit Sub
        Dim _temp As Long = CLng(txtSisaFeeSebelum.Text)
        txtSisaFeeSebelum.Text = Format(_temp, "##,##0")
        txtSisaFeeSebelum.SelectionStart = Len(txtSisaFeeSebelum.Text)
    End Sub
#End Region


#Region "Sisa Fee"
    Private Sub txtSisaFeeBerjalan_EditValueChanged(sender As Object, e As EventArgs) Handles txtSisaFeeBerjalan.EditValueChanged
        If txtSisaFeeBerjalan.Text = "" Or Not IsNumeric(txtSisaFeeBerjalan.Text) Then Exit Sub
        Dim _temp As Long = CLng(txtSisaFeeBerjalan.Text)
        txtSisaFeeBerjalan.Text = Format(_temp, "##,##0")
        txtSisaFeeBerjalan.SelectionStart = Len(txtSisaFeeBerjalan.Text)
    End Sub
#End Region


    Private Sub txtSisaFeeTotal_EditValueChanged(sender As Object, e As EventArgs) Handles txtSisaFeeTotal.EditValueChanged
        If txtSisaFeeTotal.Text = "" Or Not IsNumeric(txtSisaFeeTotal.Text) Then Exit Sub
        Dim _temp As Long = CLng(txtSisaFeeTotal.Text)
        txtSisaFeeTotal.Text = Format(_temp, "##,##0")
        txtSisaFeeTotal.SelectionStart = Len(txtSisaFeeTotal.Text)
    End Sub

    ''' <summary>
    ''' Rebuilds sysoffice_pendapatan_piutang from scratch. It first works out the current month,
    ''' the month before it and the month before that, each with its own year. It then fills the
    ''' table in two passes that must run in this order.
    ''' </summary>
    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        ' Month and year come from the local clock when the button is clicked, so the result
        ' depends on the date of the run, not on any value entered in the form.
        BulanBerjalan = CInt(Format(Now(), "MM"))
        TahunBerjalan = CInt(Format(Now(), "yyyy"))

        ' Stepping back from January gives 0, which wraps to 12 of the previous year. For example,
        ' January 2021 gives BulanSebelum 12 and TahunSebelum 2020.
        BulanSebelum = BulanBerjalan - 1
        If BulanSebelum <= 0 Then
            BulanSebelum = BulanSebelum + 12
            TahunSebelum = TahunBerjalan - 1
        Else
            TahunSebelum = TahunBerjalan
        End If

        ' TahunLalu is taken from TahunSebelum, not TahunBerjalan, so a wrap in either step is
        ' carried through. In February 2021, BulanSebelum is 1 in 2021 and BulanLalu wraps to 12
        ' in 2020. In January 2021, BulanSebelum is 12 in 2020 and BulanLalu is 11 in 2020.
        BulanLalu = BulanSebelum - 1
        If BulanLalu <= 0 Then
            BulanLalu = BulanLalu + 12
            TahunLalu = TahunSebelum - 1
        Else
            TahunLalu = TahunSebelum
        End If


        ' The table is emptied first so that it holds only this run's rows. The second insert's
        ' NOT IN check depends on that.
        EksekusiQuery("truncate table sysoffice_pendapatan_piutang")
        ' The first pass copies sysoffice_pendapatan rows that have a depart_date and whose ticket
        ' was paid in sysoffice_bayar_acc_fee in the current month, together with every row that
        ' has a depart_date and a positive nominal_account or nominal_fee. UNION drops rows that
        ' appear in both sets, so a ticket matching both conditions is inserted once. The month
        ' and year are compared as quoted text, which MySQL converts to numbers.
        sSql = "insert into sysoffice_pendapatan_piutang  " & _
               "select * from sysoffice_pendapatan " & _
               "where depart_date <>'' AND ticket_number in " & _
               "(SELECT ticket_nomer " & _
               "FROM sysoffice_bayar_acc_fee " & _
               "WHERE MONTH(tangal_bayar)='" & BulanBerjalan & "' and YEAR(tangal_bayar)='" & TahunBerjalan & "')  " & _
               "UNION  " & _
               "select * from sysoffice_pendapatan " & _
               "where depart_date <>'' AND (nominal_account>0 or nominal_fee>0) " & _
               "order by depart_date, depart_time"
        EksekusiQuery(sSql)

        ' The second pass adds tickets listed in sysoffice_piutang_edc for the previous month.
        ' SUBSTRING_INDEX keeps the part of ticketnumber before the first " - ", so "A123 - 2"
        ' matches ticket_number A123. Tickets already copied by the first pass are skipped, and
        ' this pass does not require a depart_date.
        sSql = "insert into sysoffice_pendapatan_piutang " & _
              " select * from sysoffice_pendapatan " & _
              "where ticket_number in (" & _
              "SELECT SUBSTRING_INDEX(ticketnumber, ' - ', 1) " & _
              "FROM sysoffice_piutang_edc " & _
              "WHERE MONTH(tanggal)= " & BulanSebelum & " AND YEAR(tanggal)= " & TahunSebelum & _
              ") and ticket_number not in (select ticket_number from sysoffice_pendapatan_piutang) "
        EksekusiQuery(sSql)

        ' The success message is shown once both statements have been passed to EksekusiQuery;
        ' this method does not inspect their results itself.
        PesanProses("Sukses Transfer ke tabel Pendapatan Piutang")
    End Sub


#Region "Price Change"
    'Bulan - bulan Lalu
    Private Sub txtPiutangAwalBulanLalu_EditValueChanged(sender As Object, e As EventArgs) Handles txtPiutangAwalBulanLalu.EditValueChanged
        ' The opening-balance boxes follow the same format-on-change rule, so 150000 is shown as
        ' 150,000 as soon as it is entered.
        If txtPiutangAwalBulanLalu.Text = "" Or Not IsNumeric(txtPiutangAwalBulanLalu.Text) Then Exit Sub
        Dim _temp As Long = CLng(txtPiutangAwalBulanLalu.Text)
        txtPiutangAwalBulanLalu.Text = Format(_temp, "##,##0")
        txtPiutangAwalBulanLalu.SelectionStart = Len(txtPiutangAwalBulanLalu.Text)
    End Sub
#End Region

#Region "Price Change"
    Private Sub txtPiutangAwalBulanSebelum_EditValueChanged(sender As Object, e As EventArgs) Handles txtPiutangAwalBulanSebelum.EditValueChanged
        If txtPiutangAwalBulanSebelum.Text = "" Or Not IsNumeric(txtPiutangAwalBulanSebelum.Text) Then Exit Sub
        Dim _temp As Long = CLng(txtPiutangAwalBulanSebelum.Text)
        txtPiutangAwalBulanSebelum.Text = Format(_temp, "##,##0")
        txtPiutangAwalBulanSebelum.SelectionStart = Len(txtPiutangAwalBulanSebelum.Text)
    End Sub
#End Region

#Region "Price Change"
    Private Sub txtPiutangAwalBulanBerjalan_EditValueChanged(sender As Object, e As EventArgs) Handles txtPiutangAwalBulanBerjalan.EditValueChanged
        If txtPiutangAwalBulanBerjalan.Text = "" Or Not IsNumeric(txtPiutangAwalBulanBerjalan.Text) Then Exit Sub
        Dim _temp As Long = CLng(txtPiutangAwalBulanBerjalan.Text)
        txtPiutangAwalBulanBerjalan.Text = Format(_temp, "##,##0")
        txtPiutangAwalBulanBerjalan.SelectionStart = Len(txtPiutangAwalBulanBerjalan.Text)
    End Sub
#End Region

#Region "Price Change"
    Private Sub txtPiutangAwalGrandTotal_EditValueChanged(sender As Object, e As EventArgs) Handles txtPiutangAwalGrandTotal.EditValueChanged
        If txtPiutangAwalGrandTotal.Text = "" Or Not IsNumeric(txtPiutangAwalGrandTotal.Text) Then Exit Sub
        Dim _temp As Long = CLng(txtPiutangAwalGrandTotal.Text)
        txtPiutangAwalGrandTotal.Text = Format(_temp, "##,##0")
        txtPiutangAwalGrandTotal.SelectionStart = Len(txtPiutangAwalGrandTotal.Text)
    End Sub
#End Region

#Region "Price Change"
    'Bulan - bulan Lalu
    Private Sub txtFeeAwalBulanLalu_EditValueChanged(sender As Object, e As EventArgs) Handles txtFeeAwalBulanLalu.EditValueChanged
        ' The opening fee boxes behave identically: non-numeric text is left alone, and numbers
        ' are rounded to whole values and grouped.
        If txtFeeAwalBulanLalu.Text = "" Or Not IsNumeric(txtFeeAwalBulanLalu.Text) Then Exit Sub
        Dim _temp As Long = CLng(txtFeeAwalBulanLalu.Text)
        txtFeeAwalBulanLalu.Text = Format(_temp, "##,##0")
        txtFeeAwalBulanLalu.SelectionStart = Len(txtFeeAwalBulanLalu.Text)
    End Sub
#End Region

#Region "Price Change"
    Private Sub txtFeeAwalBulanSebelum_EditValueChanged(sender As Object, e As EventArgs) Handles txtFeeAwalBulanSebelum.EditValueChanged
        If txtFeeAwalBulanSebelum.Text = "" Or Not IsNumeric(txtFeeAwalBulanSebelum.Text) Then Exit Sub
        Dim _temp As Long = CLng(txtFeeAwalBulanSebelum.Text)
        txtFeeAwalBulanSebelum.Text = Format(_temp, "##,##0")
        txtFeeAwalBulanSebelum.SelectionStart = Len(txtFeeAwalBulanSebelum.Text)
    End Sub
#End Region

#Region "Price Change"
    Private Sub txtFeeAwalBulanBerjalan_EditValueChanged(sender As Object, e As EventArgs) Handles txtFeeAwalBulanBerjalan.EditValueChanged
        If txtFeeAwalBulanBerjalan.Text = "" Or Not IsNumeric(txtFeeAwalBulanBerjalan.Text) Then Exit Sub
        Dim _temp As Long = CLng(txtFeeAwalBulanBerjalan.Text)
        txtFeeAwalBulanBerjalan.Text = Format(_temp, "##,##0")
        txtFeeAwalBulanBerjalan.SelectionStart = Len(txtFeeAwalBulanBerjalan.Text)
    End Sub
#End Region

#Region "Price Change"
    Private Sub txtFeeAwalGrandTotal_EditValueChanged(sender As Object, e As EventArgs) Handles txtFeeAwalGrandTotal.EditValueChanged
        If txtFeeAwalGrandTotal.Text = "" Or Not IsNumeric(txtFeeAwalGrandTotal.Text) Then Exit Sub
        Dim _temp As Long = CLng(txtFeeAwalGrandTotal.Text)
        txtFeeAwalGrandTotal.Text = Format(_temp, "##,##0")
        txtFeeAwalGrandTotal.SelectionStart = Len(txtFeeAwalGrandTotal.Text)
    End Sub
#End Region

#Region "SAve Excell"
    ''' <summary>
    ''' Saves the contents of GridData to an Excel file whose format is chosen from the extension of
    ''' the name picked in the dialog.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click

        Dim dlgSimpan As New SaveFileDialog

        dlgSimpan.Filter = "Excell Workbook (*.xlsx)|*.xlsx|Excell Workbook 97-2003 (*.xls)|*.xls"
        dlgSimpan.FilterIndex = 0
        ' RestoreDirectory puts the application's current directory back after the dialog closes,
        ' so browsing to a folder to save does not change where relative paths resolve later.
        dlgSimpan.RestoreDirectory = True

        If dlgSimpan.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

            Dim ext As String
            ' Only the last character of the file name is examined: "report.xlsx" yields "x" and
            ' "report.xls" yields "s".
            ext = dlgSimpan.FileName.Substring(dlgSimpan.FileName.Length - 1, 1)

            ' The check is case-sensitive, so a name ending in "XLSX" or "XLS", or any other
            ' ending, matches neither branch and no file is written.
            If ext = "x" Then
                GridData.ExportToXlsx(dlgSimpan.FileName)
            ElseIf ext = "s" Then
                GridData.ExportToXls(dlgSimpan.FileName)
            End If

        End If
    End Sub
#End Region

#Region "Form 2 Form"
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        ' ShowDialog opens the payment form modally, so this form waits until it is closed.
        frmPembayaranFeeAccount.ShowDialog()
    End Sub
#End Region


#Region "Form 2 Form"
    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        ' The balance form is also opened modally, so this form waits until it is closed.
        frmBalanceAcc.ShowDialog()
    End Sub
#End Region

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

    End Sub



    Private Sub btnHitungPiutangFeeAwal_Click(sender As Object, e As EventArgs) Handles btnHitungPiutangFeeAwal.Click

        ' The fee and receivable generation form opens modally, so control returns here only after
        ' it closes.
        frmGenerateFeePiutangAwal.ShowDialog()
    End Sub
End Class
