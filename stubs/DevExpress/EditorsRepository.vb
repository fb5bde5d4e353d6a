' Stand-in for DevExpress WinForms (XtraEditors.Repository, XtraEditors.Controls, XtraEditors.Mask):
' the settings objects behind each editor's Properties, editor buttons, item collections and enums.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask

Namespace DevExpress.XtraEditors.Mask

    Public Enum MaskType
        None
        DateTime
        DateTimeAdvancingCaret
        Numeric
        RegEx
        Regular
        Simple
        Custom
    End Enum

    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class MaskProperties
        Public Event Changed As EventHandler
        Private _maskType As MaskType = MaskType.None
        Private _editMask As String = ""

        Public Property MaskType As MaskType
            Get
                Return _maskType
            End Get
            Set(value As MaskType)
                _maskType = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property EditMask As String
            Get
                Return _editMask
            End Get
            Set(value As String)
                _editMask = If(value, "")
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property UseMaskAsDisplayFormat As Boolean
        Public Property SaveLiteral As Boolean = True
        Public Property IgnoreMaskBlank As Boolean = True
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum ButtonPredefines
        Glyph = 0
        Close
        Right
        Left
        Up
        Down
        OK
        Plus
        Minus
        Undo
        Redo
        Delete
        Ellipsis
        Combo
        DropDown
        Search
        Clear
    End Enum

    Public Enum TextEditStyles
        Standard
        DisableTextEditor
        HideTextEditor
    End Enum

    Public Enum BorderStyles
        [Default]
        NoBorder
        Simple
        Flat
        HotFlat
        UltraFlat
        Style3D
        Office2003
    End Enum

    Public Enum PictureSizeMode
        Clip
        Stretch
        Zoom
        StretchHorizontal
        StretchVertical
        Squeeze
    End Enum

    ''' <summary>A button shown at the right of a ButtonEdit (a drop-down arrow, an ellipsis ...).</summary>
    Public Class EditorButton
        Public Sub New()
            Me.New(ButtonPredefines.Ellipsis)
        End Sub

        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub

        Public Property Kind As ButtonPredefines
        Public Property Caption As String = ""
        Public Property Visible As Boolean = True
        Public Property Enabled As Boolean = True
        Public Property Tag As Object
        Public Property ToolTip As String = ""
        Public Property Image As Image
    End Class

    Public Class EditorButtonCollection
        Inherits Collection(Of EditorButton)

        Public Sub AddRange(buttons As EditorButton())
            If buttons Is Nothing Then Return
            For Each b In buttons
                Add(b)
            Next
        End Sub
    End Class

    Public Delegate Sub ButtonPressedEventHandler(sender As Object, e As ButtonPressedEventArgs)

    Public Class ButtonPressedEventArgs
        Inherits EventArgs

        Public Sub New(button As EditorButton)
            Me.Button = button
        End Sub

        Public ReadOnly Property Button As EditorButton
    End Class

    ''' <summary>The items of a combo box; Changed tells the editor to refill its drop-down.</summary>
    Public Class ComboBoxItemCollection
        Inherits Collection(Of Object)

        Public Event Changed As EventHandler
        Private _updateCount As Integer

        Public Sub AddRange(items As Object())
            If items Is Nothing Then Return
            BeginUpdate()
            For Each it In items
                Add(it)
            Next
            EndUpdate()
        End Sub

        Public Sub BeginUpdate()
            _updateCount += 1
        End Sub

        Public Sub EndUpdate()
            _updateCount = Math.Max(0, _updateCount - 1)
            OnChanged()
        End Sub

        Private Sub OnChanged()
            If _updateCount = 0 Then RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Object)
            MyBase.InsertItem(index, item)
            OnChanged()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            OnChanged()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As Object)
            MyBase.SetItem(index, item)
            OnChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            OnChanged()
        End Sub
    End Class

    ''' <summary>One item of a CheckedComboBoxEdit: its value, the text shown and whether it is checked.</summary>
    Public Class CheckedListBoxItem
        Public Sub New(value As Object)
            Me.Value = value
        End Sub

        Public Sub New(value As Object, isChecked As Boolean)
            Me.Value = value
            CheckState = If(isChecked, System.Windows.Forms.CheckState.Checked, System.Windows.Forms.CheckState.Unchecked)
        End Sub

        Public Property Value As Object
        Public Property Description As String
        Public Property CheckState As CheckState = CheckState.Unchecked

        Public ReadOnly Property Checked As Boolean
            Get
                Return CheckState = CheckState.Checked
            End Get
        End Property

        Public Overrides Function ToString() As String
            If Not String.IsNullOrEmpty(Description) Then Return Description
            Return Convert.ToString(Value)
        End Function
    End Class

    Public Class CheckedListBoxItemCollection
        Inherits Collection(Of CheckedListBoxItem)

        Public Event Changed As EventHandler

        Public Overloads Sub Add(value As Object)
            If TypeOf value Is CheckedListBoxItem Then
                MyBase.Add(DirectCast(value, CheckedListBoxItem))
            Else
                MyBase.Add(New CheckedListBoxItem(value))
            End If
        End Sub

        Public Overloads Sub Add(value As Object, isChecked As Boolean)
            MyBase.Add(New CheckedListBoxItem(value, isChecked))
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As CheckedListBoxItem)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>
    ''' The settings of an editor (its Properties) or of an in-place editor of a grid or bar.
    ''' PropertiesChanged tells the owning editor to apply them.
    ''' </summary>
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Public Event PropertiesChanged As EventHandler
        Private WithEvents _appearance As New AppearanceObject
        Private _readOnly As Boolean
        Private _initCount As Integer

        Public Property Name As String = ""
        Public Property AutoHeight As Boolean = True
        Public Property Tag As Object

        ''' <summary>The editor whose Properties this is (Nothing for a stand-alone repository item).</summary>
        Public Property OwnerEdit As BaseEdit

        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return _appearance
            End Get
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value
                OnPropertiesChanged()
            End Set
        End Property

        Private _borderStyle As BorderStyles = BorderStyles.Default
        Public Property BorderStyle As BorderStyles
            Get
                Return _borderStyle
            End Get
            Set(value As BorderStyles)
                _borderStyle = value
                OnPropertiesChanged()
            End Set
        End Property

        Private Sub AppearanceChanged(sender As Object, e As EventArgs) Handles _appearance.Changed
            OnPropertiesChanged()
        End Sub

        Protected Sub OnPropertiesChanged()
            If _initCount = 0 Then RaiseEvent PropertiesChanged(Me, EventArgs.Empty)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initCount += 1
        End Sub

        ''' <summary>True between BeginInit and EndInit (the designer is still setting it up).</summary>
        Public ReadOnly Property IsLoading As Boolean
            Get
                Return _initCount > 0
            End Get
        End Property

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initCount = Math.Max(0, _initCount - 1)
            OnPropertiesChanged()
        End Sub

        ''' <summary>The text this kind of editor shows for a value.</summary>
        Public Overridable Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            Return Convert.ToString(value)
        End Function

    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Private WithEvents _mask As New MaskProperties
        Private WithEvents _displayFormat As New FormatInfo
        Private WithEvents _editFormat As New FormatInfo
        Private _useSystemPasswordChar As Boolean
        Private _passwordChar As Char = ControlChars.NullChar
        Private _maxLength As Integer

        Public ReadOnly Property Mask As MaskProperties
            Get
                Return _mask
            End Get
        End Property

        Public ReadOnly Property DisplayFormat As FormatInfo
            Get
                Return _displayFormat
            End Get
        End Property

        Public ReadOnly Property EditFormat As FormatInfo
            Get
                Return _editFormat
            End Get
        End Property

        Public Property NullText As String = ""

        Public Property UseSystemPasswordChar As Boolean
            Get
                Return _useSystemPasswordChar
            End Get
            Set(value As Boolean)
                _useSystemPasswordChar = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property PasswordChar As Char
            Get
                Return _passwordChar
            End Get
            Set(value As Char)
                _passwordChar = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property MaxLength As Integer
            Get
                Return _maxLength
            End Get
            Set(value As Integer)
                _maxLength = value
                OnPropertiesChanged()
            End Set
        End Property

        Private Sub PartChanged(sender As Object, e As EventArgs) Handles _mask.Changed, _displayFormat.Changed, _editFormat.Changed
            OnPropertiesChanged()
        End Sub

        ''' <summary>The value as text: through DisplayFormat when one is set, else as it is.</summary>
        Public Overrides Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If Not _displayFormat.IsEmpty Then Return _displayFormat.GetDisplayText(value)
            ' This stub formats the display text through a DateTime edit mask whether or not
            ' UseMaskAsDisplayFormat is set. In DevExpress, the edit mask formats the display text
            ' only when UseMaskAsDisplayFormat is True.
            If _mask.MaskType = MaskType.DateTime AndAlso _mask.EditMask <> "" AndAlso TypeOf value Is DateTime Then
                Return DirectCast(value, DateTime).ToString(_mask.EditMask)
            End If
            Return Convert.ToString(value)
        End Function
    End Class

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit

        Public Property ScrollBars As ScrollBars = ScrollBars.Vertical
        Public Property WordWrap As Boolean = True
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit

        Private ReadOnly _buttons As New EditorButtonCollection
        Private _textEditStyle As TextEditStyles = TextEditStyles.Standard

        Public ReadOnly Property Buttons As EditorButtonCollection
            Get
                Return _buttons
            End Get
        End Property

        Public Property TextEditStyle As TextEditStyles
            Get
                Return _textEditStyle
            End Get
            Set(value As TextEditStyles)
                _textEditStyle = value
                OnPropertiesChanged()
            End Set
        End Property
    End Class

    Public Class RepositoryItemPopupBase
        Inherits RepositoryItemButtonEdit

        Public Property DropDownRows As Integer = 7
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemPopupBase

        Private ReadOnly _items As New ComboBoxItemCollection

        Public ReadOnly Property Items As ComboBoxItemCollection
            Get
                Return _items
            End Get
        End Property
    End Class

    ''' <summary>The time part of a date editor's drop-down.</summary>
    Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemButtonEdit
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemPopupBase

        Private ReadOnly _vista As New RepositoryItemTimeEdit
        Private _minValue As DateTime = DateTime.MinValue
        Private _maxValue As DateTime = DateTime.MinValue

        Public Sub New()
            Mask.MaskType = MaskType.DateTime
            Mask.EditMask = "d"
        End Sub

        Public ReadOnly Property VistaTimeProperties As RepositoryItemTimeEdit
            Get
                Return _vista
            End Get
        End Property

        ''' <summary>The earliest date the user can pick (DateTime.MinValue: no limit).</summary>
        Public Property MinValue As DateTime
            Get
                Return _minValue
            End Get
            Set(value As DateTime)
                _minValue = value
                OnPropertiesChanged()
            End Set
        End Property

        ''' <summary>The latest date the user can pick (DateTime.MinValue: no limit).</summary>
        Public Property MaxValue As DateTime
            Get
                Return _maxValue
            End Get
            Set(value As DateTime)
                _maxValue = value
                OnPropertiesChanged()
            End Set
        End Property

        ''' <summary>The format a date is shown in: DisplayFormat, else a DateTime mask, else the short date.</summary>
        Public Function GetDateFormat() As String
            Dim f As String = DisplayFormat.FormatString
            If DisplayFormat.FormatType <> FormatType.None AndAlso f <> "" Then
                If f.StartsWith("{0:") AndAlso f.EndsWith("}") Then f = f.Substring(3, f.Length - 4)
                If f.Length > 1 Then Return f
                Return ExpandStandard(f)
            End If
            If Mask.MaskType <> MaskType.None AndAlso Mask.EditMask <> "" Then
                If Mask.EditMask.Length > 1 Then Return Mask.EditMask
                Return ExpandStandard(Mask.EditMask)
            End If
            Return ExpandStandard("d")
        End Function

        Private Shared Function ExpandStandard(f As String) As String
            Dim dtf = Globalization.CultureInfo.CurrentCulture.DateTimeFormat
            Select Case f
                Case "D" : Return dtf.LongDatePattern
                Case "g" : Return dtf.ShortDatePattern & " " & dtf.ShortTimePattern
                Case "G" : Return dtf.ShortDatePattern & " " & dtf.LongTimePattern
                Case "t" : Return dtf.ShortTimePattern
                Case "T" : Return dtf.LongTimePattern
                ' Any other single letter falls back to the short date pattern here. .NET would
                ' instead render "f" as a long date with short time, "M" as month and day, and "Y"
                ' as year and month.
                Case Else : Return dtf.ShortDatePattern
            End Select
        End Function

        Public Overrides Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If TypeOf value Is DateTime Then Return DirectCast(value, DateTime).ToString(GetDateFormat())
            Return Convert.ToString(value)
        End Function
    End Class

    Public Class RepositoryItemCheckedComboBoxEdit
        Inherits RepositoryItemPopupBase

        Private ReadOnly _items As New CheckedListBoxItemCollection

        Public ReadOnly Property Items As CheckedListBoxItemCollection
            Get
                Return _items
            End Get
        End Property

        ''' <summary>The character between checked values in the editor's text.</summary>
        Public Property SeparatorChar As Char = ","c
    End Class

    ''' <summary>Settings of a numeric editor with a calculator drop-down (used in grid cells).</summary>
    Public Class RepositoryItemCalcEdit
        Inherits RepositoryItemPopupBase

        Public Property Precision As Integer = 2
    End Class

    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemPopupBase

        Private _dataSource As Object
        Private _displayMember As String = ""
        Private _valueMember As String = ""

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property DisplayMember As String
            Get
                Return _displayMember
            End Get
            Set(value As String)
                _displayMember = If(value, "")
                OnPropertiesChanged()
            End Set
        End Property

        Public Property ValueMember As String
            Get
                Return _valueMember
            End Get
            Set(value As String)
                _valueMember = If(value, "")
                OnPropertiesChanged()
            End Set
        End Property
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        Private _caption As String = "Check"

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                OnPropertiesChanged()
            End Set
        End Property

        Public Property ValueChecked As Object = True
        Public Property ValueUnchecked As Object = False
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem

        Private _sizeMode As PictureSizeMode = PictureSizeMode.Clip

        Public Property SizeMode As PictureSizeMode
            Get
                Return _sizeMode
            End Get
            Set(value As PictureSizeMode)
                _sizeMode = value
                OnPropertiesChanged()
            End Set
        End Property

        Public Property ShowMenu As Boolean = True

        Public Overrides Function GetDisplayText(value As Object) As String
            Return ""
        End Function
    End Class

End Namespace
