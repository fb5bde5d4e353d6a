''' <summary>
''' Shows totals of ticket prices for the departure date and time currently selected on
''' frmBookingList, one row per server and payment type, leaving out 'Account' payments. When the
''' form loads, IsiGrid runs a grouped query on sysoffice_checkin, binds the result to GridData and
''' then calls SetGrid to format the grid. SetGrid refers to columns by position, so it relies on
''' the query's six fields arriving in select order. The data set, connection, adapter and SQL text
''' are shared variables declared outside this class.
''' </summary>
Public Class frmPopUpPembayaran

    Public Sub IsiGrid()

        objDataSet = New DataSet
        ' Fill opens a closed connection itself and closes it again afterwards, so closing here
        ' first means the query does not leave the connection open.
        ObjKoneksiMySQL.Close()

        ' Rows with the same date, departure, time, server and payment type sum into one row, e.g.
        ' two Cash rows for one server at 100000 and 50000 become a single Jumlah of 150000.
        sSql = " select DateDeparture,Departure,TimeDeparture,ServerID, PaymentType, sum(TotalHargaTIket) as 'Jumlah' from sysoffice_checkin  where PaymentType <> 'Account' and DateDeparture=@DateDeparture and TimeDeparture=@TimeDeparture and TicketNumber_Count=1 " & _
        " group by DateDeparture,Departure,TimeDeparture,ServerID, PaymentType order by ServerID, PaymentType"
        objDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        ' The filter controls' display text is sent as the parameters, so rows match only when
        ' that text has the same form as the stored DateDeparture and TimeDeparture.
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@DateDeparture", frmBookingList.dtDateDepartFilter.Text)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@TimeDeparture", frmBookingList.cmbTimeDepartFilter.Text)
        objDataAdapter.Fill(objDataSet, "Data")

        ' The DataSet is new for each call, so table 0 is the "Data" table just filled.
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        SetGrid()

    End Sub

    Public Sub SetGrid()

        With GridView1
            .Columns.Item(0).Caption = "Date "
            .Columns.Item(0).OptionsColumn.AllowEdit = False
            .Columns.Item(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns.Item(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            ' Since AllowCellMerge is on, neighbouring equal dates merge into one cell, and
            ' likewise for Departure and Time, while Server ID and Payment Type cells stay
            ' separate.
            .Columns.Item(0).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns.Item(1).Caption = "Departure"
            .Columns.Item(1).OptionsColumn.AllowEdit = False
            .Columns.Item(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns.Item(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns.Item(1).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns.Item(2).Caption = "Time"
            .Columns.Item(2).OptionsColumn.AllowEdit = False
            .Columns.Item(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns.Item(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns.Item(2).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            .Columns.Item(3).Caption = "Server ID"
            .Columns.Item(3).OptionsColumn.AllowEdit = False
            .Columns.Item(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns.Item(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns.Item(3).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns.Item(4).Caption = "Payment Type"
            .Columns.Item(4).OptionsColumn.AllowEdit = False
            .Columns.Item(4).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns.Item(4).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns.Item(4).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            .Columns.Item(5).Caption = "Jumlah"
            .Columns.Item(5).OptionsColumn.AllowEdit = False
            .Columns.Item(5).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns.Item(5).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns.Item(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.True
            ' The custom "#,##" pattern shows 150000 as "150,000" with the current culture's
            ' separators, and shows zero as an empty cell.
            .Columns.Item(5).DisplayFormat.FormatString = "#,##"
            .Columns.Item(5).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
            .Columns.Item(5).OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.False
            ' The footer adds up Jumlah over the grid rows and formats the total with two
            ' decimals, e.g. "Rp. 150,000.00".
            .Columns.Item(5).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            .Columns.Item(5).SummaryItem.DisplayFormat = "Rp. {0:n2}"
            .BestFitColumns()
            .OptionsView.ShowFooter = True
            .OptionsView.ShowAutoFilterRow = True
            .OptionsView.AllowCellMerge = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
        End With
    End Sub


    Private Sub frmPopUpPembayaran_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The grid is filled once, using the filter values that are set when the form opens.
        IsiGrid()

    End Sub
End Class
