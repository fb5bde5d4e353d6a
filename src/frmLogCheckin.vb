' Lists the log entries whose activity text mentions one ticket number, and opens a detail view on
' double-click. On load the ticket number is copied into a form field. IsiGrid then queries
' sysoffice_log into a fresh DataSet, binds it to the grid and calls SetGrid, which styles the
' columns by position in the order the query selects them. The double-click handler uses the same
' field to build the detail address.
Imports MySql.Data.MySqlClient
Public Class frmLogCheckin

    Dim TiketNumberLog As String    
    Private Sub frmLogCheckin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Copied once at load, so later grid actions keep the ticket this form was opened for.
        TiketNumberLog = xTicketNumber
        Call IsiGrid()
    End Sub

    Sub IsiGrid()
        objDataSet = New DataSet
        ' With the connection closed first, Fill opens it and closes it again.
        ObjKoneksiMySQL.Close()
        sSql = "SELECT tanggal, nama_user, aktivitas FROM sysoffice_log where aktivitas like @tiket and nama_user <> '' order by tanggal DESC; "
        objDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        ' Wildcards on both sides match the ticket anywhere in the activity text, e.g. ticket 42
        ' gives %42%, which also matches 142.
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@tiket", "%" & TiketNumberLog & "%")
        objDataAdapter.Fill(objDataSet, "Data")
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()

        Call SetGrid()
    End Sub

    ''' <summary>
    ''' Columns are addressed by index, so 0, 1 and 2 must stay tanggal, nama_user and aktivitas as
    ''' selected in IsiGrid.
    ''' </summary>
    Sub SetGrid()
        With GridView1

            'Column Tanggal
            .Columns(0).Caption = "Tanggal"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            ' Dates stay unmerged while user and activity cells merge with equal neighbors.
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            'Column Nama User
            .Columns(1).Caption = "Nama User"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            'Column Aktivitas
            .Columns(2).Caption = "Aktivitas"
            .Columns(2).OptionsColumn.AllowEdit = False
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .BestFitColumns()

            .OptionsView.ShowAutoFilterRow = True
            .OptionsView.AllowCellMerge = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."

        End With
    End Sub

    Private Sub GridData_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridData.DoubleClick
        ' Cleared first so a refused check leaves no earlier address behind.
        LinkURLLog = ""
        If isEditDetail(TiketNumberLog) Then
            LinkURLLog = "https://office.example/html/checkin-log-dekstop.php?tiket=" & TiketNumberLog
            frmCheckinLogDetails.ShowDialog()
        End If
    End Sub
End Class
