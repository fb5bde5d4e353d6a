' Loads the passenger rows of one ticket from sysoffice_checkin into a grid, lets the user edit
' each name and nationality, and writes the rows back. On load the form takes the ticket number
' from xTicketNumber, shows the agent, and fills the grid. Filling the grid triggers the column
' setup, which then attaches a nationality drop-down built from fixed entries plus the country
' table read on the local connection. Saving updates the rows one at a time, keyed by ticket
' number and count. It then reloads this grid and the check-in grid of frmBookingList.
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraEditors.Repository
Public Class frmEditDataPassengerName
    Private Sub frmEditDataPassengerName_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        txtTicketNumber.Text = xTicketNumber
        cmbAgent.Text = GetNamaAgentEdit(xTicketNumber)
        IsiGridPassDetail(txtTicketNumber.Text)
    End Sub

    ''' <summary>
    ''' Replaces the shared DataSet on each call, so Tables(0) is always the freshly filled "Data"
    ''' table. The ticket is bound as a query parameter. Closing the shared connection first lets
    ''' Fill open it and close it again itself.
    ''' </summary>
    Private Sub IsiGridPassDetail(ByVal TicketNumber As String)
        objDataSet = New Data.DataSet
        ObjKoneksiMySQL.Close()
        objDataAdapter = New MySqlDataAdapter("select TicketNumber,TicketNumber_Count, PassangerName, Nationality from sysoffice_checkin where TicketNumber=@TicketNumber", ObjKoneksiMySQL)
        objDataAdapter.SelectCommand.Parameters.AddWithValue("@TicketNumber", xTicketNumber)
        objDataAdapter.Fill(objDataSet, "Data")
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        ' Column setup must run after binding, because it addresses columns by index 0 to 3, and
        ' those indexes follow the order of the select list.
        SetGridPassDetail()
    End Sub

    ''' <summary>
    ''' Hides the ticket column and keeps the count read-only. Only name and nationality can be
    ''' edited, and every column gets a contains-style auto-filter.
    ''' </summary>
    Friend Sub SetGridPassDetail()
        With GridView1
            .Columns(0).Caption = "Ticket Number"
            .Columns(0).OptionsColumn.AllowEdit = False
            .Columns(0).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(0).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(0).Visible = False

            .Columns(1).Caption = "No."
            .Columns(1).OptionsColumn.AllowEdit = False
            .Columns(1).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(1).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            .Columns(1).MaxWidth = 75

            .Columns(2).Caption = "Nama Passenger"
            .Columns(2).OptionsColumn.AllowEdit = True
            .Columns(2).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(2).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center

            .Columns(3).Caption = "Nationality"
            .Columns(3).OptionsColumn.AllowEdit = True
            .Columns(3).OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
            .Columns(3).AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center

            .BestFitColumns()
            .OptionsView.ShowAutoFilterRow = True
        End With
        AturRepo()
    End Sub

    ''' <summary>
    ''' The nationality list starts with five fixed entries, including a blank one, followed by each
    ''' country row. If reading the countries fails, a message box is shown and the column still
    ''' gets the fixed entries.
    ''' </summary>
    Sub AturRepo()
        Dim RepositoryComboBox1 As New RepositoryItemComboBox
        Dim RepositoryComboBox2 As New RepositoryItemComboBox
        Dim RepositoryComboBox3 As New RepositoryItemComboBox
        RepositoryComboBox1.Items.Add("Lembongan")
        RepositoryComboBox1.Items.Add("Bali")
        RepositoryComboBox1.Items.Add("Indonesia")
        RepositoryComboBox1.Items.Add("Kitas")
        RepositoryComboBox1.Items.Add("")

        RepositoryComboBox2.Items.Add("YA")
        RepositoryComboBox2.Items.Add("TIDAK")

        RepositoryComboBox3.Items.Add("")
        RepositoryComboBox3.Items.Add("Laki-laki")
        RepositoryComboBox3.Items.Add("Perempuan")
        Try
            Dim cmd As New MySqlCommand("Select country from sysoffice_country", ObjKoneksiMySQLLOCAL)
            ' Closing before opening avoids an error when the shared local connection is already
            ' open.
            ObjKoneksiMySQLLOCAL.Close()
            ObjKoneksiMySQLLOCAL.Open()
            Dim reader As MySqlDataReader = cmd.ExecuteReader()
            While reader.Read()
                RepositoryComboBox1.Items.Add(reader(0))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ObjKoneksiMySQLLOCAL.Close()
        End Try

        ' The editor is registered with the grid control before it is assigned to the nationality
        ' column.
        GridData.RepositoryItems.Add(RepositoryComboBox1)
        GridView1.Columns(3).ColumnEdit = RepositoryComboBox1
    End Sub

    Private Sub btnSimpan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSimpan.Click
        Dim i As Integer
        Dim xNama, xNation, xCount As String
        For i = 0 To GridView1.RowCount - 1
            ' The count together with the ticket number picks out one row. For example, a ticket
            ' with counts 1 and 2 produces two separate updates.
            xCount = GridView1.GetRowCellValue(i, GridView1.Columns(1))
            xNama = Convert.ToString(GridView1.GetRowCellValue(i, GridView1.Columns(2)))
            xNation = Convert.ToString(GridView1.GetRowCellValue(i, GridView1.Columns(3)))
            EksekusiQuery("update sysoffice_checkin set PassangerName='" & EscapeSql(xNama) & "', Nationality='" & EscapeSql(xNation) & "' where TicketNumber='" & EscapeSql(txtTicketNumber.Text) & "' and TicketNumber_Count='" & EscapeSql(xCount) & "'")
        Next
        ' Reloading after the loop shows the stored values and reapplies the column setup.
        IsiGridPassDetail(txtTicketNumber.Text)
        frmBookingList.IsiGridCheckin2021()
        PesanProses("Update Nama Passenger Sukses!!")
    End Sub

    ''' <summary>
    ''' Nothing is passed through unchanged, and any other value goes through the MySQL library's
    ''' string escaping before being placed inside quotes.
    ''' </summary>
    Private Function EscapeSql(ByVal value As String) As String
        If value Is Nothing Then Return value
        Return MySqlHelper.EscapeString(value)
    End Function
End Class
