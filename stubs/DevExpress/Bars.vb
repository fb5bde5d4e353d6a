' Stand-in for DevExpress WinForms (XtraBars): bar items (buttons, static text, edit boxes,
' button groups, the skin gallery), their links and ItemClick, drawn as Windows Forms controls
' by the ribbon and the status bar.
Imports System.ComponentModel
Imports System.Collections.ObjectModel

Namespace DevExpress.XtraBars

    Public Enum BarItemVisibility
        Always
        Never
        OnlyInCustomizing
        OnlyInRuntime
    End Enum

    Public Enum BarItemLinkAlignment
        [Default]
        Left
        Right
    End Enum

    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    Public Class ItemClickEventArgs
        Inherits EventArgs

        Public Sub New(item As BarItem, link As BarItemLink)
            Me.Item = item
            Me.Link = link
        End Sub

        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property Link As BarItemLink
    End Class

    ''' <summary>Whatever holds bar items (the ribbon) and hears every item click.</summary>
    Friend Interface IBarItemOwner
        Sub RaiseItemClick(e As ItemClickEventArgs)
        Function GetImage(index As Integer, large As Boolean) As Image
    End Interface

    ''' <summary>A command or label shown by its links; a click raises ItemClick on it and on its owner.</summary>
    <ToolboxItem(False), DesignTimeVisible(False)>
    Public MustInherit Class BarItem
        Inherits Component

        Private _caption As String = ""
        Private _enabled As Boolean = True
        Private _visibility As BarItemVisibility = BarItemVisibility.Always

        Public Event ItemClick As ItemClickEventHandler
        ''' <summary>Raised when a shown property changes, so the links redraw.</summary>
        Friend Event Changed As EventHandler

        Friend Property Owner As IBarItemOwner

        Public Property Name As String = ""
        Public Property Id As Integer
        Public Property Hint As String = ""
        Public Property Description As String = ""
        Public Property Tag As Object

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                OnChanged()
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                OnChanged()
            End Set
        End Property

        Public Property Visibility As BarItemVisibility
            Get
                Return _visibility
            End Get
            Set(value As BarItemVisibility)
                _visibility = value
                OnChanged()
            End Set
        End Property

        ''' <summary>
        ''' Alignment is stored but never read when links are drawn, so status-bar items stay in the
        ''' order they were added; DevExpress puts Right-aligned items at the right end of a status
        ''' bar.
        ''' </summary>
        Public Property Alignment As BarItemLinkAlignment = BarItemLinkAlignment.Default

        Private _imageIndex As Integer = -1
        Private _largeImageIndex As Integer = -1
        Private _glyph As Image
        Private _largeGlyph As Image

        Public Property ImageIndex As Integer
            Get
                Return _imageIndex
            End Get
            Set(value As Integer)
                _imageIndex = value
                OnChanged()
            End Set
        End Property

        Public Property LargeImageIndex As Integer
            Get
                Return _largeImageIndex
            End Get
            Set(value As Integer)
                _largeImageIndex = value
                OnChanged()
            End Set
        End Property

        Public Property Glyph As Image
            Get
                Return _glyph
            End Get
            Set(value As Image)
                _glyph = value
                OnChanged()
            End Set
        End Property

        Public Property LargeGlyph As Image
            Get
                Return _largeGlyph
            End Get
            Set(value As Image)
                _largeGlyph = value
                OnChanged()
            End Set
        End Property

        ''' <summary>True when the item shows in the running program.</summary>
        Friend ReadOnly Property ShownAtRuntime As Boolean
            Get
                Return _visibility = BarItemVisibility.Always OrElse _visibility = BarItemVisibility.OnlyInRuntime
            End Get
        End Property

        ''' <summary>Redraws the item's links.</summary>
        Public Sub Refresh()
            OnChanged()
        End Sub

        Friend Sub PerformClick(link As BarItemLink)
            If Not _enabled Then Return
            Dim e As New ItemClickEventArgs(Me, link)
            RaiseEvent ItemClick(Me, e)
            If Owner IsNot Nothing Then Owner.RaiseItemClick(e)
        End Sub

        Protected Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        ''' <summary>The image to show: the glyph, else the owner's image at the index.</summary>
        Friend Function GetImage(large As Boolean) As Image
            If large AndAlso _largeGlyph IsNot Nothing Then Return _largeGlyph
            If _glyph IsNot Nothing Then Return _glyph
            If large AndAlso _largeGlyph Is Nothing AndAlso Owner IsNot Nothing AndAlso _largeImageIndex >= 0 Then
                Dim img = Owner.GetImage(_largeImageIndex, True)
                If img IsNot Nothing Then Return img
            End If
            If Owner IsNot Nothing AndAlso _imageIndex >= 0 Then Return Owner.GetImage(_imageIndex, False)
            Return Nothing
        End Function

        ''' <summary>True when the item is drawn as a large (tall) button in a ribbon group.</summary>
        Friend Overridable ReadOnly Property IsLarge As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>Makes the control that shows one link of this item.</summary>
        Friend MustOverride Function CreateLinkControl(link As BarItemLink) As Control

        ''' <summary>Keeps a link control in step with the item until the control goes away.</summary>
        Friend Sub Track(ctl As Control, update As Action)
            Dim h As EventHandler = Sub(s, e)
                                        If ctl.IsDisposed Then Return
                                        If ctl.InvokeRequired Then ctl.BeginInvoke(update) Else update()
                                    End Sub
            AddHandler Changed, h
            AddHandler ctl.Disposed, Sub(s, e) RemoveHandler Changed, h
            update()
        End Sub

        Friend Shared Function Scaled(img As Image, size As Integer) As Image
            If img Is Nothing Then Return Nothing
            If img.Width = size AndAlso img.Height = size Then Return img
            Return New Bitmap(img, New Size(size, size))
        End Function
    End Class

    Public Class BarButtonItem
        Inherits BarItem

        ''' <summary>
        ''' ButtonStyle is a plain integer here and is never read, so every button is an ordinary
        ''' push button; in DevExpress it is the BarButtonStyle enum, and the Check or DropDown
        ''' styles make the button toggle or show a drop-down arrow.
        ''' </summary>
        Public Property ButtonStyle As Integer

        Friend Overrides ReadOnly Property IsLarge As Boolean
            Get
                Return LargeGlyph IsNot Nothing OrElse LargeImageIndex >= 0
            End Get
        End Property

        Friend Overrides Function CreateLinkControl(link As BarItemLink) As Control
            Dim b As New Button With {.Name = Name, .Tag = link, .UseVisualStyleBackColor = True}
            Dim large As Boolean = IsLarge AndAlso Not link.Small
            If large Then
                b.Size = New Size(76, 78)
                b.TextImageRelation = TextImageRelation.ImageAboveText
            Else
                b.AutoSize = True
                b.AutoSizeMode = AutoSizeMode.GrowAndShrink
                b.TextImageRelation = TextImageRelation.ImageBeforeText
                b.MinimumSize = New Size(0, 24)
            End If
            AddHandler b.Click, Sub(s, e) PerformClick(link)
            Track(b, Sub()
                         b.Text = Caption
                         b.Enabled = Enabled
                         b.Image = Scaled(GetImage(large), If(large, 32, 16))
                         ' Here Hint only becomes the button's accessible description, with no
                         ' tooltip; DevExpress shows an item's Hint as a tooltip when the mouse
                         ' rests on it.
                         If Hint <> "" Then b.AccessibleDescription = Hint
                     End Sub)
            Return b
        End Function
    End Class

    ''' <summary>A text label (status bar captions, prices).</summary>
    Public Class BarStaticItem
        Inherits BarItem

        Private _textAlignment As StringAlignment = StringAlignment.Center

        Public Property TextAlignment As StringAlignment
            Get
                Return _textAlignment
            End Get
            Set(value As StringAlignment)
                _textAlignment = value
                OnChanged()
            End Set
        End Property

        ''' <summary>
        ''' AutoSize is an integer here and, like Width, is never read, so the label always sizes
        ''' itself to its text; DevExpress takes the BarStaticItemSize enum and uses Width when
        ''' auto-sizing is off.
        ''' </summary>
        Public Property AutoSize As Integer

        Public Property Width As Integer

        Friend Overrides Function CreateLinkControl(link As BarItemLink) As Control
            Dim l As New Label With {.Name = Name, .Tag = link, .AutoSize = True, .Padding = New Padding(2, 5, 2, 3)}
            AddHandler l.Click, Sub(s, e) PerformClick(link)
            Track(l, Sub()
                         l.Text = Caption
                         l.Enabled = Enabled
                         l.TextAlign = If(_textAlignment = StringAlignment.Near, ContentAlignment.MiddleLeft,
                                          If(_textAlignment = StringAlignment.Far, ContentAlignment.MiddleRight, ContentAlignment.MiddleCenter))
                     End Sub)
            Return l
        End Function
    End Class

    ''' <summary>
    ''' An editor on a bar: its caption and a text box. The typed text is the EditValue; the
    ''' repository item in Edit says how it is typed (password characters).
    ''' </summary>
    Public Class BarEditItem
        Inherits BarItem

        Private _editValue As Object
        Private _edit As DevExpress.XtraEditors.Repository.RepositoryItem
        Private _width As Integer = 100

        Public Event EditValueChanged As EventHandler

        Public Property Edit As DevExpress.XtraEditors.Repository.RepositoryItem
            Get
                Return _edit
            End Get
            Set(value As DevExpress.XtraEditors.Repository.RepositoryItem)
                _edit = value
                OnChanged()
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(value As Integer)
                _width = value
                OnChanged()
            End Set
        End Property

        Public Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                If Object.Equals(_editValue, value) Then Return
                _editValue = value
                OnChanged()
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Friend Overrides Function CreateLinkControl(link As BarItemLink) As Control
            Dim p As New FlowLayoutPanel With {.Name = Name, .Tag = link, .AutoSize = True,
                .AutoSizeMode = AutoSizeMode.GrowAndShrink, .WrapContents = False, .Margin = New Padding(2)}
            Dim l As New Label With {.AutoSize = True, .Padding = New Padding(0, 5, 0, 0)}
            ' Whatever repository item is set in Edit, a plain TextBox is drawn and EditValue
            ' becomes a string; only the password settings of a RepositoryItemTextEdit are
            ' applied. In DevExpress the item shows the editor of its repository item type, such
            ' as a combo box or date edit, and holds values of that type.
            Dim t As New TextBox With {.Name = Name & "_Text"}
            p.Controls.Add(l)
            p.Controls.Add(t)
            AddHandler t.TextChanged, Sub(s, e)
                                          ' What is typed becomes the EditValue; an unchanged box keeps Nothing.
                                          If Not (_editValue Is Nothing AndAlso t.Text = "") Then EditValue = t.Text
                                      End Sub
            Track(p, Sub()
                         l.Text = Caption
                         t.Width = If(_width > 0, _width, 100)
                         p.Enabled = Enabled
                         Dim te = TryCast(_edit, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit)
                         If te IsNot Nothing Then
                             If te.UseSystemPasswordChar Then
                                 t.PasswordChar = "*"c
                             ElseIf te.PasswordChar <> ControlChars.NullChar Then
                                 t.PasswordChar = te.PasswordChar
                             Else
                                 t.PasswordChar = ControlChars.NullChar
                             End If
                         End If
                         Dim txt As String = If(_editValue Is Nothing, "", Convert.ToString(_editValue))
                         If t.Text <> txt Then t.Text = txt
                     End Sub)
            Return p
        End Function
    End Class

    ''' <summary>Buttons shown side by side as one item.</summary>
    Public Class BarButtonGroup
        Inherits BarItem

        Private ReadOnly _links As New BarItemLinkCollection

        Public Sub New()
            AddHandler _links.CollectionChanged, Sub(s, e) OnChanged()
        End Sub

        Public ReadOnly Property ItemLinks As BarItemLinkCollection
            Get
                Return _links
            End Get
        End Property

        Friend Overrides Function CreateLinkControl(link As BarItemLink) As Control
            Dim p As New FlowLayoutPanel With {.Name = Name, .Tag = link, .AutoSize = True,
                .AutoSizeMode = AutoSizeMode.GrowAndShrink, .WrapContents = False, .Margin = New Padding(2)}
            For Each child As BarItemLink In _links
                If child.Item.Owner Is Nothing Then child.Item.Owner = Owner
                Dim c = child.Item.CreateLinkControl(child)
                c.Margin = New Padding(0)
                c.Visible = child.Item.ShownAtRuntime
                p.Controls.Add(c)
            Next
            Track(p, Sub() p.Enabled = Enabled)
            Return p
        End Function
    End Class

    ''' <summary>A gallery on the ribbon (the skin list): its items in a drop-down list.</summary>
    Public Class RibbonGalleryBarItem
        Inherits BarItem

        Private ReadOnly _gallery As New DevExpress.XtraBars.Ribbon.InRibbonGallery

        Public Sub New()
            AddHandler _gallery.Changed, Sub(s, e) OnChanged()
        End Sub

        Public ReadOnly Property Gallery As DevExpress.XtraBars.Ribbon.InRibbonGallery
            Get
                Return _gallery
            End Get
        End Property

        Public Event GalleryItemClick As DevExpress.XtraBars.Ribbon.GalleryItemClickEventHandler

        Friend Sub RaiseGalleryItemClick(item As DevExpress.XtraBars.Ribbon.GalleryItem)
            RaiseEvent GalleryItemClick(Me, New DevExpress.XtraBars.Ribbon.GalleryItemClickEventArgs(item))
        End Sub

        Friend Overrides Function CreateLinkControl(link As BarItemLink) As Control
            ' The gallery is drawn as a drop-down list of captions, unlike the DevExpress ribbon
            ' gallery, which shows its items as image tiles in the ribbon.
            Dim cb As New ComboBox With {.Name = Name, .Tag = link, .DropDownStyle = ComboBoxStyle.DropDownList, .Width = 160}
            Dim filling As Boolean = False
            AddHandler cb.SelectionChangeCommitted, Sub(s, e)
                                                        If filling Then Return
                                                        Dim gi = TryCast(cb.SelectedItem, DevExpress.XtraBars.Ribbon.GalleryItem)
                                                        If gi IsNot Nothing Then
                                                            gi.PerformClick(Me)
                                                            PerformClick(link)
                                                        End If
                                                    End Sub
            Track(cb, Sub()
                          filling = True
                          cb.Items.Clear()
                          For Each g As DevExpress.XtraBars.Ribbon.GalleryItemGroup In _gallery.Groups
                              For Each gi As DevExpress.XtraBars.Ribbon.GalleryItem In g.Items
                                  cb.Items.Add(gi)
                                  If gi.Checked Then cb.SelectedItem = gi
                              Next
                          Next
                          cb.Enabled = Enabled
                          filling = False
                      End Sub)
            Return cb
        End Function
    End Class

    ''' <summary>One appearance of an item in a group, menu or status bar.</summary>
    Public Class BarItemLink
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As BarItem

        Public ReadOnly Property Caption As String
            Get
                Return Item.Caption
            End Get
        End Property

        Public Property BeginGroup As Boolean

        ''' <summary>True when shown in a one-line strip (page header, status bar): drawn small.</summary>
        Friend Property Small As Boolean
    End Class

    Public Class BarItemLinkCollection
        Inherits DevExpress.Utils.NotifyingCollection(Of BarItemLink)

        Public Overloads Function Add(item As BarItem) As BarItemLink
            Dim l As New BarItemLink(item)
            MyBase.Add(l)
            Return l
        End Function
    End Class

    ''' <summary>The items a ribbon owns; an added item reports its clicks to the ribbon.</summary>
    Public Class BarItems
        Inherits Collection(Of BarItem)

        Private ReadOnly _owner As IBarItemOwner

        Friend Sub New(owner As IBarItemOwner)
            _owner = owner
        End Sub

        Public Sub AddRange(items As BarItem())
            For Each i In items
                Add(i)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As BarItem)
            MyBase.InsertItem(index, item)
            item.Owner = _owner
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraBars.Helpers

    Public NotInheritable Class SkinHelper
        Private Sub New()
        End Sub

        ''' <summary>Fills the gallery with one item a skin; choosing one sets it as the skin style.</summary>
        Public Shared Sub InitSkinGallery(galleryItem As RibbonGalleryBarItem, useDefaultCustomization As Boolean)
            If galleryItem Is Nothing Then Return
            Dim group As DevExpress.XtraBars.Ribbon.GalleryItemGroup
            If galleryItem.Gallery.Groups.Count = 0 Then
                group = New DevExpress.XtraBars.Ribbon.GalleryItemGroup()
                galleryItem.Gallery.Groups.Add(group)
            Else
                group = galleryItem.Gallery.Groups(0)
            End If
            group.Caption = "Skins"
            group.Items.Clear()
            Dim current As String = DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinName
            For Each name As String In SkinNames()
                ' Each skin item carries only its name, as caption and tag, with no preview
                ' picture; the DevExpress skin gallery shows a preview image for each skin.
                Dim gi As New DevExpress.XtraBars.Ribbon.GalleryItem With {.Caption = name, .Tag = name, .Checked = (name = current)}
                group.Items.Add(gi)
            Next
            RemoveHandler galleryItem.GalleryItemClick, AddressOf SkinChosen
            AddHandler galleryItem.GalleryItemClick, AddressOf SkinChosen
            galleryItem.Refresh()
        End Sub

        Private Shared Sub SkinChosen(sender As Object, e As DevExpress.XtraBars.Ribbon.GalleryItemClickEventArgs)
            DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle(CStr(e.Item.Tag))
        End Sub

        Private Shared Function SkinNames() As IEnumerable(Of String)
            Return DevExpress.Skins.SkinManager.Default.SkinNames
        End Function
    End Class

End Namespace
