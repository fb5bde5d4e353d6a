Imports MySql.Data.MySqlClient

''' <summary>
''' Keeps the trips of the New Journey routes (Sanur - Nusa Penida, Sanur - Gili, ...) in
''' sysoffice_trip: the times the booking screens list for each route. The Sanur - Lembongan
''' trips are not shown here.
''' </summary>
Public Class frmKontrolNewTrip
    ''' <summary>The str_time of the row picked from the grid; "" while a new trip is typed.</summary>
    Dim JamLama As String = ""
    ''' <summary>The num_kode_trip of that row, the key its update and delete go by.</summary>
    Dim KodeTrip As String = ""

    Private Sub frmKontrolNewTrip_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Bersihkan runs first, so the form opens ready to add a new trip.
        Bersihkan()
        IsiGrid()
    End Sub

    Sub IsiGrid()
        objDataSet = New DataSet
        ObjKoneksiMySQL.Close()
        ' The filter compares the joined route text, so both directions of the Lembongan route are
        ' hidden. Any other pair is listed, sorted by route, then time.
        sSql = "select str_time, str_rute, str_destination, num_kode_trip from sysoffice_trip " & _
               " where concat(str_rute, ' - ', str_destination) not in ('Sanur - Lembongan', 'Lembongan - Sanur') order by str_rute, str_time"
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.Fill(objDataSet, "Data")
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        SetGrid()
    End Sub

    Sub SetGrid()
        Dim Judul() As String = {"Jam", "Rute", "Tujuan"}
        With GridView1
            For i As Integer = 0 To Judul.Length - 1
                .Columns(i).Caption = Judul(i)
                .Columns(i).OptionsColumn.AllowEdit = False
                .Columns(i).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
                .Columns(i).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            Next
            ' num_kode_trip stays in the grid, hidden, so that the double-click can read it by
            ' column index 3.
            .Columns(3).Visible = False
            .BestFitColumns()
            .OptionsView.ShowAutoFilterRow = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
        End With
    End Sub

    ''' <summary>
    ''' Clearing JamLama switches btnSimpan back to insert and makes btnHapus refuse. KodeTrip keeps
    ''' its value but is read only while JamLama is not "".
    ''' </summary>
    Sub Bersihkan()
        JamLama = ""
        txtJam.Text = ""
        cmbRute.Text = "Sanur"
        cmbTujuan.Text = ""
    End Sub

    Private Sub GridData_DoubleClick(sender As Object, e As EventArgs) Handles GridData.DoubleClick
        ' A negative handle is not a data row, such as the auto filter row, so nothing is picked.
        If GridView1.FocusedRowHandle < 0 Then Exit Sub
        ' If the picked row's time is empty, JamLama stays "" and a save inserts a new trip
        ' instead of updating.
        JamLama = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0)).ToString
        KodeTrip = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(3)).ToString
        txtJam.Text = JamLama
        cmbRute.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(1)).ToString
        cmbTujuan.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(2)).ToString
    End Sub

    ''' <summary>
    ''' A picked row is updated in place, found by its num_kode_trip (a trip of another route may
    ''' have the same time); otherwise a new trip is added.
    ''' </summary>
    Private Sub btnSimpan_Click(sender As Object, e As EventArgs) Handles btnSimpan.Click
        ' Any empty field stops the save, though text of only spaces passes.
        If txtJam.Text = "" Or cmbRute.Text = "" Or cmbTujuan.Text = "" Then
            Peringatan("Silahkan isi jam, rute dan tujuan")
            Exit Sub
        End If
        Dim Cmd As MySqlCommand
        If JamLama = "" Then
            Cmd = New MySqlCommand("insert into sysoffice_trip (str_time, str_rute, str_destination) values (@jam, @rute, @tujuan)", ObjKoneksiMySQL)
        Else
            Cmd = New MySqlCommand("update sysoffice_trip set str_time=@jam, str_rute=@rute, str_destination=@tujuan where num_kode_trip=@kode", ObjKoneksiMySQL)
            Cmd.Parameters.AddWithValue("@kode", KodeTrip)
        End If
        Cmd.Parameters.AddWithValue("@jam", txtJam.Text)
        Cmd.Parameters.AddWithValue("@rute", cmbRute.Text)
        Cmd.Parameters.AddWithValue("@tujuan", cmbTujuan.Text)
        Try
            ObjKoneksiMySQL.Close()
            ObjKoneksiMySQL.Open()
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        ' The log text is built before Bersihkan clears the fields it reads.
        SaveLog(xKodeLogin, "Simpan trip New Journey : " & cmbRute.Text & " - " & cmbTujuan.Text & ", jam " & txtJam.Text)
        PesanProses("Simpan trip sukses")
        Bersihkan()
        IsiGrid()
    End Sub

    Private Sub btnHapus_Click(sender As Object, e As EventArgs) Handles btnHapus.Click
        If JamLama = "" Then
            Peringatan("Silahkan pilih trip pada tabel (double klik)")
            Exit Sub
        End If
        If KonfirmasiHapus() = False Then Exit Sub
        Try
            ObjKoneksiMySQL.Close()
            ObjKoneksiMySQL.Open()
            Dim Cmd As New MySqlCommand("delete from sysoffice_trip where num_kode_trip=@kode", ObjKoneksiMySQL)
            Cmd.Parameters.AddWithValue("@kode", KodeTrip)
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        Finally
            ObjKoneksiMySQL.Close()
        End Try
        ' Written before Bersihkan, which would clear JamLama.
        SaveLog(xKodeLogin, "Hapus trip New Journey jam " & JamLama)
        Bersihkan()
        IsiGrid()
    End Sub

    Private Sub btnBaru_Click(sender As Object, e As EventArgs) Handles btnBaru.Click
        Bersihkan()
    End Sub
End Class
