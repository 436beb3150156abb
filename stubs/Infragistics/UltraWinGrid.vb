' Stand-in for the Infragistics WinForms control library (Infragistics.Win.UltraWinGrid), which can't be had here.
' A small working replacement written from this program's callers: UltraCombo is a text box whose
' drop-down is a DataGridView of the bound rows; the columns' Hidden, Width and Header.Caption set
' on DisplayLayout.Bands(0) are shown there. Other layout members only change looks and keep their value.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors

Namespace Infragistics.Win.UltraWinGrid

    Public Enum CellClickAction
        [Default]
        CellSelect
        EditAndSelectText
        RowSelect
    End Enum
    Public Enum HeaderClickAction
        [Default]
        SortMulti
        SortSingle
    End Enum
    Public Enum RowLayoutStyle
        None
        ColumnLayout
        GroupLayout
    End Enum
    Public Enum ScrollBounds
        ScrollToLastItem
        ScrollToFill
    End Enum
    Public Enum ScrollStyle
        Deferred
        Immediate
    End Enum
    Public Enum SortIndicator
        [Default]
        None
        Ascending
    End Enum
    Public Enum ViewStyle
        MultiBand
        SingleBand
        Standard
    End Enum
    Public Enum ViewStyleBand
        Vertical
        Horizontal
        OutlookGroupBy
    End Enum

    Public Class ColumnHeader
        Public Property Caption As String
        Public Property VisiblePosition As Integer
    End Class

    Public Class UltraGridColumn
        Public Sub New(key As String)
            Me.Key = key
        End Sub
        Public ReadOnly Property Key As String
        Public ReadOnly Property Header As New ColumnHeader
        Public Property Hidden As Boolean
        Public Property Width As Integer
        Public Property SortIndicator As SortIndicator
    End Class

    ''' <summary>Columns by key or by position; a key not yet known is added, so its settings apply when the data has it.
    ''' Binding puts the data's columns first, in the data's order.</summary>
    Public Class ColumnsCollection
        Inherits System.Collections.ObjectModel.KeyedCollection(Of String, UltraGridColumn)
        Public Sub New()
            MyBase.New(StringComparer.OrdinalIgnoreCase)
        End Sub
        Protected Overrides Function GetKeyForItem(item As UltraGridColumn) As String
            Return item.Key
        End Function
        Default Public Overloads ReadOnly Property Item(key As String) As UltraGridColumn
            Get
                ' An unknown key adds a new column here instead of failing; the library's
                ' collection throws for a key it does not hold.
                If Not Contains(key) Then Add(New UltraGridColumn(key))
                Return MyBase.Item(key)
            End Get
        End Property
        ''' <summary>Puts the columns of the bound data at their positions, keeping the settings made by key.</summary>
        Friend Sub Bind(keys As IList(Of String))
            For i = 0 To keys.Count - 1
                Dim c = Item(keys(i))
                Remove(c)
                Insert(i, c)
            Next
        End Sub
        Public Sub AddRange(columns As Object())
            For Each c As UltraGridColumn In columns
                If Not Contains(c.Key) Then Add(c)
            Next
        End Sub
    End Class

    Public Class UltraGridBand
        ''' <summary>
        ''' The parentIndex argument is ignored, so every band made here has no parent band; the
        ''' library uses it to link a child band to its parent.
        ''' </summary>
        Public Sub New(key As String, parentIndex As Integer)
            Me.Key = key
        End Sub
        Public ReadOnly Property Key As String
        Public ReadOnly Property Columns As New ColumnsCollection
        Public Property RowLayoutStyle As RowLayoutStyle
    End Class

    ''' <summary>The bands of a layout; band 0 (the rows of the data source) is made when first asked for.</summary>
    Public Class BandsCollection
        Inherits System.Collections.ObjectModel.Collection(Of UltraGridBand)
        Default Public Overloads ReadOnly Property Item(index As Integer) As UltraGridBand
            Get
                While Count <= index
                    Add(New UltraGridBand("Band " & Count, -1))
                End While
                Return MyBase.Item(index)
            End Get
        End Property
    End Class

    Public Class UltraGridOverride
        Public Property ActiveCellAppearance As Appearance
        Public Property ActiveRowAppearance As Appearance
        Public Property BorderStyleCell As UIElementBorderStyle
        Public Property BorderStyleRow As UIElementBorderStyle
        Public Property CardAreaAppearance As Appearance
        Public Property CellAppearance As Appearance
        Public Property CellClickAction As CellClickAction
        Public Property CellPadding As Integer
        Public Property GroupByRowAppearance As Appearance
        Public Property HeaderAppearance As Appearance
        Public Property HeaderClickAction As HeaderClickAction
        Public Property HeaderStyle As HeaderStyle
        Public Property RowAppearance As Appearance
        Public Property RowSelectors As DefaultableBoolean
        Public Property TemplateAddRowAppearance As Appearance
    End Class

    Public Class GroupByBox
        Public Property Appearance As Appearance
        Public Property BandLabelAppearance As Appearance
        Public Property BorderStyle As UIElementBorderStyle
        Public Property PromptAppearance As Appearance
    End Class

    Public Class UltraGridLayout
        Public ReadOnly Property Bands As New BandsCollection
        Public ReadOnly Property BandsSerializer As BandsCollection
            Get
                Return Bands
            End Get
        End Property
        Public Property Appearance As New Appearance
        Public ReadOnly Property Override As New UltraGridOverride
        Public ReadOnly Property GroupByBox As New GroupByBox
        Public Property BorderStyle As UIElementBorderStyle
        Public Property CaptionVisible As DefaultableBoolean
        Public Property MaxColScrollRegions As Integer
        Public Property MaxRowScrollRegions As Integer
        Public Property ScrollBounds As ScrollBounds
        Public Property ScrollStyle As ScrollStyle
        Public Property ViewStyle As ViewStyle
        Public Property ViewStyleBand As ViewStyleBand
    End Class

    ''' <summary>
    ''' These arguments carry nothing in this stub; the library's version also carries the selected
    ''' row.
    ''' </summary>
    Public Class RowSelectedEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>A combo over bound rows: Value is the ValueMember of the chosen row, the text its DisplayMember.</summary>
    Public Class UltraCombo
        Inherits EditorControlBase

        Private _dataSource As Object
        Private _dataMember, _valueMember, _displayMember As String
        Private _list As BoundList
        Private _row As Integer = -1
        Private _lastValue As Object
        Private _setting As Boolean

        Public Event RowSelected As EventHandler(Of RowSelectedEventArgs)

        Public Sub New()
            AddDropDownButton()
        End Sub

        Public ReadOnly Property DisplayLayout As New UltraGridLayout
        Public Property MaxDropDownItems As Integer = 8

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                Rebind()
            End Set
        End Property
        Public Property DataMember As String
            Get
                Return _dataMember
            End Get
            Set(value As String)
                _dataMember = value
                Rebind()
            End Set
        End Property
        Public Property ValueMember As String
            Get
                Return _valueMember
            End Get
            Set(value As String)
                _valueMember = value
                Rebind()
            End Set
        End Property
        Public Property DisplayMember As String
            Get
                Return _displayMember
            End Get
            Set(value As String)
                _displayMember = value
                Rebind()
            End Set
        End Property

        ''' <summary>Reads the rows again and keeps the chosen value if the new rows hold it.</summary>
        Private Sub Rebind()
            Dim keep = If(_row >= 0, CurrentValue(), Nothing)
            _list = New BoundList(_dataSource, _dataMember)
            DisplayLayout.Bands(0).Columns.Bind(_list.Members())
            _row = -1
            If keep IsNot Nothing Then
                Dim i = _list.IndexOfValue(keep, _valueMember)
                If i >= 0 Then _row = i
            End If
            If _row >= 0 Then ShowRowText()
        End Sub

        Private Function DisplayOf(i As Integer) As String
            Return Convert.ToString(_list.GetValue(_list.Items(i), If(String.IsNullOrEmpty(_displayMember), _valueMember, _displayMember)))
        End Function

        Private Sub ShowRowText()
            _setting = True
            Text = DisplayOf(_row)
            _setting = False
        End Sub

        Private Function CurrentValue() As Object
            If _row >= 0 AndAlso _list IsNot Nothing AndAlso _row < _list.Items.Count Then Return _list.GetValue(_list.Items(_row), _valueMember)
            Return If(Text = "", Nothing, Text)
        End Function

        Public Property Value As Object
            Get
                Return CurrentValue()
            End Get
            Set(value As Object)
                Dim i = If(_list Is Nothing OrElse value Is Nothing, -1, _list.IndexOfValue(value, _valueMember))
                If i >= 0 Then
                    SelectRow(i)
                Else
                    _setting = True
                    Text = If(value Is Nothing OrElse IsDBNull(value), "", value.ToString())
                    _setting = False
                    ChangeRow(-1)
                End If
            End Set
        End Property

        Private Sub SelectRow(i As Integer)
            _row = -1
            ChangeRow(i, True)
        End Sub

        Private Sub ChangeRow(i As Integer, Optional force As Boolean = False)
            Dim rowChanged = force OrElse i <> _row
            _row = i
            If i >= 0 Then ShowRowText()
            If rowChanged Then RaiseEvent RowSelected(Me, New RowSelectedEventArgs())
            Dim v = CurrentValue()
            If Not Object.Equals(v, _lastValue) Then
                _lastValue = v
                OnValueChanged(EventArgs.Empty)
            End If
        End Sub

        ''' <summary>Typed text chooses the row whose shown text it is.</summary>
        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            If _setting OrElse _list Is Nothing Then Return
            For i = 0 To _list.Items.Count - 1
                If String.Equals(DisplayOf(i), Text, StringComparison.CurrentCultureIgnoreCase) Then
                    If i <> _row Then
                        _row = i
                        RaiseEvent RowSelected(Me, New RowSelectedEventArgs())
                    End If
                    ChangeRow(i)
                    Return
                End If
            Next
            ChangeRow(-1)
        End Sub

        Protected Overrides Function CreateDropDownContent() As Control
            If _list Is Nothing OrElse _dataSource Is Nothing Then Return Nothing
            Dim grid As New DataGridView With {.ReadOnly = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False,
                .RowHeadersVisible = False, .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .MultiSelect = False,
                .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None, .BackgroundColor = SystemColors.Window}
            Dim rows = Math.Max(1, Math.Min(_list.Items.Count, MaxDropDownItems))
            grid.Size = New Size(Math.Max(Width, 320), grid.ColumnHeadersHeight + rows * grid.RowTemplate.Height + 4)
            grid.BindingContext = New BindingContext()
            grid.DataSource = _list.Source
            AddHandler grid.DataBindingComplete, Sub()
                                                      ApplyColumns(grid)
                                                      If _row >= 0 AndAlso _row < grid.Rows.Count Then
                                                          grid.CurrentCell = grid.Rows(_row).Cells.Cast(Of DataGridViewCell).FirstOrDefault(Function(c) c.Visible)
                                                      End If
                                                  End Sub
            Dim pick = Sub()
                           If grid.CurrentRow IsNot Nothing Then SelectRow(grid.CurrentRow.Index)
                           CloseDropDown()
                           Focus()
                       End Sub
            AddHandler grid.CellClick, Sub(s, e) If e.RowIndex >= 0 Then pick()
            AddHandler grid.KeyDown, Sub(s, e)
                                         If e.KeyCode = Keys.Enter Then e.Handled = True : pick()
                                     End Sub
            Return grid
        End Function

        ''' <summary>Shows the Hidden, Width and Header.Caption of band 0's columns on the drop-down grid.</summary>
        Private Sub ApplyColumns(grid As DataGridView)
            If DisplayLayout.Bands.Count = 0 Then Return
            Dim cols = DisplayLayout.Bands(0).Columns
            For Each gc As DataGridViewColumn In grid.Columns
                Dim key = If(String.IsNullOrEmpty(gc.DataPropertyName), gc.Name, gc.DataPropertyName)
                If Not cols.Contains(key) Then Continue For
                Dim c = cols(key)
                gc.Visible = Not c.Hidden
                If c.Width > 0 Then gc.Width = c.Width
                If Not String.IsNullOrEmpty(c.Header.Caption) Then gc.HeaderText = c.Header.Caption
            Next
        End Sub
    End Class

End Namespace
