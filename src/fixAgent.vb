' Repairs agent and booked_by in sysoffice_pendapatan, where both were stored together in the
' agent column. IsiGrid shows ticket, agent and booker rows from sysoffice_pendapatan_juni, and
' SetGrid then formats that grid. The Load handler fills the agent combo box. SimpleButton4 takes
' the chosen agent and finds every ticket whose agent text starts with that name. It then writes
' the name and the remainder back to separate columns.
Imports MySql.Data.MySqlClient

Public Class fixAgent

    Sub IsiGrid()

        ' Rows whose ticket_number is '-' are skipped.
        sSql = "select ticket_number, agent, booked_by from sysoffice_pendapatan_juni where ticket_number <> '-' order by ticket_number"

        objDataSet = New DataSet
        ' The adapter's Fill opens a closed connection itself and closes it again afterwards.
        ObjKoneksiMySQL.Close()

        objDataAdapter = New MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        objDataAdapter.Fill(objDataSet, "Data")
        ' SetGrid addresses columns by index, so the select must keep the order ticket_number,
        ' agent, booked_by.
        GridData.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()

            SetGrid()

    End Sub


    Sub SetGrid()

        With GridView1

            With .Columns(0)
                .Caption = "Ticket Number"
                .OptionsColumn.AllowEdit = False
                .OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
                .AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                .AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
            End With

            With .Columns(1)
                .Caption = "Agent"
                .OptionsColumn.AllowEdit = False
                .OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
                .AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                .AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
            End With

            With .Columns(2)
                .Caption = "Booked By"
                .OptionsColumn.AllowEdit = False
                .OptionsFilter.AutoFilterCondition = DevExpress.XtraGrid.Columns.AutoFilterCondition.Contains
                .AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                .AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
            End With

            ' Best fit measures the loaded rows, so it only sizes columns correctly after
            ' DataSource has been set.
            .BestFitColumns()
            .OptionsView.ShowAutoFilterRow = True
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."

        End With

    End Sub

    Private Sub fixAgent_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The combo box text is the agent name that SimpleButton4 looks up.
        IsiCombobox(cmbFilterAgent, "select nama_agent from sysoffice_agent order by nama_agent asc")
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        IsiGrid()
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click


        Try
            Dim f_agent, f_booker, s_query As String
            Dim cekData As Integer
            cekData = 0

            ' This is an exact-match lookup, so text that is not a stored agent name gives no rows
            ' and nothing is updated.
            sSql = "select nama_agent from sysoffice_agent " & _
                   "where nama_agent=@nama_agent "
            Dim scAgent As New MySqlCommand(sSql, ObjKoneksiMySQL)
            scAgent.Parameters.AddWithValue("@nama_agent", cmbFilterAgent.Text)
            ObjKoneksiMySQL.Open()

            Dim drAgent As MySqlDataReader
            drAgent = scAgent.ExecuteReader


            While drAgent.Read

                f_agent = drAgent(0)

                Dim sb, f_agent_booker As String

                ' Only agent values that start with the agent name and also contain a hyphen are
                ' picked.
                sb = "select ticket_number, agent from sysoffice_pendapatan " & _
                     "where agent like @agent_prefix  " & _
                     " and agent like '%-%'"

                ' The outer reader keeps ObjKoneksiMySQL busy, so this query runs on the second
                ' connection.
                Dim commadTiket As New MySqlCommand(sb, ObjKoneksiMySQLSub)
                commadTiket.Parameters.AddWithValue("@agent_prefix", f_agent & "%")
                ObjKoneksiMySQLSub.Open()
                Dim drTiket As MySqlDataReader = commadTiket.ExecuteReader

                While drTiket.Read

                    cekData = cekData + 1
                    
                    Dim f_tiket As String
                    f_tiket = drTiket(0)
                    f_agent_booker = drTiket(1)

                    ' Every occurrence of the name is removed, so agent "ABC" and value "ABC-Budi"
                    ' give booked_by "-Budi".
                    f_booker = f_agent_booker.Replace(f_agent, "")
                    ' Each value is escaped before it is spliced into the update text.
                    s_query = "update sysoffice_pendapatan set agent='" & MySqlHelper.EscapeString(f_agent) & "', " & _
                              "booked_by='" & MySqlHelper.EscapeString(f_booker) & "' " & _
                              "where ticket_number='" & MySqlHelper.EscapeString(f_tiket) & "'"

                    ' The row is matched by ticket_number alone, so every row sharing that number
                    ' is updated.
                    EksekusiQuery(s_query)

                    lblConter.Text = f_agent & " " & cekData
                    ' Forces a repaint so the running count shows while the loop blocks the UI
                    ' thread.
                    lblConter.Update()


                End While

                drTiket.Close()
                ' Closing here lets the next agent's iteration open the second connection again.
                ObjKoneksiMySQLSub.Close()

            End While

            drAgent.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Both connections are closed even after an error has been shown.
            ObjKoneksiMySQL.Close()
            ObjKoneksiMySQLSub.Close()
        End Try

    End Sub
End Class
