' Works as an action menu for the selected booking, and each button opens another form modally
' through that form's default instance. Loading this form, and the check-in and edit paths, clear
' the booking list's two refresh checkboxes. Several paths hide this form only after the opened
' dialog returns. Deletion is gated by a down-payment check, and not-departed marking by a Yes/No
' prompt.
Imports DevExpress.XtraEditors
Public Class frmKonfirm

    Private Sub frmKonfirm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        ' ShowDialog blocks until the cancel form closes, so the hide runs only afterwards.
        frmCancel.ShowDialog()
        Me.Hide()
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        ' Both booking-list checkboxes are cleared before the dialog opens, and nothing in this
        ' form sets them back.
        frmBookingList.CkAutoRefresh.Checked = False
        frmBookingList.CkCheckinRefresh.Checked = False
        frmCheckIn.ShowDialog()
        Me.Hide()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        frmCetakPrebooking.ShowDialog()
    End Sub

    Private Sub frmKonfirm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        frmBookingList.CkAutoRefresh.Checked = False
        frmBookingList.CkCheckinRefresh.Checked = False
    End Sub

    Private Sub SimpleButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton4.Click
        frmBookingList.CkAutoRefresh.Checked = False
        frmBookingList.CkCheckinRefresh.Checked = False
        frmEditBooking.ShowDialog()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Unlike Close on Escape, Dispose destroys this default instance, so the next reference
        ' builds a new form.
        Me.Dispose()
    End Sub

    Private Sub SimpleButton3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SimpleButton3.Click
        ' Any amount above zero blocks deletion with a warning. Zero or less reaches the
        ' KonfirmasiHapus prompt, and the delete form opens only when that returns True.
        If GlobalNominalDP > 0 Then
            Peringatan("Data dengan Downpayment, tidak bisa dihapus. Harus lewat owner")
        Else
            If KonfirmasiHapus() = True Then
                frmKonfirmHapusPrebooking.ShowDialog()
            End If
        End If

    End Sub

    Private Sub btnPrintAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrintAll.Click
        ' The shared StatusPerjalanan value is set before the passenger form opens.
        StatusPerjalanan = "Prebooking"
        frmInfoPassenger.ShowDialog()
    End Sub

    Private Sub SimpleButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton5.Click

        If XtraMessageBox.Show("Apakah yakin ingin set data ini tidak berangkat?", "Konfirmasi TIdak Berangkat", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            frmKonfirmTidakBerangkat.ShowDialog()
        Else
            Exit Sub
        End If

    End Sub

    Private Sub btnSplitTicket_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSplitTicket.Click
        frmSplitTicket.ShowDialog()
    End Sub

    Private Sub btnCheckinNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckinNew.Click
        frmCheckInNewJourneyBaru.ShowDialog()
        Me.Hide()
    End Sub

    Private Sub btnEditPreeBookingNewJorney_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditPreeBookingNewJorney.Click

        ' The caption is set on the default instance, so it stays for later showings of that
        ' instance.
        frmDirectBookingNewJourney.Text = "Edit PreBooking New Journey"
        frmDirectBookingNewJourney.ShowDialog()
        Me.Hide()
    End Sub
End Class
