' Loads rows from sysoffice_pendapatan into GridData and exports that grid to Excel. On load, both
' date pickers get a yyyy-MM-dd format, the date and time filters are disabled with CKAll ticked,
' and cmbFilterAgent is filled from sysoffice_agent. IsiGrid and IsiGridSemuaData each build SQL
' in the shared sSql field, bind the picker and combo text as parameters, fill a new objDataSet
' through objDataAdapter on ObjKoneksiMySQL, bind its first table to GridData and then call
' SetGrid.
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Data.Filtering
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils

Partial Public Class frmPendapatanKolektor
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmPendapatanKolektor_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        dtDateDepartFilter.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilter.Properties.DisplayFormat.FormatType = FormatType.DateTime
        dtDateDepartFilter.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilter.Properties.EditFormat.FormatType = FormatType.DateTime
        dtDateDepartFilter.Properties.Mask.EditMask = "yyyy-MM-dd"
        dtDateDepartFilter.Text = Format(Now, "yyyy-MM-dd")

        dtDateDepartFilterAkhir.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilterAkhir.Properties.DisplayFormat.FormatType = FormatType.DateTime
        dtDateDepartFilterAkhir.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilterAkhir.Properties.EditFormat.FormatType = FormatType.DateTime
        dtDateDepartFilterAkhir.Properties.Mask.EditMask = "yyyy-MM-dd"
        dtDateDepartFilterAkhir.Text = Format(Now, "yyyy-MM-dd")

        UpdateTotalFeePiutang()
        StatusAll = True
        CKAll.Checked = True
        dtDateDepartFilter.Enabled = False
        cmbTimeDepartFilter.Enabled = False
        dtDateDepartFilterAkhir.Enabled = False
        cmbTimeDepartFilter.Text = "All"
        ' The pickers end up blank. While CKAll stays ticked, IsiGridSemuaData adds no date
        ' condition, so the blank text does not affect that query.
        dtDateDepartFilter.Text = ""
        dtDateDepartFilterAkhir.Text = ""

        IsiCombobox(cmbFilterAgent, "select nama_agent from sysoffice_agent order by nama_agent asc")
    End Sub

    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        'Export DATA
        Dim dialog As New SaveFileDialog()
        dialog.Filter = "Excell Workbook (*.xlsx)|*.xlsx|Excell Workbook 97-2003 (*.xls)|*.xls"
        dialog.FilterIndex = 0
        dialog.RestoreDirectory = True
        If dialog.ShowDialog() = DialogResult.OK Then
            ' Chooses the format by the file name's last character: "report.xlsx" ends in x and
            ' goes to ExportToXlsx, "report.xls" ends in s and goes to ExportToXls, and any other
            ' ending exports nothing.
            If dialog.FileName.Substring(dialog.FileName.Length - 1, 1) = "x" Then
                GridData.ExportToXlsx(dialog.FileName)
            ElseIf dialog.FileName.Substring(dialog.FileName.Length - 1, 1) = "s" Then
                GridData.ExportToXls(dialog.FileName)
            End If
        End If
    End Sub


    Public Sub IsiGrid(ByVal Filter As String, ByVal Jenis As String)
        objDataSet = New DataSet
        ObjKoneksiMySQL.Close()
        ' The base query keeps rows whose ticket_number has a payment in sysoffice_bayar_acc_fee
        ' dated between the two pickers. The agent and payment-status conditions below are
        ' appended to it with AND.
        If Filter = "Normal" Then
            sSql = "select * from sysoffice_pendapatan where depart_date <>'' and ticket_number in (SELECT ticket_nomer FROM sysoffice_bayar_acc_fee WHERE tangal_bayar BETWEEN @tglAwal and @tglAkhir) "
        End If
        If cmbFilterAgent.Text <> "" And cmbFilterAgent.Text <> "-" Then
            sSql = sSql & " and agent like @agent"
        End If
        If cmbFilterStatusPayment.Text <> "" Or cmbFilterStatusPayment.Text <> "-" Then
            ' "Piutang" keeps rows with a positive nominal_account and "Fee" keeps rows with a
            ' positive nominal_fee. Any other text adds no condition.
            If cmbFilterStatusPayment.Text = "Piutang" Then
                sSql = sSql & " and nominal_account > 0"
            ElseIf cmbFilterStatusPayment.Text = "Fee" Then
                sSql = sSql & " and nominal_fee > 0"
            End If
        End If
        ' The ordering is appended last so that every filter clause comes before ORDER BY.
        sSql = sSql & " order by depart_date, depart_time"
        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        ' The picker text is bound as it stands, so the date comparison relies on the yyyy-MM-dd
        ' edit format set in Load.
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@tglAwal", dtDateDepartFilter.Text)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@tglAkhir", dtDateDepartFilterAkhir.Text)
        ' The trailing % makes this a prefix match. An empty or "-" agent box adds no agent
        ' condition.
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@agent", cmbFilterAgent.Text & "%")
        objDataAdapter.Fill(objDataSet, "Data")

        ' Because objDataSet was just recreated, table zero is the "Data" table filled above.
        GridData.DataSource = objDataSet.Tables(0)

        ' Fill opens a closed connection itself and closes it again afterwards, so the Close calls
        ' before and after leave the connection closed either way.
        ObjKoneksiMySQL.Close()
        SetGrid()
    End Sub

    ''' <summary>
    ''' With CKAll ticked, this returns every row with a non-empty depart_date. Otherwise it limits
    ''' the rows to the picker date range and, unless the time combo reads "All", to that exact
    ''' depart_time.
    ''' </summary>
    Public Sub IsiGridSemuaData()
        objDataSet = New DataSet
        ObjKoneksiMySQL.Close()

        sSql = "select * from sysoffice_pendapatan where depart_date <>'' "
        If CKAll.Checked = False Then
            sSql = sSql & "  and depart_date between @tglAwal and @tglAkhir"
            If cmbTimeDepartFilter.Text <> "All" Then
                sSql = sSql & " and depart_time=@jam"
            End If
        End If
        sSql = sSql & " order by depart_date, depart_time"

        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@tglAwal", dtDateDepartFilter.Text)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@tglAkhir", dtDateDepartFilterAkhir.Text)
        ' @jam is always bound, but the SQL references it only when the time clause was added.
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@jam", cmbTimeDepartFilter.Text)
        objDataAdapter.Fill(objDataSet, "Data")

        GridData.DataSource = objDataSet.Tables(0)

        ObjKoneksiMySQL.Close()
        SetGrid()
    End Sub

End Class
