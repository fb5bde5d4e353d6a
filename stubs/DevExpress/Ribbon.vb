' Stand-in for DevExpress WinForms (XtraBars.Ribbon): the ribbon form, the ribbon control (pages
' as tabs, groups as framed boxes, items as buttons, labels and text boxes), the application menu,
' the status bar and the gallery, on Windows Forms controls.
Imports System.ComponentModel
Imports System.Collections.ObjectModel

Namespace DevExpress.XtraBars.Ribbon

    Public Enum RibbonControlStyle
        [Default]
        Office2007
        Office2010
        Office2013
        MacOffice
        TabletOffice
        OfficeUniversal
        Office2019
    End Enum

    Public Enum ShowPageHeadersMode
        [Default]
        Show
        Hide
        ShowOnMultiplePages
    End Enum

    ''' <summary>A form with a ribbon at the top and a status bar at the bottom.</summary>
    Public Class RibbonForm
        Inherits DevExpress.XtraEditors.XtraForm

        Private _ribbon As RibbonControl
        Private _statusBar As RibbonStatusBar

        ''' <summary>
        ''' The value is only stored, and nothing in this stub reads it. In DevExpress, this
        ''' property decides whether the form frame uses Windows glass.
        ''' </summary>
        Public Property AllowFormGlass As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default

        Public Property Ribbon As RibbonControl
            Get
                Return _ribbon
            End Get
            Set(value As RibbonControl)
                _ribbon = value
                If value IsNot Nothing Then value.Dock = DockStyle.Top
            End Set
        End Property

        Public Property StatusBar As RibbonStatusBar
            Get
                Return _statusBar
            End Get
            Set(value As RibbonStatusBar)
                _statusBar = value
                If value IsNot Nothing Then value.Dock = DockStyle.Bottom
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The ribbon: a strip with the application button and page-header items, then one tab per
    ''' page holding its visible groups. Clicking an item raises ItemClick on it and here.
    ''' </summary>
    Public Class RibbonControl
        Inherits Control
        Implements ISupportInitialize, IBarItemOwner

        Private ReadOnly _items As BarItems
        Private ReadOnly _pages As New RibbonPageCollection
        Private ReadOnly _pageHeaderLinks As New BarItemLinkCollection
        Private ReadOnly _repositoryItems As New List(Of DevExpress.XtraEditors.Repository.RepositoryItem)
        Private ReadOnly _expandCollapse As New BarButtonItem With {.Visibility = BarItemVisibility.Never}
        Private ReadOnly _header As New FlowLayoutPanel With {.Dock = DockStyle.Top, .Height = 32, .WrapContents = False, .Visible = False}
        Private ReadOnly _appButton As New Button With {.Text = "File", .Name = "ApplicationButton", .AutoSize = True, .MinimumSize = New Size(60, 26), .Visible = False}
        Private ReadOnly _tabs As New TabControl With {.Dock = DockStyle.Fill}
        Private _initializing As Boolean
        Private _autoHeight As Integer
        Private _appMenu As Object
        Private _appButtonText As String

        Public Event ItemClick As ItemClickEventHandler

        Public Sub New()
            _items = New BarItems(Me)
            _items.Add(_expandCollapse)
            Dock = DockStyle.Top
            Height = 140
            Controls.Add(_tabs)
            Controls.Add(_header)
            _header.Controls.Add(_appButton)
            AddHandler _appButton.Click, AddressOf AppButtonClick
            AddHandler _pages.CollectionChanged, Sub(s, e) Rebuild()
            AddHandler _pageHeaderLinks.CollectionChanged, Sub(s, e) Rebuild()
        End Sub

        Public ReadOnly Property Items As BarItems
            Get
                Return _items
            End Get
        End Property

        Public ReadOnly Property Pages As RibbonPageCollection
            Get
                Return _pages
            End Get
        End Property

        Public ReadOnly Property PageHeaderItemLinks As BarItemLinkCollection
            Get
                Return _pageHeaderLinks
            End Get
        End Property

        Public ReadOnly Property RepositoryItems As RepositoryItemList
            Get
                Return New RepositoryItemList(_repositoryItems)
            End Get
        End Property

        Public ReadOnly Property ExpandCollapseItem As BarButtonItem
            Get
                Return _expandCollapse
            End Get
        End Property

        ''' <summary>Small item images: an ImageCollection or ImageList.</summary>
        Public Property Images As Object
        Public Property LargeImages As Object
        Public Property MaxItemId As Integer
        ''' <summary>
        ''' The style is only stored here. The ribbon is built from the same Windows Forms tabs and
        ''' boxes whatever the style, unlike DevExpress, where the style changes how the ribbon
        ''' looks.
        ''' </summary>
        Public Property RibbonStyle As RibbonControlStyle = RibbonControlStyle.Default
        Public Property StatusBar As RibbonStatusBar

        Private _showHeaders As ShowPageHeadersMode = ShowPageHeadersMode.Default
        Public Property ShowPageHeadersMode As ShowPageHeadersMode
            Get
                Return _showHeaders
            End Get
            Set(value As ShowPageHeadersMode)
                ' Rebuild never reads this value, so the page tabs always show in this stub. In
                ' DevExpress, Hide removes the page headers.
                _showHeaders = value
                Rebuild()
            End Set
        End Property

        ''' <summary>The menu the application button opens (an ApplicationMenu).</summary>
        Public Property ApplicationButtonDropDownControl As Object
            Get
                Return _appMenu
            End Get
            Set(value As Object)
                _appMenu = value
                _appButton.Visible = value IsNot Nothing
                Rebuild()
            End Set
        End Property

        Public Property ApplicationButtonText As String
            Get
                Return _appButtonText
            End Get
            Set(value As String)
                _appButtonText = value
                _appButton.Text = If(String.IsNullOrEmpty(value), "File", value)
            End Set
        End Property

        Public ReadOnly Property SelectedPage As RibbonPage
            Get
                Return If(_tabs.SelectedTab Is Nothing, Nothing, TryCast(_tabs.SelectedTab.Tag, RibbonPage))
            End Get
        End Property

        Private Sub AppButtonClick(sender As Object, e As EventArgs)
            Dim menu = TryCast(_appMenu, ApplicationMenu)
            If menu IsNot Nothing Then menu.ShowPopup(_appButton, New Point(0, _appButton.Height))
        End Sub

        Friend Sub RaiseItemClick(e As ItemClickEventArgs) Implements IBarItemOwner.RaiseItemClick
            RaiseEvent ItemClick(Me, e)
        End Sub

        Friend Function GetImage(index As Integer, large As Boolean) As Image Implements IBarItemOwner.GetImage
            Return ImageAt(If(large, LargeImages, Images), index)
        End Function

        Friend Shared Function ImageAt(source As Object, index As Integer) As Image
            If index < 0 Then Return Nothing
            Dim col = TryCast(source, DevExpress.Utils.ImageCollection)
            If col IsNot Nothing Then Return If(index < col.Images.Count, col.Images(index), Nothing)
            Dim list = TryCast(source, ImageList)
            If list IsNot Nothing Then Return If(index < list.Images.Count, list.Images(index), Nothing)
            Return Nothing
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            Rebuild()
        End Sub

        ''' <summary>Builds the tabs, groups and item controls anew from the pages.</summary>
        Friend Sub Rebuild()
            If _initializing OrElse IsDisposed Then Return
            Dim selected = SelectedPage
            SuspendLayout()
            For i As Integer = _header.Controls.Count - 1 To 0 Step -1
                Dim c = _header.Controls(i)
                If c IsNot _appButton Then c.Dispose()
            Next
            For Each l As BarItemLink In _pageHeaderLinks
                l.Small = True
                _header.Controls.Add(LinkControl(l))
            Next
            Dim old = _tabs.TabPages.Cast(Of TabPage)().ToList()
            _tabs.TabPages.Clear()
            For Each tp In old
                tp.Dispose()
            Next
            For Each page As RibbonPage In _pages
                page.Ribbon = Me
                If Not page.Visible Then Continue For
                Dim tp As New TabPage(page.Text) With {.Tag = page, .Name = page.Name}
                Dim strip As New RibbonPagePanel(page) With {.Dock = DockStyle.Fill}
                For Each g As RibbonPageGroup In page.Groups
                    g.Page = page
                    Dim box As New RibbonGroupBox(g)
                    For Each l As BarItemLink In g.ItemLinks
                        box.Controls.Add(LinkControl(l))
                    Next
                    strip.Controls.Add(box)
                Next
                tp.Controls.Add(strip)
                _tabs.TabPages.Add(tp)
                If page Is selected Then _tabs.SelectedTab = tp
            Next
            ' The ribbon takes the height its parts need: header strip, tab headers, one group.
            _header.Visible = _appMenu IsNot Nothing OrElse _pageHeaderLinks.Count > 0
            _autoHeight = If(_header.Visible, _header.Height, 0) + Math.Max(_tabs.ItemSize.Height, 24) + RibbonGroupBox.BoxHeight + 30
            Height = _autoHeight
            ResumeLayout(True)
        End Sub

        ''' <summary>The control for one link, shown or hidden as its item's Visibility says.</summary>
        Friend Function LinkControl(link As BarItemLink) As Control
            If link.Item.Owner Is Nothing Then link.Item.Owner = Me
            Dim c = link.Item.CreateLinkControl(link)
            c.Margin = New Padding(2)
            link.Item.Track(c, Sub()
                                   c.Visible = link.Item.ShownAtRuntime
                                   If c.Parent IsNot Nothing Then c.Parent.PerformLayout()
                               End Sub)
            Return c
        End Function

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            If _tabs.TabPages.Count = 0 Then Rebuild()
        End Sub

        ' Once built, the ribbon keeps the height its parts need whatever the form's scaling asks.
        Protected Overrides Sub SetBoundsCore(x As Integer, y As Integer, width As Integer, height As Integer, specified As BoundsSpecified)
            MyBase.SetBoundsCore(x, y, width, If(_autoHeight > 0, _autoHeight, height), specified)
        End Sub
    End Class

    ''' <summary>The repository items of a ribbon (the editors its edit items use).</summary>
    Public Class RepositoryItemList
        Private ReadOnly _list As List(Of DevExpress.XtraEditors.Repository.RepositoryItem)

        Friend Sub New(list As List(Of DevExpress.XtraEditors.Repository.RepositoryItem))
            _list = list
        End Sub

        Public Sub Add(item As DevExpress.XtraEditors.Repository.RepositoryItem)
            _list.Add(item)
        End Sub

        Public Sub AddRange(items As DevExpress.XtraEditors.Repository.RepositoryItem())
            _list.AddRange(items)
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _list.Count
            End Get
        End Property
    End Class

    ''' <summary>Lays the group boxes of one page side by side.</summary>
    Friend Class RibbonPagePanel
        Inherits Panel

        Public Sub New(page As RibbonPage)
            AutoScroll = True
            Tag = page
        End Sub

        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            Dim x As Integer = 2
            For Each c As Control In Controls
                Dim box = TryCast(c, RibbonGroupBox)
                If box Is Nothing OrElse Not box.Group.Visible Then
                    c.Visible = False
                    Continue For
                End If
                c.Visible = True
                box.Arrange()
                c.Location = New Point(x + AutoScrollPosition.X, 2)
                x += c.Width + 4
            Next
            MyBase.OnLayout(levent)
        End Sub
    End Class

    ''' <summary>One group: large buttons take a full column, small items stack three to a column; the caption sits below.</summary>
    Friend Class RibbonGroupBox
        Inherits Panel

        Private Const Rows As Integer = 3
        Private Const RowHeight As Integer = 26
        Private Const CaptionHeight As Integer = 16
        Friend Const BoxHeight As Integer = Rows * RowHeight + CaptionHeight + 6

        Public Sub New(group As RibbonPageGroup)
            Me.Group = group
            Name = group.Name
            Height = BoxHeight
            BorderStyle = BorderStyle.FixedSingle
        End Sub

        Public ReadOnly Property Group As RibbonPageGroup

        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            Arrange()
            MyBase.OnLayout(levent)
        End Sub

        Friend Sub Arrange()
            Dim x As Integer = 3, y As Integer = 3, colWidth As Integer = 0
            For Each c As Control In Controls
                Dim link = TryCast(c.Tag, BarItemLink)
                If link IsNot Nothing AndAlso Not link.Item.ShownAtRuntime Then Continue For
                Dim sz = If(c.AutoSize, c.GetPreferredSize(Size.Empty), c.Size)
                If link IsNot Nothing AndAlso link.Item.IsLarge Then
                    If y > 3 Then x += colWidth + 3 : y = 3 : colWidth = 0
                    c.Bounds = New Rectangle(x, 3, sz.Width, Math.Min(sz.Height, Rows * RowHeight))
                    x += sz.Width + 3
                    Continue For
                End If
                If y + RowHeight > Rows * RowHeight + 3 Then x += colWidth + 3 : y = 3 : colWidth = 0
                c.Bounds = New Rectangle(x, y, sz.Width, Math.Min(sz.Height, RowHeight - 2))
                colWidth = Math.Max(colWidth, sz.Width)
                y += RowHeight
            Next
            If y > 3 Then x += colWidth + 3
            Dim captionWidth = TextRenderer.MeasureText(If(Group.Text, ""), Font).Width + 8
            Width = Math.Max(x, captionWidth) + 2
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim r As New Rectangle(0, Height - CaptionHeight - 2, Width - 2, CaptionHeight)
            TextRenderer.DrawText(e.Graphics, If(Group.Text, ""), Font, r, SystemColors.GrayText,
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub
    End Class

    ''' <summary>A tab of the ribbon.</summary>
    <ToolboxItem(False), DesignTimeVisible(False)>
    Public Class RibbonPage
        Inherits Component

        Private ReadOnly _groups As New RibbonPageGroupCollection
        Private _text As String = ""
        Private _visible As Boolean = True

        Public Sub New()
            AddHandler _groups.CollectionChanged, Sub(s, e) If Ribbon IsNot Nothing Then Ribbon.Rebuild()
        End Sub

        Public Sub New(text As String)
            Me.New()
            _text = text
        End Sub

        Friend Property Ribbon As RibbonControl
        Public Property Name As String = ""
        Public Property Tag As Object

        Public ReadOnly Property Groups As RibbonPageGroupCollection
            Get
                Return _groups
            End Get
        End Property

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "")
                If Ribbon IsNot Nothing Then Ribbon.Rebuild()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If Ribbon IsNot Nothing Then Ribbon.Rebuild()
            End Set
        End Property
    End Class

    ''' <summary>A framed set of item links on a ribbon page.</summary>
    <ToolboxItem(False), DesignTimeVisible(False)>
    Public Class RibbonPageGroup
        Inherits Component

        Private ReadOnly _links As New BarItemLinkCollection
        Private _text As String = ""
        Private _visible As Boolean = True

        Public Sub New()
            AddHandler _links.CollectionChanged, Sub(s, e) RebuildRibbon()
        End Sub

        Public Sub New(text As String)
            Me.New()
            _text = text
        End Sub

        Friend Property Page As RibbonPage
        Public Property Name As String = ""
        ''' <summary>
        ''' The flag is only stored. The group box draws no caption button in this stub, unlike
        ''' DevExpress, which shows a small button in the group caption when this is true.
        ''' </summary>
        Public Property ShowCaptionButton As Boolean = True
        Public Property Tag As Object

        Public ReadOnly Property ItemLinks As BarItemLinkCollection
            Get
                Return _links
            End Get
        End Property

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "")
                RebuildRibbon()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                RebuildRibbon()
            End Set
        End Property

        Private Sub RebuildRibbon()
            If Page IsNot Nothing AndAlso Page.Ribbon IsNot Nothing Then Page.Ribbon.Rebuild()
        End Sub
    End Class

    Public Class RibbonPageCollection
        Inherits DevExpress.Utils.NotifyingCollection(Of RibbonPage)
    End Class

    Public Class RibbonPageGroupCollection
        Inherits DevExpress.Utils.NotifyingCollection(Of RibbonPageGroup)
    End Class

    ''' <summary>The menu of the application button: its item links in a drop-down menu.</summary>
    <ToolboxItem(False), DesignTimeVisible(False)>
    Public Class ApplicationMenu
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly _links As New BarItemLinkCollection

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property Name As String = ""
        Public Property Ribbon As RibbonControl
        ''' <summary>
        ''' The flag is only stored. ShowPopup builds a plain drop-down of the links with no right
        ''' pane, unlike DevExpress, whose application menu can show a right pane beside its items.
        ''' </summary>
        Public Property ShowRightPane As Boolean

        Public ReadOnly Property ItemLinks As BarItemLinkCollection
            Get
                Return _links
            End Get
        End Property

        ''' <summary>Shows the menu under the given control; a menu entry clicks its item.</summary>
        Public Sub ShowPopup(owner As Control, location As Point)
            Dim menu As New ContextMenuStrip
            For Each l As BarItemLink In _links
                Dim link = l
                If Not link.Item.ShownAtRuntime Then Continue For
                If link.Item.Owner Is Nothing AndAlso Ribbon IsNot Nothing Then link.Item.Owner = Ribbon
                Dim mi As New ToolStripMenuItem(link.Item.Caption) With {.Enabled = link.Item.Enabled, .Name = link.Item.Name}
                AddHandler mi.Click, Sub(s, e) link.Item.PerformClick(link)
                menu.Items.Add(mi)
            Next
            AddHandler menu.Closed, Sub(s, e) owner.BeginInvoke(New Action(AddressOf menu.Dispose))
            menu.Show(owner, location)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>The status bar: its item links left to right, right-aligned ones at the right end.</summary>
    Public Class RibbonStatusBar
        Inherits Control

        Private Const BarHeight As Integer = 26
        Private ReadOnly _links As New BarItemLinkCollection

        Public Sub New()
            Dock = DockStyle.Bottom
            Height = BarHeight
            AddHandler _links.CollectionChanged, Sub(s, e) Rebuild()
        End Sub

        Public Property Ribbon As RibbonControl

        Public ReadOnly Property ItemLinks As BarItemLinkCollection
            Get
                Return _links
            End Get
        End Property

        Private Sub Rebuild()
            If IsDisposed Then Return
            SuspendLayout()
            For i As Integer = Controls.Count - 1 To 0 Step -1
                Controls(i).Dispose()
            Next
            For Each l As BarItemLink In _links
                If l.Item.Owner Is Nothing AndAlso Ribbon IsNot Nothing Then l.Item.Owner = Ribbon
                l.Small = True
                Dim c = l.Item.CreateLinkControl(l)
                Dim item = l.Item
                item.Track(c, Sub()
                                  c.Visible = item.ShownAtRuntime
                                  PerformLayout()
                              End Sub)
                Controls.Add(c)
            Next
            ResumeLayout(True)
        End Sub

        Private Shared Function IsShown(c As Control) As Boolean
            Dim l = TryCast(c.Tag, BarItemLink)
            Return l IsNot Nothing AndAlso l.Item.ShownAtRuntime
        End Function

        Private Shared Function IsRight(c As Control) As Boolean
            Return DirectCast(c.Tag, BarItemLink).Item.Alignment = BarItemLinkAlignment.Right
        End Function

        ''' <summary>Left items from the left edge on, right-aligned ones packed against the right edge.</summary>
        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            Dim shown = Controls.Cast(Of Control)().Where(AddressOf IsShown).ToList()
            Dim x As Integer = 2
            For Each c In shown.Where(Function(k) Not IsRight(k))
                Dim w = WidthOf(c)
                c.SetBounds(x, 0, w, ClientSize.Height)
                x += w
            Next
            Dim r As Integer = ClientSize.Width - 2
            For Each c In shown.Where(AddressOf IsRight).Reverse()
                Dim w = WidthOf(c)
                r -= w
                c.SetBounds(r, 0, w, ClientSize.Height)
            Next
            MyBase.OnLayout(levent)
            Invalidate(True)
        End Sub

        ' A label's width from its text (the text changes while the program runs).
        Private Shared Function WidthOf(c As Control) As Integer
            If TypeOf c Is Label Then Return TextRenderer.MeasureText(c.Text, c.Font).Width + c.Padding.Horizontal + 2
            Return c.GetPreferredSize(Size.Empty).Width
        End Function

        ''' <summary>The bar keeps its own height whatever the form's scaling asks.</summary>
        Protected Overrides Sub SetBoundsCore(x As Integer, y As Integer, width As Integer, height As Integer, specified As BoundsSpecified)
            MyBase.SetBoundsCore(x, y, width, BarHeight, specified)
        End Sub
    End Class

    Public Delegate Sub GalleryItemClickEventHandler(sender As Object, e As GalleryItemClickEventArgs)

    Public Class GalleryItemClickEventArgs
        Inherits EventArgs

        Public Sub New(item As GalleryItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As GalleryItem
    End Class

    ''' <summary>The gallery of a RibbonGalleryBarItem: its groups of items and how they are drawn.</summary>
    Public Class InRibbonGallery
        Private ReadOnly _groups As New GalleryItemGroupCollection
        Private ReadOnly _appearance As New GalleryAppearances

        Friend Event Changed As EventHandler

        Public Sub New()
            AddHandler _groups.CollectionChanged, Sub(s, e) RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Public ReadOnly Property Groups As GalleryItemGroupCollection
            Get
                Return _groups
            End Get
        End Property

        Public ReadOnly Property Appearance As GalleryAppearances
            Get
                Return _appearance
            End Get
        End Property

        Public Property AllowHoverImages As Boolean
        Public Property FixedHoverImageSize As Boolean = True
        Public Property ColumnCount As Integer
        Public Property RowCount As Integer
        Public Property ImageSize As Size
        Public Property ItemImageLocation As DevExpress.Utils.Locations = DevExpress.Utils.Locations.Default
    End Class

    Public Class GalleryAppearances
        Public ReadOnly Property ItemCaptionAppearance As New GalleryItemAppearance
        Public ReadOnly Property ItemDescriptionAppearance As New GalleryItemAppearance
    End Class

    ''' <summary>Appearances of a gallery item's caption in each state.</summary>
    Public Class GalleryItemAppearance
        Public ReadOnly Property Normal As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property Hovered As New DevExpress.Utils.AppearanceObject
        Public ReadOnly Property Pressed As New DevExpress.Utils.AppearanceObject
    End Class

    Public Class GalleryItemGroup
        Private ReadOnly _items As New GalleryItemCollection

        Public Property Caption As String = ""
        Public Property Visible As Boolean = True
        Public Property Tag As Object

        Public ReadOnly Property Items As GalleryItemCollection
            Get
                Return _items
            End Get
        End Property
    End Class

    Public Class GalleryItem
        Public Property Caption As String = ""
        Public Property Description As String = ""
        Public Property Image As Image
        Public Property Checked As Boolean
        Public Property Tag As Object

        Friend Sub PerformClick(owner As RibbonGalleryBarItem)
            If owner IsNot Nothing Then
                For Each g As GalleryItemGroup In owner.Gallery.Groups
                    For Each gi As GalleryItem In g.Items
                        gi.Checked = gi Is Me
                    Next
                Next
                owner.RaiseGalleryItemClick(Me)
            End If
        End Sub

        Public Overrides Function ToString() As String
            Return Caption
        End Function
    End Class

    Public Class GalleryItemCollection
        Inherits Collection(Of GalleryItem)

        Public Sub AddRange(items As GalleryItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class

    Public Class GalleryItemGroupCollection
        Inherits DevExpress.Utils.NotifyingCollection(Of GalleryItemGroup)
    End Class

End Namespace
