' Prepares the income form on load by giving both date filters a yyyy-MM-dd format and mask and
' filling the agent and trip-time lists from the database. It then defaults the range to the
' current month so far, with every time checked.
Imports MySql.Data.MySqlClient
Imports MessagingToolkit.QRCode.Codec
Imports MessagingToolkit.QRCode.Codec.Data
Imports EASendMail
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors

Partial Public Class frmPendapatan
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmPendapatan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Display, edit and mask use the same pattern as the Format calls that set Text below, so
        ' those strings read as dates.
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
        ' This runs while both dates still hold today, before the lists are filled and before the
        ' dates are blanked and reset.
        UpdateTotalFeePiutang()

        StatusAll = True

        CKAll.Checked = False
        dtDateDepartFilter.Text = ""
        dtDateDepartFilterAkhir.Text = ""

        IsiCombobox(cmbFilterAgent, "select nama_agent from sysoffice_agent order by nama_agent asc")

        IsiCheckedCombobox(cmbTimeNew, "select str_time from sysoffice_trip")

        ' The day is fixed to 01, so on the 17th the range runs from the 1st to the 17th of that
        ' month.
        dtDateDepartFilter.Text = Format(Now, "yyyy-MM-01")
        dtDateDepartFilterAkhir.Text = Format(Now, "yyyy-MM-dd")
        ' Checking every item means no trip time is excluded by default.
        cmbTimeNew.CheckAll()
    End Sub

End Class
