' Keeps a set of numeric text editors on the form showing whole numbers with thousands separators,
' lets the user export the grid to an Excel file, colours grid rows by their category text, and
' shows the EDC amounts held in BCAEDC and BRIEDC. Every EditValueChanged handler follows the same
' pattern and touches only its own editor, so the handlers share no state and can fire in any
' order. Setting Text inside a handler can raise the same event again. That nested call finds
' already formatted text that parses back to the same number and writes the same string, so the
' nesting settles. The export, row-style and picture-click handlers are independent of the editors
' and of each other.
Imports MySql.Data.MySqlClient
Imports System.Data.OleDb
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTab

Partial Public Class frmLaporanPiutang2021
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Raised whenever the editor's value changes, whether the user typed it or code assigned it.
    ''' Non-numeric text is left untouched. Numeric text is converted to Long, which drops any
    ''' fraction by rounding, and then written back in grouped form.
    ''' </summary>
    Private Sub txtSisaFeeLalu_EditValueChanged(sender As Object, e As EventArgs) Handles txtSisaFeeLalu.EditValueChanged
        ' Empty or non-numeric text returns early so CLng never sees it. Both operands of Or are
        ' always evaluated, but IsNumeric of an empty string is False anyway, so the result is the
        ' same. A box the user has cleared stays empty instead of becoming "0".
        If txtSisaFeeLalu.Text = "" Or Not IsNumeric(txtSisaFeeLalu.Text) = True Then
            Exit Sub
        End If

        Dim checkThis As Long
        ' CLng rounds halves to the even neighbour. Where the period is the decimal mark, "12.5"
        ' becomes 12 and "13.5" becomes 14.
        checkThis = CLng(txtSisaFeeLalu.Text)

        ' Separators follow the current culture. In an English culture 1234567 is written as
        ' "1,234,567", 0 as "0", and -1500 as "-1,500".
        txtSisaFeeLalu.Text = Format(checkThis, "##,##0")
        ' Replacing Text resets the caret. Putting it after the last character lets the user keep
        ' typing digits at the end.
        txtSisaFeeLalu.SelectionStart = Len(txtSisaFeeLalu.Text)
    End Sub

    ''' <summary>
    ''' Same formatting as the other editors, applied to the earlier-period remaining fee. It reads
    ''' and writes nothing outside this box.
    ''' </summary>
    Private Sub txtSisaFeeSebelum_EditValueChanged(sender As Object, e As EventArgs) Handles txtSisaFeeSebelum.EditValueChanged
        If txtSisaFeeSebelum.Text = "" Or Not IsNumeric(txtSisaFeeSebelum.Text) = True Then
            Exit Sub
        End If

        Dim checkThis As Long
        checkThis = CLng(txtSisaFeeSebelum.Text)

        txtSisaFeeSebelum.Text = Format(checkThis, "##,##0")
        txtSisaFeeSebelum.SelectionStart = Len(txtSisaFeeSebelum.Text)
    End Sub

    ''' <summary>
    ''' Negative input keeps its sign: "-25000" is shown as "-25,000".
    ''' </summary>
    Private Sub txtSisaFeeBerjalan_EditValueChanged(sender As Object, e As EventArgs) Handles txtSisaFeeBerjalan.EditValueChanged
        If txtSisaFeeBerjalan.Text = "" Or Not IsNumeric(txtSisaFeeBerjalan.Text) = True Then
            Exit Sub
        End If

        Dim checkThis As Long
        checkThis = CLng(txtSisaFeeBerjalan.Text)

        txtSisaFeeBerjalan.Text = Format(checkThis, "##,##0")
        txtSisaFeeBerjalan.SelectionStart = Len(txtSisaFeeBerjalan.Text)
    End Sub

    ''' <summary>
    ''' Because the event also fires on assignments from code, a total written here as a plain
    ''' number is regrouped the same way as typed input.
    ''' </summary>
    Private Sub txtSisaFeeTotal_EditValueChanged(sender As Object, e As EventArgs) Handles txtSisaFeeTotal.EditValueChanged
        If txtSisaFeeTotal.Text = "" Or Not IsNumeric(txtSisaFeeTotal.Text) = True Then
            Exit Sub
        End If

        Dim checkThis As Long
        checkThis = CLng(txtSisaFeeTotal.Text)

        txtSisaFeeTotal.Text = Format(checkThis, "##,##0")
        txtSisaFeeTotal.SelectionStart = Len(txtSisaFeeTotal.Text)
    End Sub

    ''' <summary>
    ''' Where the period is the decimal mark, "2500.75" passes IsNumeric, rounds to 2501, and is
    ''' shown as "2,501". The fraction is lost from the displayed text.
    ''' </summary>
    Private Sub txtPembayaranFeeLaluCash_EditValueChanged(sender As Object, e As EventArgs) Handles txtPembayaranFeeLaluCash.EditValueChanged
        If txtPembayaranFeeLaluCash.Text = "" Or Not IsNumeric(txtPembayaranFeeLaluCash.Text) = True Then
            Exit Sub
        End If

        Dim checkThis As Long
        checkThis = CLng(txtPembayaranFeeLaluCash.Text)

        txtPembayaranFeeLaluCash.Text = Format(checkThis, "##,##0")
        txtPembayaranFeeLaluCash.SelectionStart = Len(txtPembayaranFeeLaluCash.Text)
    End Sub

    Private Sub txtPembayaranFeeSebelumCash_EditValueChanged(sender As Object, e As EventArgs) Handles txtPembayaranFeeSebelumCash.EditValueChanged
        If txtPembayaranFeeSebelumCash.Text = "" Or Not IsNumeric(txtPembayaranFeeSebelumCash.Text) = True Then
            Exit Sub
        End If

        Dim checkThis As Long
        checkThis = CLng(txtPembayaranFeeSebelumCash.Text)

        txtPembayaranFeeSebelumCash.Text = Format(checkThis, "##,##0")
        txtPembayaranFeeSebelumCash.SelectionStart = Len(txtPembayaranFeeSebelumCash.Text)
    End Sub

    Private Sub txtPembayaranFeeBerjalanCash_EditValueChanged(sender As Object, e As EventArgs) Handles txtPembayaranFeeBerjalanCash.EditValueChanged
        If txtPembayaranFeeBerjalanCash.Text = "" Or Not IsNumeric(txtPembayaranFeeBerjalanCash.Text) = True Then
            Exit Sub
        End If

        Dim checkThis As Long
        checkThis = CLng(txtPembayaranFeeBerjalanCash.Text)

        txtPembayaranFeeBerjalanCash.Text = Format(checkThis, "##,##0")
        txtPembayaranFeeBerjalanCash.SelectionStart = Len(txtPembayaranFeeBerjalanCash.Text)
    End Sub

    Private Sub txtPembayaranFeeTotalCash_EditValueChanged(sender As Object, e As EventArgs) Handles txtPembayaranFeeTotalCash.EditValueChanged
        If txtPembayaranFeeTotalCash.Text = "" Or Not IsNumeric(txtPembayaranFeeTotalCash.Text) = True Then
            Exit Sub
        End If

        Dim checkThis As Long
        checkThis = CLng(txtPembayaranFeeTotalCash.Text)

        txtPembayaranFeeTotalCash.Text = Format(checkThis, "##,##0")
        txtPembayaranFeeTotalCash.SelectionStart = Len(txtPembayaranFeeTotalCash.Text)
    End Sub

    ''' <summary>
    ''' Separators already in the text do not block parsing. Typing a digit after "1,000" gives
    ''' "1,0005", which is read as 10005 and redisplayed as "10,005".
    ''' </summary>
    Private Sub txtSisaPiutangLalu_EditValueChanged(sender As Object, e As EventArgs) Handles txtSisaPiutangLalu.EditValueChanged
        If txtSisaPiutangLalu.Text = "" Or Not IsNumeric(txtSisaPiutangLalu.Text) = True Then
            Exit Sub
        End If

        Dim checkThis As Long
        checkThis = CLng(txtSisaPiutangLalu.Text)

        txtSisaPiutangLalu.Text = Format(checkThis, "##,##0")
        txtSisaPiutangLalu.SelectionStart = Len(txtSisaPiutangLalu.Text)
    End Sub

    Private Sub txtSisaPiutangSebelum_EditValueChanged(sender As Object, e As EventArgs) Handles txtSisaPiutangSebelum.EditValueChanged
        If txtSisaPiutangSebelum.Text = "" Or Not IsNumeric(txtSisaPiutangSebelum.Text) = True Then
            Exit Sub
        End If

        Dim checkThis As Long
        checkThis = CLng(txtSisaPiutangSebelum.Text)

        txtSisaPiutangSebelum.Text = Format(checkThis, "##,##0")
        txtSisaPiutangSebelum.SelectionStart = Len(txtSisaPiutangSebelum.Text)
    End Sub

    Private Sub txtSisaPiutangBerjalan_EditValueChanged(sender As Object, e As EventArgs) Handles txtSisaPiutangBerjalan.EditValueChanged
        If txtSisaPiutangBerjalan.Text = "" Or Not IsNumeric(txtSisaPiutangBerjalan.Text) = True Then
            Exit Sub
        End If

        Dim checkThis As Long
        checkThis = CLng(txtSisaPiutangBerjalan.Text)

        txtSisaPiutangBerjalan.Text = Format(checkThis, "##,##0")
        txtSisaPiutangBerjalan.SelectionStart = Len(txtSisaPiutangBerjalan.Text)
    End Sub

    ''' <summary>
    ''' When the user deletes every character the guard exits early. The box stays blank until a
    ''' number is typed again.
    ''' </summary>
    Private Sub txtSisaPiutanGTotal_EditValueChanged(sender As Object, e As EventArgs) Handles txtSisaPiutanGTotal.EditValueChanged
        If txtSisaPiutanGTotal.Text = "" Or Not IsNumeric(txtSisaPiutanGTotal.Text) = True Then
            Exit Sub
        End If

        Dim checkThis As Long
        checkThis = CLng(txtSisaPiutanGTotal.Text)

        txtSisaPiutanGTotal.Text = Format(checkThis, "##,##0")
        txtSisaPiutanGTotal.SelectionStart = Len(txtSisaPiutanGTotal.Text)
    End Sub

    ''' <summary>
    ''' Asks for a destination file and writes the grid's contents as an Excel workbook in the
    ''' format chosen by the file name's ending. If the dialog is cancelled, nothing is written.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim sfd As New SaveFileDialog
        ' Each filter is a description and a pattern separated by a bar, giving two choices: the
        ' newer workbook format and the 97-2003 one.
        sfd.Filter = "Excell Workbook (*.xlsx)|*.xlsx|Excell Workbook 97-2003 (*.xls)|*.xls"
        sfd.FilterIndex = 0
        ' Restores the process's current directory after the dialog closes, so browsing to another
        ' folder does not change where later relative paths resolve.
        sfd.RestoreDirectory = True
        ' FileName is only read after OK, when it holds the chosen path, so taking its last
        ' character has at least one character to work with.
        If sfd.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            ' The export format comes from the last character of the chosen file name, not from
            ' the filter the user picked. A name ending in "x" goes to ExportToXlsx and one ending
            ' in "s" goes to ExportToXls. Any other ending writes no file and shows no message.
            ' The check ignores case, so "REPORT.XLSX" goes to ExportToXlsx.
            If sfd.FileName.Substring(sfd.FileName.Length - 1, 1).ToLowerInvariant() = "x" Then
                ' Writes the grid's rows in the Open XML workbook format to the chosen path.
                GridData.ExportToXlsx(sfd.FileName)
            Else
                If sfd.FileName.Substring(sfd.FileName.Length - 1, 1).ToLowerInvariant() = "s" Then
                    ' Writes the grid's rows in the older binary workbook format to the chosen
                    ' path.
                    GridData.ExportToXls(sfd.FileName)
                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' Same formatting, applied to last month's total.
    ''' </summary>
    Private Sub txtTotalBulanLalu_EditValueChanged(sender As Object, e As EventArgs) Handles txtTotalBulanLalu.EditValueChanged
        If txtTotalBulanLalu.Text = "" Or Not IsNumeric(txtTotalBulanLalu.Text) = True Then
            Exit Sub
        End If

        Dim checkThis As Long
        ' IsNumeric also accepts values beyond the Long range, such as "1E20". CLng then raises an
        ' OverflowException, which this handler does not catch.
        checkThis = CLng(txtTotalBulanLalu.Text)

        txtTotalBulanLalu.Text = Format(checkThis, "##,##0")
        txtTotalBulanLalu.SelectionStart = Len(txtTotalBulanLalu.Text)
    End Sub

    ''' <summary>
    ''' Same formatting for the earlier-month total. Each edit reformats the whole string, not just
    ''' the new digit.
    ''' </summary>
    Private Sub txtTotalBulanSebelum_EditValueChanged(sender As Object, e As EventArgs) Handles txtTotalBulanSebelum.EditValueChanged
        If txtTotalBulanSebelum.Text = "" Or Not IsNumeric(txtTotalBulanSebelum.Text) = True Then
            Exit Sub
        End If

        Dim checkThis As Long
        checkThis = CLng(txtTotalBulanSebelum.Text)

        txtTotalBulanSebelum.Text = Format(checkThis, "##,##0")
        txtTotalBulanSebelum.SelectionStart = Len(txtTotalBulanSebelum.Text)
    End Sub

    ''' <summary>
    ''' Same formatting for the current-month total.
    ''' </summary>
    Private Sub txtTotalBulanBerjalan_EditValueChanged(sender As Object, e As EventArgs) Handles txtTotalBulanBerjalan.EditValueChanged
        If txtTotalBulanBerjalan.Text = "" Or Not IsNumeric(txtTotalBulanBerjalan.Text) = True Then
            Exit Sub
        End If

        Dim checkThis As Long
        checkThis = CLng(txtTotalBulanBerjalan.Text)

        txtTotalBulanBerjalan.Text = Format(checkThis, "##,##0")
        txtTotalBulanBerjalan.SelectionStart = Len(txtTotalBulanBerjalan.Text)
    End Sub

    ''' <summary>
    ''' Same formatting for the grand total box. A value assigned from code is regrouped on
    ''' assignment.
    ''' </summary>
    Private Sub txtTotalGrandTotal_EditValueChanged(sender As Object, e As EventArgs) Handles txtTotalGrandTotal.EditValueChanged
        If txtTotalGrandTotal.Text = "" Or Not IsNumeric(txtTotalGrandTotal.Text) = True Then
            Exit Sub
        End If

        Dim checkThis As Long
        checkThis = CLng(txtTotalGrandTotal.Text)

        txtTotalGrandTotal.Text = Format(checkThis, "##,##0")
        txtTotalGrandTotal.SelectionStart = Len(txtTotalGrandTotal.Text)
    End Sub

    ''' <summary>
    ''' Cash boxes follow the same pattern. A fraction typed here is rounded away in the display.
    ''' </summary>
    Private Sub txtCashLalu_EditValueChanged(sender As Object, e As EventArgs) Handles txtCashLalu.EditValueChanged
        If txtCashLalu.Text = "" Or Not IsNumeric(txtCashLalu.Text) = True Then
            Exit Sub
        End If

        Dim checkThis As Long
        checkThis = CLng(txtCashLalu.Text)

        txtCashLalu.Text = Format(checkThis, "##,##0")
        txtCashLalu.SelectionStart = Len(txtCashLalu.Text)
    End Sub

    ''' <summary>
    ''' Same formatting for the earlier-period cash amount.
    ''' </summary>
    Private Sub txtCashSebelum_EditValueChanged(sender As Object, e As EventArgs) Handles txtCashSebelum.EditValueChanged
        If txtCashSebelum.Text = "" Or Not IsNumeric(txtCashSebelum.Text) = True Then
            Exit Sub
        End If

        Dim checkThis As Long
        checkThis = CLng(txtCashSebelum.Text)

        txtCashSebelum.Text = Format(checkThis, "##,##0")
        txtCashSebelum.SelectionStart = Len(txtCashSebelum.Text)
    End Sub

    ''' <summary>
    ''' Same formatting for the current-period cash amount.
    ''' </summary>
    Private Sub txtCashBerjalan_EditValueChanged(sender As Object, e As EventArgs) Handles txtCashBerjalan.EditValueChanged
        If txtCashBerjalan.Text = "" Or Not IsNumeric(txtCashBerjalan.Text) = True Then
            Exit Sub
        End If

        Dim checkThis As Long
        checkThis = CLng(txtCashBerjalan.Text)

        txtCashBerjalan.Text = Format(checkThis, "##,##0")
        txtCashBerjalan.SelectionStart = Len(txtCashBerjalan.Text)
    End Sub

    ''' <summary>
    ''' Same formatting for the cash total.
    ''' </summary>
    Private Sub txtCashTotal_EditValueChanged(sender As Object, e As EventArgs) Handles txtCashTotal.EditValueChanged
        If txtCashTotal.Text = "" Or Not IsNumeric(txtCashTotal.Text) = True Then
            Exit Sub
        End If

        Dim checkThis As Long
        checkThis = CLng(txtCashTotal.Text)

        txtCashTotal.Text = Format(checkThis, "##,##0")
        txtCashTotal.SelectionStart = Len(txtCashTotal.Text)
    End Sub

    ''' <summary>
    ''' The BRI boxes use the same grouping as the cash boxes, so equal amounts read the same across
    ''' the two rows.
    ''' </summary>
    Private Sub txtBriLalu_EditValueChanged(sender As Object, e As EventArgs) Handles txtBriLalu.EditValueChanged
        If txtBriLalu.Text = "" Or Not IsNumeric(txtBriLalu.Text) = True Then
            Exit Sub
        End If

        Dim checkThis As Long
        checkThis = CLng(txtBriLalu.Text)

        txtBriLalu.Text = Format(checkThis, "##,##0")
        txtBriLalu.SelectionStart = Len(txtBriLalu.Text)
    End Sub

    ''' <summary>
    ''' Same formatting for the earlier-period BRI amount.
    ''' </summary>
    Private Sub txtBRISebelum_EditValueChanged(sender As Object, e As EventArgs) Handles txtBRISebelum.EditValueChanged
        If txtBRISebelum.Text = "" Or Not IsNumeric(txtBRISebelum.Text) = True Then
            Exit Sub
        End If

        Dim checkThis As Long
        checkThis = CLng(txtBRISebelum.Text)

        txtBRISebelum.Text = Format(checkThis, "##,##0")
        txtBRISebelum.SelectionStart = Len(txtBRISebelum.Text)
    End Sub

    ''' <summary>
    ''' Same formatting for the current-period BRI amount.
    ''' </summary>
    Private Sub txtBRIBerjalan_EditValueChanged(sender As Object, e As EventArgs) Handles txtBRIBerjalan.EditValueChanged
        If txtBRIBerjalan.Text = "" Or Not IsNumeric(txtBRIBerjalan.Text) = True Then
            Exit Sub
        End If

        Dim checkThis As Long
        checkThis = CLng(txtBRIBerjalan.Text)

        txtBRIBerjalan.Text = Format(checkThis, "##,##0")
        txtBRIBerjalan.SelectionStart = Len(txtBRIBerjalan.Text)
    End Sub

    ''' <summary>
    ''' Same formatting for the BRI total.
    ''' </summary>
    Private Sub txtBRITotal_EditValueChanged(sender As Object, e As EventArgs) Handles txtBRITotal.EditValueChanged
        If txtBRITotal.Text = "" Or Not IsNumeric(txtBRITotal.Text) = True Then
            Exit Sub
        End If

        Dim checkThis As Long
        checkThis = CLng(txtBRITotal.Text)

        txtBRITotal.Text = Format(checkThis, "##,##0")
        txtBRITotal.SelectionStart = Len(txtBRITotal.Text)
    End Sub

    ''' <summary>
    ''' The BCA boxes follow the same pattern. For example, "750000" becomes "750,000".
    ''' </summary>
    Private Sub txtBCALalu_EditValueChanged(sender As Object, e As EventArgs) Handles txtBCALalu.EditValueChanged
        If txtBCALalu.Text = "" Or Not IsNumeric(txtBCALalu.Text) = True Then
            Exit Sub
        End If

        Dim checkThis As Long
        checkThis = CLng(txtBCALalu.Text)

        txtBCALalu.Text = Format(checkThis, "##,##0")
        txtBCALalu.SelectionStart = Len(txtBCALalu.Text)
    End Sub

    ''' <summary>
    ''' Same formatting for the earlier-period BCA amount.
    ''' </summary>
    Private Sub txtBCASebelum_EditValueChanged(sender As Object, e As EventArgs) Handles txtBCASebelum.EditValueChanged
        If txtBCASebelum.Text = "" Or Not IsNumeric(txtBCASebelum.Text) = True Then
            Exit Sub
        End If

        Dim checkThis As Long
        checkThis = CLng(txtBCASebelum.Text)

        txtBCASebelum.Text = Format(checkThis, "##,##0")
        txtBCASebelum.SelectionStart = Len(txtBCASebelum.Text)
    End Sub

    ''' <summary>
    ''' Same formatting for the current-period BCA amount.
    ''' </summary>
    Private Sub txtBCABerjalan_EditValueChanged(sender As Object, e As EventArgs) Handles txtBCABerjalan.EditValueChanged
        If txtBCABerjalan.Text = "" Or Not IsNumeric(txtBCABerjalan.Text) = True Then
            Exit Sub
        End If

        Dim checkThis As Long
        checkThis = CLng(txtBCABerjalan.Text)

        txtBCABerjalan.Text = Format(checkThis, "##,##0")
        txtBCABerjalan.SelectionStart = Len(txtBCABerjalan.Text)
    End Sub

    ''' <summary>
    ''' Same formatting for the BCA total.
    ''' </summary>
    Private Sub txtBCATotal_EditValueChanged(sender As Object, e As EventArgs) Handles txtBCATotal.EditValueChanged
        If txtBCATotal.Text = "" Or Not IsNumeric(txtBCATotal.Text) = True Then
            Exit Sub
        End If

        Dim checkThis As Long
        checkThis = CLng(txtBCATotal.Text)

        txtBCATotal.Text = Format(checkThis, "##,##0")
        txtBCATotal.SelectionStart = Len(txtBCATotal.Text)
    End Sub

    ''' <summary>
    ''' Same formatting for the opening receivable of last month.
    ''' </summary>
    Private Sub txtPiutangAwalBulanLalu_EditValueChanged(sender As Object, e As EventArgs) Handles txtPiutangAwalBulanLalu.EditValueChanged
        If txtPiutangAwalBulanLalu.Text = "" Or Not IsNumeric(txtPiutangAwalBulanLalu.Text) = True Then
            Exit Sub
        End If

        Dim checkThis As Long
        checkThis = CLng(txtPiutangAwalBulanLalu.Text)

        txtPiutangAwalBulanLalu.Text = Format(checkThis, "##,##0")
        txtPiutangAwalBulanLalu.SelectionStart = Len(txtPiutangAwalBulanLalu.Text)
    End Sub

    ''' <summary>
    ''' Same formatting for the opening receivable of the earlier month.
    ''' </summary>
    Private Sub txtPiutangAwalBulanSebelum_EditValueChanged(sender As Object, e As EventArgs) Handles txtPiutangAwalBulanSebelum.EditValueChanged
        If txtPiutangAwalBulanSebelum.Text = "" Or Not IsNumeric(txtPiutangAwalBulanSebelum.Text) = True Then
            Exit Sub
        End If

        Dim checkThis As Long
        checkThis = CLng(txtPiutangAwalBulanSebelum.Text)

        txtPiutangAwalBulanSebelum.Text = Format(checkThis, "##,##0")
        txtPiutangAwalBulanSebelum.SelectionStart = Len(txtPiutangAwalBulanSebelum.Text)
    End Sub

    ''' <summary>
    ''' Same formatting for the opening receivable of the current month.
    ''' </summary>
    Private Sub txtPiutangAwalBulanBerjalan_EditValueChanged(sender As Object, e As EventArgs) Handles txtPiutangAwalBulanBerjalan.EditValueChanged
        If txtPiutangAwalBulanBerjalan.Text = "" Or Not IsNumeric(txtPiutangAwalBulanBerjalan.Text) = True Then
            Exit Sub
        End If

        Dim checkThis As Long
        checkThis = CLng(txtPiutangAwalBulanBerjalan.Text)

        txtPiutangAwalBulanBerjalan.Text = Format(checkThis, "##,##0")
        txtPiutangAwalBulanBerjalan.SelectionStart = Len(txtPiutangAwalBulanBerjalan.Text)
    End Sub

    ''' <summary>
    ''' Same formatting for the opening receivable grand total.
    ''' </summary>
    Private Sub txtPiutangAwalGrandTotal_EditValueChanged(sender As Object, e As EventArgs) Handles txtPiutangAwalGrandTotal.EditValueChanged
        If txtPiutangAwalGrandTotal.Text = "" Or Not IsNumeric(txtPiutangAwalGrandTotal.Text) = True Then
            Exit Sub
        End If

        Dim checkThis As Long
        checkThis = CLng(txtPiutangAwalGrandTotal.Text)

        txtPiutangAwalGrandTotal.Text = Format(checkThis, "##,##0")
        txtPiutangAwalGrandTotal.SelectionStart = Len(txtPiutangAwalGrandTotal.Text)
    End Sub

    ''' <summary>
    ''' Same formatting for the opening fee of last month.
    ''' </summary>
    Private Sub txtFeeAwalBulanLalu_EditValueChanged(sender As Object, e As EventArgs) Handles txtFeeAwalBulanLalu.EditValueChanged
        If txtFeeAwalBulanLalu.Text = "" Or Not IsNumeric(txtFeeAwalBulanLalu.Text) = True Then
            Exit Sub
        End If

        Dim checkThis As Long
        checkThis = CLng(txtFeeAwalBulanLalu.Text)

        txtFeeAwalBulanLalu.Text = Format(checkThis, "##,##0")
        txtFeeAwalBulanLalu.SelectionStart = Len(txtFeeAwalBulanLalu.Text)
    End Sub

    ''' <summary>
    ''' Same formatting for the opening fee of the earlier month.
    ''' </summary>
    Private Sub txtFeeAwalBulanSebelum_EditValueChanged(sender As Object, e As EventArgs) Handles txtFeeAwalBulanSebelum.EditValueChanged
        If txtFeeAwalBulanSebelum.Text = "" Or Not IsNumeric(txtFeeAwalBulanSebelum.Text) = True Then
            Exit Sub
        End If

        Dim checkThis As Long
        checkThis = CLng(txtFeeAwalBulanSebelum.Text)

        txtFeeAwalBulanSebelum.Text = Format(checkThis, "##,##0")
        txtFeeAwalBulanSebelum.SelectionStart = Len(txtFeeAwalBulanSebelum.Text)
    End Sub

    ''' <summary>
    ''' Same formatting for the opening fee of the current month.
    ''' </summary>
    Private Sub txtFeeAwalBulanBerjalan_EditValueChanged(sender As Object, e As EventArgs) Handles txtFeeAwalBulanBerjalan.EditValueChanged
        If txtFeeAwalBulanBerjalan.Text = "" Or Not IsNumeric(txtFeeAwalBulanBerjalan.Text) = True Then
            Exit Sub
        End If

        Dim checkThis As Long
        checkThis = CLng(txtFeeAwalBulanBerjalan.Text)

        txtFeeAwalBulanBerjalan.Text = Format(checkThis, "##,##0")
        txtFeeAwalBulanBerjalan.SelectionStart = Len(txtFeeAwalBulanBerjalan.Text)
    End Sub

    ''' <summary>
    ''' Same formatting for the opening fee grand total.
    ''' </summary>
    Private Sub txtFeeAwalGrandTotal_EditValueChanged(sender As Object, e As EventArgs) Handles txtFeeAwalGrandTotal.EditValueChanged
        If txtFeeAwalGrandTotal.Text = "" Or Not IsNumeric(txtFeeAwalGrandTotal.Text) = True Then
            Exit Sub
        End If

        Dim checkThis As Long
        checkThis = CLng(txtFeeAwalGrandTotal.Text)

        txtFeeAwalGrandTotal.Text = Format(checkThis, "##,##0")
        txtFeeAwalGrandTotal.SelectionStart = Len(txtFeeAwalGrandTotal.Text)
    End Sub

    ''' <summary>
    ''' Raised for each row as it is drawn, so the colour is worked out again on every repaint from
    ''' the row's current text, with nothing stored. Rows that do not match keep the view's default
    ''' appearance.
    ''' </summary>
    Private Sub GridView1_RowStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles GridView1.RowStyle
        ' Any runtime error, such as the view having fewer than two columns, skips the failing
        ' statement and continues. The row then keeps its default look instead of stopping the
        ' paint.
        On Error Resume Next
        Dim mySender As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        ' Columns is zero-based, so index 1 is the second column. Its display text is used,
        ' meaning the value as shown after any column formatting, not the raw cell value.
        Dim Category As String = mySender.GetRowCellDisplayText(e.RowHandle, mySender.Columns(1))

        ' Only rows whose shown text equals this exact literal are recoloured.
        If Category = "PIUTANG EDC" Then
            ' Sets a bright pink-purple as the main background. The second colour is a light grey
            ' that the view can use as the end colour of a two-colour fill.
            e.Appearance.BackColor = Color.FromArgb(255, 51, 255)
            e.Appearance.BackColor2 = Color.FromArgb(230, 229, 229)
        End If
    End Sub

    Private Sub PictureEdit2_Click(sender As Object, e As EventArgs) Handles PictureEdit2.Click
        ' The "n" format adds group separators and two decimal places in the current culture. In
        ' an English culture 1500000 is shown as "1,500,000.00", unlike the text boxes, which drop
        ' decimals.
        PesanProses("Nominal BCA dari EDC Rp. " & String.Format("{0:n}", BCAEDC))
    End Sub

    Private Sub PictureEdit3_Click(sender As Object, e As EventArgs) Handles PictureEdit3.Click
        ' Same message shape as the BCA picture, built from BRIEDC instead.
        PesanProses("Nominal BRI dari EDC Rp. " & String.Format("{0:n}", BRIEDC))
    End Sub

    ''' <summary>
    ''' Same formatting for the last-period BCA fee payment. It works independently of the cash
    ''' payment box beside it.
    ''' </summary>
    Private Sub txtPembayaranFeeLaluBCA_EditValueChanged(sender As Object, e As EventArgs) Handles txtPembayaranFeeLaluBCA.EditValueChanged
        If txtPembayaranFeeLaluBCA.Text = "" Or Not IsNumeric(txtPembayaranFeeLaluBCA.Text) = True Then
            Exit Sub
        End If

        Dim checkThis As Long
        checkThis = CLng(txtPembayaranFeeLaluBCA.Text)

        txtPembayaranFeeLaluBCA.Text = Format(checkThis, "##,##0")
        txtPembayaranFeeLaluBCA.SelectionStart = Len(txtPembayaranFeeLaluBCA.Text)
    End Sub

    ''' <summary>
    ''' Same formatting for the earlier-period BCA fee payment.
    ''' </summary>
    Private Sub txtPembayaranFeeSebelumBCA_EditValueChanged(sender As Object, e As EventArgs) Handles txtPembayaranFeeSebelumBCA.EditValueChanged
        If txtPembayaranFeeSebelumBCA.Text = "" Or Not IsNumeric(txtPembayaranFeeSebelumBCA.Text) = True Then
            Exit Sub
        End If

        Dim checkThis As Long
        checkThis = CLng(txtPembayaranFeeSebelumBCA.Text)

        txtPembayaranFeeSebelumBCA.Text = Format(checkThis, "##,##0")
        txtPembayaranFeeSebelumBCA.SelectionStart = Len(txtPembayaranFeeSebelumBCA.Text)
    End Sub

End Class
