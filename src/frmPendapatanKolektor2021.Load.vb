' Prepares the collector income form when it loads and keeps the departure-date range in step with
' its "all dates" checkbox. Load sets four date editors to the yyyy-MM-dd format with today as
' their value, then checks both "all dates" boxes and disables the editors. It fills the agent
' filter from the database, selects the current month and year, and disables SimpleButton1 for
' users whose login status is "Collector". The checkbox handler then enables or disables the two
' departure editors.
Imports MySql.Data.MySqlClient

Partial Public Class frmPendapatanKolektor2021
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmPendapatanKolektor2021_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim bulanIni As String
        Dim indexBulan As Integer
        If StatusUserLogin = "Collector" Then
            SimpleButton1.Enabled = False
        Else
            SimpleButton1.Enabled = True
        End If

        'Setting masking tanggals
        dtTanggalBayarAkhir.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtTanggalBayarAkhir.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtTanggalBayarAkhir.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtTanggalBayarAkhir.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtTanggalBayarAkhir.Properties.Mask.EditMask = "yyyy-MM-dd"
        ' Today is written as text in the same yyyy-MM-dd pattern as the mask, so the editor reads
        ' it back as a valid date.
        dtTanggalBayarAkhir.Text = Format(Now, "yyyy-MM-dd")
        dtTanggalBayarAwal.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtTanggalBayarAwal.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtTanggalBayarAwal.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtTanggalBayarAwal.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtTanggalBayarAwal.Properties.Mask.EditMask = "yyyy-MM-dd"
        dtTanggalBayarAwal.Text = Format(Now, "yyyy-MM-dd")
        ' Appending "-01" to the current year-month and passing it to CDate gives the first day of
        ' this month, so the start payment date cannot be set earlier than that.
        dtTanggalBayarAwal.Properties.MinValue = CDate(Format(Now, "yyyy-MM") + "-01")

        dtTanggalBrangkatAkhir.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtTanggalBrangkatAkhir.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtTanggalBrangkatAkhir.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtTanggalBrangkatAkhir.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtTanggalBrangkatAkhir.Properties.Mask.EditMask = "yyyy-MM-dd"
        dtTanggalBrangkatAkhir.Text = Format(Now, "yyyy-MM-dd")
        dtTanggalBrangkatAwal.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        dtTanggalBrangkatAwal.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtTanggalBrangkatAwal.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        dtTanggalBrangkatAwal.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtTanggalBrangkatAwal.Properties.Mask.EditMask = "yyyy-MM-dd"
        dtTanggalBrangkatAwal.Text = Format(Now, "yyyy-MM-dd")

        ' With both boxes checked, every date editor starts disabled, which means no date filter
        ' until the user unchecks a box.
        ckAllTanggalBayar.Checked = True
        ckAllTanggalBerangkat.Checked = True
        dtTanggalBrangkatAkhir.Enabled = False
        dtTanggalBrangkatAwal.Enabled = False
        dtTanggalBayarAkhir.Enabled = False
        dtTanggalBayarAwal.Enabled = False
        ' Agent names from sysoffice_agent, sorted ascending, go to IsiCombobox to fill
        ' cmbFilterAgent.
        IsiCombobox(cmbFilterAgent, "select nama_agent from sysoffice_agent order by nama_agent asc")
        ' The integer month becomes a string here, and the Select Case maps it to a zero-based
        ' index; for example, October gives "10", which maps to 9.
        bulanIni = Today.Month
        Select Case bulanIni
            Case "1"
                indexBulan = 0
            Case "2"
                indexBulan = 1
            Case "3"
                indexBulan = 2
            Case "4"
                indexBulan = 3
            Case "5"
                indexBulan = 4
            Case "6"
                indexBulan = 5
            Case "7"
                indexBulan = 6
            Case "8"
                indexBulan = 7
            Case "9"
                indexBulan = 8
            Case "10"
                indexBulan = 9
            Case "11"
                indexBulan = 10
            Case "12"
                indexBulan = 11
        End Select
        cmbBulan.SelectedIndex = indexBulan
        ' The year box is filled with the current four-digit year to go with the selected month.
        Me.cmbTahun.Text = Format(Now, "yyyy")

    End Sub

    ''' <summary>
    ''' Checking the box disables both departure editors, so no departure range applies; unchecking
    ''' enables them again.
    ''' </summary>
    Private Sub ckAllTanggalBerangkat_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ckAllTanggalBerangkat.CheckedChanged
        If ckAllTanggalBerangkat.Checked = True Then
            Me.dtTanggalBrangkatAkhir.Enabled = False
            Me.dtTanggalBrangkatAwal.Enabled = False
        Else
            Me.dtTanggalBrangkatAkhir.Enabled = True
            Me.dtTanggalBrangkatAwal.Enabled = True
        End If
    End Sub

End Class
