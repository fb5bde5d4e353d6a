''' <summary>
''' Collects a date range, an agent, a payment status and a paid-by value for filtering fee
''' receivables. On load it fills the agent list and restores the last saved date, agent and status
''' values from shared variables. On confirm it copies all five inputs into shared "Triger"
''' variables and asks frmPendapatan to refill its grid.
''' </summary>
Public Class frmFilterTanggalBayarFeePiutang

    Private Sub frmFilterTanggalBayarFeePiutang_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Agent names come from the database in ascending order.
        IsiCombobox(Me.cmbFilterAgent, "select nama_agent from sysoffice_agent order by nama_agent asc")

        dtDateDepartFilter.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilter.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepartFilter.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilter.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepartFilter.Properties.Mask.EditMask = "yyyy-MM-dd"
        dtDateDepartFilter.Text = Format(Now, "yyyy-MM-dd")

        dtDateDepartFilterAkhir.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilterAkhir.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepartFilterAkhir.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtDateDepartFilterAkhir.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtDateDepartFilterAkhir.Properties.Mask.EditMask = "yyyy-MM-dd"
        dtDateDepartFilterAkhir.Text = Format(Now, "yyyy-MM-dd")

        dtDateDepartFilter.Text = TanggalCetakMulai
        dtDateDepartFilterAkhir.Text = TanggalCetakSelesai
        cmbFilterAgent.Text = NamaAgentCetak
        ' The paid-by box is not restored, so it starts blank on each load.
        cmbFilterStatusPayment.Text = StatusFeePiutang
    End Sub

    Private Sub SimpleButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton6.Click
        ' The flag and all values are assigned before IsiGrid runs, so they are already set when
        ' the grid reloads.
        TrigerFIlterTanggal = True
        TanggalCetakMulaiTriger = dtDateDepartFilter.Text
        TanggalCetakSelesaiTriger = dtDateDepartFilterAkhir.Text
        NamaAgentCetakTriger = cmbFilterAgent.Text
        StatusFeePiutangTriger = cmbFilterStatusPayment.Text
        PaidByTriger = txtPaidby.Text
        frmPendapatan.IsiGrid()
    End Sub
End Class
