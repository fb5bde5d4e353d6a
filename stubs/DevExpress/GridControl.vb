' Stand-in for DevExpress WinForms (XtraGrid): GridControl and its level tree. The control hosts a
' DataGridView bound (through a BindingSource) to DataSource / DataMember (DataTable, DataView,
' DataSet + DataMember, BindingSource or a list); its MainView decides the columns and raises the
' view events. Above the rows: the group panel text and, when ShowAutoFilterRow is on, one filter
' box per column; below them: the footer summaries. ExportToXls / ExportToXlsx write the visible
' columns and rows as a plain HTML table (which Excel opens), not a native Excel workbook.
Imports System.ComponentModel
Imports System.IO
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid

    ''' <summary>The embedded data navigator (kept for its layout settings; not shown).</summary>
    Public Class GridControlNavigator
        Public Property Margin As Padding
        Public Property Visible As Boolean
    End Class

    Public Class GridLevelNodeCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridLevelNode)

        Public Sub AddRange(nodes As GridLevelNode())
            For Each n As GridLevelNode In nodes
                Add(n)
            Next
        End Sub
    End Class

    ''' <summary>A detail level of the grid (kept; the stand-in shows the main level only).</summary>
    Public Class GridLevelNode
        Public Property RelationName As String = ""
        Public Property LevelTemplate As BaseView
        Public ReadOnly Property Nodes As New GridLevelNodeCollection()
    End Class

    Public Class GridControl
        Inherits UserControl
        Implements ISupportInitialize

        Public Const InvalidRowHandle As Integer = Integer.MinValue

        Friend ReadOnly Tabel As DataGridView
        Friend ReadOnly Sumber As BindingSource
        Private ReadOnly _panelGrup As Label
        Private ReadOnly _panelFilter As Panel
        Private ReadOnly _footer As Label
        Private ReadOnly _views As New BaseViewCollection()
        Private ReadOnly _repo As New System.Collections.ObjectModel.Collection(Of DevExpress.XtraEditors.Repository.RepositoryItem)
        Private _mainView As BaseView
        Private _dataSource As Object
        Private _dataMember As String = ""
        Private _init As Boolean
        Private _footerTertunda As Boolean
        Private _editorAktif As DevExpress.XtraEditors.Repository.RepositoryItem

        Public Sub New()
            Sumber = New BindingSource()
            Tabel = New DataGridView With {
                .Dock = DockStyle.Fill,
                .AutoGenerateColumns = False,
                .AllowUserToAddRows = False,
                .AllowUserToDeleteRows = False,
                .AllowUserToResizeRows = False,
                .SelectionMode = DataGridViewSelectionMode.FullRowSelect,
                .MultiSelect = False,
                .BackgroundColor = SystemColors.Window,
                .RowHeadersWidth = 24,
                .EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2,
                .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
            }
            Tabel.RowTemplate.Height = 20
            _panelFilter = New Panel With {.Dock = DockStyle.Top, .Height = 22, .Visible = False}
            ' The group panel is only a label showing GroupPanelText. Dropping a column header on
            ' it does not group the rows, as it does in XtraGrid.
            _panelGrup = New Label With {.Dock = DockStyle.Top, .Height = 24, .TextAlign = ContentAlignment.MiddleLeft,
                .ForeColor = SystemColors.GrayText, .BackColor = SystemColors.Control, .Padding = New Padding(6, 0, 0, 0)}
            _footer = New Label With {.Dock = DockStyle.Bottom, .Height = 22, .TextAlign = ContentAlignment.MiddleLeft,
                .BackColor = SystemColors.Control, .Visible = False, .AutoEllipsis = True}
            Controls.Add(Tabel)
            Controls.Add(_panelFilter)
            Controls.Add(_panelGrup)
            Controls.Add(_footer)
            Tabel.DataSource = Sumber

            AddHandler Tabel.CellFormatting, AddressOf Tabel_CellFormatting
            AddHandler Tabel.RowPrePaint, AddressOf Tabel_RowPrePaint
            AddHandler Tabel.CellPainting, AddressOf Tabel_CellPainting
            AddHandler Tabel.CellBeginEdit, AddressOf Tabel_CellBeginEdit
            AddHandler Tabel.EditingControlShowing, AddressOf Tabel_EditingControlShowing
            AddHandler Tabel.DataError, Sub(s, e) e.ThrowException = False
            AddHandler Tabel.Click, Sub(s, e)
                                        OnClick(e)
                                        Dim v = TryCast(_mainView, GridView)
                                        If v IsNot Nothing Then v.NaikkanClick(e)
                                    End Sub
            ' Raised once the inner grid has finished its own mouse handling: a handler may close or
            ' dispose the form the grid sits on.
            AddHandler Tabel.DoubleClick, Sub(s, e)
                                              BeginInvoke(New Action(Sub()
                                                                         If IsDisposed Then Return
                                                                         OnDoubleClick(e)
                                                                         Dim v = TryCast(_mainView, GridView)
                                                                         If v IsNot Nothing Then v.NaikkanDoubleClick(e)
                                                                     End Sub))
                                          End Sub
            AddHandler Tabel.MouseDown, Sub(s, e)
                                            OnMouseDown(e)
                                            Dim v = TryCast(_mainView, GridView)
                                            If v IsNot Nothing Then v.NaikkanMouseDown(e)
                                        End Sub
            AddHandler Tabel.KeyDown, Sub(s, e) OnKeyDown(e)
            AddHandler Tabel.ColumnWidthChanged, Sub(s, e) SusunFilter()
            AddHandler Tabel.ColumnDisplayIndexChanged, Sub(s, e) SusunFilter()
            AddHandler Tabel.Scroll, Sub(s, e) SusunFilter()
            AddHandler Tabel.SizeChanged, Sub(s, e) SusunFilter()
            AddHandler Sumber.ListChanged, Sub(s, e)
                                               If e.ListChangedType = ListChangedType.Reset OrElse e.ListChangedType = ListChangedType.PropertyDescriptorAdded OrElse
                                                   e.ListChangedType = ListChangedType.PropertyDescriptorDeleted OrElse e.ListChangedType = ListChangedType.PropertyDescriptorChanged Then
                                                   For Each cv As ColumnView In _views.OfType(Of ColumnView)()
                                                       cv.LupakanField()
                                                   Next
                                               End If
                                               Dim v = TryCast(_mainView, GridView)
                                               If v IsNot Nothing Then v.LupakanGaya()
                                               JadwalkanFooter()
                                           End Sub
        End Sub

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                IkatData()
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return _dataMember
            End Get
            Set(value As String)
                _dataMember = If(value, "")
                IkatData()
            End Set
        End Property

        ''' <summary>The view the control shows.</summary>
        Public Property MainView As BaseView
            Get
                Return _mainView
            End Get
            Set(value As BaseView)
                _mainView = value
                If value Is Nothing Then Return
                If Not _views.Contains(value) Then _views.Add(value)
                If value.GridControl IsNot Me Then value.GridControl = Me
                If Not _init Then value.Tempel()
            End Set
        End Property

        Public ReadOnly Property DefaultView As BaseView
            Get
                Return _mainView
            End Get
        End Property

        Public ReadOnly Property ViewCollection As BaseViewCollection
            Get
                Return _views
            End Get
        End Property

        Public ReadOnly Property LevelTree As New GridLevelNode()
        Public ReadOnly Property EmbeddedNavigator As New GridControlNavigator()
        Public Property UseEmbeddedNavigator As Boolean

        ''' <summary>Editors the grid's columns use.</summary>
        Public ReadOnly Property RepositoryItems As System.Collections.ObjectModel.Collection(Of DevExpress.XtraEditors.Repository.RepositoryItem)
            Get
                Return _repo
            End Get
        End Property

        ''' <summary>Binds the inner rows to DataSource / DataMember and tells the main view.</summary>
        Private Sub IkatData()
            Tabel.CancelEdit()
            Try
                ' Mono's DataGridView throws when the old focused row is past the end of the new rows.
                If Sumber.Position > 0 Then Sumber.Position = 0
                Sumber.RemoveFilter()
                Sumber.RemoveSort()
            Catch ex As Exception
            End Try
            Sumber.DataMember = ""
            Dim ds As DataSet = TryCast(_dataSource, DataSet)
            If ds IsNot Nothing AndAlso _dataMember = "" AndAlso ds.Tables.Count > 0 Then
                Sumber.DataSource = ds.Tables(0)
            Else
                Sumber.DataSource = _dataSource
                If _dataSource IsNot Nothing AndAlso _dataMember <> "" Then Sumber.DataMember = _dataMember
            End If
            BersihkanFilter()
            If _mainView IsNot Nothing AndAlso Not _init Then _mainView.DataBerubah()
        End Sub

        Public Sub RefreshDataSource()
            Sumber.ResetBindings(False)
            JadwalkanFooter()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _init = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _init = False
            If _mainView IsNot Nothing Then _mainView.Tempel()
        End Sub

        ''' <summary>
        ''' Empty in this stub. XtraGrid's ForceInitialize finishes the control's pending
        ''' initialization so its views can be used at once. Here the main view is attached only by
        ''' EndInit, or by the MainView setter outside BeginInit/EndInit.
        ''' </summary>
        Public Sub ForceInitialize()
        End Sub

        ' ---- options of the main view ----

        ''' <summary>Applies the main view's options to the inner controls.</summary>
        Friend Sub TerapkanOpsi()
            Dim v = TryCast(_mainView, GridView)
            If v Is Nothing Then Return
            _panelGrup.Visible = v.OptionsView.ShowGroupPanel
            _panelGrup.Text = v.GroupPanelText
            Tabel.MultiSelect = v.OptionsSelection.MultiSelect
            Tabel.ReadOnly = Not v.OptionsBehavior.Editable OrElse v.OptionsBehavior.ReadOnly
            Tabel.RowHeadersVisible = v.OptionsView.ShowIndicator
            Tabel.ColumnHeadersVisible = v.OptionsView.ShowColumnHeaders
            For Each c As GridColumn In v.Columns
                If c.Kolom Is Nothing Then Continue For
                If v.OptionsView.ColumnAutoWidth Then
                    c.Kolom.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                ElseIf c.Kolom.AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill Then
                    Dim w As Integer = c.Width
                    c.Kolom.AutoSizeMode = DataGridViewAutoSizeColumnMode.NotSet
                    c.Kolom.Width = Math.Max(w, c.Kolom.MinimumWidth)
                End If
            Next
            Dim adaFilter As Boolean = v.OptionsView.ShowAutoFilterRow
            If _panelFilter.Visible <> adaFilter Then _panelFilter.Visible = adaFilter
            If Not adaFilter Then BersihkanFilter()
            SusunFilter()
            JadwalkanFooter()
        End Sub

        ' ---- drawing and editing of the inner rows ----

        Private Sub Tabel_RowPrePaint(sender As Object, e As DataGridViewRowPrePaintEventArgs)
            Dim v = TryCast(_mainView, GridView)
            If v IsNot Nothing AndAlso e.RowIndex >= 0 Then v.GayaBaris(e.RowIndex, True)
        End Sub

        Private Sub Tabel_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs)
            Dim v = TryCast(_mainView, GridView)
            If v Is Nothing Then Return
            Try
                v.FormatSel(e)
            Catch ex As Exception
            End Try
        End Sub

        Private Sub Tabel_CellPainting(sender As Object, e As DataGridViewCellPaintingEventArgs)
            If e.RowIndex <> -1 OrElse e.ColumnIndex < 0 Then Return
            Dim c As GridColumn = TryCast(Tabel.Columns(e.ColumnIndex).Tag, GridColumn)
            If c Is Nothing Then Return
            Select Case c.AppearanceHeader.TextOptions.HAlignment
                Case DevExpress.Utils.HorzAlignment.Near
                    e.CellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                Case DevExpress.Utils.HorzAlignment.Center
                    e.CellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                Case DevExpress.Utils.HorzAlignment.Far
                    e.CellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            End Select
        End Sub

        Private Sub Tabel_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs)
            _editorAktif = Nothing
            Dim v = TryCast(_mainView, GridView)
            If v Is Nothing OrElse e.RowIndex < 0 Then Return
            Dim c As GridColumn = TryCast(Tabel.Columns(e.ColumnIndex).Tag, GridColumn)
            If c Is Nothing Then Return
            Try
                _editorAktif = v.EditorSel(e.RowIndex, c)
            Catch ex As Exception
            End Try
        End Sub

        ''' <summary>A combo-box editor's items are offered as suggestions in the cell's text box.</summary>
        Private Sub Tabel_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs)
            Dim tb As TextBox = TryCast(e.Control, TextBox)
            If tb Is Nothing Then Return
            tb.AutoCompleteMode = AutoCompleteMode.None
            If _editorAktif Is Nothing Then Return
            Dim saran As New AutoCompleteStringCollection()
            Try
                Dim ed As Object = _editorAktif
                For Each it As Object In ed.Items
                    If it IsNot Nothing Then saran.Add(it.ToString())
                Next
            Catch ex As Exception
                Return
            End Try
            If saran.Count = 0 Then Return
            tb.AutoCompleteCustomSource = saran
            tb.AutoCompleteSource = AutoCompleteSource.CustomSource
            tb.AutoCompleteMode = AutoCompleteMode.SuggestAppend
        End Sub

        ' ---- footer ----

        Friend Sub JadwalkanFooter()
            If _footerTertunda Then Return
            If IsHandleCreated Then
                _footerTertunda = True
                BeginInvoke(New MethodInvoker(AddressOf PerbaruiFooter))
            End If
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            PerbaruiFooter()
        End Sub

        ''' <summary>Shows "Caption: summary" for every visible column that has a summary.</summary>
        Private Sub PerbaruiFooter()
            _footerTertunda = False
            Dim v = TryCast(_mainView, GridView)
            If v Is Nothing OrElse Not v.OptionsView.ShowFooter Then
                _footer.Visible = False
                Return
            End If
            ' Every summary goes into one label along the bottom. XtraGrid instead draws each
            ' summary in a footer cell under its own column.
            Dim bagian As New List(Of String)
            For Each c As GridColumn In v.KolomTampil()
                Dim t As DevExpress.Data.SummaryItemType = c.SummaryItem.SummaryType
                ' Custom summaries are left out of the footer here. XtraGrid computes them through
                ' the view's CustomSummaryCalculate event, which this footer never consults.
                If t = DevExpress.Data.SummaryItemType.None OrElse t = DevExpress.Data.SummaryItemType.Custom Then Continue For
                bagian.Add(c.GetCaption() & ": " & c.SummaryItem.GetDisplayText(c.SummaryItem.SummaryValue))
            Next
            _footer.Text = String.Join("    ", bagian)
            _footer.Visible = True
        End Sub

        ' ---- auto filter row ----

        ''' <summary>Places one filter box over each shown column.</summary>
        Private Sub SusunFilter()
            If Not _panelFilter.Visible Then Return
            Dim v = TryCast(_mainView, GridView)
            If v Is Nothing Then Return
            Dim ada As New HashSet(Of GridColumn)
            ' A filter box is made for every shown column, whatever its OptionsFilter.AllowFilter
            ' says. In XtraGrid, a column with AllowFilter off cannot be filtered from the auto
            ' filter row.
            For Each c As GridColumn In v.Columns
                If c.Kolom Is Nothing OrElse Not c.Kolom.Visible Then Continue For
                ada.Add(c)
                Dim tb As TextBox = Nothing
                For Each k As Control In _panelFilter.Controls
                    If k.Tag Is c Then tb = DirectCast(k, TextBox)
                Next
                If tb Is Nothing Then
                    tb = New TextBox With {.Tag = c, .BorderStyle = BorderStyle.FixedSingle}
                    AddHandler tb.TextChanged, Sub(s, e) TerapkanFilter()
                    _panelFilter.Controls.Add(tb)
                End If
                Dim r As Rectangle = Tabel.GetColumnDisplayRectangle(c.Kolom.Index, False)
                tb.Visible = r.Width > 0
                If r.Width > 0 Then tb.SetBounds(r.X, 0, r.Width, _panelFilter.Height)
            Next
            For Each k As Control In _panelFilter.Controls.Cast(Of Control).ToList()
                If Not ada.Contains(TryCast(k.Tag, GridColumn)) Then
                    _panelFilter.Controls.Remove(k)
                    k.Dispose()
                End If
            Next
        End Sub

        Private Sub BersihkanFilter()
            For Each k As Control In _panelFilter.Controls.Cast(Of Control).ToList()
                _panelFilter.Controls.Remove(k)
                k.Dispose()
            Next
        End Sub

        ''' <summary>Filters the rows by the text in the filter boxes, as each column's AutoFilterCondition says.</summary>
        Private Sub TerapkanFilter()
            If Not Sumber.SupportsFiltering Then Return
            Dim syarat As New List(Of String)
            For Each k As Control In _panelFilter.Controls
                Dim c As GridColumn = TryCast(k.Tag, GridColumn)
                If c Is Nothing OrElse k.Text = "" OrElse c.FieldName = "" Then Continue For
                Dim teks As String = String.Concat(k.Text.Select(Function(ch) If("[]*%".Contains(ch), "[" & ch & "]", If(ch = "'"c, "''", ch.ToString()))))
                Dim kolom As String = "Convert([" & c.FieldName.Replace("]", "\]") & "], 'System.String')"
                Select Case c.OptionsFilter.AutoFilterCondition
                    Case AutoFilterCondition.Contains
                        syarat.Add(kolom & " LIKE '%" & teks & "%'")
                    Case AutoFilterCondition.Equals
                        syarat.Add(kolom & " = '" & k.Text.Replace("'", "''") & "'")
                    Case AutoFilterCondition.EndsWith
                        syarat.Add(kolom & " LIKE '%" & teks & "'")
                    Case AutoFilterCondition.DoesNotContain
                        syarat.Add("NOT " & kolom & " LIKE '%" & teks & "%'")
                    Case AutoFilterCondition.DoesNotEqual
                        syarat.Add(kolom & " <> '" & k.Text.Replace("'", "''") & "'")
                    Case Else
                        syarat.Add(kolom & " LIKE '" & teks & "%'")
                End Select
            Next
            Try
                If syarat.Count = 0 Then
                    Sumber.RemoveFilter()
                Else
                    Sumber.Filter = String.Join(" AND ", syarat)
                End If
            Catch ex As Exception
            End Try
        End Sub

        ' ---- export ----

        Public Sub ExportToXls(filePath As String)
            TulisHtml(filePath)
        End Sub

        Public Sub ExportToXlsx(filePath As String)
            TulisHtml(filePath)
        End Sub

        ''' <summary>Writes the main view's shown columns and rows (display text) as an HTML table.</summary>
        Private Sub TulisHtml(filePath As String)
            Dim v = TryCast(_mainView, ColumnView)
            Dim enc = Function(s As String) System.Net.WebUtility.HtmlEncode(If(s, ""))
            Using w As New StreamWriter(filePath, False, New System.Text.UTF8Encoding(True))
                w.WriteLine("<html><head><meta http-equiv=""Content-Type"" content=""text/html; charset=utf-8""></head><body>")
                w.WriteLine("<table border=""1"">")
                If v IsNot Nothing Then
                    Dim kolom As List(Of GridColumn) = v.KolomTampil()
                    w.Write("<tr>")
                    For Each c As GridColumn In kolom
                        w.Write("<th>" & enc(c.GetCaption()) & "</th>")
                    Next
                    w.WriteLine("</tr>")
                    For i As Integer = 0 To v.RowCount - 1
                        w.Write("<tr>")
                        For Each c As GridColumn In kolom
                            w.Write("<td>" & enc(v.GetRowCellDisplayText(i, c)) & "</td>")
                        Next
                        w.WriteLine("</tr>")
                    Next
                End If
                w.WriteLine("</table></body></html>")
            End Using
        End Sub
    End Class

End Namespace
