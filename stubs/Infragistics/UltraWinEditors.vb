' Stand-in for the Infragistics WinForms control library (Infragistics.Win.UltraWinEditors), which can't be had here.
' A small working replacement written from this program's callers: the editors are text boxes
' (text, number, date, combo editor) with their editor buttons, a check box, an option set of
' radio buttons and a picture box. Members that only change looks are plain properties.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Globalization
Imports System.Windows.Forms
Imports Infragistics.Win

Namespace Infragistics.Win.UltraWinEditors

    Public Enum NumericType
        [Integer]
        [Double]
        [Decimal]
        [Long]
    End Enum

    ''' <summary>A button shown at the right of an editor; pressing it raises the editor's EditorButtonClick.</summary>
    Public Class EditorButton
        Friend Control As Button
        Private _text As String
        Public Property ButtonStyle As UIElementButtonStyle
        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                If Control IsNot Nothing Then Control.Text = If(String.IsNullOrEmpty(value), "...", value)
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The event arguments in this stub carry nothing, so a handler cannot tell which editor button
    ''' was pressed. The library's EditorButtonEventArgs names the button that raised the event.
    ''' </summary>
    Public Class EditorButtonEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>The editor buttons of an editor, each shown as a small button docked at its right.</summary>
    Public Class EditorButtonsCollection
        Inherits System.Collections.ObjectModel.Collection(Of EditorButton)
        Private ReadOnly _owner As EditorControlBase
        Friend Sub New(owner As EditorControlBase)
            _owner = owner
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As EditorButton)
            MyBase.InsertItem(index, item)
            Dim b As New Button With {.Dock = DockStyle.Right, .Width = 22, .Cursor = Cursors.Default, .TabStop = False,
                                      .Text = If(String.IsNullOrEmpty(item.Text), "...", item.Text)}
            item.Control = b
            AddHandler b.Click, Sub() _owner.OnEditorButtonClick(New EditorButtonEventArgs())
            _owner.Controls.Add(b)
        End Sub
    End Class

    ''' <summary>What the text editors share: a TextBox with appearance, editor buttons, a value and a drop-down.</summary>
    Public MustInherit Class EditorControlBase
        Inherits TextBox
        Implements ISupportInitialize

        Private _appearance As Appearance
        Private _buttonsRight As EditorButtonsCollection
        Private _popup As ToolStripDropDown

        Public Event EditorButtonClick As EventHandler(Of EditorButtonEventArgs)
        Public Event ValueChanged As EventHandler

        Public Property Appearance As Appearance
            Get
                If _appearance Is Nothing Then Me.Appearance = New Appearance()
                Return _appearance
            End Get
            Set(value As Appearance)
                Infragistics.Win.Appearance.Attach(Me, _appearance, value)
            End Set
        End Property

        Public ReadOnly Property ButtonsRight As EditorButtonsCollection
            Get
                If _buttonsRight Is Nothing Then _buttonsRight = New EditorButtonsCollection(Me)
                Return _buttonsRight
            End Get
        End Property

        ''' <summary>
        ''' DisplayStyle is only stored here, and the editor keeps the plain TextBox look whatever
        ''' it is set to.
        ''' </summary>
        Public Property DisplayStyle As EmbeddableElementDisplayStyle

        Protected Friend Overridable Sub OnEditorButtonClick(e As EditorButtonEventArgs)
            RaiseEvent EditorButtonClick(Me, e)
        End Sub

        Private _initializing As Boolean

        ''' <summary>Raised when the value changes, but not while the form sets the editor up (BeginInit to EndInit).</summary>
        Protected Overridable Sub OnValueChanged(e As EventArgs)
            If Not _initializing Then RaiseEvent ValueChanged(Me, e)
        End Sub

        ''' <summary>Adds the arrow button that opens the drop-down.</summary>
        Protected Sub AddDropDownButton()
            Dim b As New Button With {.Dock = DockStyle.Right, .Width = 18, .Text = "▼", .Cursor = Cursors.Default, .TabStop = False,
                                      .Font = New Font(FontFamily.GenericSansSerif, 6.0!)}
            AddHandler b.Click, Sub() ToggleDropdown()
            Controls.Add(b)
        End Sub

        ''' <summary>The control shown in the drop-down, made fresh each time it opens.</summary>
        Protected Overridable Function CreateDropDownContent() As Control
            Return Nothing
        End Function

        Public Sub ToggleDropdown()
            If _popup IsNot Nothing AndAlso _popup.Visible Then
                CloseDropDown()
                Return
            End If
            If [ReadOnly] OrElse Not Enabled Then Return
            Dim content = CreateDropDownContent()
            If content Is Nothing Then Return
            If _popup IsNot Nothing Then _popup.Dispose()
            _popup = New ToolStripDropDown With {.Padding = Padding.Empty, .AutoClose = True}
            _popup.Items.Add(New ToolStripControlHost(content) With {.Margin = Padding.Empty, .Padding = Padding.Empty, .AutoSize = False, .Size = content.Size})
            _popup.Show(Me, New Point(0, Height))
            content.Focus()
        End Sub

        Protected Sub CloseDropDown()
            ' closed, not disposed: the drop-down may still be handling the click that closes it
            If _popup IsNot Nothing Then _popup.Close()
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If Not e.Handled AndAlso (e.KeyCode = Keys.F4 OrElse (e.Alt AndAlso e.KeyCode = Keys.Down)) Then
                ToggleDropdown()
                e.Handled = True
            End If
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
        End Sub
    End Class

    ''' <summary>A text editor: its Value is its text.</summary>
    Public Class UltraTextEditor
        Inherits EditorControlBase

        Public Property Value As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                Text = If(value Is Nothing OrElse IsDBNull(value), "", value.ToString())
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            OnValueChanged(e)
        End Sub
    End Class

    ''' <summary>A number editor: accepts digits, shows the number with the separators and decimals of its MaskInput.</summary>
    Public Class UltraNumericEditor
        Inherits EditorControlBase

        Private _numericType As NumericType = NumericType.Integer
        Private _maskInput As String
        Private _lastValue As Object

        Public Sub New()
            TextAlign = HorizontalAlignment.Right
            Text = "0"
            _lastValue = Value
        End Sub

        Public Property NumericType As NumericType
            Get
                Return _numericType
            End Get
            Set(value As NumericType)
                Dim v = Me.Value
                _numericType = value
                Me.Value = v
            End Set
        End Property

        ''' <summary>"nnn,nnn.nn": digits, group separators and decimals; a leading "-" allows negative numbers.</summary>
        Public Property MaskInput As String
            Get
                Return _maskInput
            End Get
            Set(value As String)
                Dim v = Me.Value
                _maskInput = value
                Me.Value = v
            End Set
        End Property

        ''' <summary>
        ''' FormatString is only stored here, and the text is always formatted from MaskInput. The
        ''' library's numeric editor uses FormatString to display the value when it is not in edit
        ''' mode.
        ''' </summary>
        Public Property FormatString As String
        ''' <summary>
        ''' PromptChar is ignored because this stub shows no mask prompt characters in the text box.
        ''' </summary>
        Public Property PromptChar As Char
        ''' <summary>
        ''' MaxValue and MinValue are only stored, so this stub never limits the value by them. The
        ''' library's numeric editor keeps its value within that range.
        ''' </summary>
        Public Property MaxValue As Object
        Public Property MinValue As Object
        Public Property Nullable As Boolean
        Public Property NullText As String
        Public Property AlwaysInEditMode As Boolean
        ''' <summary>
        ''' No spin buttons are ever shown in this stub, whatever this is set to.
        ''' </summary>
        Public Property SpinButtonDisplayStyle As ButtonDisplayStyle

        Private ReadOnly Property Decimals As Integer
            Get
                If _numericType = NumericType.Integer OrElse _numericType = NumericType.Long Then Return 0
                Dim m = If(_maskInput, "")
                Dim dot = m.IndexOf("."c)
                If dot < 0 Then Return If(m = "", 2, 0)
                Return m.Length - dot - 1
            End Get
        End Property

        Private ReadOnly Property AllowsNegative As Boolean
            Get
                Return If(_maskInput, "-").Contains("-")
            End Get
        End Property

        Public Property Value As Object
            Get
                Dim s = Text.Trim()
                Dim nf = CultureInfo.CurrentCulture.NumberFormat
                s = s.Replace(nf.NumberGroupSeparator, "")
                Dim d As Decimal
                If s = "" OrElse s = "-" OrElse Not Decimal.TryParse(s, NumberStyles.Number, CultureInfo.CurrentCulture, d) Then
                    If Nullable AndAlso s = "" Then Return DBNull.Value
                    d = 0
                End If
                Select Case _numericType
                    Case NumericType.Integer : Return CInt(Math.Round(d))
                    Case NumericType.Long : Return CLng(Math.Round(d))
                    Case NumericType.Decimal : Return d
                    Case Else : Return CDbl(d)
                End Select
            End Get
            Set(value As Object)
                If value Is Nothing OrElse IsDBNull(value) OrElse (TypeOf value Is String AndAlso CStr(value).Trim() = "") Then
                    Text = If(Nullable, "", FormatNumber(0D))
                Else
                    Dim d As Decimal
                    If TypeOf value Is String Then
                        If Not Decimal.TryParse(CStr(value), NumberStyles.Number, CultureInfo.CurrentCulture, d) Then d = 0
                    Else
                        d = Convert.ToDecimal(value)
                    End If
                    Text = FormatNumber(d)
                End If
            End Set
        End Property

        Private Function FormatNumber(d As Decimal) As String
            Dim grouped = If(_maskInput, "").Contains(",")
            Return Math.Round(d, Decimals).ToString(If(grouped, "N", "F") & Decimals, CultureInfo.CurrentCulture)
        End Function

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.Handled OrElse Char.IsControl(e.KeyChar) OrElse Char.IsDigit(e.KeyChar) Then Return
            Dim nf = CultureInfo.CurrentCulture.NumberFormat
            If e.KeyChar = "-"c AndAlso AllowsNegative Then Return
            If Decimals > 0 AndAlso (e.KeyChar = "."c OrElse e.KeyChar = ","c) Then
                ' either key types the decimal separator of the culture
                If e.KeyChar.ToString() <> nf.NumberDecimalSeparator Then
                    e.Handled = True
                    SelectedText = nf.NumberDecimalSeparator
                End If
                Return
            End If
            e.Handled = True
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Dim v = Value
            Dim same = If(IsDBNull(v) OrElse IsDBNull(_lastValue) OrElse _lastValue Is Nothing, Object.Equals(v, _lastValue), Convert.ToDecimal(v) = Convert.ToDecimal(_lastValue))
            _lastValue = v
            If Not same Then OnValueChanged(e)
        End Sub

        Protected Overrides Sub OnEnter(e As EventArgs)
            MyBase.OnEnter(e)
            SelectAll()
        End Sub

        Public Event AfterExitEditMode As EventHandler

        Protected Overrides Sub OnLeave(e As EventArgs)
            Dim v = Value
            If Not IsDBNull(v) Then Text = FormatNumber(Convert.ToDecimal(v))
            MyBase.OnLeave(e)
            RaiseEvent AfterExitEditMode(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>A date editor: typed text or a date picked from the drop-down calendar; empty means no date.</summary>
    Public Class UltraDateTimeEditor
        Inherits EditorControlBase

        Private _maskInput As String
        Private _value As Object = Date.Today

        Public Sub New()
            AddDropDownButton()
            ShowValue()
        End Sub

        ''' <summary>"{date}" or a time mask such as "{LOC}hh:mm".</summary>
        Public Property MaskInput As String
            Get
                Return _maskInput
            End Get
            Set(value As String)
                _maskInput = value
                ShowValue()
            End Set
        End Property

        ''' <summary>
        ''' Dates are always shown as dd.MM.yyyy with the invariant culture, whatever the current
        ''' culture is. The library's "{date}" mask follows the culture's short date pattern.
        ''' </summary>
        Private ReadOnly Property DisplayFormat As String
            Get
                Dim m = If(_maskInput, "").Replace("{LOC}", "")
                If m.Contains("hh") AndAlso Not m.Contains("{date}") AndAlso Not m.Contains("dd") Then Return If(m.Contains("ss"), "HH:mm:ss", "HH:mm")
                Return "dd.MM.yyyy"
            End Get
        End Property

        Public Property Value As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                Dim d = ToDate(value)
                Dim changed = Not Object.Equals(d, _value)
                _value = d
                ShowValue()
                If changed Then OnValueChanged(EventArgs.Empty)
            End Set
        End Property

        Public Property DateTime As Date
            Get
                Return If(TypeOf _value Is Date, CDate(_value), Date.MinValue)
            End Get
            Set(value As Date)
                Me.Value = value
            End Set
        End Property

        Private Function ToDate(value As Object) As Object
            If value Is Nothing OrElse IsDBNull(value) Then Return Nothing
            If TypeOf value Is Date Then Return value
            Dim s = value.ToString().Trim()
            If s = "" Then Return Nothing
            Dim d As Date
            If Date.TryParseExact(s, {DisplayFormat, "dd.MM.yyyy", "d.M.yyyy", "dd.MM.yyyy HH:mm:ss", "HH:mm:ss", "HH:mm", "yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss"},
                                  CultureInfo.InvariantCulture, DateTimeStyles.None, d) OrElse Date.TryParse(s, d) Then Return d
            Return _value
        End Function

        Private Sub ShowValue()
            Text = If(TypeOf _value Is Date, CDate(_value).ToString(DisplayFormat, CultureInfo.InvariantCulture), "")
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            Value = Text
            MyBase.OnLeave(e)
        End Sub

        Protected Overrides Function CreateDropDownContent() As Control
            Dim cal As New MonthCalendar With {.MaxSelectionCount = 1}
            If TypeOf _value Is Date Then cal.SetDate(CDate(_value))
            AddHandler cal.DateSelected, Sub(s, e)
                                             Dim t = If(TypeOf _value Is Date, CDate(_value).TimeOfDay, TimeSpan.Zero)
                                             Value = e.Start.Date + t
                                             CloseDropDown()
                                             Focus()
                                         End Sub
            Return cal
        End Function
    End Class

    ''' <summary>A combo editor: a value list (or bound rows) to pick from in a drop-down list; Value is the picked item's value.</summary>
    Public Class UltraComboEditor
        Inherits EditorControlBase

        Private _items As ValueListItemsCollection
        Private _dataSource As Object
        Private _selectedIndex As Integer = -1
        Private _setting As Boolean

        Public Event SelectionChanged As EventHandler
        Public Event SelectionChangeCommitted As EventHandler

        Public Sub New()
            AddDropDownButton()
        End Sub

        Public ReadOnly Property Items As ValueListItemsCollection
            Get
                If _items Is Nothing Then _items = New ValueListItemsCollection With {.Changed = Sub() If _dataSource Is Nothing Then _selectedIndex = Math.Min(_selectedIndex, _items.Count - 1)}
                Return _items
            End Get
        End Property

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                LoadBound()
            End Set
        End Property
        Private _valueMember, _displayMember As String
        Public Property ValueMember As String
            Get
                Return _valueMember
            End Get
            Set(value As String)
                _valueMember = value
                LoadBound()
            End Set
        End Property
        Public Property DisplayMember As String
            Get
                Return _displayMember
            End Get
            Set(value As String)
                _displayMember = value
                LoadBound()
            End Set
        End Property
        Public Property MaxDropDownItems As Integer = 8

        ''' <summary>Fills the item list from the bound rows (again when a member is set after the data source).</summary>
        Private Sub LoadBound()
            If _dataSource Is Nothing Then Return
            Dim list As New BoundList(_dataSource, Nothing)
            Items.Clear()
            For Each row In list.Items
                Items.Add(list.GetValue(row, ValueMember), Convert.ToString(list.GetValue(row, If(String.IsNullOrEmpty(DisplayMember), ValueMember, DisplayMember))))
            Next
            SelectIndex(-1, False)
        End Sub

        Public Property SelectedIndex As Integer
            Get
                Return _selectedIndex
            End Get
            Set(value As Integer)
                SelectIndex(value, False)
            End Set
        End Property

        Private ReadOnly Property SelectedItem As ValueListItem
            Get
                Return If(_selectedIndex >= 0 AndAlso _selectedIndex < Items.Count, Items(_selectedIndex), Nothing)
            End Get
        End Property

        Public Property Value As Object
            Get
                If SelectedItem IsNot Nothing Then Return SelectedItem.DataValue
                Return If(Text = "", Nothing, Text)
            End Get
            Set(value As Object)
                Dim i = -1
                For k = 0 To Items.Count - 1
                    If BoundList.SameValue(Items(k).DataValue, value) Then i = k : Exit For
                Next
                If i >= 0 Then
                    SelectIndex(i, False)
                Else
                    _setting = True
                    _selectedIndex = -1
                    Text = If(value Is Nothing OrElse IsDBNull(value), "", value.ToString())
                    _setting = False
                    OnValueChanged(EventArgs.Empty)
                End If
            End Set
        End Property

        Private Sub SelectIndex(i As Integer, byUser As Boolean)
            Dim changed = i <> _selectedIndex
            _setting = True
            _selectedIndex = i
            Text = If(SelectedItem Is Nothing, If(i < 0, "", Text), SelectedItem.DisplayText)
            _setting = False
            If changed Then
                RaiseEvent SelectionChanged(Me, EventArgs.Empty)
                OnValueChanged(EventArgs.Empty)
                If byUser Then RaiseEvent SelectionChangeCommitted(Me, EventArgs.Empty)
            End If
        End Sub

        ''' <summary>Typed text picks the item it names.</summary>
        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            If _setting Then Return
            For k = 0 To Items.Count - 1
                If String.Equals(Items(k).DisplayText, Text, StringComparison.CurrentCultureIgnoreCase) Then SelectIndex(k, True) : Return
            Next
            If _selectedIndex >= 0 Then
                _selectedIndex = -1
                RaiseEvent SelectionChanged(Me, EventArgs.Empty)
            End If
            OnValueChanged(e)
        End Sub

        Protected Overrides Function CreateDropDownContent() As Control
            Dim lb As New ListBox With {.IntegralHeight = False, .Font = Font}
            For Each it In Items
                lb.Items.Add(it.DisplayText)
            Next
            lb.Size = New Size(Math.Max(Width, 120), Math.Max(1, Math.Min(Items.Count, MaxDropDownItems)) * lb.ItemHeight + 6)
            If _selectedIndex < Items.Count Then lb.SelectedIndex = _selectedIndex
            Dim pick = Sub()
                           If lb.SelectedIndex >= 0 Then SelectIndex(lb.SelectedIndex, True)
                           CloseDropDown()
                           Focus()
                       End Sub
            AddHandler lb.Click, Sub() pick()
            AddHandler lb.KeyDown, Sub(s, e) If e.KeyCode = Keys.Enter Then pick()
            Return lb
        End Function
    End Class

    Public Class UltraCheckEditor
        Inherits CheckBox
        Implements ISupportInitialize

        Private _appearance As Appearance
        Public Event CheckedValueChanged As EventHandler

        Public Shadows Property Appearance As Appearance
            Get
                If _appearance Is Nothing Then Me.Appearance = New Appearance()
                Return _appearance
            End Get
            Set(value As Appearance)
                Infragistics.Win.Appearance.Attach(Me, _appearance, value)
            End Set
        End Property
        Public Property BackColorInternal As Color
            Get
                Return BackColor
            End Get
            Set(value As Color)
                BackColor = value
            End Set
        End Property

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            MyBase.OnCheckedChanged(e)
            RaiseEvent CheckedValueChanged(Me, e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A set of radio buttons, one per item; Value is the checked item's value.</summary>
    Public Class UltraOptionSet
        Inherits Panel
        Implements ISupportInitialize

        Private ReadOnly _items As New ValueListItemsCollection
        Private _appearance As Appearance
        Private _checkedIndex As Integer = -1
        Private _building, _initializing As Boolean

        Public Event ValueChanged As EventHandler

        Public Sub New()
            _items.Changed = AddressOf BuildButtons
        End Sub

        Public ReadOnly Property Items As ValueListItemsCollection
            Get
                Return _items
            End Get
        End Property

        Public Property Appearance As Appearance
            Get
                If _appearance Is Nothing Then Me.Appearance = New Appearance()
                Return _appearance
            End Get
            Set(value As Appearance)
                Infragistics.Win.Appearance.Attach(Me, _appearance, value)
            End Set
        End Property
        Public Property BackColorInternal As Color
            Get
                Return BackColor
            End Get
            Set(value As Color)
                BackColor = value
            End Set
        End Property
        ''' <summary>Any border but none is drawn as a single line.</summary>
        Public Shadows Property BorderStyle As UIElementBorderStyle
            Get
                Return If(MyBase.BorderStyle = System.Windows.Forms.BorderStyle.None, UIElementBorderStyle.None, UIElementBorderStyle.Solid)
            End Get
            Set(value As UIElementBorderStyle)
                MyBase.BorderStyle = If(value = UIElementBorderStyle.None OrElse value = UIElementBorderStyle.Default, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property
        Public Property ItemOrigin As Point
        Public Property ItemSpacingHorizontal As Integer
        Public Property ItemSpacingVertical As Integer

        Public Property CheckedIndex As Integer
            Get
                Return _checkedIndex
            End Get
            Set(value As Integer)
                If value < 0 OrElse value >= Controls.Count Then
                    For Each rb As RadioButton In Controls
                        rb.Checked = False
                    Next
                    SetChecked(-1)
                Else
                    DirectCast(Controls(value), RadioButton).Checked = True
                End If
            End Set
        End Property

        Public Property Value As Object
            Get
                Return If(_checkedIndex >= 0, _items(_checkedIndex).DataValue, Nothing)
            End Get
            Set(value As Object)
                Dim idx = -1
                For k = 0 To _items.Count - 1
                    If BoundList.SameValue(_items(k).DataValue, value) Then idx = k : Exit For
                Next
                CheckedIndex = idx
            End Set
        End Property

        Private Sub SetChecked(i As Integer)
            If i = _checkedIndex Then Return
            _checkedIndex = i
            If Not _building AndAlso Not _initializing Then RaiseEvent ValueChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>One radio button per item, laid out top to bottom, then in further columns.</summary>
        Private Sub BuildButtons()
            _building = True
            If _checkedIndex >= _items.Count Then _checkedIndex = -1
            Controls.Clear()
            Dim y = ItemOrigin.Y, x = ItemOrigin.X
            For k = 0 To _items.Count - 1
                Dim item = _items(k)
                Dim rb As New RadioButton With {.Text = item.DisplayText, .AutoSize = True, .Location = New Point(x, y), .Font = Font}
                ' Mono keeps a new button at its default 104x24 until it is laid out, covering its neighbours
                rb.Size = rb.PreferredSize
                Dim index = k
                AddHandler rb.CheckedChanged, Sub() If rb.Checked Then SetChecked(index)
                Controls.Add(rb)
                If item.CheckState = CheckState.Checked OrElse k = _checkedIndex Then rb.Checked = True
                y += rb.PreferredSize.Height + ItemSpacingVertical
                If y + rb.PreferredSize.Height > Height AndAlso Height > 0 Then
                    y = ItemOrigin.Y : x += rb.PreferredSize.Width + ItemSpacingHorizontal + 8
                End If
            Next
            _building = False
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            BuildButtons()
        End Sub
    End Class

    Public Class UltraPictureBox
        Inherits PictureBox

        Private _appearance As Appearance
        Public Property Appearance As Appearance
            Get
                If _appearance Is Nothing Then Me.Appearance = New Appearance()
                Return _appearance
            End Get
            Set(value As Appearance)
                Infragistics.Win.Appearance.Attach(Me, _appearance, value)
            End Set
        End Property
        ''' <summary>Any border but none is drawn as a single line.</summary>
        Public Shadows Property BorderStyle As UIElementBorderStyle
            Get
                Return If(MyBase.BorderStyle = System.Windows.Forms.BorderStyle.None, UIElementBorderStyle.None, UIElementBorderStyle.Solid)
            End Get
            Set(value As UIElementBorderStyle)
                MyBase.BorderStyle = If(value = UIElementBorderStyle.None OrElse value = UIElementBorderStyle.Default, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property
        ''' <summary>
        ''' BorderShadowColor and ImageTransparentColor are only stored, and nothing in this stub
        ''' draws with them.
        ''' </summary>
        Public Property BorderShadowColor As Color

        ''' <summary>The image is shown whole, scaled to the box, when its aspect ratio is kept.</summary>
        Public Property MaintainAspectRatio As Boolean
            Get
                Return SizeMode = PictureBoxSizeMode.Zoom
            End Get
            Set(value As Boolean)
                SizeMode = If(value, PictureBoxSizeMode.Zoom, PictureBoxSizeMode.Normal)
            End Set
        End Property
        Public Property ImageTransparentColor As Color

        Public Shadows Property Image As Object
            Get
                Return MyBase.Image
            End Get
            Set(value As Object)
                MyBase.Image = TryCast(value, Image)
            End Set
        End Property
    End Class

End Namespace
