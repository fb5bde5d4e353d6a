' Edits the booking date of one down-payment row: the date editor starts from
' TanggalBookingDownPayment, and the button writes its text to the row whose TicketNumber equals
' TicketNumberDownPayment, then reloads the report grid and closes.
Imports MySql.Data.MySqlClient
Public Class frmEditTanggalDownPayment

    Private Sub frmEditTanggalDownPayment_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Display, edit and mask all use yyyy-MM-dd, so the Text later written to BookingDate has
        ' that form.
        dtTanggalBooking.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtTanggalBooking.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime

        dtTanggalBooking.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtTanggalBooking.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime

        dtTanggalBooking.Properties.Mask.EditMask = "yyyy-MM-dd"
        dtTanggalBooking.Text = Format(Now, "yyyy-MM-dd")
        dtTanggalBooking.Text = TanggalBookingDownPayment
    End Sub


    Private Sub btnCetakForm_Click(sender As Object, e As EventArgs) Handles btnCetakForm.Click
        ' Nothing values become empty strings before escaping.
        sSql = "update sysoffice_downpayment_2021 set BookingDate='" & MySqlHelper.EscapeString(If(dtTanggalBooking.Text, "")) & "' where TicketNumber='" & MySqlHelper.EscapeString(If(TicketNumberDownPayment, "")) & "'"
        EksekusiQuery(sSql)
        PesanProses("Proses Update Sukses.")
        frmLaporanDownPayment.IsiGrid()
        Me.Dispose()
    End Sub
End Class
