' Stand-in for DevExpress WinForms (DevExpress.Utils): appearance, text options, format info,
' tool-tip enums and the image collection, on System.Drawing / System.Windows.Forms.
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports System.Runtime.Serialization

Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [True] = 0
        [False] = 1
        [Default] = 2
    End Enum

    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum

    Public Enum VertAlignment
        [Default]
        Top
        Center
        Bottom
    End Enum

    Public Enum WordWrap
        [Default]
        Wrap
        NoWrap
    End Enum

    Public Enum Trimming
        [Default]
        None
        Character
        Word
        EllipsisCharacter
        EllipsisWord
        EllipsisPath
    End Enum

    Public Enum FormatType
        None
        Numeric
        DateTime
        Custom
    End Enum

    Public Enum Locations
        [Default]
        Top
        Left
        Right
        Bottom
    End Enum

    Public Enum ToolTipIconType
        None
        Application
        Asterisk
        [Error]
        Exclamation
        Hand
        Information
        Question
        Warning
        WindowsLogo
    End Enum

    ''' <summary>Format type and string used to turn an editor or cell value into display text.</summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class FormatInfo
        Public Event Changed As EventHandler
        Private _formatType As FormatType = FormatType.None
        Private _formatString As String = ""

        Public Property FormatType As FormatType
            Get
                Return _formatType
            End Get
            Set(value As FormatType)
                _formatType = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property FormatString As String
            Get
                Return _formatString
            End Get
            Set(value As String)
                _formatString = If(value, "")
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Format As IFormatProvider

        Public ReadOnly Property IsEmpty As Boolean
            Get
                Return _formatType = FormatType.None OrElse _formatString = ""
            End Get
        End Property

        ''' <summary>The value as text: formatted with FormatString when one is set and the value can take it.</summary>
        Public Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If _formatType <> FormatType.None AndAlso _formatString <> "" AndAlso TypeOf value Is IFormattable Then
                Try
                    If _formatString.Contains("{") Then Return String.Format(Format, _formatString, value)
                    Return DirectCast(value, IFormattable).ToString(_formatString, Format)
                Catch ex As FormatException
                End Try
            End If
            Return Convert.ToString(value)
        End Function

        Public Sub Assign(source As FormatInfo)
            If source Is Nothing Then Return
            _formatType = source.FormatType
            _formatString = source.FormatString
            Format = source.Format
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class TextOptions
        Public Event Changed As EventHandler
        Private _h As HorzAlignment = HorzAlignment.Default
        Private _v As VertAlignment = VertAlignment.Default

        Public Property HAlignment As HorzAlignment
            Get
                Return _h
            End Get
            Set(value As HorzAlignment)
                _h = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property VAlignment As VertAlignment
            Get
                Return _v
            End Get
            Set(value As VertAlignment)
                _v = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property WordWrap As WordWrap = WordWrap.Default
        ''' <summary>
        ''' Unlike HAlignment and VAlignment, these two raise no Changed event, so setting them does
        ''' not turn on the owning appearance's Options.UseTextOptions, whereas DevExpress switches
        ''' that option on for any text option that is set.
        ''' </summary>
        Public Property Trimming As Trimming = Trimming.Default

        ''' <summary>The alignment as a WinForms ContentAlignment (Default counts as Near/Center).</summary>
        Public Function ToContentAlignment() As ContentAlignment
            Dim row As Integer = If(_v = VertAlignment.Top, 0, If(_v = VertAlignment.Bottom, 2, 1))
            Dim col As Integer = If(_h = HorzAlignment.Center, 1, If(_h = HorzAlignment.Far, 2, 0))
            Dim all As ContentAlignment() = {ContentAlignment.TopLeft, ContentAlignment.TopCenter, ContentAlignment.TopRight,
                                             ContentAlignment.MiddleLeft, ContentAlignment.MiddleCenter, ContentAlignment.MiddleRight,
                                             ContentAlignment.BottomLeft, ContentAlignment.BottomCenter, ContentAlignment.BottomRight}
            Return all(row * 3 + col)
        End Function

        Public Function ToHorizontalAlignment() As HorizontalAlignment
            Select Case _h
                Case HorzAlignment.Center : Return HorizontalAlignment.Center
                Case HorzAlignment.Far : Return HorizontalAlignment.Right
                Case Else : Return HorizontalAlignment.Left
            End Select
        End Function
    End Class

    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseBackColor As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseTextOptions As Boolean
        Public Property UseImage As Boolean
    End Class

    ''' <summary>
    ''' Font, colours and text alignment of an element. Setting Font, ForeColor or BackColor also
    ''' switches on the matching Use option; Changed tells the owning control to apply them.
    ''' </summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class AppearanceObject
        Public Event Changed As EventHandler
        Private _font As Font
        Private _foreColor As Color = Color.Empty
        Private _backColor As Color = Color.Empty
        Private _backColor2 As Color = Color.Empty
        Private _borderColor As Color = Color.Empty
        Private ReadOnly _options As New AppearanceOptions
        Private WithEvents _textOptions As New TextOptions

        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(value As Font)
                _font = value
                _options.UseFont = value IsNot Nothing
                OnChanged()
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return _foreColor
            End Get
            Set(value As Color)
                _foreColor = value
                _options.UseForeColor = Not value.IsEmpty
                OnChanged()
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(value As Color)
                _backColor = value
                _options.UseBackColor = Not value.IsEmpty
                OnChanged()
            End Set
        End Property

        Public Property BackColor2 As Color
            Get
                Return _backColor2
            End Get
            Set(value As Color)
                _backColor2 = value
                OnChanged()
            End Set
        End Property

        Public Property BorderColor As Color
            Get
                Return _borderColor
            End Get
            Set(value As Color)
                _borderColor = value
                _options.UseBorderColor = Not value.IsEmpty
                OnChanged()
            End Set
        End Property

        Public Property GradientMode As System.Drawing.Drawing2D.LinearGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        ''' <summary>
        ''' Setting Image or GradientMode raises no Changed event, and Image does not turn on
        ''' Options.UseImage, whereas DevExpress turns that option on when an image is assigned.
        ''' </summary>
        Public Property Image As Image

        Public ReadOnly Property Options As AppearanceOptions
            Get
                Return _options
            End Get
        End Property

        Public ReadOnly Property TextOptions As TextOptions
            Get
                Return _textOptions
            End Get
        End Property

        Private Sub TextOptionsChanged(sender As Object, e As EventArgs) Handles _textOptions.Changed
            _options.UseTextOptions = True
            OnChanged()
        End Sub

        Protected Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        ''' <summary>The font to draw with: this one when set, else the fallback.</summary>
        Public Function GetFont(fallback As Font) As Font
            Return If(_options.UseFont AndAlso _font IsNot Nothing, _font, fallback)
        End Function

        Public Function GetForeColor(fallback As Color) As Color
            Return If(_options.UseForeColor AndAlso Not _foreColor.IsEmpty, _foreColor, fallback)
        End Function

        Public Function GetBackColor(fallback As Color) As Color
            Return If(_options.UseBackColor AndAlso Not _backColor.IsEmpty, _backColor, fallback)
        End Function

        ''' <summary>Puts the font and colours that are set onto a WinForms control.</summary>
        Public Sub ApplyTo(target As Control)
            If target Is Nothing Then Return
            If _options.UseFont AndAlso _font IsNot Nothing Then target.Font = _font
            If _options.UseForeColor AndAlso Not _foreColor.IsEmpty Then target.ForeColor = _foreColor
            If _options.UseBackColor AndAlso Not _backColor.IsEmpty AndAlso _backColor.A = 255 Then target.BackColor = _backColor
        End Sub

        ''' <summary>
        ''' This copy leaves out Image, GradientMode, Options.UseImage, WordWrap and Trimming, so
        ''' they keep this object's own values, whereas DevExpress's Assign copies every appearance
        ''' setting from the source.
        ''' </summary>
        Public Sub Assign(source As AppearanceObject)
            If source Is Nothing Then Return
            _font = source._font
            _foreColor = source._foreColor
            _backColor = source._backColor
            _backColor2 = source._backColor2
            _borderColor = source._borderColor
            _options.UseFont = source._options.UseFont
            _options.UseForeColor = source._options.UseForeColor
            _options.UseBackColor = source._options.UseBackColor
            _options.UseBorderColor = source._options.UseBorderColor
            _options.UseTextOptions = source._options.UseTextOptions
            _textOptions.HAlignment = source._textOptions.HAlignment
            _textOptions.VAlignment = source._textOptions.VAlignment
            OnChanged()
        End Sub

        ''' <summary>
        ''' This reset leaves BorderColor, Options.UseBorderColor, Options.UseTextOptions,
        ''' TextOptions, Image and GradientMode as they are, whereas DevExpress's Reset returns
        ''' every appearance setting to its default.
        ''' </summary>
        Public Sub Reset()
            _font = Nothing
            _foreColor = Color.Empty
            _backColor = Color.Empty
            _backColor2 = Color.Empty
            _options.UseFont = False
            _options.UseForeColor = False
            _options.UseBackColor = False
            OnChanged()
        End Sub
    End Class

    ''' <summary>The images of an ImageCollection as they are kept in a .resx (ImageStream).</summary>
    <Serializable>
    Public Class ImageCollectionStreamer
        Implements ISerializable

        Private ReadOnly _images As New List(Of Image)

        Public Sub New()
        End Sub

        Public Sub New(images As IEnumerable(Of Image))
            If images IsNot Nothing Then _images.AddRange(images)
        End Sub

        Protected Sub New(info As SerializationInfo, context As StreamingContext)
            Dim count As Integer = info.GetInt32("Count")
            For i As Integer = 0 To count - 1
                Dim bytes As Byte() = DirectCast(info.GetValue("Image" & i, GetType(Byte())), Byte())
                Using ms As New IO.MemoryStream(bytes)
                    _images.Add(New Bitmap(Image.FromStream(ms)))
                End Using
            Next
        End Sub

        Public ReadOnly Property Images As List(Of Image)
            Get
                Return _images
            End Get
        End Property

        Public Sub GetObjectData(info As SerializationInfo, context As StreamingContext) Implements ISerializable.GetObjectData
            info.AddValue("Count", _images.Count)
            For i As Integer = 0 To _images.Count - 1
                Using ms As New IO.MemoryStream()
                    _images(i).Save(ms, Imaging.ImageFormat.Png)
                    info.AddValue("Image" & i, ms.ToArray())
                End Using
            Next
        End Sub
    End Class

    ''' <summary>A list of images with keys, filled from the designer's ImageStream.</summary>
    Public Class ImageCollection
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly _images As New Images

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property ImageSize As Size = New Size(16, 16)
        ''' <summary>
        ''' The colour is only stored, and no pixel of the held images is made transparent by it,
        ''' whereas DevExpress treats this colour as transparent in the collection's images.
        ''' </summary>
        Public Property TransparentColor As Color = Color.Transparent

        Public ReadOnly Property Images As Images
            Get
                Return _images
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return _images.Count
            End Get
        End Property

        Public Property ImageStream As ImageCollectionStreamer
            Get
                Return New ImageCollectionStreamer(_images)
            End Get
            Set(value As ImageCollectionStreamer)
                _images.Clear()
                If value IsNot Nothing Then
                    For Each img In value.Images
                        _images.Add(img)
                    Next
                End If
            End Set
        End Property

        Public Sub AddImage(image As Image)
            _images.Add(image)
        End Sub

        Public Sub AddImage(image As Image, key As String)
            _images.Add(image, key)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>The images of an ImageCollection, each with an optional key.</summary>
    Public Class Images
        Inherits Collection(Of Image)

        Private ReadOnly _keys As New List(Of String)

        Public Overloads Sub Add(image As Image, key As String)
            MyBase.Add(image)
            SetKeyName(Count - 1, key)
        End Sub

        Public Sub SetKeyName(index As Integer, name As String)
            While _keys.Count <= index
                _keys.Add("")
            End While
            _keys(index) = If(name, "")
        End Sub

        Public ReadOnly Property Keys As IList(Of String)
            Get
                Return _keys
            End Get
        End Property

        Default Public Overloads ReadOnly Property Item(key As String) As Image
            Get
                Dim i As Integer = _keys.IndexOf(key)
                If i < 0 OrElse i >= Count Then Return Nothing
                Return MyBase.Item(i)
            End Get
        End Property

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _keys.Clear()
        End Sub
    End Class

    ''' <summary>A list that tells its owner (the ribbon, bar or nav bar drawing it) when it changes.</summary>
    Public Class NotifyingCollection(Of T)
        Inherits System.Collections.ObjectModel.Collection(Of T)

        Friend Event CollectionChanged As EventHandler

        Public Sub AddRange(values As T())
            For Each v In values
                Items.Add(v)
            Next
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent CollectionChanged(Me, EventArgs.Empty)
        End Sub
    End Class
End Namespace
