' Lets staff enter a driver fee per ticket in the pickup and drop grids, and saves the pickup fees
' to the sysoffice_driver_nominal table. RepoNominalPickup and RepoNominalDrop attach a calculator
' editor to the fee column of each grid: column 18 of GridView5 and column 17 of GridView6. The
' save handler walks the pickup rows and replaces each ticket's PICKUP row through EksekusiQuery
' and the shared sSql. It then reports through PesanProses and reloads with IsiGridPickupAll. The
' two info buttons copy the depart filter text into the shared DateNominalDriver before opening
' the info form.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.Utils
Imports MySql.Data.MySqlClient

Partial Public Class frmLaporanPickupDrop
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btnEstimasi_Click(sender As Object, e As EventArgs) Handles btnEstimasi.Click
        frmEstimasiPickupDrop.ShowDialog()
    End Sub

    Sub RepoNominalPickup()
        Dim rp2 As New RepositoryItemCalcEdit
        GridDataPickupAll.RepositoryItems.Add(rp2)
        ' This column index has to match the fee column the save handler reads (18).
        GridView5.Columns(18).ColumnEdit = rp2
    End Sub

    Sub RepoNominalDrop()
        Dim rp3 As New RepositoryItemCalcEdit
        GridDataDropAll.RepositoryItems.Add(rp3)
        GridView6.Columns(17).ColumnEdit = rp3
    End Sub

    ''' <summary>
    ''' Escapes the value for use inside a quoted MySQL string literal, and turns Nothing into an
    ''' empty string so the concatenations below never see a null.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return MySqlHelper.EscapeString(value)
    End Function

    ''' <summary>
    ''' Saves the fee on each visible pickup row for its ticket. A row with an empty or zero fee
    ''' ends up with no stored pickup fee.
    ''' </summary>
    Private Sub btnSimpanNominalDriver_Click(sender As Object, e As EventArgs) Handles btnSimpanNominalDriver.Click
        'SIMPAN NOMINAL UNTUK DRIVER AGAR TERINPUT KE LAPORAN SISOFFICE UNTUK DRIVER------------
        PgPickup.Minimum = 0
        ' Maximum equals the row count, so the bar is full after exactly one step per row.
        PgPickup.Maximum = GridView5.RowCount
        PgPickup.Value = 0

        Dim jm As Integer
        jm = GridView5.RowCount()
        Dim vdriver As String = ""
        Dim nom As Decimal = 0.0
        Dim tiket_nomer As String = ""
        ' Handles 0 to jm-1 follow the view's current sort and filter. With no rows the loop is
        ' skipped, but the message and the reload still run.
        For i = 0 To jm - 1
            vdriver = GridView5.GetRowCellValue(i, GridView5.Columns(11))
            tiket_nomer = GridView5.GetRowCellValue(i, GridView5.Columns(1))
            Dim area As String = GridView5.GetRowCellValue(i, GridView5.Columns(8))
            Dim hotel As String = GridView5.GetRowCellValue(i, GridView5.Columns(9))
            Dim pax As String = GridView5.GetRowCellValue(i, GridView5.Columns(10))
            Dim tipeTrip As String = GridView5.GetRowCellValue(i, GridView5.Columns(16))
            Dim departDate As String = GridView5.GetRowCellValue(i, GridView5.Columns(2))
            Dim departTime As String = GridView5.GetRowCellValue(i, GridView5.Columns(4))
            ' A blank fee cell holds DBNull. Treating it as 0 lets the delete still run while
            ' skipping the insert.
            Dim chk As Boolean = IsDBNull(GridView5.GetRowCellValue(i, GridView5.Columns(18)))
            If chk = True Then
                nom = 0.0
            Else
                nom = GridView5.GetRowCellValue(i, GridView5.Columns(18))

            End If
            ' Deleting first lets a repeated save replace the ticket's pickup fee instead of adding
            ' a second row. A DROP fee row of the same ticket stays.
            sSql = "delete from sysoffice_driver_nominal where tiket_nomer='" & SqlText(tiket_nomer) & "' and statusnya='PICKUP'"
            EksekusiQuery(sSql)
            ' Only a positive fee is inserted, so a negative value is dropped just like zero; for
            ' example, -5 leaves no PICKUP row.
            chk = (nom > 0.0)
            If chk = True Then
                ' id_driver_nominal is sent as an empty string. The fee goes in as a quoted
                ' number, so 150000 becomes '150000'.
                sSql = "insert into sysoffice_driver_nominal (id_driver_nominal, depart_date, depart_time, nama_driver, tanggal_input, tiket_nomer, area, drop_off, pax, hotel, nominal, statusnya)" & _
                        " values ('','" & SqlText(departDate) & "','" & SqlText(departTime) & "','" & SqlText(vdriver) & "',now(),'" & SqlText(tiket_nomer) & "','" & SqlText(area) & _
                        "','" & SqlText(hotel) & "','" & SqlText(pax) & "','" & SqlText(tipeTrip) & "','" & Convert.ToDouble(nom) & "','PICKUP')"
                EksekusiQuery(sSql)
            End If

            PgPickup.Value = PgPickup.Value + 1
            ' Refresh repaints the bar during the loop, because the form gets no other chance to
            ' redraw until the loop ends.
            PgPickup.Refresh()
        Next
        PesanProses("Update Nominal Driver Pickup sukses")
        IsiGridPickupAll()
    End Sub

    Private Sub SimpleButton10_Click(sender As Object, e As EventArgs) Handles SimpleButton10.Click
        ' The shared date is set before ShowDialog, so it is in place when the modal form opens.
        DateNominalDriver = dtDateDepartFilter.Text
        frmInfoNominalDriver.ShowDialog()
    End Sub

    ''' <summary>
    ''' Does the same as SimpleButton10.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        DateNominalDriver = dtDateDepartFilter.Text
        frmInfoNominalDriver.ShowDialog()
    End Sub

End Class
