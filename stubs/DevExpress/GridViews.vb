' Stand-in for DevExpress WinForms (XtraGrid views): BaseView, ColumnView, GridView,
' BandedGridView and their options and event arguments. The main view of a GridControl drives
' the DataGridView inside it: its columns become the DataGridView's columns, row handles are the
' positions of the (sorted/filtered) rows shown, cell values come from the bound data, and the
' RowStyle / RowCellStyle / CustomRowCellEdit events are raised while rows are drawn or edited.
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Columns

Namespace DevExpress.XtraGrid.Views.Base

    Public Enum ScrollVisibility
        Never
        Always
        Auto
    End Enum

    ''' <summary>The views a grid control holds (designer: ViewCollection.AddRange).</summary>
    Public Class BaseViewCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseView)

        Public Sub AddRange(views As BaseView())
            For Each v As BaseView In views
                If Not Contains(v) Then Add(v)
            Next
        End Sub
    End Class

    Public MustInherit Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Private _grid As DevExpress.XtraGrid.GridControl

        Public Property Name As String = ""
        Public Property Tag As Object

        Public Property GridControl As DevExpress.XtraGrid.GridControl
            Get
                Return _grid
            End Get
            Set(value As DevExpress.XtraGrid.GridControl)
                If _grid Is value Then Return
                _grid = value
                If value IsNot Nothing AndAlso Not value.ViewCollection.Contains(Me) Then value.ViewCollection.Add(Me)
            End Set
        End Property

        ''' <summary>True while this view is the one its grid control shows.</summary>
        Friend ReadOnly Property Tampil As Boolean
            Get
                Return _grid IsNot Nothing AndAlso _grid.MainView Is Me
            End Get
        End Property

        Public Overridable ReadOnly Property RowCount As Integer
            Get
                Return 0
            End Get
        End Property

        Public Overridable Sub PopulateColumns()
        End Sub

        ''' <summary>Called by the grid control when its data source changes.</summary>
        Friend Overridable Sub DataBerubah()
        End Sub

        ''' <summary>Called by the grid control when this view becomes its main view.</summary>
        Friend Overridable Sub Tempel()
        End Sub

        Public Overridable Sub RefreshData()
            If _grid IsNot Nothing Then _grid.RefreshDataSource()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>
        ''' BeginUpdate and EndUpdate have empty bodies in this stub, so changes made between them
        ''' take effect at once. In DevExpress, BeginUpdate holds back repaints until the matching
        ''' EndUpdate.
        ''' </summary>
        Public Sub BeginUpdate()
        End Sub

        Public Sub EndUpdate()
        End Sub
    End Class

    Public Class ColumnViewOptionsBehavior
        Friend View As ColumnView
        Private _editable As Boolean = True
        Private _readOnly As Boolean

        ''' <summary>Columns are made for all fields when data is bound to a view with none.</summary>
        Public Property AutoPopulateColumns As Boolean = True

        Public Property Editable As Boolean
            Get
                Return _editable
            End Get
            Set(value As Boolean)
                _editable = value
                If View IsNot Nothing Then View.OpsiBerubah()
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value
                If View IsNot Nothing Then View.OpsiBerubah()
            End Set
        End Property
    End Class

    ''' <summary>A view made of columns bound to fields of the grid control's data.</summary>
    Public Class ColumnView
        Inherits BaseView

        Private ReadOnly _columns As GridColumnCollection
        Private _behavior As ColumnViewOptionsBehavior
        Friend Menyusun As Boolean
        Private _urutanKami As Boolean
        Private _fields As PropertyDescriptorCollection
        Private _fieldsList As Object

        Public Sub New()
            _columns = New GridColumnCollection(Me)
        End Sub

        Public ReadOnly Property Columns As GridColumnCollection
            Get
                Return _columns
            End Get
        End Property

        Public ReadOnly Property OptionsBehavior As ColumnViewOptionsBehavior
            Get
                If _behavior Is Nothing Then
                    _behavior = BuatOpsiPerilaku()
                    _behavior.View = Me
                End If
                Return _behavior
            End Get
        End Property

        Protected Overridable Function BuatOpsiPerilaku() As ColumnViewOptionsBehavior
            Return New ColumnViewOptionsBehavior()
        End Function

        ''' <summary>Makes a column of the kind this view holds.</summary>
        Friend Overridable Function BuatKolom() As GridColumn
            Return New GridColumn()
        End Function

        Friend ReadOnly Property Sumber As BindingSource
            Get
                If GridControl Is Nothing Then Return Nothing
                Return GridControl.Sumber
            End Get
        End Property

        Friend ReadOnly Property Tabel As DataGridView
            Get
                If Not Tampil Then Return Nothing
                Return GridControl.Tabel
            End Get
        End Property

        ''' <summary>The fields of the bound data.</summary>
        Friend Function DaftarField() As PropertyDescriptorCollection
            Dim bs As BindingSource = Sumber
            If bs Is Nothing OrElse bs.DataSource Is Nothing Then Return PropertyDescriptorCollection.Empty
            If _fields IsNot Nothing AndAlso _fieldsList Is bs.List Then Return _fields
            Try
                _fields = bs.GetItemProperties(Nothing)
                _fieldsList = bs.List
                Return _fields
            Catch ex As Exception
                Return PropertyDescriptorCollection.Empty
            End Try
        End Function

        ''' <summary>Forgets the kept field list (the data's fields changed).</summary>
        Friend Sub LupakanField()
            _fields = Nothing
            _fieldsList = Nothing
        End Sub

        Friend Overrides Sub DataBerubah()
            LupakanField()
            If _columns.Count = 0 AndAlso OptionsBehavior.AutoPopulateColumns Then
                PopulateColumns()
            Else
                SusunKolomGrid()
            End If
            TerapkanUrutan()
            MintaFooter()
        End Sub

        Friend Overrides Sub Tempel()
            DataBerubah()
            OpsiBerubah()
        End Sub

        ''' <summary>Makes one visible column for each field of the bound data, in field order.</summary>
        Public Overrides Sub PopulateColumns()
            Menyusun = True
            Try
                _columns.Clear()
                For Each pd As PropertyDescriptor In DaftarField()
                    If GetType(IList).IsAssignableFrom(pd.PropertyType) AndAlso pd.PropertyType IsNot GetType(Byte()) Then Continue For
                    Dim c As GridColumn = BuatKolom()
                    c.FieldName = pd.Name
                    c.Name = "col" & pd.Name
                    _columns.Add(c)
                Next
            Finally
                Menyusun = False
            End Try
            SusunKolomGrid()
        End Sub

        ''' <summary>Rebuilds the DataGridView's columns from this view's columns.</summary>
        Friend Sub SusunKolomGrid()
            If Menyusun Then Return
            Dim dgv As DataGridView = Tabel
            If dgv Is Nothing Then Return
            dgv.Columns.Clear()
            Dim urut As New List(Of KeyValuePair(Of Integer, DataGridViewColumn))
            For Each c As GridColumn In _columns
                Dim k As New DataGridViewTextBoxColumn()
                k.Tag = c
                k.DataPropertyName = c.FieldName
                k.Name = If(c.Name <> "", c.Name, c.FieldName)
                k.HeaderText = c.GetCaption()
                k.MinimumWidth = c.MinWidth
                k.Width = c.Width
                k.SortMode = DataGridViewColumnSortMode.Automatic
                k.ReadOnly = Not c.OptionsColumn.AllowEdit OrElse c.OptionsColumn.ReadOnly
                c.Kolom = k
                dgv.Columns.Add(k)
                k.Visible = c.Visible
                Dim vi As Integer = c.VisibleIndex
                If vi >= 0 Then urut.Add(New KeyValuePair(Of Integer, DataGridViewColumn)(vi, k))
            Next
            For Each p In urut.OrderBy(Function(x) x.Key)
                p.Value.DisplayIndex = Math.Min(p.Key, dgv.Columns.Count - 1)
            Next
            TerapkanFrozen()
            OpsiBerubah()
        End Sub

        Friend Sub TerapkanFrozen()
            For Each c As GridColumn In _columns
                If c.Kolom IsNot Nothing AndAlso c.Fixed = FixedStyle.Left Then c.Kolom.Frozen = True
            Next
        End Sub

        ''' <summary>Applies the view's options to the grid control that shows it.</summary>
        Friend Overridable Sub OpsiBerubah()
            If Tampil Then GridControl.TerapkanOpsi()
        End Sub

        ''' <summary>Sorts the rows by the grouped columns, then by the sorted ones.</summary>
        Friend Sub TerapkanUrutan()
            Dim bs As BindingSource = Sumber
            If bs Is Nothing OrElse bs.DataSource Is Nothing OrElse Not bs.SupportsSorting Then Return
            Dim fields As PropertyDescriptorCollection = DaftarField()
            Dim bagian As New List(Of String)
            Dim ada = Function(c As GridColumn) fields.Find(c.FieldName, True) IsNot Nothing
            For Each c As GridColumn In _columns.Where(Function(x) x.GroupIndex >= 0).OrderBy(Function(x) x.GroupIndex)
                If ada(c) Then bagian.Add(c.FieldName & If(c.SortOrder = DevExpress.Data.ColumnSortOrder.Descending, " DESC", " ASC"))
            Next
            For Each c As GridColumn In _columns
                If c.GroupIndex < 0 AndAlso c.SortOrder <> DevExpress.Data.ColumnSortOrder.None AndAlso ada(c) Then
                    bagian.Add(c.FieldName & If(c.SortOrder = DevExpress.Data.ColumnSortOrder.Descending, " DESC", " ASC"))
                End If
            Next
            Try
                If bagian.Count > 0 Then
                    bs.Sort = String.Join(", ", bagian)
                    _urutanKami = True
                ElseIf _urutanKami Then
                    bs.RemoveSort()
                    _urutanKami = False
                End If
            Catch ex As Exception
            End Try
        End Sub

        Friend Sub MintaFooter()
            If Tampil Then GridControl.JadwalkanFooter()
        End Sub

        Public Overrides ReadOnly Property RowCount As Integer
            Get
                Dim bs As BindingSource = Sumber
                If bs Is Nothing OrElse bs.DataSource Is Nothing Then Return 0
                Return bs.Count
            End Get
        End Property

        Public Overridable ReadOnly Property DataRowCount As Integer
            Get
                Return RowCount
            End Get
        End Property

        ''' <summary>The row the user is on; InvalidRowHandle when there are no rows.</summary>
        Public Property FocusedRowHandle As Integer
            Get
                Dim bs As BindingSource = Sumber
                If bs Is Nothing OrElse bs.DataSource Is Nothing OrElse bs.Count = 0 OrElse bs.Position < 0 Then Return DevExpress.XtraGrid.GridControl.InvalidRowHandle
                Return bs.Position
            End Get
            Set(value As Integer)
                Dim bs As BindingSource = Sumber
                If bs Is Nothing OrElse value < 0 OrElse value >= RowCount Then Return
                bs.Position = value
            End Set
        End Property

        Public Function IsValidRowHandle(rowHandle As Integer) As Boolean
            Return rowHandle >= 0 AndAlso rowHandle < RowCount
        End Function

        ''' <summary>Whether the handle is a row of the data (the stand-in groups no rows).</summary>
        Public Function IsDataRow(rowHandle As Integer) As Boolean
            Return IsValidRowHandle(rowHandle)
        End Function

        Public Function IsGroupRow(rowHandle As Integer) As Boolean
            Return rowHandle < 0 AndAlso rowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle
        End Function

        ''' <summary>The data object (a DataRowView for tables) shown at the row handle.</summary>
        Public Function GetRow(rowHandle As Integer) As Object
            If Not IsValidRowHandle(rowHandle) Then Return Nothing
            Return Sumber(rowHandle)
        End Function

        Public Function GetDataRow(rowHandle As Integer) As DataRow
            Dim drv As DataRowView = TryCast(GetRow(rowHandle), DataRowView)
            If drv Is Nothing Then Return Nothing
            Return drv.Row
        End Function

        Private Function NamaField(column As Object) As String
            If column Is Nothing Then Return Nothing
            Dim c As GridColumn = TryCast(column, GridColumn)
            If c IsNot Nothing Then Return c.FieldName
            Return column.ToString()
        End Function

        Private Function KolomDari(column As Object) As GridColumn
            Dim c As GridColumn = TryCast(column, GridColumn)
            If c IsNot Nothing Then Return c
            If column Is Nothing Then Return Nothing
            Return _columns.ColumnByFieldName(column.ToString())
        End Function

        ''' <summary>The bound value of a cell: column is a GridColumn or a field name.</summary>
        Public Function GetRowCellValue(rowHandle As Integer, column As Object) As Object
            Dim item As Object = GetRow(rowHandle)
            If item Is Nothing Then Return Nothing
            Dim field As String = NamaField(column)
            If field Is Nothing Then Return Nothing
            Dim pd As PropertyDescriptor = DaftarField().Find(field, True)
            If pd Is Nothing Then Return Nothing
            Return pd.GetValue(item)
        End Function

        Public Sub SetRowCellValue(rowHandle As Integer, column As Object, value As Object)
            Dim item As Object = GetRow(rowHandle)
            If item Is Nothing Then Return
            Dim pd As PropertyDescriptor = DaftarField().Find(NamaField(column), True)
            If pd Is Nothing OrElse pd.IsReadOnly Then Return
            pd.SetValue(item, If(value, DBNull.Value))
            Dim drv As DataRowView = TryCast(item, DataRowView)
            If drv IsNot Nothing AndAlso drv.IsEdit Then drv.EndEdit()
            If Tabel IsNot Nothing Then Tabel.InvalidateRow(rowHandle)
            MintaFooter()
        End Sub

        Public Function GetFocusedRowCellValue(column As Object) As Object
            Return GetRowCellValue(FocusedRowHandle, column)
        End Function

        ''' <summary>The text a cell shows: its value formatted by the column's DisplayFormat.</summary>
        Public Function GetRowCellDisplayText(rowHandle As Integer, column As Object) As String
            Return TeksTampilan(KolomDari(column), GetRowCellValue(rowHandle, column))
        End Function

        Friend Shared Function TeksTampilan(col As GridColumn, value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull OrElse TypeOf value Is Byte() Then Return ""
            Dim fs As String = ""
            If col IsNot Nothing AndAlso col.DisplayFormat IsNot Nothing Then fs = col.DisplayFormat.FormatString
            Try
                If Not String.IsNullOrEmpty(fs) Then
                    If fs.Contains("{0") Then Return String.Format(fs, value)
                    If TypeOf value Is IFormattable Then Return DirectCast(value, IFormattable).ToString(fs, Globalization.CultureInfo.CurrentCulture)
                ElseIf TypeOf value Is Date Then
                    Return DirectCast(value, Date).ToString("d")
                End If
            Catch ex As FormatException
            End Try
            Return Convert.ToString(value)
        End Function

        ''' <summary>A footer summary of a field over the rows shown.</summary>
        Friend Function HitungRingkasan(field As String, jenis As DevExpress.Data.SummaryItemType) As Object
            If jenis = DevExpress.Data.SummaryItemType.None OrElse jenis = DevExpress.Data.SummaryItemType.Custom Then Return Nothing
            Dim n As Integer = RowCount
            If jenis = DevExpress.Data.SummaryItemType.Count Then Return n
            Dim pd As PropertyDescriptor = DaftarField().Find(field, True)
            If pd Is Nothing Then Return Nothing
            Dim jumlah As Decimal = 0, banyak As Integer = 0
            Dim ekstrem As IComparable = Nothing
            For i As Integer = 0 To n - 1
                Dim v As Object = pd.GetValue(Sumber(i))
                If v Is Nothing OrElse TypeOf v Is DBNull Then Continue For
                Select Case jenis
                    Case DevExpress.Data.SummaryItemType.Sum, DevExpress.Data.SummaryItemType.Average
                        Dim d As Decimal
                        Try
                            d = Convert.ToDecimal(v)
                        Catch ex As Exception
                            Continue For
                        End Try
                        jumlah += d
                        banyak += 1
                    Case DevExpress.Data.SummaryItemType.Min, DevExpress.Data.SummaryItemType.Max
                        Dim c As IComparable = TryCast(v, IComparable)
                        If c Is Nothing Then Continue For
                        If ekstrem Is Nothing Then
                            ekstrem = c
                        Else
                            Dim cmp As Integer = c.CompareTo(ekstrem)
                            If (jenis = DevExpress.Data.SummaryItemType.Min AndAlso cmp < 0) OrElse (jenis = DevExpress.Data.SummaryItemType.Max AndAlso cmp > 0) Then ekstrem = c
                        End If
                End Select
            Next
            Select Case jenis
                Case DevExpress.Data.SummaryItemType.Sum
                    Return jumlah
                Case DevExpress.Data.SummaryItemType.Average
                    If banyak = 0 Then Return Nothing
                    Return jumlah / banyak
                Case Else
                    Return ekstrem
            End Select
        End Function

        ''' <summary>Widens the column to its caption and the display text of its rows (first 1000).</summary>
        Friend Sub BestFitColumn(c As GridColumn)
            Dim font As Font = If(GridControl IsNot Nothing, GridControl.Font, Control.DefaultFont)
            Dim w As Integer = TextRenderer.MeasureText(c.GetCaption(), font).Width + 24
            For i As Integer = 0 To Math.Min(RowCount, 1000) - 1
                w = Math.Max(w, TextRenderer.MeasureText(GetRowCellDisplayText(i, c), font).Width + 12)
            Next
            c.Width = w
        End Sub

        Public Sub BestFitColumns()
            For Each c As GridColumn In _columns
                If c.Visible Then BestFitColumn(c)
            Next
        End Sub

        Public Sub BestFitColumns(fitAllColumns As Boolean)
            BestFitColumns()
        End Sub

        ''' <summary>The visible columns in the order they are shown.</summary>
        Public Function KolomTampil() As List(Of GridColumn)
            Return _columns.Where(Function(c) c.Visible).OrderBy(Function(c) If(c.Kolom IsNot Nothing, c.Kolom.DisplayIndex, _columns.IndexOf(c))).ToList()
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Enum GridMultiSelectMode
        RowSelect
        CellSelect
        CheckBoxRowSelect
    End Enum

    Public Class GridOptionsView
        Private ReadOnly _view As GridView
        Private _showGroupPanel As Boolean = True
        Private _columnAutoWidth As Boolean = True
        Private _showAutoFilterRow As Boolean
        Private _showFooter As Boolean
        Private _showIndicator As Boolean = True

        Friend Sub New(view As GridView)
            _view = view
        End Sub

        Public Property ShowGroupPanel As Boolean
            Get
                Return _showGroupPanel
            End Get
            Set(value As Boolean)
                _showGroupPanel = value
                _view.OpsiBerubah()
            End Set
        End Property

        ''' <summary>True: columns share the view's width; False: each keeps its own width.</summary>
        Public Property ColumnAutoWidth As Boolean
            Get
                Return _columnAutoWidth
            End Get
            Set(value As Boolean)
                _columnAutoWidth = value
                _view.OpsiBerubah()
            End Set
        End Property

        ''' <summary>Shows a row of boxes above the grid; text typed there filters the rows.</summary>
        Public Property ShowAutoFilterRow As Boolean
            Get
                Return _showAutoFilterRow
            End Get
            Set(value As Boolean)
                _showAutoFilterRow = value
                _view.OpsiBerubah()
            End Set
        End Property

        ''' <summary>Shows the column summaries below the rows.</summary>
        Public Property ShowFooter As Boolean
            Get
                Return _showFooter
            End Get
            Set(value As Boolean)
                _showFooter = value
                _view.OpsiBerubah()
            End Set
        End Property

        Public Property ShowIndicator As Boolean
            Get
                Return _showIndicator
            End Get
            Set(value As Boolean)
                _showIndicator = value
                _view.OpsiBerubah()
            End Set
        End Property

        ''' <summary>Merging of equal neighbouring cells (kept; each cell is drawn on its own).</summary>
        Public Property AllowCellMerge As Boolean
        Public Property ShowColumnHeaders As Boolean = True
    End Class

    Public Class GridOptionsBehavior
        Inherits DevExpress.XtraGrid.Views.Base.ColumnViewOptionsBehavior
        Public Property AutoExpandAllGroups As Boolean
    End Class

    Public Class GridOptionsSelection
        Private ReadOnly _view As GridView
        Private _multiSelect As Boolean

        Friend Sub New(view As GridView)
            _view = view
        End Sub

        Public Property MultiSelect As Boolean
            Get
                Return _multiSelect
            End Get
            Set(value As Boolean)
                _multiSelect = value
                _view.OpsiBerubah()
            End Set
        End Property

        Public Property MultiSelectMode As GridMultiSelectMode = GridMultiSelectMode.RowSelect
    End Class

    Public Class RowStyleEventArgs
        Inherits EventArgs

        Public Sub New(rowHandle As Integer, appearance As DevExpress.Utils.AppearanceObject)
            Me.RowHandle = rowHandle
            Me.Appearance = appearance
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Appearance As DevExpress.Utils.AppearanceObject
        Public Property HighPriority As Boolean
    End Class

    Public Class RowCellStyleEventArgs
        Inherits EventArgs

        Public Sub New(rowHandle As Integer, column As GridColumn, cellValue As Object, appearance As DevExpress.Utils.AppearanceObject)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.CellValue = cellValue
            Me.Appearance = appearance
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property CellValue As Object
        Public ReadOnly Property Appearance As DevExpress.Utils.AppearanceObject
    End Class

    Public Class CustomRowCellEditEventArgs
        Inherits EventArgs

        Public Sub New(rowHandle As Integer, column As GridColumn, cellValue As Object, item As DevExpress.XtraEditors.Repository.RepositoryItem)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.CellValue = cellValue
            Me.RepositoryItem = item
        End Sub

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property CellValue As Object
        ''' <summary>The editor for this cell; a handler may put another one here.</summary>
        Public Property RepositoryItem As DevExpress.XtraEditors.Repository.RepositoryItem
    End Class

    Public Delegate Sub RowStyleEventHandler(sender As Object, e As RowStyleEventArgs)
    Public Delegate Sub RowCellStyleEventHandler(sender As Object, e As RowCellStyleEventArgs)
    Public Delegate Sub CustomRowCellEditEventHandler(sender As Object, e As CustomRowCellEditEventArgs)

    ''' <summary>A table view: one row per data record, one column per GridColumn.</summary>
    Public Class GridView
        Inherits DevExpress.XtraGrid.Views.Base.ColumnView

        Private ReadOnly _optionsView As GridOptionsView
        Private ReadOnly _optionsSelection As GridOptionsSelection
        Private _groupPanelText As String = "Drag a column header here to group by that column"
        Private ReadOnly _gayaBaris As New Dictionary(Of Integer, DevExpress.Utils.AppearanceObject)

        Public Event RowStyle As RowStyleEventHandler
        Public Event RowCellStyle As RowCellStyleEventHandler
        Public Event CustomRowCellEdit As CustomRowCellEditEventHandler
        Public Event Click As EventHandler
        Public Event DoubleClick As EventHandler
        Public Event MouseDown As MouseEventHandler

        Public Sub New()
            _optionsView = New GridOptionsView(Me)
            _optionsSelection = New GridOptionsSelection(Me)
        End Sub

        Public Sub New(grid As DevExpress.XtraGrid.GridControl)
            Me.New()
            GridControl = grid
        End Sub

        Public ReadOnly Property OptionsView As GridOptionsView
            Get
                Return _optionsView
            End Get
        End Property

        Public ReadOnly Property OptionsSelection As GridOptionsSelection
            Get
                Return _optionsSelection
            End Get
        End Property

        Public Shadows ReadOnly Property OptionsBehavior As GridOptionsBehavior
            Get
                Return DirectCast(MyBase.OptionsBehavior, GridOptionsBehavior)
            End Get
        End Property

        Protected Overrides Function BuatOpsiPerilaku() As DevExpress.XtraGrid.Views.Base.ColumnViewOptionsBehavior
            Return New GridOptionsBehavior()
        End Function

        ''' <summary>The text shown in the group panel above the column headers.</summary>
        Public Property GroupPanelText As String
            Get
                Return _groupPanelText
            End Get
            Set(value As String)
                _groupPanelText = If(value, "")
                OpsiBerubah()
            End Set
        End Property

        Public Property VertScrollVisibility As DevExpress.XtraGrid.Views.Base.ScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Auto
        Public Property HorzScrollVisibility As DevExpress.XtraGrid.Views.Base.ScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Auto

        ''' <summary>How far (pixels) the rows are scrolled to the left.</summary>
        Public Property LeftCoord As Integer
            Get
                If Tabel Is Nothing Then Return 0
                Return Tabel.HorizontalScrollingOffset
            End Get
            Set(value As Integer)
                If Tabel Is Nothing Then Return
                Try
                    Tabel.HorizontalScrollingOffset = Math.Max(0, value)
                Catch ex As Exception
                End Try
            End Set
        End Property

        Public Function GetViewInfo() As Object
            Return New DevExpress.XtraGrid.Views.Grid.ViewInfo.GridViewInfo(Me)
        End Function

        ''' <summary>
        ''' This stub makes no group rows, so this does nothing. In DevExpress, it expands every
        ''' group row of a grouped view.
        ''' </summary>
        Public Sub ExpandAllGroups()
        End Sub

        ''' <summary>
        ''' This does nothing in this stub, which makes no group rows. In DevExpress, it collapses
        ''' every group row.
        ''' </summary>
        Public Sub CollapseAllGroups()
        End Sub

        Public Function GetSelectedRows() As Integer()
            If Tabel Is Nothing Then
                Return If(FocusedRowHandle >= 0, New Integer() {FocusedRowHandle}, New Integer() {})
            End If
            Dim baris As New SortedSet(Of Integer)
            For Each r As DataGridViewRow In Tabel.SelectedRows
                baris.Add(r.Index)
            Next
            For Each c As DataGridViewCell In Tabel.SelectedCells
                baris.Add(c.RowIndex)
            Next
            Return baris.ToArray()
        End Function

        ' ---- raised by the grid control while its DataGridView draws and edits ----

        ''' <summary>Raises RowStyle for a row about to be drawn and keeps its appearance.</summary>
        Friend Function GayaBaris(rowHandle As Integer, baru As Boolean) As DevExpress.Utils.AppearanceObject
            Dim ap As DevExpress.Utils.AppearanceObject = Nothing
            If Not baru AndAlso _gayaBaris.TryGetValue(rowHandle, ap) Then Return ap
            ap = New DevExpress.Utils.AppearanceObject()
            RaiseEvent RowStyle(Me, New RowStyleEventArgs(rowHandle, ap))
            _gayaBaris(rowHandle) = ap
            Return ap
        End Function

        Friend Sub LupakanGaya()
            _gayaBaris.Clear()
        End Sub

        ''' <summary>Formats a cell: display text, then the row's and the cell's style.</summary>
        Friend Sub FormatSel(e As DataGridViewCellFormattingEventArgs)
            If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim c As GridColumn = TryCast(Tabel.Columns(e.ColumnIndex).Tag, GridColumn)
            If c Is Nothing Then Return
            Dim nilai As Object = GetRowCellValue(e.RowIndex, c)
            e.Value = TeksTampilan(c, nilai)
            e.FormattingApplied = True

            Select Case c.AppearanceCell.TextOptions.HAlignment
                Case DevExpress.Utils.HorzAlignment.Near
                    e.CellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
                Case DevExpress.Utils.HorzAlignment.Center
                    e.CellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                Case DevExpress.Utils.HorzAlignment.Far
                    e.CellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Case Else
                    If nilai IsNot Nothing AndAlso (TypeOf nilai Is Decimal OrElse TypeOf nilai Is Double OrElse TypeOf nilai Is Single OrElse
                        TypeOf nilai Is Integer OrElse TypeOf nilai Is Long OrElse TypeOf nilai Is Short) Then
                        e.CellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    End If
            End Select

            Dim ap As New DevExpress.Utils.AppearanceObject()
            ap.Assign(GayaBaris(e.RowIndex, False))
            RaiseEvent RowCellStyle(Me, New RowCellStyleEventArgs(e.RowIndex, c, nilai, ap))
            If ap.Options.UseBackColor AndAlso Not ap.BackColor.IsEmpty Then e.CellStyle.BackColor = Color.FromArgb(255, ap.BackColor)
            If ap.Options.UseForeColor AndAlso Not ap.ForeColor.IsEmpty Then e.CellStyle.ForeColor = ap.ForeColor
            If ap.Options.UseFont AndAlso ap.Font IsNot Nothing Then e.CellStyle.Font = ap.Font
        End Sub

        ''' <summary>The editor for a cell about to be edited: the column's, or the one CustomRowCellEdit gives.</summary>
        Friend Function EditorSel(rowHandle As Integer, c As GridColumn) As DevExpress.XtraEditors.Repository.RepositoryItem
            Dim e As New CustomRowCellEditEventArgs(rowHandle, c, GetRowCellValue(rowHandle, c), c.ColumnEdit)
            RaiseEvent CustomRowCellEdit(Me, e)
            Return e.RepositoryItem
        End Function

        Friend Sub NaikkanClick(e As EventArgs)
            RaiseEvent Click(Me, e)
        End Sub

        Friend Sub NaikkanDoubleClick(e As EventArgs)
            RaiseEvent DoubleClick(Me, e)
        End Sub

        Friend Sub NaikkanMouseDown(e As MouseEventArgs)
            RaiseEvent MouseDown(Me, e)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid.ViewInfo

    ''' <summary>Geometry of a grid view as it is shown.</summary>
    Public Class GridViewInfo
        Private ReadOnly _view As DevExpress.XtraGrid.Views.Grid.GridView

        Public Sub New(view As DevExpress.XtraGrid.Views.Grid.GridView)
            _view = view
        End Sub

        Public ReadOnly Property View As DevExpress.XtraGrid.Views.Grid.GridView
            Get
                Return _view
            End Get
        End Property

        ''' <summary>The left edge of a column, from the left of the first column (unscrolled).</summary>
        Public Function GetColumnLeftCoord(column As GridColumn) As Integer
            Dim x As Integer = 0
            For Each c As GridColumn In _view.KolomTampil()
                If c Is column Then Return x
                x += c.Width
            Next
            Return 0
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.BandedGrid

    ''' <summary>A column of a banded view.</summary>
    Public Class BandedGridColumn
        Inherits GridColumn

        Public Property OwnerBand As GridBand
    End Class

    ''' <summary>A header band over columns (its caption is kept; the stand-in shows the columns only).</summary>
    Public Class GridBand
        Inherits Component

        Public Property Caption As String = ""
        Public Property Name As String = ""
        Public Property Visible As Boolean = True
        Public Property Width As Integer = 75
        Public Property VisibleIndex As Integer = -1
        Public Property Tag As Object

        Public ReadOnly Property Children As New GridBandCollection()
        Public ReadOnly Property Columns As New List(Of BandedGridColumn)
    End Class

    Public Class GridBandCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridBand)

        Public Sub AddRange(bands As GridBand())
            For Each b As GridBand In bands
                Add(b)
            Next
        End Sub

        Public Overloads Function Add(caption As String) As GridBand
            Dim b As New GridBand With {.Caption = caption}
            Add(b)
            Return b
        End Function
    End Class

    Public Class BandedGridOptionsCustomization
        Public Property AllowChangeColumnParent As Boolean = True
        Public Property AllowBandMoving As Boolean = True
        Public Property AllowBandResizing As Boolean = True
        Public Property AllowColumnMoving As Boolean = True
        Public Property AllowColumnResizing As Boolean = True
    End Class

    ''' <summary>A grid view whose column headers sit under bands.</summary>
    Public Class BandedGridView
        Inherits DevExpress.XtraGrid.Views.Grid.GridView

        ''' <summary>
        ''' Bands are only held in this stub and never drawn; the DataGridView shows the plain
        ''' columns. In DevExpress, a banded view draws band headers above the column headers they
        ''' own.
        ''' </summary>
        Public ReadOnly Property Bands As New GridBandCollection()
        Public ReadOnly Property OptionsCustomization As New BandedGridOptionsCustomization()

        Friend Overrides Function BuatKolom() As GridColumn
            Return New BandedGridColumn()
        End Function
    End Class

End Namespace
