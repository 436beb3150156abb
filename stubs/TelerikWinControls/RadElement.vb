' Stand-in for Telerik WinControls' element model (Telerik.WinControls: RadElement, RadItem,
' ElementVisibility, the item collections and the element tree). Telerik's elements are drawn by
' their own engine; here each element only keeps its values and tells the WinForms control that
' shows it (see the ribbon, menu and list view files) when one of them changes.
Imports System.Collections.ObjectModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Telerik.WinControls

    Public Enum ElementVisibility
        Visible
        Hidden
        Collapsed
    End Enum

    ''' <summary>An element: the values the code and the designer code set on it.</summary>
    Public Class RadElement
        Private _text As String = ""
        Private _enabled As Boolean = True
        Private _visibility As ElementVisibility = ElementVisibility.Visible
        Private _image As Image

        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property Parent As RadElement
        Public ReadOnly Property Children As New List(Of RadElement)

        ' Values the designer code sets that only change how an element looks.
        Public Property AccessibleName As String
        Public Property AccessibleDescription As String
        Public Property Alignment As ContentAlignment = ContentAlignment.MiddleCenter
        Public Property AngleTransform As Single
        Public Property FlipText As Boolean
        Public Property Margin As Padding
        Public Property Padding As Padding
        Public Property RightToLeft As Boolean
        Public Property TextOrientation As Orientation = Orientation.Horizontal
        Public Property ImageIndex As Integer = -1
        Public Property ImageKey As String = ""

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = If(value, "")
                OnPropertyChanged("Text")
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                OnPropertyChanged("Enabled")
            End Set
        End Property

        ''' <summary>Hidden and Collapsed both take the element off the screen.</summary>
        Public Property Visibility As ElementVisibility
            Get
                Return _visibility
            End Get
            Set(value As ElementVisibility)
                _visibility = value
                OnPropertyChanged("Visibility")
            End Set
        End Property

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                OnPropertyChanged("Image")
            End Set
        End Property

        Private _textAlignment As ContentAlignment = ContentAlignment.MiddleCenter
        Public Property TextAlignment As ContentAlignment
            Get
                Return _textAlignment
            End Get
            Set(value As ContentAlignment)
                _textAlignment = value
                OnPropertyChanged("TextAlignment")
            End Set
        End Property

        Public Function GetChildAt(index As Integer) As RadElement
            Return Children(index)
        End Function

        ''' <summary>Called after a value changes; the element's control takes the new value over.</summary>
        Protected Overridable Sub OnPropertyChanged(propertyName As String)
        End Sub
    End Class

    ''' <summary>An element the user can click.</summary>
    Public Class RadItem
        Inherits RadElement

        Public Event Click As EventHandler

        Public Sub PerformClick()
            OnClick(EventArgs.Empty)
        End Sub

        Protected Overridable Sub OnClick(e As EventArgs)
            RaiseEvent Click(Me, e)
        End Sub

        ''' <summary>The WinForms control that shows the item on a ribbon (Nothing when it has none).</summary>
        Friend Overridable Function GetView() As Control
            Return Nothing
        End Function

        ''' <summary>The menu entry that shows the item on a menu (Nothing when it has none).</summary>
        Friend Overridable Function GetMenuView() As ToolStripItem
            Return Nothing
        End Function
    End Class

    ''' <summary>The items an element owns (RadRibbonBar.CommandTabs, RibbonTab.Items, RadMenu.Items, ...).
    ''' Each change is handed to the owner so that its control shows the items again.</summary>
    Public Class RadItemOwnerCollection
        Inherits Collection(Of RadItem)

        Private ReadOnly _owner As RadElement
        Private ReadOnly _changed As Action
        Private _adding As Boolean

        Friend Sub New(owner As RadElement, changed As Action)
            _owner = owner
            _changed = changed
        End Sub

        Public Sub AddRange(ParamArray items As RadItem())
            _adding = True
            Try
                For Each it In items
                    Add(it)
                Next
            Finally
                _adding = False
            End Try
            _changed()
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As RadItem)
            MyBase.InsertItem(index, item)
            item.Parent = _owner
            If Not _adding Then _changed()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As RadItem)
            MyBase.SetItem(index, item)
            item.Parent = _owner
            _changed()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).Parent = Nothing
            MyBase.RemoveItem(index)
            _changed()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each it In Me
                it.Parent = Nothing
            Next
            MyBase.ClearItems()
            _changed()
        End Sub
    End Class

    ''' <summary>Finds the element shown at a point of a control.</summary>
    Public Class RadElementTree
        Private ReadOnly _find As Func(Of Point, RadElement)

        Friend Sub New(find As Func(Of Point, RadElement))
            _find = find
        End Sub

        Public Function GetElementAtPoint(point As Point) As RadElement
            Return _find(point)
        End Function
    End Class

End Namespace
