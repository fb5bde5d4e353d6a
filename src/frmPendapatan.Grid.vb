' Loads rows from sysoffice_pendapatan into GridData, filtered by the form's filter controls and
' by the Triger fields. IsiGrid builds sSql step by step, binds the matching values as parameters,
' fills the shared objDataSet through objDataAdapter, binds the first table to the grid, and then
' calls SetGrid to lay it out.
Imports MySql.Data.MySqlClient
Imports System.Drawing.Printing
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars
Imports MessagingToolkit.QRCode.Codec
Partial Public Class frmPendapatan
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub IsiGrid()
        ' The payment forms refresh this grid after a save, also when the board was never filtered
        ' (a Collector pays from frmPendapatanKolektor2021): there is nothing to show then.
        If Result = "" Then Exit Sub
        objDataSet = New DataSet
        ' The connection is left closed so that Fill opens it for the query and closes it again
        ' afterwards.
        ObjKoneksiMySQL.Close()
        sSql = "select * from sysoffice_pendapatan where depart_date <>'' and ticket_number not in ('','-') "
        ' When CKAll is ticked, rows from every departure date are kept.
        If CKAll.Checked = False Then
            sSql = sSql & "  and depart_date between @DepartAwal and @DepartAkhir"
        End If

        ' Result is spliced into the SQL as it stands: a non-empty, comma-separated list of SQL
        ' literals.
        sSql = sSql & " and depart_time in (" & Result & ")"
        If cmbFilterAgent.Text <> "" And cmbFilterAgent.Text <> "-" Then
            sSql = sSql & " and agent = @Agent"
        End If

        ' Only "Piutang" and "Fee" add a condition; any other status text leaves the amounts
        ' unfiltered.
        If cmbFilterStatusPayment.Text <> "" And cmbFilterStatusPayment.Text <> "-" Then
            If cmbFilterStatusPayment.Text = "Piutang" Then
                sSql = sSql & " and nominal_account > 0"
            ElseIf cmbFilterStatusPayment.Text = "Fee" Then
                sSql = sSql & " and nominal_fee > 0"
            End If
        End If
        ' When TrigerFIlterTanggal is set, these conditions are added on top of the ones above.
        ' With an agent selected, a row must then match both cmbFilterAgent.Text and
        ' NamaAgentCetakTriger.
        If TrigerFIlterTanggal = True Then
            If cmbFilterAgent.Text <> "" And cmbFilterAgent.Text <> "-" Then
                sSql = sSql & " and agent = @AgentTriger"
            End If

            If StatusFeePiutangTriger <> "" And StatusFeePiutangTriger <> "-" Then
                If StatusFeePiutangTriger = "Piutang" Then
                    sSql = sSql & " and PaidDate between @TanggalMulai and @TanggalSelesai"
                    sSql = sSql & " and nominal_account > 0  "
                    ' PaidByTriger is wrapped in % signs below, so "Ali" matches any Paidby value
                    ' that contains "Ali".
                    If PaidByTriger <> "" Then
                        sSql = sSql & " and Paidby like @PaidBy  "
                    End If
                ElseIf StatusFeePiutangTriger = "Fee" Then
                    sSql = sSql & " and FeePaidDate between @TanggalMulai and @TanggalSelesai"
                    sSql = sSql & " and nominal_fee > 0"
                End If
            End If
        End If
        sSql = sSql & " order by depart_date, depart_time"

        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        ' Every parameter is supplied even when its condition was not added to sSql.
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@DepartAwal", dtDateDepartFilter.Text)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@DepartAkhir", dtDateDepartFilterAkhir.Text)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@Agent", cmbFilterAgent.Text)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@AgentTriger", NamaAgentCetakTriger)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@TanggalMulai", TanggalCetakMulaiTriger)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@TanggalSelesai", TanggalCetakSelesaiTriger)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@PaidBy", "%" & PaidByTriger & "%")
        objDataAdapter.Fill(objDataSet, "Data")
        ' Tables(0) is the "Data" table that was just filled, because objDataSet is recreated on
        ' each call.
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        SetGrid()
    End Sub
End Class
