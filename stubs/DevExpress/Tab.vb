' Stand-in for DevExpress WinForms (XtraTab): a tab control on the Windows Forms TabControl whose
' pages can be hidden (PageVisible) while they stay in TabPages, with SelectedTabPage and the
' SelectedPageChanging / SelectedPageChanged events.
Imports System.ComponentModel
Imports System.Collections.ObjectModel

Namespace DevExpress.XtraTab

    Public Class TabPageChangedEventArgs
        Inherits EventArgs

        Public Sub New(prevPage As XtraTabPage, page As XtraTabPage)
            Me.PrevPage = prevPage
            Me.Page = page
        End Sub

        Public ReadOnly Property PrevPage As XtraTabPage
        Public ReadOnly Property Page As XtraTabPage
    End Class

    Public Class TabPageChangingEventArgs
        Inherits TabPageChangedEventArgs

        Public Sub New(prevPage As XtraTabPage, page As XtraTabPage)
            MyBase.New(prevPage, page)
        End Sub

        Public Property Cancel As Boolean
    End Class

    Public Delegate Sub TabPageChangedEventHandler(sender As Object, e As TabPageChangedEventArgs)
    Public Delegate Sub TabPageChangingEventHandler(sender As Object, e As TabPageChangingEventArgs)

    ''' <summary>
    ''' The tab control. TabPages holds every page in order; only pages with PageVisible are shown
    ''' as tabs. SelectedTabPageIndex counts in TabPages.
    ''' </summary>
    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Private ReadOnly _pages As XtraTabPageCollection
        Private _selected As XtraTabPage
        Private _syncing As Boolean
        Private _initializing As Boolean

        Public Event SelectedPageChanged As TabPageChangedEventHandler
        Public Event SelectedPageChanging As TabPageChangingEventHandler

        Public Sub New()
            _pages = New XtraTabPageCollection(Me)
        End Sub

        Public Shadows ReadOnly Property TabPages As XtraTabPageCollection
            Get
                Return _pages
            End Get
        End Property

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return _selected
            End Get
            Set(value As XtraTabPage)
                If value Is _selected Then Return
                If value IsNot Nothing AndAlso MyBase.TabPages.Contains(value) Then
                    MyBase.SelectedTab = value
                    ChangeSelection(value)
                ElseIf value Is Nothing OrElse Not _pages.Contains(value) Then
                    ' Not added yet (the designer selects before it adds the pages): kept until it is.
                    _selected = value
                End If
            End Set
        End Property

        Public Property SelectedTabPageIndex As Integer
            Get
                Return If(_selected Is Nothing, -1, _pages.IndexOf(_selected))
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < _pages.Count Then SelectedTabPage = _pages(value)
            End Set
        End Property

        Private Sub ChangeSelection(page As XtraTabPage)
            Dim prev = _selected
            If prev Is page Then Return
            _selected = page
            If Not _initializing Then RaiseEvent SelectedPageChanged(Me, New TabPageChangedEventArgs(prev, page))
        End Sub

        ''' <summary>Shows as tabs the pages that are visible, in TabPages order, keeping the selection.</summary>
        Friend Sub SyncPages()
            Dim want = _pages.Where(Function(p) p.PageVisible).Cast(Of TabPage)().ToList()
            Dim have = MyBase.TabPages.Cast(Of TabPage)().ToList()
            If want.SequenceEqual(have) Then
                AdoptSelection()
                Return
            End If
            _syncing = True
            Try
                For Each p In have
                    If Not want.Contains(p) Then MyBase.TabPages.Remove(p)
                Next
                For i As Integer = 0 To want.Count - 1
                    If i < MyBase.TabPages.Count AndAlso MyBase.TabPages(i) Is want(i) Then Continue For
                    If MyBase.TabPages.Contains(want(i)) Then MyBase.TabPages.Remove(want(i))
                    MyBase.TabPages.Insert(i, want(i))
                Next
                If _selected IsNot Nothing AndAlso want.Contains(_selected) Then MyBase.SelectedTab = _selected
            Finally
                _syncing = False
            End Try
            AdoptSelection()
        End Sub

        ''' <summary>Makes the shown tab the selected page (the kept one when it is shown).</summary>
        Private Sub AdoptSelection()
            If _selected IsNot Nothing AndAlso MyBase.TabPages.Contains(_selected) AndAlso MyBase.SelectedTab IsNot _selected Then
                _syncing = True
                Try
                    MyBase.SelectedTab = _selected
                Finally
                    _syncing = False
                End Try
            End If
            Dim shown = TryCast(MyBase.SelectedTab, XtraTabPage)
            If shown IsNot _selected AndAlso (_selected Is Nothing OrElse Not MyBase.TabPages.Contains(_selected)) Then ChangeSelection(shown)
        End Sub

        Protected Overrides Sub OnSelecting(e As TabControlCancelEventArgs)
            MyBase.OnSelecting(e)
            If _syncing OrElse _initializing OrElse e.Cancel Then Return
            Dim page = TryCast(e.TabPage, XtraTabPage)
            If page Is _selected Then Return
            Dim args As New TabPageChangingEventArgs(_selected, page)
            RaiseEvent SelectedPageChanging(Me, args)
            If args.Cancel Then e.Cancel = True
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If _syncing Then Return
            ChangeSelection(TryCast(MyBase.SelectedTab, XtraTabPage))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            SyncPages()
            _initializing = False
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then
                ' Hidden pages are not among the child controls, so they are disposed here.
                For Each p In _pages.ToList()
                    If Not MyBase.TabPages.Contains(p) Then p.Dispose()
                Next
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>A page of an XtraTabControl; PageVisible hides its tab without removing it.</summary>
    <ToolboxItem(False), DesignTimeVisible(False)>
    Public Class XtraTabPage
        Inherits TabPage

        Private _pageVisible As Boolean = True
        Private _pageEnabled As Boolean = True

        Public Sub New()
            UseVisualStyleBackColor = True
        End Sub

        Friend Property OwnerControl As XtraTabControl

        Public Property PageVisible As Boolean
            Get
                Return _pageVisible
            End Get
            Set(value As Boolean)
                If _pageVisible = value Then Return
                _pageVisible = value
                If OwnerControl IsNot Nothing Then OwnerControl.SyncPages()
            End Set
        End Property

        Public Property PageEnabled As Boolean
            Get
                Return _pageEnabled
            End Get
            Set(value As Boolean)
                ' This only disables the page's own controls, and its tab can still be selected,
                ' whereas in DevExpress a page with PageEnabled False cannot be activated.
                _pageEnabled = value
                Enabled = value
            End Set
        End Property

        ''' <summary>
        ''' This stub only stores the text and never shows it, whereas DevExpress shows it as a hint
        ''' when the pointer rests on the page's tab.
        ''' </summary>
        Public Property Tooltip As String = ""
    End Class

    Public Class XtraTabPageCollection
        Inherits Collection(Of XtraTabPage)

        Private ReadOnly _owner As XtraTabControl

        Friend Sub New(owner As XtraTabControl)
            _owner = owner
        End Sub

        Public Sub AddRange(pages As XtraTabPage())
            For Each p In pages
                Items.Add(p)
                p.OwnerControl = _owner
            Next
            _owner.SyncPages()
        End Sub

        Public Overloads Function Add(text As String) As XtraTabPage
            Dim p As New XtraTabPage With {.Text = text}
            Add(p)
            Return p
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As XtraTabPage)
            MyBase.InsertItem(index, item)
            item.OwnerControl = _owner
            _owner.SyncPages()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Dim p = Me(index)
            MyBase.RemoveItem(index)
            p.OwnerControl = Nothing
            _owner.SyncPages()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each p In Me
                p.OwnerControl = Nothing
            Next
            MyBase.ClearItems()
            _owner.SyncPages()
        End Sub
    End Class

End Namespace
