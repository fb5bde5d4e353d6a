' The form lists every row of the sysoffice_cargo_double table in a grid, with the first column
' captioned as a ticket number. One button reloads the grid. Another button reads the same table
' again over the ObjKoneksiMySQLSub connection and calls GeneratePendapatanCargo once for each
' row's first column.
Imports MySql.Data.MySqlClient
Imports MessagingToolkit.QRCode.Codec
Imports MessagingToolkit.QRCode.Codec.Data
Public Class frmHitungUlangCargo

    Private Sub frmHitungUlangCargo_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        dtDateDepartFilter.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilter.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepartFilter.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilter.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepartFilter.Properties.Mask.EditMask = "yyyy-MM-dd"

        ' The text uses the same yyyy-MM-dd pattern as the mask, so the editor accepts today's
        ' date.
        dtDateDepartFilter.Text = Format(Now, "yyyy-MM-dd")

        IsiGrid()
    End Sub

    Sub IsiGrid()
        sSql = "select * from sysoffice_cargo_double"
        objDataSet = New Data.DataSet
        ' Fill opens a closed connection itself and closes it again afterwards.
        ObjKoneksiMySQL.Close()
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.Fill(objDataSet, "Data")


        ' The grid takes its columns in select * order, so SetGrid's column 0 is the table's first
        ' column.
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        SetGrid()
    End Sub

    Private Sub SimpleButton3_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton3.Click
        IsiGrid()
    End Sub
    ''' <summary>
    ''' This must run after DataSource is set, because it indexes column 0. Only that column is
    ''' read-only and kept out of the cell merging turned on for the view.
    ''' </summary>
    Sub SetGrid()
        With GridView1
            .Columns(0).Caption = "Ticket Number"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .BestFitColumns()
            .OptionsView.ShowAutoFilterRow = True
            .OptionsView.AllowCellMerge = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."

        End With
    End Sub

    Private Sub SimpleButton4_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton4.Click
        Dim MyConsub As MySqlCommand
        Dim MyDatareadsub As MySqlDataReader
        Dim MySQL As String
        Try
            Dim sTicketNumber As String = ""
            MySQL = "select * from sysoffice_cargo_double"

            MyConsub = New MySqlCommand(MySQL, ObjKoneksiMySQLSub)
            ObjKoneksiMySQLSub.Open()
            MyDatareadsub = MyConsub.ExecuteReader
            Do While MyDatareadsub.Read
                ' ToString turns a NULL first column into an empty string, which is still passed
                ' on.
                sTicketNumber = MyDatareadsub.Item(0).ToString
                GeneratePendapatanCargo(sTicketNumber)
            Loop
            MyDatareadsub.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        Finally
            ObjKoneksiMySQLSub.Close()
        End Try
        PesanProses("Proses update data pendapatan sukses")
    End Sub
End Class
