' Drives the booking list form's refresh toggles, search boxes, row colouring, shortcut keys and
' the buttons that open dialog forms. Timer1 follows CkAutoRefresh and the keyword box, and Timer2
' follows CkCheckinRefresh and the check-in code box. Typing a term turns the matching checkbox
' and timer off, and clearing the box turns them back on. Grids are filled through shared fields
' (objDataSet, objDataAdapter, ObjKoneksiMySQL, sSql). Dialogs get their input from shared
' variables or controls that are set just before ShowDialog is called.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid

Partial Public Class frmBookingList
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Reads the column's left edge from the view's layout info and assigns it to LeftCoord, which
    ''' scrolls the view sideways so that column starts at the left border.
    ''' </summary>
    Private Sub SetLeftCoordByColumn(ByVal view As GridView, ByVal column As GridColumn)
        '<------------- first you need view info
        Dim vi As GridViewInfo
        vi = TryCast(view.GetViewInfo(), GridViewInfo)

        ' Set the column's LeftCoord 
        view.LeftCoord = vi.GetColumnLeftCoord(column)
    End Sub
    ''' <summary>
    ''' Timer1 runs exactly while this box is checked, so the other handlers start or stop auto
    ''' refresh by setting this checkbox.
    ''' </summary>
    Private Sub CkAutoRefresh_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CkAutoRefresh.CheckedChanged
        If CkAutoRefresh.Checked = True Then
            Timer1.Enabled = True
        Else
            Timer1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Any LokasiKantor other than "Office Sanur" gives "Lembongan". Checking the box fills the
    ''' grid once and then unchecks auto refresh, which stops Timer1 through its handler. Unchecking
    ''' it turns auto refresh back on and runs SimpleButton3's click handler with the same sender
    ''' and args.
    ''' </summary>
    Private Sub ckKantor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckKantor.CheckedChanged
        If LokasiKantor = "Office Sanur" Then
            KodePencarian = "Sanur"
        Else
            KodePencarian = "Lembongan"
        End If
        If ckKantor.Checked = True Then
            IsiGrid2021()
            CkAutoRefresh.Checked = False
        Else
            CkAutoRefresh.Checked = True
            SimpleButton3_Click(sender, e)
        End If
    End Sub

    Private Sub txtKataKunci_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKataKunci.EditValueChanged
        If txtKataKunci.Text <> "" Then

            ' Unchecking the box also fires CkAutoRefresh_CheckedChanged, which sets Timer1 to the
            ' same state, so the two lines always agree.
            Timer1.Enabled = False
            CkAutoRefresh.Checked = False
        Else

            Timer1.Enabled = True
            CkAutoRefresh.Checked = True
        End If


    End Sub

    Private Sub btnClearSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearSearch.Click
        ' Clearing the box fires txtKataKunci_EditValueChanged first, so auto refresh is back on
        ' before the grid reloads with the cleared search code.
        txtKataKunci.Text = ""
        KodePencarian = txtKataKunci.Text
        IsiGrid2021()
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

    End Sub

    ''' <summary>
    ''' Same pairing as CkAutoRefresh, but for Timer2.
    ''' </summary>
    Private Sub CkCheckinRefresh_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CkCheckinRefresh.CheckedChanged
        If CkCheckinRefresh.Checked = True Then
            Timer2.Enabled = True
        Else
            Timer2.Enabled = False
        End If

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Works as the clear button for the check-in search, in the same order as btnClearSearch:
        ' clear the box, copy it to KodePencarianChechin, then refill.
        txtKodePencarianChekcin.Text = ""
        KodePencarianChechin = txtKodePencarianChekcin.Text
        IsiGridCheckin2021()
    End Sub

    Private Sub txtKodePencarianChekcin_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKodePencarianChekcin.EditValueChanged
        If txtKodePencarianChekcin.Text <> "" Then

            Timer2.Enabled = False
            CkCheckinRefresh.Checked = False
        Else
            Timer2.Enabled = True
            CkCheckinRefresh.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Any mouse press on the main grid unchecks both refresh boxes, and their handlers then stop
    ''' both timers.
    ''' </summary>
    Private Sub GridView1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GridView1.MouseDown
        CkAutoRefresh.Checked = False
        CkCheckinRefresh.Checked = False
    End Sub

    Private Sub SimpleButton9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton9.Click
        frmPopUpPembayaran.ShowDialog()
    End Sub

    Private Sub AccOnlyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AccOnlyToolStripMenuItem.Click
        frmActivityOnly.ShowDialog()
    End Sub

    ' MenuStrip1 is hidden and Mono runs no shortcut keys of a hidden menu, so the form runs the
    ' item whose ShortcutKeys match the key pressed.
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
        ' Only top-level items of MenuStrip1 are searched, not dropdown sub-items. keyData
        ' includes the modifiers, so Ctrl+P matches only an item whose ShortcutKeys is
        ' Keys.Control Or Keys.P.
        For Each item In MenuStrip1.Items.OfType(Of ToolStripMenuItem)()
            If item.ShortcutKeys = keyData Then
                item.PerformClick()
                ' Returning True marks the key as handled, so the base class never processes it.
                Return True
            End If
        Next
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

    ''' <summary>
    ''' Colours each row from its cells: column 5 holds the category text, and columns 7 to 13 are
    ''' added up as seat counts.
    ''' </summary>
    Private Sub GridView1_RowStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles GridView1.RowStyle

        Dim View As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        Dim TotalSeats As Integer = 0
        Dim Counter1, Counter2, Counter3, Counter4, Counter5, Counter6, Counter7 As Integer
        ' With no rows there is nothing to read, so the default appearance is kept.
        If GridView1.RowCount <= 0 Then
            Exit Sub
        End If

        Dim Kategori As String
        Kategori = View.GetRowCellDisplayText(e.RowHandle, View.Columns(5))
        ' A category starting with "A" gets a gradient from magenta to light grey.
        If Mid(Kategori, 1, 1) = "A" Then
            e.Appearance.BackColor = Color.FromArgb(255, 51, 255)
            e.Appearance.BackColor2 = Color.FromArgb(230, 229, 229)
        End If
        Dim ViewFull As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        If ViewFull.GetRowCellDisplayText(e.RowHandle, ViewFull.Columns(7)) = "" Then
            Counter1 = 0
        Else
            ' An empty cell counts as 0. Any other text goes through VB's implicit
            ' String-to-Integer conversion, so it must be numeric or the conversion throws.
            Counter1 = ViewFull.GetRowCellDisplayText(e.RowHandle, ViewFull.Columns(7))
        End If
        If ViewFull.GetRowCellDisplayText(e.RowHandle, ViewFull.Columns(8)) = "" Then
            Counter2 = 0
        Else
            Counter2 = ViewFull.GetRowCellDisplayText(e.RowHandle, ViewFull.Columns(8))
        End If
        If ViewFull.GetRowCellDisplayText(e.RowHandle, ViewFull.Columns(9)) = "" Then
            Counter3 = 0
        Else
            Counter3 = ViewFull.GetRowCellDisplayText(e.RowHandle, ViewFull.Columns(9))
        End If
        If ViewFull.GetRowCellDisplayText(e.RowHandle, ViewFull.Columns(10)) = "" Then
            Counter4 = 0
        Else
            Counter4 = ViewFull.GetRowCellDisplayText(e.RowHandle, ViewFull.Columns(10))
        End If
        If ViewFull.GetRowCellDisplayText(e.RowHandle, ViewFull.Columns(11)) = "" Then
            Counter5 = 0
        Else
            Counter5 = ViewFull.GetRowCellDisplayText(e.RowHandle, ViewFull.Columns(11))
        End If
        If ViewFull.GetRowCellDisplayText(e.RowHandle, ViewFull.Columns(12)) = "" Then
            Counter6 = 0
        Else
            Counter6 = ViewFull.GetRowCellDisplayText(e.RowHandle, ViewFull.Columns(12))
        End If
        If ViewFull.GetRowCellDisplayText(e.RowHandle, ViewFull.Columns(13)) = "" Then
            Counter7 = 0
        Else
            Counter7 = ViewFull.GetRowCellDisplayText(e.RowHandle, ViewFull.Columns(13))
        End If

        TotalSeats = Counter1 + Counter2 + Counter3 + Counter4 + Counter5 + Counter6 + Counter7
        ' Checked after the "A" rule, so red overrides magenta. Example: a 9-character category
        ' with all seven seat cells empty gives TotalSeats 0, and the row turns red.
        If Len(Kategori) > 8 And TotalSeats = 0 Then
            e.Appearance.BackColor = Color.Red
            e.Appearance.BackColor2 = Color.FromArgb(230, 229, 229)
        End If
    End Sub

    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        ' The dialog's default instance gets the selected departure time on its label before it
        ' opens.
        frmGoogleDrivePrebooking.lblJam.Text = cmbTimeDepartFilter.Text
        frmGoogleDrivePrebooking.ShowDialog()
    End Sub

    Private Sub SimpleButton10_Click(sender As Object, e As EventArgs) Handles SimpleButton10.Click
        EditChartered = False
        frmTransaksiCharter.ShowDialog()
    End Sub
    ''' <summary>
    ''' With CKAll checked, every prebooking row with TicketNumber_Count=1 is loaded. Otherwise only
    ''' rows matching the date and time filter texts are loaded. A fresh DataSet replaces the old
    ''' one each call.
    ''' </summary>
    Sub IsiGridPrebooking()
        objDataSet = New DataSet
        ObjKoneksiMySQL.Close()
        If CKAll.Checked = True Then
            sSql = "select * from sysoffice_prebooking where TicketNumber_Count=1"
        Else
            sSql = "select * from sysoffice_prebooking where DateDeparture=@DateDeparture and TimeDeparture=@TimeDeparture and TicketNumber_Count=1"
        End If
        ' Fill opens the closed connection itself and closes it again afterwards.
        objDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter(sSql, ObjKoneksiMySQL)
        If CKAll.Checked = False Then
            ' Parameters are added only in the filtered branch, because only that SQL has
            ' placeholders.
            objDataAdapter.SelectCommand.Parameters.AddWithValue("@DateDeparture", dtDateDepartFilter.Text)
            objDataAdapter.SelectCommand.Parameters.AddWithValue("@TimeDeparture", cmbTimeDepartFilter.Text)
        End If
        objDataAdapter.Fill(objDataSet, "Data")
        ' Binds the first table of the new DataSet, then applies column layout after the data
        ' exists, since BestFitColumns sizes columns to their current contents.
        GridPrebooking.DataSource = objDataSet.Tables(0)
        ObjKoneksiMySQL.Close()
        SetGridTransaksiPrebooking()
    End Sub
    Sub SetGridTransaksiPrebooking()
        With GridView9
            ' Auto width is off so BestFitColumns can size each column to its content, and the
            ' grid scrolls sideways instead of squeezing columns.
            .OptionsView.ColumnAutoWidth = False
            .BestFitColumns()
            .OptionsView.ShowFooter = True
            .OptionsView.ShowAutoFilterRow = True
            .OptionsView.AllowCellMerge = False
            .GroupPanelText = "Drag Salah Satu Kolom Kesini, Untuk Group Berdasarkan Kolom Tersebut."
            .OptionsView.ColumnAutoWidth = False
        End With
    End Sub

    Private Sub SimpleButton11_Click(sender As Object, e As EventArgs) Handles SimpleButton11.Click
        frmInfoActivity.ShowDialog()
    End Sub

    Private Sub txtJumlahPenumpangCheckin_EditValueChanged(sender As Object, e As EventArgs) Handles txtJumlahPenumpangCheckin.EditValueChanged
        ' If either box is not numeric, CDbl throws and the assignment is skipped, leaving the old
        ' total. Example: 3 passengers plus 1 infant gives 4.
        On Error Resume Next
        txtGrandTotalCheckin.Text = CDbl(txtJumlahPenumpangCheckin.Text) + CDbl(txtJumlahPenumpangCheckinInfant.Text)
    End Sub

    ''' <summary>
    ''' Same sum as the passenger handler, so editing either box refreshes the total.
    ''' </summary>
    Private Sub txtJumlahPenumpangCheckinInfant_EditValueChanged(sender As Object, e As EventArgs) Handles txtJumlahPenumpangCheckinInfant.EditValueChanged
        On Error Resume Next
        txtGrandTotalCheckin.Text = CDbl(txtJumlahPenumpangCheckin.Text) + CDbl(txtJumlahPenumpangCheckinInfant.Text)
    End Sub

    Private Sub btnMember_Click(sender As Object, e As EventArgs) Handles btnMember.Click
        ' Both shared member values are reset before the dialog opens.
        KodePrebookingMember = ""
        TiketNomerMember = ""
        frmCheckinMember.ShowDialog()
    End Sub

    Private Sub PictureEdit1_Click(sender As Object, e As EventArgs) Handles PictureEdit1.Click
        ' The dialog reads the departure date filter through the shared TanggalEsok.
        TanggalEsok = dtDateDepartFilter.Text
        frmInfoBesok.ShowDialog()
    End Sub

    Private Sub btnDitlala_Click(sender As Object, e As EventArgs) Handles btnDitlala.Click
        ' The dialog reads the selected departure time through the shared JamDitlala.
        JamDitlala = cmbTimeDepartFilter.Text
        frmPushDitlala.ShowDialog()
    End Sub
End Class
