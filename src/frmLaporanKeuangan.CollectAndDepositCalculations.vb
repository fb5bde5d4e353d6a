' Builds the month figures for the financial report form from MySQL. HitungBulanBerjalan fills the
' bank and cash invoice boxes and their total, and the Hitung functions each return one collect or
' deposit sum as Decimal. Every query shares the form's sSql and ObjKoneksiMySQL, opening the
' connection before reading and closing it in Finally. Because of that, calls must run one after
' another and must find the connection closed, since Open on an open connection throws.
' HitungBulanBerjalan takes its period from BulanBerjalan and TahunBerjalan, while the functions
' read cmbBulan and cmbTahun.
Imports MySql.Data.MySqlClient

Partial Public Class frmLaporanKeuangan
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs three queries in separate Try blocks, so a failed BCA query still lets BRI and Cash
    ''' fill their boxes. Each sums nominal over ACCOUNT payments paid in the month, counting only
    ''' tickets that also depart in that month. For example, a March payment for an April departure
    ''' is left out of both the March and the April figures.
    ''' </summary>
    Sub HitungBulanBerjalan()
        Try
            ' BCA payments are matched when payment_type is either 'Bank' or 'Bank BCA', and bank
            ' must also be 'BCA'.
            sSql = " SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)=@Bulan and YEAR(tangal_bayar)=@Tahun " & _
                " and payment_type in ('Bank','Bank BCA') and bank='BCA' and jenis_payment='ACCOUNT' " & _
                " and ticket_nomer in (select ticket_number from sysoffice_pendapatan where MONTH(depart_date)=@Bulan and YEAR(depart_date)=@Tahun )  "
            Dim mySqlCMD As New MySqlCommand(sSql, ObjKoneksiMySQL)
            mySqlCMD.Parameters.AddWithValue("@Bulan", BulanBerjalan)
            mySqlCMD.Parameters.AddWithValue("@Tahun", TahunBerjalan)
            ObjKoneksiMySQL.Open()
            Dim myDataReader As MySqlDataReader
            myDataReader = mySqlCMD.ExecuteReader
            ' SUM without GROUP BY returns exactly one row, and IFNULL turns an empty month into 0
            ' instead of DBNull, which the Text assignment could not convert.
            If myDataReader.Read Then
                ' The numeric result is converted to text implicitly, so the total below parses it
                ' back with CDbl.
                txtInvoiceBCA.Text = myDataReader("Jum")
            Else
                txtInvoiceBCA.Text = "0"
            End If
            myDataReader.Close()
        Catch ex As Exception
            txtInvoiceBCA.Text = "0"
            MsgBox(ex.Message)
        Finally
            ' Closing here, even after an error, lets the next block's Open succeed on the shared
            ' connection.
            ObjKoneksiMySQL.Close()
        End Try
        Try
            ' Same as the BCA query but with bank 'BRI' and payment_type 'Bank' or 'Bank BRI'.
            sSql = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)=@Bulan and YEAR(tangal_bayar)=@Tahun " & _
                    "and payment_type in ('Bank','Bank BRI') and bank='BRI' and jenis_payment='ACCOUNT' " & _
                    "and ticket_nomer in (select ticket_number from sysoffice_pendapatan where MONTH(depart_date)=@Bulan and YEAR(depart_date)=@Tahun  )  "
            Dim mySqlCMD As New MySqlCommand(sSql, ObjKoneksiMySQL)
            mySqlCMD.Parameters.AddWithValue("@Bulan", BulanBerjalan)
            mySqlCMD.Parameters.AddWithValue("@Tahun", TahunBerjalan)
            ObjKoneksiMySQL.Open()
            Dim myDataReader As MySqlDataReader
            myDataReader = mySqlCMD.ExecuteReader
            If myDataReader.Read Then
                txtInvoiceBRI.Text = myDataReader("Jum")
            Else
                txtInvoiceBRI.Text = "0"
            End If
            myDataReader.Close()
        Catch ex As Exception
            txtInvoiceBRI.Text = "0"
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        Try
            ' Cash rows are chosen by payment_type alone, with no bank filter.
            sSql = "SELECT IFNULL(sum(nominal),0) as 'Jum' FROM sysoffice_bayar_acc_fee WHERE MONTH(tangal_bayar)=@Bulan and YEAR(tangal_bayar)=@Tahun " & _
                    "and payment_type='Cash' and jenis_payment='ACCOUNT' " & _
                    "and ticket_nomer in (select ticket_number from sysoffice_pendapatan where MONTH(depart_date)=@Bulan and YEAR(depart_date)=@Tahun  )  "
            Dim mySqlCMD As New MySqlCommand(sSql, ObjKoneksiMySQL)
            mySqlCMD.Parameters.AddWithValue("@Bulan", BulanBerjalan)
            mySqlCMD.Parameters.AddWithValue("@Tahun", TahunBerjalan)
            ObjKoneksiMySQL.Open()
            Dim myDataReader As MySqlDataReader
            myDataReader = mySqlCMD.ExecuteReader
            If myDataReader.Read Then
                txtInvoiceCash.Text = myDataReader("Jum")
            Else
                txtInvoiceCash.Text = "0"
            End If
            myDataReader.Close()
        Catch ex As Exception
            txtInvoiceCash.Text = "0"
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        ' A failed query shows its error and sets its box to 0, as the Hitung functions of this
        ' form return 0 on failure, so the total never adds text left from an earlier refresh.
        txtInvoiceTotal.Text = CDbl(txtInvoiceBCA.Text) + CDbl(txtInvoiceBRI.Text) + CDbl(txtInvoiceCash.Text)
    End Sub


    ''' <summary>
    ''' Returns the month's total nominal_collect_cash, keyed on depart_date. It returns 0 when the
    ''' query fails, after showing the error.
    ''' </summary>
    Function HitungCollectCash() As Decimal
        HitungCollectCash = 0
        Try
            sSql = "select ifnull(sum(nominal_collect_cash),0) as 'Jum' from  sysoffice_pendapatan " & _
                    "where MONTH(depart_date) = @Bulan and YEAR(depart_date)=@Tahun"

            Dim Cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            ' Combo index 0 is month 1. With nothing selected, the index is -1, giving month 0; no
            ' ordinary date matches that, so the sum is 0.
            Cmd.Parameters.AddWithValue("@Bulan", cmbBulan.SelectedIndex + 1)
            ' The year goes in as the combo's text, and MySQL converts it when comparing against
            ' YEAR().
            Cmd.Parameters.AddWithValue("@Tahun", cmbTahun.Text)
            ObjKoneksiMySQL.Open()
            Dim DtReader As MySqlDataReader
            DtReader = Cmd.ExecuteReader

            ' The aggregate yields one row, so the loop assigns once. The initial 0 only survives
            ' when the read throws.
            While DtReader.Read
                HitungCollectCash = DtReader.Item(0)
            End While
            DtReader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function

    ''' <summary>
    ''' Same as HitungCollectCash but sums nominal_collect_BCA.
    ''' </summary>
    Function HitungCollectBCA() As Decimal
        HitungCollectBCA = 0
        Try
            sSql = "select ifnull(sum(nominal_collect_BCA),0) as 'Jum' from  sysoffice_pendapatan " & _
                    "where MONTH(depart_date) = @Bulan and YEAR(depart_date)=@Tahun"

            Dim Cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            Cmd.Parameters.AddWithValue("@Bulan", cmbBulan.SelectedIndex + 1)
            Cmd.Parameters.AddWithValue("@Tahun", cmbTahun.Text)
            ObjKoneksiMySQL.Open()
            Dim DtReader As MySqlDataReader
            DtReader = Cmd.ExecuteReader

            While DtReader.Read
                HitungCollectBCA = DtReader.Item(0)
            End While
            DtReader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function

    ''' <summary>
    ''' Same as HitungCollectCash but sums nominal_collect_BRI.
    ''' </summary>
    Function HitungCollectBRI() As Decimal
        HitungCollectBRI = 0
        Try
            sSql = "select ifnull(sum(nominal_collect_BRI),0) as 'Jum' from  sysoffice_pendapatan " & _
                    "where MONTH(depart_date) = @Bulan and YEAR(depart_date)=@Tahun"

            Dim Cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            Cmd.Parameters.AddWithValue("@Bulan", cmbBulan.SelectedIndex + 1)
            Cmd.Parameters.AddWithValue("@Tahun", cmbTahun.Text)
            ObjKoneksiMySQL.Open()
            Dim DtReader As MySqlDataReader
            DtReader = Cmd.ExecuteReader

            While DtReader.Read
                HitungCollectBRI = DtReader.Item(0)
            End While
            DtReader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function

    ''' <summary>
    ''' Down payments come from sysoffice_downpayment_2021 and are filtered by BookingDate rather
    ''' than departure date. A payment therefore counts in its booking month.
    ''' </summary>
    Function HitungDepositBCA() As Decimal
        HitungDepositBCA = 0
        Try
            sSql = "select ifnull(sum(DP_BCA),0) as 'Jum' from  sysoffice_downpayment_2021 " & _
                    "where MONTH(BookingDate) = @Bulan and YEAR(BookingDate)=@Tahun"

            Dim Cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            Cmd.Parameters.AddWithValue("@Bulan", cmbBulan.SelectedIndex + 1)
            Cmd.Parameters.AddWithValue("@Tahun", cmbTahun.Text)
            ObjKoneksiMySQL.Open()
            Dim DtReader As MySqlDataReader
            DtReader = Cmd.ExecuteReader

            While DtReader.Read
                HitungDepositBCA = DtReader.Item(0)
            End While
            DtReader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function

    ''' <summary>
    ''' Same as HitungDepositBCA for the DP_BRI column.
    ''' </summary>
    Function HitungDepositBRI() As Decimal
        HitungDepositBRI = 0
        Try
            sSql = "select ifnull(sum(DP_BRI),0) as 'Jum' from  sysoffice_downpayment_2021 " & _
                    "where MONTH(BookingDate) = @Bulan and YEAR(BookingDate)=@Tahun"

            Dim Cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            Cmd.Parameters.AddWithValue("@Bulan", cmbBulan.SelectedIndex + 1)
            Cmd.Parameters.AddWithValue("@Tahun", cmbTahun.Text)
            ObjKoneksiMySQL.Open()
            Dim DtReader As MySqlDataReader
            DtReader = Cmd.ExecuteReader

            While DtReader.Read
                HitungDepositBRI = DtReader.Item(0)
            End While
            DtReader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function

    ''' <summary>
    ''' Same as HitungDepositBCA for the DP_Cash column.
    ''' </summary>
    Function HitungDepositCash() As Decimal
        HitungDepositCash = 0
        Try
            sSql = "select ifnull(sum(DP_Cash),0) as 'Jum' from  sysoffice_downpayment_2021 " & _
                    "where MONTH(BookingDate) = @Bulan and YEAR(BookingDate)=@Tahun"

            Dim Cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            Cmd.Parameters.AddWithValue("@Bulan", cmbBulan.SelectedIndex + 1)
            Cmd.Parameters.AddWithValue("@Tahun", cmbTahun.Text)
            ObjKoneksiMySQL.Open()
            Dim DtReader As MySqlDataReader
            DtReader = Cmd.ExecuteReader

            While DtReader.Read
                HitungDepositCash = DtReader.Item(0)
            End While
            DtReader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function

    ''' <summary>
    ''' Adds the three deposit columns per row before summing, keyed on depart_date.
    ''' </summary>
    Function HitungCollectDP() As Decimal
        HitungCollectDP = 0
        Try
            ' In SQL, adding NULL gives NULL, so a row with 100, NULL and 50 contributes nothing
            ' rather than 150, because SUM skips NULL rows.
            sSql = "select ifnull(sum(nominal_deposit_BCA + nominal_deposit_BRI + nominal_deposit),0) as 'Jum' from  sysoffice_pendapatan " & _
                    "where MONTH(depart_date) = @Bulan and YEAR(depart_date)=@Tahun"

            Dim Cmd As New MySqlCommand(sSql, ObjKoneksiMySQL)
            Cmd.Parameters.AddWithValue("@Bulan", cmbBulan.SelectedIndex + 1)
            Cmd.Parameters.AddWithValue("@Tahun", cmbTahun.Text)
            ObjKoneksiMySQL.Open()
            Dim DtReader As MySqlDataReader
            DtReader = Cmd.ExecuteReader

            While DtReader.Read
                HitungCollectDP = DtReader.Item(0)
            End While
            DtReader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQL.Close()
        End Try
    End Function


    ''' <summary>
    ''' Reformats typed digits with group separators as the user edits. Empty or non-numeric text is
    ''' left untouched.
    ''' </summary>
    Private Sub txtCollectDP_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCollectDP.EditValueChanged
        If txtCollectDP.Text = "" Or Not IsNumeric(txtCollectDP.Text) = True Then
            Exit Sub
        Else
            Dim subT As Long
            ' CLng rounds fractions, so "1234.6" becomes 1235 and displays as "1,235" under a
            ' comma-grouping culture.
            subT = CLng(txtCollectDP.Text)
            ' The formatted text is still numeric, so if the Text assignment raises this event
            ' again, it produces the same string.
            txtCollectDP.Text = Format(subT, "##,##0")
            ' Replacing Text moves the caret, so it is put back at the end for continued typing.
            txtCollectDP.SelectionStart = Len(txtCollectDP.Text)
        End If
    End Sub


    ''' <summary>
    ''' Same reformatting as txtCollectDP, applied to the total box.
    ''' </summary>
    Private Sub txtTotal_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotal.EditValueChanged
        If txtTotal.Text = "" Or Not IsNumeric(txtTotal.Text) = True Then
            Exit Sub
        Else
            Dim subT As Long
            subT = CLng(txtTotal.Text)
            txtTotal.Text = Format(subT, "##,##0")
            txtTotal.SelectionStart = Len(txtTotal.Text)
        End If
    End Sub
End Class
