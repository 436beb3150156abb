' Stand-in for Telerik WinControls' list view (Telerik.WinControls.UI: RadListView,
' ListViewDataItem, BaseListViewVisualItem), built on a scrolling WinForms panel: each item is a
' bordered label of ItemSize stacked from the top; a click on an item raises the list's MouseClick
' at that point, and ElementTree.GetElementAtPoint finds the item there.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Telerik.WinControls.UI

    ''' <summary>A list of text items.</summary>
    Public Class RadListView
        Inherits Panel
        Implements ISupportInitialize

        Private _itemSize As New Size(200, 20)
        Private _selected As ListViewDataItem

        Public ReadOnly Property Items As ListViewDataItemCollection
        Public ReadOnly Property ElementTree As RadElementTree

        Public Sub New()
            AutoScroll = True
            Items = New ListViewDataItemCollection(Me)
            ElementTree = New RadElementTree(AddressOf FindVisualItem)
        End Sub

        Public Property ItemSize As Size
            Get
                Return _itemSize
            End Get
            Set(value As Size)
                _itemSize = value
                Arrange()
            End Set
        End Property

        Public Property SelectedItem As ListViewDataItem
            Get
                Return _selected
            End Get
            Set(value As ListViewDataItem)
                ' Only recolours the labels: no SelectedItemChanged event is raised, unlike
                ' Telerik's RadListView, which raises it when the selection changes.
                _selected = value
                For Each item In Items
                    item.Visual.Label.BackColor = If(item Is value, SystemColors.Highlight, SystemColors.Window)
                    item.Visual.Label.ForeColor = If(item Is value, SystemColors.HighlightText, SystemColors.WindowText)
                Next
            End Set
        End Property

        ''' <summary>Places the items' labels one under the other.</summary>
        Friend Sub Arrange()
            SuspendLayout()
            Controls.Clear()
            Dim top = AutoScrollPosition.Y
            For Each item In Items
                Dim label = item.Visual.Label
                label.Bounds = New Rectangle(AutoScrollPosition.X, top, _itemSize.Width, _itemSize.Height)
                Controls.Add(label)
                top += _itemSize.Height
            Next
            ResumeLayout()
        End Sub

        Private Function FindVisualItem(point As Point) As RadElement
            For Each item In Items
                If item.Visual.Label.Bounds.Contains(point) Then Return item.Visual
            Next
            Return Nothing
        End Function

        ' A click on an item's label is a click on the list at that point.
        Friend Sub ItemMouseClick(label As Label, e As MouseEventArgs)
            ' Only raises the list's MouseClick: the clicked item does not become SelectedItem,
            ' unlike Telerik's RadListView, where clicking an item selects it.
            OnMouseClick(New MouseEventArgs(e.Button, e.Clicks, label.Left + e.X, label.Top + e.Y, e.Delta))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>An item of a RadListView: its text and the Key the code stores on it.</summary>
    Public Class ListViewDataItem
        Private _text As String
        Private _textAlignment As ContentAlignment = ContentAlignment.MiddleLeft

        Public Property Key As Object
        Friend ReadOnly Visual As BaseListViewVisualItem

        Public Sub New(text As String)
            _text = text
            Visual = New BaseListViewVisualItem(Me)
        End Sub

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                Visual.Label.Text = value
            End Set
        End Property

        Public Property TextAlignment As ContentAlignment
            Get
                Return _textAlignment
            End Get
            Set(value As ContentAlignment)
                _textAlignment = value
                Visual.Label.TextAlign = value
            End Set
        End Property
    End Class

    ''' <summary>The element that shows a ListViewDataItem (Data) on screen.</summary>
    Public Class BaseListViewVisualItem
        Inherits RadElement

        Public ReadOnly Property Data As ListViewDataItem
        Friend ReadOnly Label As New Label With {.BorderStyle = BorderStyle.FixedSingle, .BackColor = SystemColors.Window}

        Friend Sub New(data As ListViewDataItem)
            Me.Data = data
            Label.Text = data.Text
            Label.TextAlign = data.TextAlignment
        End Sub
    End Class

    Public Class ListViewDataItemCollection
        Inherits Collection(Of ListViewDataItem)

        Private ReadOnly _owner As RadListView

        Friend Sub New(owner As RadListView)
            _owner = owner
        End Sub

        Public Overloads Function Add(text As String) As ListViewDataItem
            Dim item As New ListViewDataItem(text)
            Add(item)
            Return item
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As ListViewDataItem)
            MyBase.InsertItem(index, item)
            AddHandler item.Visual.Label.MouseClick, AddressOf Label_MouseClick
            _owner.Arrange()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            RemoveHandler Me(index).Visual.Label.MouseClick, AddressOf Label_MouseClick
            If _owner.SelectedItem Is Me(index) Then _owner.SelectedItem = Nothing
            MyBase.RemoveItem(index)
            _owner.Arrange()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each it In Me
                RemoveHandler it.Visual.Label.MouseClick, AddressOf Label_MouseClick
            Next
            MyBase.ClearItems()
            _owner.SelectedItem = Nothing
            _owner.Arrange()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As ListViewDataItem)
            RemoveHandler Me(index).Visual.Label.MouseClick, AddressOf Label_MouseClick
            MyBase.SetItem(index, item)
            AddHandler item.Visual.Label.MouseClick, AddressOf Label_MouseClick
            _owner.Arrange()
        End Sub

        Private Sub Label_MouseClick(sender As Object, e As MouseEventArgs)
            _owner.ItemMouseClick(DirectCast(sender, Label), e)
        End Sub
    End Class

End Namespace
