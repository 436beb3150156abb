' Stand-in for the Infragistics WinForms control library (Infragistics.Win), which can't be had here.
' A small working replacement written from this program's callers: shared enumerations, the
' Appearance object, value lists and the text editor base that the editors and the combo share.
' Members that only change how things look are plain properties that keep their value.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Infragistics.Win

    Public Enum DefaultableBoolean
        [Default]
        [True]
        [False]
    End Enum

    Public Enum UIElementButtonStyle
        [Default]
        AutoCompleteEditor
        Borderless
        FlatBorderless
        Office2003Button
        Office2007RibbonButton
        Office2010BackstageButton
        Office2010Button
        Office2010CalculatorButtonAlternate
        Office2010CommandButton
        Office2010QuickAccessButton
        Office2013Button
        Office2013ButtonSeamless
        VistaButton
        VisualStudio2005
        VisualStudio2005Button
        VisualStudio2005Toolbar
        Windows
        Windows7Button
        WindowsVista
        WindowsVistaButton
        WindowsVistaCalendarButton
        WindowsXPButton
        WindowsXPCommandButton
        WindowsXPToolbarButton
    End Enum

    Public Enum UIElementBorderStyle
        [Default]
        None
        Solid
        Dotted
    End Enum

    Public Enum GradientStyle
        [Default]
        Horizontal
        Vertical
        VerticalBump
        Elliptical
        ForwardDiagonal
    End Enum

    Public Enum GradientAlignment
        [Default]
        Element
    End Enum

    Public Enum EmbeddableElementDisplayStyle
        [Default]
        Standard
        Office2007
        Office2007Ribbon
        Office2007Semilight
        Office2010
        OfficeCommunicator2007
        OfficeLiveCaptionByCell
        ScenicRibbon
        System
        UltraFlat
        VisualStudio2005
        WindowsVista
    End Enum

    Public Enum HAlign
        [Default]
        Left
        Center
        Right
    End Enum

    ''' <summary>
    ''' This VAlign has only Default and Middle, while Infragistics' VAlign also has Top and Bottom.
    ''' So Top and Bottom cannot be chosen through this enum, though ApplyTo still reads "Bottom"
    ''' from TextVAlignAsString.
    ''' </summary>
    Public Enum VAlign
        [Default]
        Middle
    End Enum

    Public Enum HeaderStyle
        [Default]
        WindowsVista
        WindowsXPCommand
    End Enum

    Public Enum TextTrimming
        [Default]
        None
        EllipsisCharacter
    End Enum

    Public Enum SpinButtonDisplayStyle
        None
    End Enum

    Public Enum Alpha
        [Default]
        Opaque
        Transparent
    End Enum

    Public Enum ButtonDisplayStyle
        Always
        OnMouseEnter
    End Enum

    Public Enum DropDownListAlignment
        Left
        Right
    End Enum

    ''' <summary>Look of an element. Colours, image and text alignment are shown on the controls it is given to.</summary>
    Public Class Appearance
        Friend ReadOnly Owners As New List(Of Control)
        Private _backColor, _foreColor As Color
        Private _image As Object
        Private _hAlign, _vAlign As String

        Public Property BackColor As Color
            Get
                Return _backColor
            End Get
            Set(value As Color)
                _backColor = value : Changed()
            End Set
        End Property
        Public Property ForeColor As Color
            Get
                Return _foreColor
            End Get
            Set(value As Color)
                _foreColor = value : Changed()
            End Set
        End Property
        Public Property Image As Object
            Get
                Return _image
            End Get
            Set(value As Object)
                _image = value : Changed()
            End Set
        End Property
        Public Property TextHAlignAsString As String
            Get
                Return _hAlign
            End Get
            Set(value As String)
                _hAlign = value : Changed()
            End Set
        End Property
        Public Property TextVAlignAsString As String
            Get
                Return _vAlign
            End Get
            Set(value As String)
                _vAlign = value : Changed()
            End Set
        End Property
        Public Property TextHAlign As HAlign
            Get
                Return If(String.IsNullOrEmpty(_hAlign), HAlign.Default, CType([Enum].Parse(GetType(HAlign), _hAlign), HAlign))
            End Get
            Set(value As HAlign)
                TextHAlignAsString = value.ToString()
            End Set
        End Property
        Public Property BackColor2 As Color
        Public Property BorderColor As Color
        Public Property BackGradientStyle As GradientStyle
        Public Property BackGradientAlignment As GradientAlignment
        Public Property TextTrimming As TextTrimming
        Public Property BackColorAlpha As Alpha
        Public Property BorderAlpha As Alpha
        Public Property ImageHAlign As HAlign
        Public Property ImageVAlign As VAlign
        Public ReadOnly Property FontData As New FontData

        Private Sub Changed()
            For Each c In Owners
                ApplyTo(c)
            Next
        End Sub

        ''' <summary>
        ''' Infragistics controls paint their appearances themselves, but this stub copies the
        ''' appearance onto ordinary WinForms properties. A back colour with alpha below 255 goes
        ''' only to Label, ButtonBase, Panel and GroupBox, because other WinForms controls throw on
        ''' a transparent BackColor. The image goes only to buttons.
        ''' </summary>
        Friend Sub ApplyTo(c As Control)
            If Not _backColor.IsEmpty AndAlso (_backColor.A = 255 OrElse TypeOf c Is Label OrElse TypeOf c Is ButtonBase OrElse TypeOf c Is Panel OrElse TypeOf c Is GroupBox) Then c.BackColor = _backColor
            If Not _foreColor.IsEmpty Then c.ForeColor = _foreColor
            If TypeOf _image Is Image AndAlso TypeOf c Is ButtonBase Then DirectCast(c, ButtonBase).Image = DirectCast(_image, Image)
            If TypeOf c Is Label OrElse TypeOf c Is ButtonBase Then
                Dim h = If(_hAlign, ""), v = If(_vAlign, "")
                If h <> "" OrElse v <> "" Then
                    Dim col = If(h = "Center", 1, If(h = "Right", 2, 0))
                    Dim row = If(v = "Middle", 1, If(v = "Bottom", 2, If(v = "" AndAlso TypeOf c Is ButtonBase, 1, 0)))
                    If h = "" AndAlso TypeOf c Is ButtonBase Then col = 1
                    ' Text alignment uses the bit layout of ContentAlignment, four bits per row.
                    ' For example, "Center" with "Middle" gives row 1 and column 1, so 1 << 5 =
                    ' 32, which is MiddleCenter.
                    Dim align = CType(1 << (row * 4 + col), ContentAlignment)
                    If TypeOf c Is Label Then DirectCast(c, Label).TextAlign = align Else DirectCast(c, ButtonBase).TextAlign = align
                End If
            End If
        End Sub

        ''' <summary>Moves a control from the old appearance to the new one and shows the new one.</summary>
        Friend Shared Sub Attach(owner As Control, ByRef field As Appearance, value As Appearance)
            If field IsNot Nothing Then field.Owners.Remove(owner)
            field = value
            If value IsNot Nothing Then
                value.Owners.Add(owner)
                value.ApplyTo(owner)
            End If
        End Sub
    End Class

    ''' <summary>Font settings of an appearance (kept, not drawn).</summary>
    Public Class FontData
        Public Property BoldAsString As String
    End Class

    ''' <summary>An item of a value list: a value and the text shown for it.</summary>
    Public Class ValueListItem
        Public Property DataValue As Object
        Private _displayText As String
        Public Property DisplayText As String
            Get
                If _displayText Is Nothing AndAlso DataValue IsNot Nothing Then Return DataValue.ToString()
                Return _displayText
            End Get
            Set(value As String)
                _displayText = value
            End Set
        End Property
        Public Property CheckState As CheckState
        Public Property ForceApplyResources As String
        Public Overrides Function ToString() As String
            Return DisplayText
        End Function
    End Class

    ''' <summary>The items of an option set or combo editor; the owner is told when they change.</summary>
    Public Class ValueListItemsCollection
        Inherits System.Collections.ObjectModel.Collection(Of ValueListItem)
        Friend Changed As Action
        Public Overloads Function Add(dataValue As Object, Optional displayText As String = Nothing) As ValueListItem
            Dim item As New ValueListItem With {.DataValue = dataValue, .DisplayText = displayText}
            Add(item)
            Return item
        End Function
        Public Sub AddRange(newItems As ValueListItem())
            For Each i In newItems
                Items.Add(i)
            Next
            OnChanged()
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As ValueListItem)
            MyBase.InsertItem(index, item) : OnChanged()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index) : OnChanged()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems() : OnChanged()
        End Sub
        Private Sub OnChanged()
            If Changed IsNot Nothing Then Changed()
        End Sub
    End Class

    ''' <summary>Reads the rows of a bound data source (DataTable, DataView, DataSet + member, list); a DataSet with no member gives its first table.</summary>
    Friend Class BoundList
        Public ReadOnly Items As New List(Of Object)
        Public ReadOnly Source As Object
        Private ReadOnly _props As PropertyDescriptorCollection

        Public Sub New(dataSource As Object, dataMember As String)
            If dataSource Is Nothing Then Return
            If TypeOf dataSource Is DataSet AndAlso String.IsNullOrEmpty(dataMember) AndAlso DirectCast(dataSource, DataSet).Tables.Count > 0 Then dataSource = DirectCast(dataSource, DataSet).Tables(0)
            Dim list = ListBindingHelper.GetList(dataSource, If(dataMember, ""))
            Source = list
            If TypeOf list Is IEnumerable Then
                For Each o In DirectCast(list, IEnumerable)
                    Items.Add(o)
                Next
            End If
            If TypeOf list Is ITypedList Then
                _props = DirectCast(list, ITypedList).GetItemProperties(Nothing)
            ElseIf Items.Count > 0 Then
                _props = TypeDescriptor.GetProperties(Items(0))
            End If
        End Sub

        Public Function GetValue(item As Object, member As String) As Object
            If item Is Nothing Then Return Nothing
            If _props Is Nothing Then Return item
            If String.IsNullOrEmpty(member) Then Return If(_props.Count > 0, _props(0).GetValue(item), item)
            Dim p = _props.Find(member, True)
            If p Is Nothing Then Return item
            Return p.GetValue(item)
        End Function

        ''' <summary>The names of the rows' fields (the data's columns), in order.</summary>
        Public Function Members() As List(Of String)
            If _props Is Nothing Then Return New List(Of String)
            Return _props.Cast(Of PropertyDescriptor).Select(Function(p) p.Name).ToList()
        End Function

        Public Function IndexOfValue(value As Object, member As String) As Integer
            For i = 0 To Items.Count - 1
                If SameValue(GetValue(Items(i), member), value) Then Return i
            Next
            Return -1
        End Function

        Friend Shared Function SameValue(a As Object, b As Object) As Boolean
            If a Is Nothing OrElse b Is Nothing OrElse IsDBNull(a) OrElse IsDBNull(b) Then Return False
            If a.Equals(b) Then Return True
            Return String.Equals(Convert.ToString(a).Trim(), Convert.ToString(b).Trim(), StringComparison.OrdinalIgnoreCase)
        End Function
    End Class

End Namespace
