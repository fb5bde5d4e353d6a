' Stand-in for DevExpress WinForms (XtraNavBar): the navigation bar with its groups and item
' links, drawn as a column of Windows Forms buttons; a click on a link raises LinkPressed and
' LinkClicked on the item and on the bar.
Imports System.ComponentModel
Imports System.Collections.ObjectModel

Namespace DevExpress.XtraNavBar

    ''' <summary>
    ''' Imitates the DevExpress navigation bar as a scrolling Panel of flat Windows Forms buttons
    ''' rather than a self-drawn control. Rebuild makes one header button per group, each followed
    ''' by one button per link. RefreshView copies captions, enablement, small images and visibility
    ''' onto those buttons, and OnLayout stacks the shown ones from top to bottom. A
    ''' CollectionChanged on the group list or on a group's links rebuilds every button, property
    ''' setters only refresh them, and nothing is built between BeginInit and EndInit. A link click
    ''' goes to its item's PerformClick, which does nothing while the item is disabled and otherwise
    ''' raises LinkPressed on the item and then the bar, then LinkClicked on both.
    ''' </summary>
    Public Enum NavBarViewKind
        [Default]
        ExplorerBar
        NavigationPane
        SideBar
    End Enum

    Public Delegate Sub NavBarLinkEventHandler(sender As Object, e As NavBarLinkEventArgs)

    Public Class NavBarLinkEventArgs
        Inherits EventArgs

        Public Sub New(link As NavBarItemLink)
            Me.Link = link
        End Sub

        Public ReadOnly Property Link As NavBarItemLink
    End Class

    Public Class OptionsNavPane
        ''' <summary>
        ''' Both options are only stored and nothing in this stub reads them, whereas the real
        ''' NavigationPane view uses them for its expanded width and its overflow panel.
        ''' </summary>
        Public Property ExpandedWidth As Integer = 180
        Public Property ShowOverflowPanel As Boolean = True
    End Class

    ''' <summary>
    ''' The navigation bar: each visible group as a header button, under it the links of its
    ''' visible items. In the NavigationPane style the active group shows its links; otherwise
    ''' every expanded group does. A header click makes its group active (and expands or collapses it).
    ''' </summary>
    Public Class NavBarControl
        Inherits Panel
        Implements ISupportInitialize

        Private ReadOnly _groups As New NavBarGroupCollection
        Private ReadOnly _items As New NavBarItemCollection
        Private ReadOnly _optionsNavPane As New OptionsNavPane
        Private _activeGroup As NavBarGroup
        Private _paintStyleKind As NavBarViewKind = NavBarViewKind.Default
        Private _initializing As Boolean
        Private ReadOnly _imageSources As New Dictionary(Of Control, Image)

        Public Event LinkClicked As NavBarLinkEventHandler
        Public Event LinkPressed As NavBarLinkEventHandler
        Public Event ActiveGroupChanged As EventHandler

        Public Sub New()
            AutoScroll = True
            BorderStyle = BorderStyle.FixedSingle
            AddHandler _groups.CollectionChanged, Sub(s, e) Rebuild()
            AddHandler _items.ItemAdded, Sub(item) item.NavBar = Me
        End Sub

        Public ReadOnly Property Groups As NavBarGroupCollection
            Get
                Return _groups
            End Get
        End Property

        Public ReadOnly Property Items As NavBarItemCollection
            Get
                Return _items
            End Get
        End Property

        Public ReadOnly Property OptionsNavPane As OptionsNavPane
            Get
                Return _optionsNavPane
            End Get
        End Property

        ''' <summary>Images the groups and items name by index (ImageList or ImageCollection).</summary>
        Public Property SmallImages As Object
        ''' <summary>
        ''' LargeImages and StoreDefaultPaintStyleName are only stored here, and only small images
        ''' are drawn, scaled to 16 pixels and on link buttons alone; the real bar also draws large
        ''' images in its large-icon styles.
        ''' </summary>
        Public Property LargeImages As Object
        Public Property StoreDefaultPaintStyleName As Boolean

        Public Property PaintStyleKind As NavBarViewKind
            Get
                Return _paintStyleKind
            End Get
            Set(value As NavBarViewKind)
                _paintStyleKind = value
                RefreshView()
            End Set
        End Property

        Public Property ActiveGroup As NavBarGroup
            Get
                Return _activeGroup
            End Get
            Set(value As NavBarGroup)
                If _activeGroup Is value Then Return
                _activeGroup = value
                RefreshView()
                RaiseEvent ActiveGroupChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>The group whose links the NavigationPane shows: the active one, else the first visible.</summary>
        Private Function ShownGroup() As NavBarGroup
            If _activeGroup IsNot Nothing AndAlso _activeGroup.Visible AndAlso _groups.Contains(_activeGroup) Then Return _activeGroup
            Return _groups.FirstOrDefault(Function(g) g.Visible)
        End Function

        Private Function LinksShown(g As NavBarGroup) As Boolean
            If Not g.Visible Then Return False
            If _paintStyleKind = NavBarViewKind.NavigationPane Then Return g Is ShownGroup()
            Return g.Expanded
        End Function

        Friend Sub RaiseLinkPressed(link As NavBarItemLink)
            RaiseEvent LinkPressed(Me, New NavBarLinkEventArgs(link))
        End Sub

        Friend Sub RaiseLinkClicked(link As NavBarItemLink)
            RaiseEvent LinkClicked(Me, New NavBarLinkEventArgs(link))
        End Sub

        Friend Function ImageAt(source As Object, index As Integer) As Image
            Return DevExpress.XtraBars.Ribbon.RibbonControl.ImageAt(source, index)
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            Rebuild()
        End Sub

        ''' <summary>Makes one header button a group and one button a link, in order.</summary>
        Friend Sub Rebuild()
            If _initializing OrElse IsDisposed Then Return
            SuspendLayout()
            For i As Integer = Controls.Count - 1 To 0 Step -1
                Controls(i).Dispose()
            Next
            _imageSources.Clear()
            For Each g As NavBarGroup In _groups
                g.NavBar = Me
                Dim group = g
                ' Headers get fixed system colors and ignore the UserLookAndFeel skin, whereas the
                ' real bar paints its groups with the active skin.
                Dim header As New Button With {.Name = g.Name, .Tag = g, .FlatStyle = FlatStyle.Flat, .Height = 30,
                    .TextAlign = ContentAlignment.MiddleLeft, .BackColor = SystemColors.ControlDark,
                    .ForeColor = SystemColors.ControlLightLight}
                header.Font = New Font(Font, FontStyle.Bold)
                AddHandler header.Click, Sub(s, e) HeaderClicked(group)
                Controls.Add(header)
                For Each l As NavBarItemLink In g.ItemLinks
                    l.Group = g
                    If l.Item.NavBar Is Nothing Then l.Item.NavBar = Me
                    Dim link = l
                    Dim b As New Button With {.Name = l.Item.Name, .Tag = l, .FlatStyle = FlatStyle.Flat, .Height = 26,
                        .TextAlign = ContentAlignment.MiddleLeft, .ImageAlign = ContentAlignment.MiddleLeft,
                        .TextImageRelation = TextImageRelation.ImageBeforeText}
                    b.FlatAppearance.BorderSize = 0
                    AddHandler b.Click, Sub(s, e) link.Item.PerformClick(link)
                    Controls.Add(b)
                Next
            Next
            ResumeLayout(False)
            RefreshView()
        End Sub

        Private Sub HeaderClicked(g As NavBarGroup)
            If _paintStyleKind <> NavBarViewKind.NavigationPane AndAlso g Is _activeGroup Then g.Expanded = Not g.Expanded Else g.Expanded = True
            ActiveGroup = g
            RefreshView()
        End Sub

        ''' <summary>Puts captions, images, Enabled and Visible of groups and links onto their buttons.</summary>
        Friend Sub RefreshView()
            If IsDisposed OrElse _initializing Then Return
            If InvokeRequired Then
                BeginInvoke(New Action(AddressOf RefreshView))
                Return
            End If
            For Each c As Control In Controls
                Dim g = TryCast(c.Tag, NavBarGroup)
                If g IsNot Nothing Then
                    c.Text = g.Caption
                    c.Visible = g.Visible
                    Continue For
                End If
                Dim l = TryCast(c.Tag, NavBarItemLink)
                If l Is Nothing Then Continue For
                c.Text = l.Caption
                c.Enabled = l.Item.Enabled
                Dim img = If(l.Item.SmallImage, ImageAt(SmallImages, l.Item.SmallImageIndex))
                Dim before As Image = Nothing
                If Not _imageSources.TryGetValue(c, before) OrElse before IsNot img Then
                    _imageSources(c) = img
                    CType(c, Button).Image = DevExpress.XtraBars.BarItem.Scaled(img, 16)
                End If
                c.Visible = l.Item.Visible AndAlso l.Group IsNot Nothing AndAlso LinksShown(l.Group)
            Next
            PerformLayout()
        End Sub

        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            Dim y As Integer = AutoScrollPosition.Y
            Dim w As Integer = ClientSize.Width
            For Each c As Control In Controls
                Dim shown As Boolean
                Dim g = TryCast(c.Tag, NavBarGroup)
                If g IsNot Nothing Then
                    shown = g.Visible
                Else
                    Dim l = TryCast(c.Tag, NavBarItemLink)
                    shown = l IsNot Nothing AndAlso l.Item.Visible AndAlso l.Group IsNot Nothing AndAlso LinksShown(l.Group)
                End If
                If Not shown Then Continue For
                c.SetBounds(0, y, w, c.Height)
                y += c.Height + 1
            Next
            MyBase.OnLayout(levent)
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            If Controls.Count = 0 Then Rebuild()
        End Sub
    End Class

    ''' <summary>A group of the bar: a caption and the links under it.</summary>
    <ToolboxItem(False), DesignTimeVisible(False)>
    Public Class NavBarGroup
        Inherits Component

        Private ReadOnly _links As New NavBarItemLinkCollection
        Private _caption As String = ""
        Private _visible As Boolean = True
        Private _expanded As Boolean

        Public Sub New()
            AddHandler _links.CollectionChanged, Sub(s, e) If NavBar IsNot Nothing Then NavBar.Rebuild()
        End Sub

        Public Sub New(caption As String)
            Me.New()
            _caption = caption
        End Sub

        Friend Property NavBar As NavBarControl
        Public Property Name As String = ""
        ''' <summary>
        ''' Group images and image indexes are kept, but header buttons never get an image in this
        ''' stub, unlike the real bar, which can draw one beside the group caption.
        ''' </summary>
        Public Property LargeImage As Image
        Public Property SmallImage As Image
        Public Property LargeImageIndex As Integer = -1
        Public Property SmallImageIndex As Integer = -1
        Public Property Tag As Object

        Public ReadOnly Property ItemLinks As NavBarItemLinkCollection
            Get
                Return _links
            End Get
        End Property

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                Changed()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Changed()
            End Set
        End Property

        Public Property Expanded As Boolean
            Get
                Return _expanded
            End Get
            Set(value As Boolean)
                _expanded = value
                Changed()
            End Set
        End Property

        Private Sub Changed()
            If NavBar IsNot Nothing Then NavBar.RefreshView()
        End Sub
    End Class

    ''' <summary>A command of the bar, shown by its links; a click raises LinkPressed then LinkClicked.</summary>
    <ToolboxItem(False), DesignTimeVisible(False)>
    Public Class NavBarItem
        Inherits Component

        Private _caption As String = ""
        Private _visible As Boolean = True
        Private _enabled As Boolean = True
        Private _smallImage As Image
        Private _smallImageIndex As Integer = -1

        Public Event LinkClicked As NavBarLinkEventHandler
        Public Event LinkPressed As NavBarLinkEventHandler
        Public Event ItemChanged As EventHandler

        Public Sub New()
        End Sub

        Public Sub New(caption As String)
            _caption = caption
        End Sub

        Friend Property NavBar As NavBarControl
        Public Property Name As String = ""
        Public Property Hint As String = ""
        Public Property Tag As Object
        Public Property LargeImage As Image
        Public Property LargeImageIndex As Integer = -1

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                Changed()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Changed()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                Changed()
            End Set
        End Property

        Public Property SmallImage As Image
            Get
                Return _smallImage
            End Get
            Set(value As Image)
                _smallImage = value
                Changed()
            End Set
        End Property

        Public Property SmallImageIndex As Integer
            Get
                Return _smallImageIndex
            End Get
            Set(value As Integer)
                _smallImageIndex = value
                Changed()
            End Set
        End Property

        Private Sub Changed()
            RaiseEvent ItemChanged(Me, EventArgs.Empty)
            If NavBar IsNot Nothing Then NavBar.RefreshView()
        End Sub

        Friend Sub PerformClick(link As NavBarItemLink)
            If Not _enabled Then Return
            Dim e As New NavBarLinkEventArgs(link)
            RaiseEvent LinkPressed(Me, e)
            If NavBar IsNot Nothing Then NavBar.RaiseLinkPressed(link)
            RaiseEvent LinkClicked(Me, e)
            If NavBar IsNot Nothing Then NavBar.RaiseLinkClicked(link)
        End Sub
    End Class

    ''' <summary>One appearance of an item in a group.</summary>
    Public Class NavBarItemLink
        Public Sub New(item As NavBarItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As NavBarItem
        Public Property Group As NavBarGroup

        Public ReadOnly Property Caption As String
            Get
                Return Item.Caption
            End Get
        End Property

        Public ReadOnly Property Visible As Boolean
            Get
                Return Item.Visible
            End Get
        End Property

        Public ReadOnly Property Enabled As Boolean
            Get
                Return Item.Enabled
            End Get
        End Property
    End Class

    Public Class NavBarItemLinkCollection
        Inherits DevExpress.Utils.NotifyingCollection(Of NavBarItemLink)

        Public Overloads Function Add(item As NavBarItem) As NavBarItemLink
            Dim l As New NavBarItemLink(item)
            MyBase.Add(l)
            Return l
        End Function
    End Class

    Public Class NavBarGroupCollection
        Inherits DevExpress.Utils.NotifyingCollection(Of NavBarGroup)
    End Class

    Public Class NavBarItemCollection
        Inherits Collection(Of NavBarItem)

        Friend Event ItemAdded As Action(Of NavBarItem)

        Public Sub AddRange(items As NavBarItem())
            For Each i In items
                Add(i)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As NavBarItem)
            MyBase.InsertItem(index, item)
            RaiseEvent ItemAdded(item)
        End Sub
    End Class

End Namespace
