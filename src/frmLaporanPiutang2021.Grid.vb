' Loads the rows for the month and year picked in the two combo boxes from a MySQL table into a
' new DataSet, shows them in the grid and then lays the grid out; a helper turns a month number
' into its Indonesian name.
Imports MySql.Data.MySqlClient
Imports DevExpress.LookAndFeel
Partial Public Class frmLaporanPiutang2021
    Inherits DevExpress.XtraEditors.XtraForm

    Sub IsiGrid()
        objDataSet = New DataSet
        ' Fill opens a closed connection and closes it again afterwards, so closing first lets
        ' Fill manage the connection.
        ObjKoneksiMySQL.Close()

        sSql = "select * from calvator_piutang_2021 where  periode_bulan=@bulan and periode_tahun=@tahun"
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@bulan", cmbBulan.Text)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@tahun", cmbTahun.Text)
        objDataAdapter.Fill(objDataSet, "Data")
        ' The grid is bound before SetGrid runs, so its columns already exist when it is laid out.
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        SetGrid()

    End Sub

    Function GetNamaBulan(kodeBulan As String) As String
        Dim nama As String = ""
        ' The string is compared with numbers, so "3" gives "Maret", non-numeric text throws, and
        ' numbers outside 1–12 return an empty name.
        If kodeBulan = 1 Then
            nama = "Januari"
        ElseIf kodeBulan = 2 Then
            nama = "Pebruari"
        ElseIf kodeBulan = 3 Then
            nama = "Maret"
        ElseIf kodeBulan = 4 Then
            nama = "April"
        ElseIf kodeBulan = 5 Then
            nama = "Mei"
        ElseIf kodeBulan = 6 Then
            nama = "Juni"
        ElseIf kodeBulan = 7 Then
            nama = "Juli"
        ElseIf kodeBulan = 8 Then
            nama = "Agustus"
        ElseIf kodeBulan = 9 Then
            nama = "September"
        ElseIf kodeBulan = 10 Then
            nama = "Oktober"
        ElseIf kodeBulan = 11 Then
            nama = "November"
        ElseIf kodeBulan = 12 Then
            nama = "Desember"
        End If

        Return nama
    End Function

End Class
