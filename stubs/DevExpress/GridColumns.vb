' Stand-in for DevExpress WinForms (XtraGrid): grid columns, their options and footer summaries.
' A GridColumn names a field of the bound data; its view shows it as one column of the
' DataGridView inside the GridControl, formats its cells and computes its footer summary.

Namespace DevExpress.XtraGrid.Columns

    Public Enum AutoFilterCondition
        [Default]
        [Like]
        Equals
        Contains
        BeginsWith
        EndsWith
        DoesNotContain
        DoesNotEqual
    End Enum

    Public Enum FixedStyle
        None
        Left
        Right
    End Enum

    ''' <summary>One column of a column view, bound to a field of the data source by FieldName.</summary>
    Public Class GridColumn
        Inherits System.ComponentModel.Component

        Private _fieldName As String = ""
        Private _caption As String = ""
        ''' <summary>
        ''' A new column starts out visible in this stub. In XtraGrid, a GridColumn created in code
        ''' stays hidden until Visible is set to True or VisibleIndex is given a value of 0 or more.
        ''' </summary>
        Private _visible As Boolean = True
        Private _visibleIndex As Integer = -1
        Private _width As Integer = 75
        Private _minWidth As Integer = 20
        Private _maxWidth As Integer = 0
        Private _sortOrder As DevExpress.Data.ColumnSortOrder = DevExpress.Data.ColumnSortOrder.None
        Private _groupIndex As Integer = -1
        Private _fixed As FixedStyle = FixedStyle.None
        Private _columnEdit As DevExpress.XtraEditors.Repository.RepositoryItem

        Public Sub New()
            OptionsColumn = New OptionsColumn(Me)
            OptionsFilter = New OptionsColumnFilter()
            SummaryItem = New GridColumnSummaryItem(Me)
            DisplayFormat = New DevExpress.Utils.FormatInfo()
            AppearanceHeader = New DevExpress.Utils.AppearanceObject()
            AppearanceCell = New DevExpress.Utils.AppearanceObject()
        End Sub

        ''' <summary>The view that holds this column.</summary>
        Public Property View As DevExpress.XtraGrid.Views.Base.ColumnView

        ''' <summary>The DataGridView column that shows this column (kept by the view).</summary>
        Friend Property Kolom As DataGridViewColumn

        Public Property Name As String = ""
        Public Property Tag As Object

        Public Property FieldName As String
            Get
                Return _fieldName
            End Get
            Set(value As String)
                _fieldName = If(value, "")
                If Kolom IsNot Nothing Then Kolom.DataPropertyName = _fieldName
                If _caption = "" AndAlso Kolom IsNot Nothing Then Kolom.HeaderText = _fieldName
            End Set
        End Property

        ''' <summary>Header text; an empty caption shows the field name.</summary>
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                If Kolom IsNot Nothing Then Kolom.HeaderText = GetCaption()
            End Set
        End Property

        Public Function GetCaption() As String
            If _caption <> "" Then Return _caption
            Return _fieldName
        End Function

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If Not value Then _visibleIndex = -1
                If Kolom IsNot Nothing Then Kolom.Visible = value
            End Set
        End Property

        Public Property VisibleIndex As Integer
            Get
                If Not _visible Then Return -1
                If Kolom IsNot Nothing Then Return Kolom.DisplayIndex
                Return _visibleIndex
            End Get
            Set(value As Integer)
                _visibleIndex = value
                Visible = value >= 0
                _visibleIndex = value
                If Kolom IsNot Nothing AndAlso value >= 0 AndAlso Kolom.DataGridView IsNot Nothing Then
                    Kolom.DisplayIndex = Math.Min(value, Kolom.DataGridView.Columns.Count - 1)
                End If
            End Set
        End Property

        Public Property Width As Integer
            Get
                If Kolom IsNot Nothing AndAlso Kolom.AutoSizeMode <> DataGridViewAutoSizeColumnMode.Fill Then Return Kolom.Width
                Return _width
            End Get
            Set(value As Integer)
                _width = Math.Max(value, _minWidth)
                If _maxWidth > 0 Then _width = Math.Min(_width, _maxWidth)
                If Kolom IsNot Nothing Then Kolom.Width = _width
            End Set
        End Property

        Public Property MinWidth As Integer
            Get
                Return _minWidth
            End Get
            Set(value As Integer)
                _minWidth = Math.Max(value, 2)
                If Kolom IsNot Nothing Then Kolom.MinimumWidth = _minWidth
            End Set
        End Property

        ''' <summary>Largest width the column may take; 0 means no limit.</summary>
        Public Property MaxWidth As Integer
            Get
                Return _maxWidth
            End Get
            Set(value As Integer)
                _maxWidth = Math.Max(value, 0)
                If _maxWidth > 0 AndAlso _width > _maxWidth Then Width = _maxWidth
            End Set
        End Property

        Public Property DisplayFormat As DevExpress.Utils.FormatInfo
        Public Property AppearanceHeader As DevExpress.Utils.AppearanceObject
        Public Property AppearanceCell As DevExpress.Utils.AppearanceObject
        Public ReadOnly Property OptionsColumn As OptionsColumn
        Public ReadOnly Property OptionsFilter As OptionsColumnFilter
        Public ReadOnly Property SummaryItem As GridColumnSummaryItem

        ''' <summary>The editor used to edit the column's cells (its items are offered while typing).</summary>
        Public Property ColumnEdit As DevExpress.XtraEditors.Repository.RepositoryItem
            Get
                Return _columnEdit
            End Get
            Set(value As DevExpress.XtraEditors.Repository.RepositoryItem)
                _columnEdit = value
            End Set
        End Property

        Public Property SortOrder As DevExpress.Data.ColumnSortOrder
            Get
                Return _sortOrder
            End Get
            Set(value As DevExpress.Data.ColumnSortOrder)
                _sortOrder = value
                If View IsNot Nothing Then View.TerapkanUrutan()
            End Set
        End Property

        ''' <summary>Grouping level; the stand-in shows grouped rows sorted together (no group rows).</summary>
        Public Property GroupIndex As Integer
            Get
                Return _groupIndex
            End Get
            Set(value As Integer)
                _groupIndex = value
                If View IsNot Nothing Then View.TerapkanUrutan()
            End Set
        End Property

        Public Sub Group()
            If _groupIndex >= 0 Then Return
            Dim n As Integer = 0
            If View IsNot Nothing Then
                For Each c As GridColumn In View.Columns
                    If c.GroupIndex >= 0 Then n += 1
                Next
            End If
            GroupIndex = n
        End Sub

        Public Sub UnGroup()
            GroupIndex = -1
        End Sub

        ''' <summary>A column fixed to the left stays in view while scrolling sideways.</summary>
        Public Property Fixed As FixedStyle
            Get
                Return _fixed
            End Get
            Set(value As FixedStyle)
                _fixed = value
                If View IsNot Nothing Then View.TerapkanFrozen()
            End Set
        End Property

        Public ReadOnly Property AbsoluteIndex As Integer
            Get
                If View Is Nothing Then Return -1
                Return View.Columns.IndexOf(Me)
            End Get
        End Property

        Public Sub BestFit()
            If View IsNot Nothing Then View.BestFitColumn(Me)
        End Sub

        Public Overrides Function ToString() As String
            Return GetCaption()
        End Function
    End Class

    Public Class OptionsColumn
        Private ReadOnly _col As GridColumn
        Private _allowEdit As Boolean = True
        Private _readOnly As Boolean

        Friend Sub New(col As GridColumn)
            _col = col
        End Sub

        Public Property AllowEdit As Boolean
            Get
                Return _allowEdit
            End Get
            Set(value As Boolean)
                _allowEdit = value
                If _col.Kolom IsNot Nothing Then _col.Kolom.ReadOnly = Not value OrElse _readOnly
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value
                If _col.Kolom IsNot Nothing Then _col.Kolom.ReadOnly = Not _allowEdit OrElse value
            End Set
        End Property

        ''' <summary>Whether equal neighbouring cells merge (kept; the stand-in draws each cell).</summary>
        Public Property AllowMerge As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public Property AllowSort As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default
        Public Property AllowFocus As Boolean = True
        ''' <summary>Whether the column is listed for the user to show again (the stand-in has no such list).</summary>
        Public Property ShowInCustomizationForm As Boolean = True
    End Class

    Public Class OptionsColumnFilter
        ''' <summary>How the text typed in the auto filter row matches the column's values.</summary>
        Public Property AutoFilterCondition As AutoFilterCondition = AutoFilterCondition.Default
        Public Property AllowFilter As Boolean = True
    End Class

    ''' <summary>A column's footer summary: computed over the rows the view shows.</summary>
    Public Class GridColumnSummaryItem
        Private ReadOnly _col As GridColumn
        Private _type As DevExpress.Data.SummaryItemType = DevExpress.Data.SummaryItemType.None
        Private _format As String = ""

        Public Sub New()
        End Sub

        Friend Sub New(col As GridColumn)
            _col = col
        End Sub

        Public Property SummaryType As DevExpress.Data.SummaryItemType
            Get
                Return _type
            End Get
            Set(value As DevExpress.Data.SummaryItemType)
                _type = value
                Ubah()
            End Set
        End Property

        ''' <summary>Composite format for the value, e.g. "Rp. {0:n2}".</summary>
        Public Property DisplayFormat As String
            Get
                Return _format
            End Get
            Set(value As String)
                _format = If(value, "")
                Ubah()
            End Set
        End Property

        Private _fieldName As String = ""
        Public Property FieldName As String
            Get
                If _fieldName = "" AndAlso _col IsNot Nothing Then Return _col.FieldName
                Return _fieldName
            End Get
            Set(value As String)
                _fieldName = If(value, "")
                Ubah()
            End Set
        End Property

        Private Sub Ubah()
            If _col IsNot Nothing AndAlso _col.View IsNot Nothing Then _col.View.MintaFooter()
        End Sub

        ''' <summary>The summary computed now over the view's rows.</summary>
        Public ReadOnly Property SummaryValue As Object
            Get
                If _col Is Nothing OrElse _col.View Is Nothing Then Return Nothing
                Return _col.View.HitungRingkasan(FieldName, _type)
            End Get
        End Property

        Public Function GetDisplayText(value As Object) As String
            Dim fmt As String = If(_format = "", "{0}", _format)
            Try
                Return String.Format(fmt, value)
            Catch ex As FormatException
                Return Convert.ToString(value)
            End Try
        End Function
    End Class

    ''' <summary>The columns of a view, by position or by field name.</summary>
    Public Class GridColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridColumn)

        Private ReadOnly _view As DevExpress.XtraGrid.Views.Base.ColumnView

        Public Sub New(view As DevExpress.XtraGrid.Views.Base.ColumnView)
            _view = view
        End Sub

        Public ReadOnly Property View As DevExpress.XtraGrid.Views.Base.ColumnView
            Get
                Return _view
            End Get
        End Property

        ''' <summary>The column of this field name, Nothing when there is none.</summary>
        Default Public Overloads ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                Return ColumnByFieldName(fieldName)
            End Get
        End Property

        Default Public Overloads Property Item(index As Integer) As GridColumn
            Get
                Return MyBase.Item(index)
            End Get
            Set(value As GridColumn)
                MyBase.Item(index) = value
            End Set
        End Property

        Public Function ColumnByFieldName(fieldName As String) As GridColumn
            For Each c As GridColumn In Me
                If String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            Return Nothing
        End Function

        Public Function ColumnByName(name As String) As GridColumn
            For Each c As GridColumn In Me
                If c.Name = name Then Return c
            Next
            Return Nothing
        End Function

        ''' <summary>
        ''' The column returned here is already visible, because the constructor starts every column
        ''' visible. XtraGrid's AddField returns a hidden column; only AddVisible gives a shown one
        ''' there.
        ''' </summary>
        Public Function AddField(fieldName As String) As GridColumn
            Dim c As GridColumn = _view.BuatKolom()
            c.FieldName = fieldName
            Add(c)
            Return c
        End Function

        Public Function AddVisible(fieldName As String, Optional caption As String = "") As GridColumn
            Dim c As GridColumn = AddField(fieldName)
            c.Caption = caption
            c.Visible = True
            Return c
        End Function

        Public Sub AddRange(columns As GridColumn())
            For Each c As GridColumn In columns
                Add(c)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As GridColumn)
            MyBase.InsertItem(index, item)
            item.View = _view
            If _view IsNot Nothing Then _view.SusunKolomGrid()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Dim c As GridColumn = MyBase.Item(index)
            MyBase.RemoveItem(index)
            c.View = Nothing
            c.Kolom = Nothing
            If _view IsNot Nothing Then _view.SusunKolomGrid()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each c As GridColumn In Me
                c.View = Nothing
                c.Kolom = Nothing
            Next
            MyBase.ClearItems()
            If _view IsNot Nothing Then _view.SusunKolomGrid()
        End Sub
    End Class

End Namespace
