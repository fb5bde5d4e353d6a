''' <summary>
''' Fills the dataset's member table on load, then refreshes the report viewer.
''' </summary>
Public Class frmCetakMember

    Private Sub frmCetakMember_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.memberTableAdapter.Fill(Me.TestDataSet.member)

        ' Set before the refresh so externally referenced report images can render.
        ReportViewer1.LocalReport.EnableExternalImages = True
        ReportViewer1.RefreshReport()
    End Sub


End Class
