''' <summary>
''' Shows a pick list of invoice numbers with their agents and writes the chosen number into a text
''' box on one of two payment forms. Load fills the grid through IsiGrid and SetGrid, and a
''' double-click sends the number and then disposes this form.
''' </summary>
Public Class frmCariNoInvoice

    Public Sub IsiGrid()
        objDataSet = New DataSet
        ObjKoneksiMySQL.Close()
        ' DISTINCT applies to the whole row, so an invoice linked to two agents gives two rows.
        ' Blank, dash and the two placeholder numbers are excluded.
        sSql = "SELECT distinct(InvoiceNo), agent FROM sysoffice_pendapatan where InvoiceNo not in ('','-','ADMIN-INV','TEMP-INV') order by agent,InvoiceNo"
        objDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.Fill(objDataSet, "Data")
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        SetGrid()
    End Sub

    Public Sub SetGrid()
        With GridView1

            .Columns(0).Caption = "Nomer Invoice"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
            .Columns(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False

            .Columns(1).Caption = "Agent"
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True

            .BestFitColumns()
            ' Only the agent column may merge, so an agent's consecutive rows, which the sort
            ' keeps together, show as one cell.
            .OptionsView.AllowCellMerge = True

            .OptionsView.ShowAutoFilterRow = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."

        End With
    End Sub

    Private Sub frmCariNoInvoice_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        IsiGrid()
    End Sub

    Private Sub GridData_DoubleClick(sender As Object, e As System.EventArgs) Handles GridData.DoubleClick
        ' Errors are skipped, so the form is still disposed even if reading the cell fails.
        On Error Resume Next
        ' A caption of exactly "Invoice Fee" fills frmBayarFeegabung; any other caption fills
        ' frmPembayaranFeeAccount.
        If Me.Text = "Invoice Fee" Then
            frmBayarFeegabung.txtNomerInvoice.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0))
            Me.Dispose()
        Else
            frmPembayaranFeeAccount.txtNomerInvoice.Text = GridView1.GetRowCellValue(GridView1.FocusedRowHandle, GridView1.Columns(0))
            Me.Dispose()
        End If

    End Sub
End Class
