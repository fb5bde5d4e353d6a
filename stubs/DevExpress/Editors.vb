' Stand-in for DevExpress WinForms (XtraEditors): forms, labels, buttons, group boxes and the
' data editors, each a Windows Forms control (editors host a TextBox, ComboBox, DateTimePicker,
' CheckBox or PictureBox) with EditValue, Text, Properties and the events the program handles.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    ''' <summary>A Form whose Appearance sets its back colour, font and fore colour.</summary>
    Public Class XtraForm
        Inherits Form

        Private WithEvents _appearance As New AppearanceObject

        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return _appearance
            End Get
        End Property

        Private Sub AppearanceChanged(sender As Object, e As EventArgs) Handles _appearance.Changed
            _appearance.ApplyTo(Me)
        End Sub

        ''' <summary>Set when the form disposed itself while shown modally: it is disposed once ShowDialog has returned.</summary>
        Private _buangNanti As Boolean

        Public Overloads Function ShowDialog() As DialogResult
            Return ShowDialog(Nothing)
        End Function

        ''' <summary>Starts with no result, as on Windows (Mono keeps the one of the form's last showing).</summary>
        Public Overloads Function ShowDialog(owner As IWin32Window) As DialogResult
            DialogResult = DialogResult.None
            Dim hasil = MyBase.ShowDialog(owner)
            If _buangNanti Then MyBase.Dispose()
            Return hasil
        End Function

        ''' <summary>
        ''' A form shown modally that disposes itself ends its dialog, as on Windows; Mono's modal loop
        ''' would never end on a disposed form (and its controls would still be in their own handlers).
        ''' </summary>
        Public Overloads Sub Dispose()
            If Modal Then
                _buangNanti = True
                Hide()
            Else
                MyBase.Dispose()
            End If
        End Sub

        ''' <summary>
        ''' A modal form that hides itself ends its dialog with Cancel, as on Windows: Mono enables the
        ''' windows below a dialog again only when a result closes it.
        ''' </summary>
        Protected Overrides Sub SetVisibleCore(value As Boolean)
            If Not value AndAlso Modal AndAlso DialogResult = DialogResult.None Then DialogResult = DialogResult.Cancel
            MyBase.SetVisibleCore(value)
        End Sub
    End Class

    Public NotInheritable Class XtraMessageBox
        Private Sub New()
        End Sub

        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons, icon As MessageBoxIcon) As DialogResult
            ' Shows the plain Windows Forms MessageBox, not the skinned XtraMessageBox dialog; all
            ' four arguments are passed straight through.
            Return MessageBox.Show(text, caption, buttons, icon)
        End Function
    End Class

    Public Enum LabelAutoSizeMode
        [Default]
        None
        Horizontal
        Vertical
    End Enum

    ''' <summary>A Label whose Appearance sets font, colours and alignment.</summary>
    Public Class LabelControl
        Inherits Label

        Private WithEvents _appearance As New AppearanceObject
        Private _autoSizeMode As LabelAutoSizeMode = LabelAutoSizeMode.Default

        Public Sub New()
            AutoSize = True
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return _appearance
            End Get
        End Property

        ''' <summary>Default/Horizontal: the label grows to its text; None: fixed size; Vertical: fixed width, text wraps.</summary>
        Public Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return _autoSizeMode
            End Get
            Set(value As LabelAutoSizeMode)
                _autoSizeMode = value
                AutoSize = (value = LabelAutoSizeMode.Default OrElse value = LabelAutoSizeMode.Horizontal)
            End Set
        End Property

        Private Sub AppearanceChanged(sender As Object, e As EventArgs) Handles _appearance.Changed
            _appearance.ApplyTo(Me)
            If _appearance.Options.UseBackColor AndAlso Not _appearance.BackColor.IsEmpty Then BackColor = _appearance.BackColor
            If _appearance.TextOptions.HAlignment <> HorzAlignment.Default OrElse _appearance.TextOptions.VAlignment <> VertAlignment.Default Then
                TextAlign = _appearance.TextOptions.ToContentAlignment()
            End If
        End Sub
    End Class

    ''' <summary>A Button; its Image sits left of the text and Appearance sets font and colours.</summary>
    Public Class SimpleButton
        Inherits Button

        Private WithEvents _appearance As New AppearanceObject

        Public Sub New()
            TextImageRelation = TextImageRelation.ImageBeforeText
            UseVisualStyleBackColor = True
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
            Get
                Return _appearance
            End Get
        End Property

        Private Sub AppearanceChanged(sender As Object, e As EventArgs) Handles _appearance.Changed
            _appearance.ApplyTo(Me)
        End Sub
    End Class

    ''' <summary>A GroupBox with a caption (Text).</summary>
    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            SuspendLayout()
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ResumeLayout()
        End Sub

        Private WithEvents _appearanceCaption As New AppearanceObject

        Public ReadOnly Property AppearanceCaption As AppearanceObject
            Get
                Return _appearanceCaption
            End Get
        End Property

        Private Sub CaptionChanged(sender As Object, e As EventArgs) Handles _appearanceCaption.Changed
            _appearanceCaption.ApplyTo(Me)
        End Sub
    End Class

    ''' <summary>
    ''' Base of the data editors: a control hosting one inner Windows Forms control. EditValue is the
    ''' typed value and Text the text shown; setting either updates the other and raises
    ''' EditValueChanged, as does a change the user makes in the inner control.
    ''' </summary>
    Public MustInherit Class BaseEdit
        Inherits Control

        Private Shared ReadOnly SharedToolTip As New System.Windows.Forms.ToolTip
        Private ReadOnly _properties As RepositoryItem
        Private ReadOnly _inner As Control
        Private _editValue As Object
        Private _toolTip As String = ""
        ''' <summary>Above zero while the editor writes into its inner control (those changes are not the user's).</summary>
        Protected Updating As Integer

        Public Event EditValueChanged As EventHandler

        Protected Sub New()
            _properties = CreateRepositoryItem()
            _properties.OwnerEdit = Me
            AddHandler _properties.PropertiesChanged, AddressOf PropertiesChangedHandler
            _inner = CreateInnerControl()
            _inner.Dock = DockStyle.Fill
            Controls.Add(_inner)
            AddHandler _inner.KeyDown, Sub(s, e) OnKeyDown(e)
            AddHandler _inner.KeyUp, Sub(s, e) OnKeyUp(e)
            AddHandler _inner.KeyPress, AddressOf InnerKeyPress
            AddHandler _inner.Click, Sub(s, e) OnClick(e)
            AddHandler _inner.DoubleClick, Sub(s, e) OnDoubleClick(e)
            AddHandler _inner.MouseDown, Sub(s, e) OnMouseDown(e)
            AddHandler _inner.MouseUp, Sub(s, e) OnMouseUp(e)
            Size = New Size(100, 20)
        End Sub

        Protected MustOverride Function CreateRepositoryItem() As RepositoryItem
        Protected MustOverride Function CreateInnerControl() As Control

        ''' <summary>The value the user's input in the inner control stands for.</summary>
        Protected MustOverride Function ValueFromInner() As Object
        ''' <summary>Shows the current EditValue in the inner control.</summary>
        Protected MustOverride Sub ShowValueInInner()

        <Browsable(False)>
        Public ReadOnly Property Properties As RepositoryItem
            Get
                Return _properties
            End Get
        End Property

        Protected ReadOnly Property InnerControl As Control
            Get
                Return _inner
            End Get
        End Property

        Public Overridable Property EditValue As Object
            Get
                Return _editValue
            End Get
            Set(value As Object)
                SetEditValue(value, True)
            End Set
        End Property

        ''' <summary>Stores the value, shows it when asked, and raises EditValueChanged and TextChanged when it changed.</summary>
        Protected Sub SetEditValue(value As Object, show As Boolean)
            Dim old As Object = _editValue
            _editValue = value
            If show Then
                Updating += 1
                Try
                    ShowValueInInner()
                Finally
                    Updating -= 1
                End Try
            End If
            ' No change events while the designer still initialises the Properties.
            If Not ValuesEqual(old, value) AndAlso Not _properties.IsLoading Then
                OnEditValueChanged(EventArgs.Empty)
                MyBase.OnTextChanged(EventArgs.Empty)
            End If
        End Sub

        Private Shared Function ValuesEqual(a As Object, b As Object) As Boolean
            If a Is Nothing OrElse IsDBNull(a) Then Return b Is Nothing OrElse IsDBNull(b)
            If b Is Nothing OrElse IsDBNull(b) Then Return False
            Return a.Equals(b)
        End Function

        Protected Overridable Sub OnEditValueChanged(e As EventArgs)
            RaiseEvent EditValueChanged(Me, e)
        End Sub

        ''' <summary>Call from the inner control's change events: takes the user's input as the new EditValue.</summary>
        Protected Sub InnerValueChanged()
            If Updating > 0 Then Return
            SetEditValue(ValueFromInner(), False)
        End Sub

        ''' <summary>The text shown for EditValue.</summary>
        Public Overrides Property Text As String
            Get
                Return _properties.GetDisplayText(_editValue)
            End Get
            Set(value As String)
                If _properties Is Nothing Then Return
                EditValue = value
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            ' Raised from SetEditValue only, so the event follows EditValue.
        End Sub

        Private Sub InnerKeyPress(sender As Object, e As KeyPressEventArgs)
            OnKeyPress(e)
            If Not e.Handled AndAlso BlocksTyping() AndAlso Not Char.IsControl(e.KeyChar) Then e.Handled = True
        End Sub

        ''' <summary>True where the user may not type into the inner control (read-only, or no text editor).</summary>
        Protected Overridable Function BlocksTyping() As Boolean
            Return _properties.ReadOnly
        End Function

        Private Sub PropertiesChangedHandler(sender As Object, e As EventArgs)
            ApplyProperties()
        End Sub

        ''' <summary>Puts the Properties (appearance, read-only ...) onto the inner control.</summary>
        Protected Overridable Sub ApplyProperties()
            _properties.Appearance.ApplyTo(_inner)
        End Sub

        Public Property ToolTip As String
            Get
                Return _toolTip
            End Get
            Set(value As String)
                _toolTip = If(value, "")
                SharedToolTip.SetToolTip(_inner, _toolTip)
            End Set
        End Property

        ''' <summary>
        ''' ToolTipTitle and ToolTipIconType are only stored in this stub. The shared Windows Forms
        ''' ToolTip shows just the ToolTip text, with no title or icon, whereas DevExpress editors
        ''' show both in their tooltip.
        ''' </summary>
        Public Property ToolTipTitle As String = ""
        Public Property ToolTipIconType As ToolTipIconType = ToolTipIconType.None

        Public Shadows Function Focus() As Boolean
            Return _inner.Focus()
        End Function

        Public Shadows Sub [Select]()
            _inner.Select()
        End Sub
    End Class

    ''' <summary>A one-line text editor hosting a TextBox.</summary>
    Public Class TextEdit
        Inherits BaseEdit

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemTextEdit
        End Function

        Protected Overrides Function CreateInnerControl() As Control
            Dim tb As New TextBox
            AddHandler tb.TextChanged, Sub(s, e) InnerValueChanged()
            Return tb
        End Function

        <Browsable(False)>
        Public Shadows ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemTextEdit)
            End Get
        End Property

        Protected ReadOnly Property TextBox As TextBoxBase
            Get
                Return TryCast(InnerControl, TextBoxBase)
            End Get
        End Property

        Protected Overrides Function ValueFromInner() As Object
            Return InnerControl.Text
        End Function

        Protected Overrides Sub ShowValueInInner()
            InnerControl.Text = Properties.GetDisplayText(EditValue)
        End Sub

        Public Overrides Property Text As String
            Get
                If TextBox IsNot Nothing Then Return TextBox.Text
                Return MyBase.Text
            End Get
            Set(value As String)
                If TextBox IsNot Nothing Then
                    TextBox.Text = value
                Else
                    MyBase.Text = value
                End If
            End Set
        End Property

        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Dim tb = TryCast(InnerControl, TextBox)
            If tb IsNot Nothing Then
                tb.ReadOnly = Properties.ReadOnly
                tb.UseSystemPasswordChar = Properties.UseSystemPasswordChar
                tb.PasswordChar = Properties.PasswordChar
                ' A MaxLength of zero or less becomes the TextBox's default limit of 32767
                ' characters here, whereas in DevExpress zero means the text length is unlimited.
                tb.MaxLength = If(Properties.MaxLength > 0, Properties.MaxLength, 32767)
                tb.BorderStyle = If(Properties.BorderStyle = BorderStyles.NoBorder, BorderStyle.None, BorderStyle.Fixed3D)
                If Properties.Appearance.Options.UseTextOptions Then tb.TextAlign = Properties.Appearance.TextOptions.ToHorizontalAlignment()
            End If
        End Sub

        Protected Overrides Function BlocksTyping() As Boolean
            Return Properties.ReadOnly
        End Function

        Public Property SelectionStart As Integer
            Get
                Return If(TextBox IsNot Nothing, TextBox.SelectionStart, 0)
            End Get
            Set(value As Integer)
                If TextBox IsNot Nothing Then TextBox.SelectionStart = value
            End Set
        End Property

        Public Property SelectionLength As Integer
            Get
                Return If(TextBox IsNot Nothing, TextBox.SelectionLength, 0)
            End Get
            Set(value As Integer)
                If TextBox IsNot Nothing Then TextBox.SelectionLength = value
            End Set
        End Property

        Public Sub SelectAll()
            If TextBox IsNot Nothing Then TextBox.SelectAll()
        End Sub
    End Class

    ''' <summary>A multi-line text editor.</summary>
    Public Class MemoEdit
        Inherits TextEdit

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemMemoEdit
        End Function

        Protected Overrides Function CreateInnerControl() As Control
            Dim tb = DirectCast(MyBase.CreateInnerControl(), TextBox)
            tb.Multiline = True
            tb.AcceptsReturn = True
            tb.ScrollBars = ScrollBars.Vertical
            tb.WordWrap = True
            Return tb
        End Function

        <Browsable(False)>
        Public Shadows ReadOnly Property Properties As RepositoryItemMemoEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemMemoEdit)
            End Get
        End Property
    End Class

    ''' <summary>A text editor with buttons (Properties.Buttons); clicking one raises ButtonClick.</summary>
    Public Class ButtonEdit
        Inherits TextEdit

        Public Event ButtonClick As ButtonPressedEventHandler

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemButtonEdit
        End Function

        <Browsable(False)>
        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemButtonEdit)
            End Get
        End Property

        Protected Overridable Sub OnButtonClick(e As ButtonPressedEventArgs)
            RaiseEvent ButtonClick(Me, e)
        End Sub

        Protected Overrides Function BlocksTyping() As Boolean
            Return Properties.ReadOnly OrElse Properties.TextEditStyle <> TextEditStyles.Standard
        End Function
    End Class

    ''' <summary>Base of the editors with a drop-down.</summary>
    Public MustInherit Class PopupBaseEdit
        Inherits ButtonEdit

        <Browsable(False)>
        Public Shadows ReadOnly Property Properties As RepositoryItemPopupBase
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemPopupBase)
            End Get
        End Property

        Public MustOverride Sub ShowPopup()
    End Class

    ''' <summary>
    ''' A combo box of Properties.Items. EditValue is the chosen item (or the typed text); with
    ''' TextEditStyle DisableTextEditor the user can only pick from the list.
    ''' </summary>
    Public Class ComboBoxEdit
        Inherits PopupBaseEdit

        Private _lastIndex As Integer = -1
        Public Event SelectedIndexChanged As EventHandler
        Public Event SelectedValueChanged As EventHandler

        Public Sub New()
            AddHandler Properties.Items.Changed, AddressOf ItemsChanged
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemComboBox
        End Function

        Protected Overrides Function CreateInnerControl() As Control
            Dim cb As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDown, .IntegralHeight = False}
            AddHandler cb.TextChanged, Sub(s, e) InnerValueChanged()
            AddHandler cb.SelectedIndexChanged, Sub(s, e) InnerValueChanged()
            AddHandler cb.DropDown, AddressOf BeforeDropDown
            Return cb
        End Function

        <Browsable(False)>
        Public Shadows ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemComboBox)
            End Get
        End Property

        Private ReadOnly Property Combo As ComboBox
            Get
                Return DirectCast(InnerControl, ComboBox)
            End Get
        End Property

        Private Sub BeforeDropDown(sender As Object, e As EventArgs)
            ' A read-only combo shows its list but keeps its value.
            If Properties.ReadOnly Then BeginInvoke(New MethodInvoker(Sub() Combo.DroppedDown = False))
        End Sub

        Private Sub ItemsChanged(sender As Object, e As EventArgs)
            Updating += 1
            Try
                Combo.BeginUpdate()
                Combo.Items.Clear()
                For Each it In Properties.Items
                    Combo.Items.Add(If(it, ""))
                Next
                Combo.EndUpdate()
                ShowValueInInner()
            Finally
                Updating -= 1
            End Try
            ' New items give EditValue a new position without raising SelectedIndexChanged.
            _lastIndex = IndexOfValue(EditValue)
        End Sub

        Protected Overrides Function ValueFromInner() As Object
            Dim i As Integer = Combo.SelectedIndex
            If i >= 0 AndAlso i < Properties.Items.Count AndAlso Convert.ToString(Properties.Items(i)) = Combo.Text Then Return Properties.Items(i)
            Return Combo.Text
        End Function

        Protected Overrides Sub ShowValueInInner()
            Dim i As Integer = IndexOfValue(EditValue)
            If i >= 0 AndAlso i < Combo.Items.Count Then
                If Combo.SelectedIndex <> i Then Combo.SelectedIndex = i
            Else
                If Combo.SelectedIndex <> -1 Then Combo.SelectedIndex = -1
            End If
            Dim t As String = Properties.GetDisplayText(EditValue)
            If Combo.Text <> t Then Combo.Text = t
        End Sub

        Private Function IndexOfValue(value As Object) As Integer
            If value Is Nothing OrElse IsDBNull(value) Then Return -1
            Dim i As Integer = Properties.Items.IndexOf(value)
            If i >= 0 Then Return i
            Dim s As String = Convert.ToString(value)
            For j As Integer = 0 To Properties.Items.Count - 1
                If Convert.ToString(Properties.Items(j)) = s Then Return j
            Next
            Return -1
        End Function

        Protected Overrides Sub OnEditValueChanged(e As EventArgs)
            MyBase.OnEditValueChanged(e)
            CheckIndexChanged()
        End Sub

        Private Sub CheckIndexChanged()
            Dim i As Integer = IndexOfValue(EditValue)
            If i <> _lastIndex Then
                _lastIndex = i
                ' No selection events while the designer still initialises the Properties.
                If Properties.IsLoading Then Return
                RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
                RaiseEvent SelectedValueChanged(Me, EventArgs.Empty)
            End If
        End Sub

        ''' <summary>The position of EditValue in Properties.Items (-1: not in the list); setting it picks that item.</summary>
        <Browsable(False)>
        Public Property SelectedIndex As Integer
            Get
                Return IndexOfValue(EditValue)
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < Properties.Items.Count Then
                    EditValue = Properties.Items(value)
                Else
                    EditValue = Nothing
                End If
            End Set
        End Property

        <Browsable(False)>
        Public Property SelectedItem As Object
            Get
                Dim i As Integer = SelectedIndex
                Return If(i >= 0, Properties.Items(i), Nothing)
            End Get
            Set(value As Object)
                EditValue = value
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return Combo.Text
            End Get
            Set(value As String)
                EditValue = value
            End Set
        End Property

        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Combo.MaxDropDownItems = Math.Max(1, Properties.DropDownRows)
        End Sub

        Public Overrides Sub ShowPopup()
            If Not Properties.ReadOnly Then Combo.DroppedDown = True
        End Sub
    End Class

    ''' <summary>
    ''' A date editor hosting a DateTimePicker. EditValue is a DateTime (or Nothing: shown empty);
    ''' Text is the date in the display format (DisplayFormat, else the mask, else the short date).
    ''' </summary>
    Public Class DateEdit
        Inherits PopupBaseEdit

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemDateEdit
        End Function

        Protected Overrides Function CreateInnerControl() As Control
            Dim dp As New DateTimePicker With {.Format = DateTimePickerFormat.Custom, .CustomFormat = " "}
            AddHandler dp.ValueChanged, Sub(s, e)
                                            If Updating > 0 Then Return
                                            InnerValueChanged()
                                            dp.CustomFormat = Properties.GetDateFormat()
                                        End Sub
            Return dp
        End Function

        <Browsable(False)>
        Public Shadows ReadOnly Property Properties As RepositoryItemDateEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemDateEdit)
            End Get
        End Property

        Private ReadOnly Property Picker As DateTimePicker
            Get
                Return DirectCast(InnerControl, DateTimePicker)
            End Get
        End Property

        ''' <summary>The picked day; the time of day only where the format shows one.</summary>
        Protected Overrides Function ValueFromInner() As Object
            Dim f As String = Properties.GetDateFormat()
            If f.Contains("H") OrElse f.Contains("h") Then Return Picker.Value
            Return Picker.Value.Date
        End Function

        Protected Overrides Sub ShowValueInInner()
            If TypeOf EditValue Is DateTime Then
                Dim d As DateTime = DirectCast(EditValue, DateTime)
                ' Only the date shown is clamped to the DateTimePicker's range; EditValue keeps
                ' the value it was given. Once the user changes the picker, the clamped date
                ' becomes the EditValue. A DevExpress DateEdit shows any DateTime as it is.
                If d < Picker.MinDate Then d = Picker.MinDate
                If d > Picker.MaxDate Then d = Picker.MaxDate
                Picker.Value = d
                Picker.CustomFormat = Properties.GetDateFormat()
            Else
                Picker.CustomFormat = " "
            End If
        End Sub

        ''' <summary>EditValue as a date; DateTime.MinValue while it is empty.</summary>
        <Browsable(False)>
        Public Property DateTime As DateTime
            Get
                If TypeOf EditValue Is DateTime Then Return DirectCast(EditValue, DateTime)
                Return DateTime.MinValue
            End Get
            Set(value As DateTime)
                EditValue = value
            End Set
        End Property

        ''' <summary>Takes a DateTime, a text holding a date, or Nothing/DBNull/"" for empty.</summary>
        Public Overrides Property EditValue As Object
            Get
                Return MyBase.EditValue
            End Get
            Set(value As Object)
                If TypeOf value Is String Then
                    Dim s As String = DirectCast(value, String)
                    Dim d As DateTime
                    If s.Trim() = "" Then
                        value = Nothing
                    ElseIf DateTime.TryParseExact(s, Properties.GetDateFormat(), Globalization.CultureInfo.CurrentCulture, Globalization.DateTimeStyles.None, d) OrElse DateTime.TryParse(s, d) Then
                        value = d
                    Else
                        Return
                    End If
                ElseIf IsDBNull(value) Then
                    value = Nothing
                End If
                MyBase.EditValue = value
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return Properties.GetDisplayText(EditValue)
            End Get
            Set(value As String)
                EditValue = value
            End Set
        End Property

        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Picker.Enabled = Not Properties.ReadOnly
            Updating += 1
            Try
                Picker.MinDate = DateTimePicker.MinimumDateTime
                Picker.MaxDate = If(Properties.MaxValue > DateTimePicker.MinimumDateTime, Properties.MaxValue, DateTimePicker.MaximumDateTime)
                If Properties.MinValue > DateTimePicker.MinimumDateTime AndAlso Properties.MinValue <= Picker.MaxDate Then Picker.MinDate = Properties.MinValue
                ShowValueInInner()
            Finally
                Updating -= 1
            End Try
        End Sub

        Public Overrides Sub ShowPopup()
            Picker.Focus()
            ' Opens the hosted DateTimePicker's own calendar by focusing it and sending Alt+Down.
            ' There is no DevExpress popup calendar here, so the popup's look and options do not
            ' apply.
            SendKeys.Send("%{DOWN}")
        End Sub
    End Class

    ''' <summary>
    ''' A drop-down list of Properties.Items with a check box each. Text (and EditValue) is the
    ''' checked values joined by the separator and a space, e.g. "08:30, 12:30".
    ''' </summary>
    Public Class CheckedComboBoxEdit
        Inherits PopupBaseEdit

        Private ReadOnly _list As New CheckedListBox With {.CheckOnClick = True, .BorderStyle = BorderStyle.None}
        Private ReadOnly _dropDown As New ToolStripDropDown With {.AutoSize = False, .Padding = Padding.Empty}

        Public Sub New()
            Dim host As New ToolStripControlHost(_list) With {.AutoSize = False, .Margin = Padding.Empty, .Padding = Padding.Empty}
            _dropDown.Items.Add(host)
            AddHandler _dropDown.Closed, AddressOf DropDownClosed
            AddHandler InnerControl.Click, Sub(s, e) ShowPopup()
            AddHandler Properties.Items.Changed, Sub(s, e) ShowValueInInner()
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemCheckedComboBoxEdit
        End Function

        Protected Overrides Function CreateInnerControl() As Control
            Return New TextBox With {.ReadOnly = True, .BackColor = SystemColors.Window, .Cursor = Cursors.Hand}
        End Function

        <Browsable(False)>
        Public Shadows ReadOnly Property Properties As RepositoryItemCheckedComboBoxEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemCheckedComboBoxEdit)
            End Get
        End Property

        Private Function CheckedText() As String
            Dim parts As New List(Of String)
            For Each it In Properties.Items
                If it.Checked Then parts.Add(Convert.ToString(it.Value))
            Next
            Return String.Join(Properties.SeparatorChar & " ", parts)
        End Function

        Protected Overrides Function ValueFromInner() As Object
            Return CheckedText()
        End Function

        ''' <summary>Checks the items named in EditValue and shows the checked ones.</summary>
        Protected Overrides Sub ShowValueInInner()
            Dim wanted As New HashSet(Of String)
            For Each p In Convert.ToString(If(EditValue, "")).Split(Properties.SeparatorChar)
                If p.Trim() <> "" Then wanted.Add(p.Trim())
            Next
            For Each it In Properties.Items
                it.CheckState = If(wanted.Contains(Convert.ToString(it.Value).Trim()), CheckState.Checked, CheckState.Unchecked)
            Next
            InnerControl.Text = CheckedText()
        End Sub

        Public Overrides Property Text As String
            Get
                Return CheckedText()
            End Get
            Set(value As String)
                EditValue = value
            End Set
        End Property

        Public Sub CheckAll()
            SetAllChecked(True)
        End Sub

        Public Sub UnCheckAll()
            SetAllChecked(False)
        End Sub

        Private Sub SetAllChecked(value As Boolean)
            For Each it In Properties.Items
                it.CheckState = If(value, CheckState.Checked, CheckState.Unchecked)
            Next
            Updating += 1
            Try
                InnerControl.Text = CheckedText()
            Finally
                Updating -= 1
            End Try
            SetEditValue(CheckedText(), False)
        End Sub

        Public Overrides Sub ShowPopup()
            If Properties.ReadOnly OrElse Not Enabled Then Return
            _list.Items.Clear()
            For Each it In Properties.Items
                _list.Items.Add(it, it.Checked)
            Next
            Dim h As Integer = Math.Min(Math.Max(1, _list.Items.Count), 12) * _list.ItemHeight + 6
            _list.Size = New Size(Math.Max(Width, 120), h)
            _dropDown.Items(0).Size = _list.Size
            _dropDown.Size = New Size(_list.Width + 2, h + 2)
            _dropDown.Show(Me, New Point(0, Height))
            _list.Focus()
        End Sub

        Private Sub DropDownClosed(sender As Object, e As ToolStripDropDownClosedEventArgs)
            For i As Integer = 0 To _list.Items.Count - 1
                Dim it = DirectCast(_list.Items(i), CheckedListBoxItem)
                it.CheckState = _list.GetItemCheckState(i)
            Next
            Updating += 1
            Try
                InnerControl.Text = CheckedText()
            Finally
                Updating -= 1
            End Try
            SetEditValue(CheckedText(), False)
        End Sub
    End Class

    ''' <summary>A drop-down list bound to Properties.DataSource: shows DisplayMember, EditValue is ValueMember.</summary>
    Public Class LookUpEdit
        Inherits PopupBaseEdit

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemLookUpEdit
        End Function

        Protected Overrides Function CreateInnerControl() As Control
            Dim cb As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList}
            AddHandler cb.SelectedIndexChanged, Sub(s, e) InnerValueChanged()
            Return cb
        End Function

        <Browsable(False)>
        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemLookUpEdit)
            End Get
        End Property

        Private ReadOnly Property Combo As ComboBox
            Get
                Return DirectCast(InnerControl, ComboBox)
            End Get
        End Property

        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Updating += 1
            Try
                If Not Object.Equals(Combo.DataSource, Properties.DataSource) OrElse Combo.DisplayMember <> Properties.DisplayMember OrElse Combo.ValueMember <> Properties.ValueMember Then
                    Combo.DataSource = Nothing
                    Combo.DisplayMember = Properties.DisplayMember
                    Combo.ValueMember = Properties.ValueMember
                    Combo.DataSource = Properties.DataSource
                End If
                ShowValueInInner()
            Finally
                Updating -= 1
            End Try
            Combo.Enabled = Not Properties.ReadOnly
        End Sub

        Protected Overrides Function ValueFromInner() As Object
            If Combo.SelectedIndex < 0 Then Return Nothing
            If Properties.ValueMember <> "" Then Return Combo.SelectedValue
            Return Combo.SelectedItem
        End Function

        Protected Overrides Sub ShowValueInInner()
            If EditValue Is Nothing OrElse Combo.DataSource Is Nothing Then
                Combo.SelectedIndex = -1
            ElseIf Properties.ValueMember <> "" Then
                Combo.SelectedValue = EditValue
            Else
                Combo.SelectedItem = EditValue
            End If
        End Sub

        Public Overrides Property Text As String
            Get
                Return Combo.Text
            End Get
            Set(value As String)
                Dim i As Integer = Combo.FindStringExact(value)
                If i >= 0 Then
                    Combo.SelectedIndex = i
                Else
                    EditValue = Nothing
                End If
            End Set
        End Property

        Public Overrides Sub ShowPopup()
            If Not Properties.ReadOnly Then Combo.DroppedDown = True
        End Sub
    End Class

    ''' <summary>A check box: Checked and EditValue (ValueChecked/ValueUnchecked) follow each other; Text is the caption.</summary>
    Public Class CheckEdit
        Inherits BaseEdit

        Public Event CheckedChanged As EventHandler
        Public Event CheckStateChanged As EventHandler

        Public Sub New()
            MyBase.EditValue = False
            ApplyProperties()
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemCheckEdit
        End Function

        Protected Overrides Function CreateInnerControl() As Control
            Dim cb As New CheckBox With {.AutoCheck = True}
            AddHandler cb.CheckedChanged, Sub(s, e) InnerValueChanged()
            Return cb
        End Function

        <Browsable(False)>
        Public Shadows ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemCheckEdit)
            End Get
        End Property

        Private ReadOnly Property Box As CheckBox
            Get
                Return DirectCast(InnerControl, CheckBox)
            End Get
        End Property

        Private Function IsCheckedValue(value As Object) As Boolean
            If value Is Nothing OrElse IsDBNull(value) Then Return False
            If Object.Equals(value, Properties.ValueChecked) Then Return True
            If Object.Equals(value, Properties.ValueUnchecked) Then Return False
            Try
                Return CBool(value)
            Catch ex As InvalidCastException
                Return False
            End Try
        End Function

        Protected Overrides Function ValueFromInner() As Object
            Return If(Box.Checked, Properties.ValueChecked, Properties.ValueUnchecked)
        End Function

        Protected Overrides Sub ShowValueInInner()
            Box.Checked = IsCheckedValue(EditValue)
        End Sub

        Protected Overrides Sub OnEditValueChanged(e As EventArgs)
            MyBase.OnEditValueChanged(e)
            RaiseEvent CheckedChanged(Me, e)
            RaiseEvent CheckStateChanged(Me, e)
        End Sub

        Public Property Checked As Boolean
            Get
                Return IsCheckedValue(EditValue)
            End Get
            Set(value As Boolean)
                EditValue = If(value, Properties.ValueChecked, Properties.ValueUnchecked)
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return Properties.Caption
            End Get
            Set(value As String)
                Properties.Caption = value
            End Set
        End Property

        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Box.Text = Properties.Caption
            Box.AutoCheck = Not Properties.ReadOnly
        End Sub
    End Class

    ''' <summary>Shows the image in EditValue (an Image or the bytes of one) in a PictureBox.</summary>
    Public Class PictureEdit
        Inherits BaseEdit

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemPictureEdit
        End Function

        Protected Overrides Function CreateInnerControl() As Control
            Return New PictureBox With {.SizeMode = PictureBoxSizeMode.Normal}
        End Function

        <Browsable(False)>
        Public Shadows ReadOnly Property Properties As RepositoryItemPictureEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemPictureEdit)
            End Get
        End Property

        Private ReadOnly Property Box As PictureBox
            Get
                Return DirectCast(InnerControl, PictureBox)
            End Get
        End Property

        <Browsable(False)>
        Public Property Image As Image
            Get
                Return Box.Image
            End Get
            Set(value As Image)
                EditValue = value
            End Set
        End Property

        Protected Overrides Function ValueFromInner() As Object
            Return Box.Image
        End Function

        Protected Overrides Sub ShowValueInInner()
            Dim v As Object = EditValue
            If TypeOf v Is Image Then
                Box.Image = DirectCast(v, Image)
            ElseIf TypeOf v Is Byte() AndAlso DirectCast(v, Byte()).Length > 0 Then
                Try
                    Box.Image = Image.FromStream(New IO.MemoryStream(DirectCast(v, Byte())))
                Catch ex As ArgumentException
                    Box.Image = Nothing
                End Try
            Else
                Box.Image = Nothing
            End If
        End Sub

        Public Overrides Property Text As String
            Get
                Return ""
            End Get
            Set(value As String)
            End Set
        End Property

        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Select Case Properties.SizeMode
                ' StretchHorizontal and StretchVertical stretch the image on both axes in this
                ' stub. In DevExpress they stretch along one axis only.
                Case PictureSizeMode.Stretch, PictureSizeMode.StretchHorizontal, PictureSizeMode.StretchVertical
                    Box.SizeMode = PictureBoxSizeMode.StretchImage
                ' Squeeze is treated as Zoom, so a small image is also enlarged to fill the box.
                ' In DevExpress, Squeeze shows an image that fits at its own size and only shrinks
                ' one that is too large.
                Case PictureSizeMode.Zoom, PictureSizeMode.Squeeze
                    Box.SizeMode = PictureBoxSizeMode.Zoom
                Case Else
                    Box.SizeMode = PictureBoxSizeMode.Normal
            End Select
            Box.BorderStyle = If(Properties.BorderStyle = BorderStyles.NoBorder, BorderStyle.None, BorderStyle.FixedSingle)
            If Properties.Appearance.Options.UseBackColor AndAlso Properties.Appearance.BackColor.A = 255 Then Box.BackColor = Properties.Appearance.BackColor
        End Sub
    End Class

End Namespace
