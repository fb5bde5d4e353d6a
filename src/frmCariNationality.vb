' Lets the user pick a nationality for one passenger. On load it fills a grid with country names
' from sysoffice_country, filtered by whether the form caption contains "WNI" or "WNA", otherwise
' listing all countries. Double-clicking a row saves that country into the sysoffice_pass_temp row
' chosen by the shared TiketNumberNationality and TicketCountNationality values. It then refreshes
' the passenger grid of the form named by FormNationality and disposes itself. The caller must set
' these shared values and the caption before showing the form.
Imports MySql.Data.MySqlClient

Public Class frmCariNationality

    Private Sub GridData_DoubleClick(sender As Object, e As EventArgs) Handles GridData.DoubleClick
        ' Reads the first column of the focused row, which holds the country name from the load
        ' query.
        Dim nationality As String = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0))
        ' All three branches run the same update and differ only in which form's grid is
        ' refreshed; any other FormNationality value saves nothing, but the form still closes.
        If FormNationality = "Prebooking" Then
            sSql = "update sysoffice_pass_temp set nationaliti='" & MySqlHelper.EscapeString(If(nationality, "")) & "' where random_id='" & MySqlHelper.EscapeString(If(TiketNumberNationality, "")) & "' and no='" & MySqlHelper.EscapeString(If(TicketCountNationality, "")) & "'"
            EksekusiQuery(sSql)
            frmDirectBooking.IsiGridPassDetail()
        ElseIf FormNationality = "Checkin" Then
            sSql = "update sysoffice_pass_temp set nationaliti='" & MySqlHelper.EscapeString(If(nationality, "")) & "' where random_id='" & MySqlHelper.EscapeString(If(TiketNumberNationality, "")) & "' and no='" & MySqlHelper.EscapeString(If(TicketCountNationality, "")) & "'"
            EksekusiQuery(sSql)
            frmCheckIn.IsiGridPassDetail(xTicketNumber)
        ElseIf FormNationality = "Direct" Then
            sSql = "update sysoffice_pass_temp set nationaliti='" & MySqlHelper.EscapeString(If(nationality, "")) & "' where random_id='" & MySqlHelper.EscapeString(If(TiketNumberNationality, "")) & "' and no='" & MySqlHelper.EscapeString(If(TicketCountNationality, "")) & "'"
            EksekusiQuery(sSql)
            frmDirectCheckin.IsiGridPassDetail("New")
        End If
        Me.Dispose()
    End Sub

    Private Sub frmCariNationality_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' "WNI" is checked first, so a caption containing both words lists only WNI countries.
        If Me.Text.Contains("WNI") Then
            sSql = "select country from sysoffice_country where status='WNI' order by kode_country"
        ElseIf Me.Text.Contains("WNA") Then
            sSql = "select country from sysoffice_country where status='WNA' order by kode_country"
        Else
            sSql = "select country from sysoffice_country order by kode_country"
        End If

        objDataSet = New DataSet
        ' Closing first leaves the connection closed, so Fill opens it and closes it again on its
        ' own.
        ObjKoneksiMySQL.Close()

        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.Fill(objDataSet, "Data")
        ' The data set is new, so Tables(0) is the "Data" table just filled.
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()

        SetGrid()
    End Sub

    Sub SetGrid()
        With GridView1
            .Columns(0).Caption = "Nationality"
            .Columns(0).OptionsColumn.AllowEdit = False
            ' The filter row matches anywhere in the name, so typing "done" finds "Indonesia".
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            ''======================
            .BestFitColumns()
            .OptionsView.ShowAutoFilterRow = True
            .OptionsView.AllowCellMerge = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
            ''================================

        End With
    End Sub
End Class
