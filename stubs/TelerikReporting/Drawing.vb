' Stand-in for Telerik Reporting's Telerik.Reporting.Drawing namespace (units, points, sizes,
' margins, styles, style rules and selectors). It only holds what the report classes set; no
' layout or drawing is done with it. Written from the calls in Jalvelix and CalriFen.

Namespace Telerik.Reporting.Drawing

    Public Enum UnitType
        Pixel
        Point
        Inch
        Mm
        Cm
    End Enum

    ''' <summary>A length with its unit, as the designer files write it (Unit.Mm(2.5R) ...).</summary>
    Public Structure Unit
        Public ReadOnly Property Value As Double
        Public ReadOnly Property Type As UnitType

        Public Sub New(value As Double, type As UnitType)
            Me.Value = value
            Me.Type = type
        End Sub

        Public Shared Function Mm(value As Double) As Unit
            Return New Unit(value, UnitType.Mm)
        End Function

        Public Shared Function Cm(value As Double) As Unit
            Return New Unit(value, UnitType.Cm)
        End Function

        Public Shared Function Inch(value As Double) As Unit
            Return New Unit(value, UnitType.Inch)
        End Function

        Public Shared Function Point(value As Double) As Unit
            Return New Unit(value, UnitType.Point)
        End Function

        Public Shared Function Pixel(value As Double) As Unit
            Return New Unit(value, UnitType.Pixel)
        End Function
    End Structure

    Public Structure PointU
        Public Property X As Unit
        Public Property Y As Unit

        Public Sub New(x As Unit, y As Unit)
            Me.X = x
            Me.Y = y
        End Sub
    End Structure

    Public Structure SizeU
        Public Property Width As Unit
        Public Property Height As Unit

        Public Sub New(width As Unit, height As Unit)
            Me.Width = width
            Me.Height = height
        End Sub
    End Structure

    Public Structure MarginsU
        Public Property Left As Unit
        Public Property Right As Unit
        Public Property Top As Unit
        Public Property Bottom As Unit

        Public Sub New(left As Unit, right As Unit, top As Unit, bottom As Unit)
            Me.Left = left
            Me.Right = right
            Me.Top = top
            Me.Bottom = bottom
        End Sub
    End Structure

    Public Enum BorderType
        None
        Solid
        Dashed
        Dotted
        [Double]
        DotDash
    End Enum

    Public Enum HorizontalAlign
        Left
        Center
        Right
        Justify
    End Enum

    Public Enum VerticalAlign
        Top
        Middle
        Bottom
    End Enum

    Public Enum BackgroundRepeat
        Repeat
    End Enum

    Public Enum ImageSizeMode
        AutoSize
        Center
        Normal
        ScaleProportional
        Stretch
    End Enum

    ''' <summary>A value per side (Default for all four unless a side is set).</summary>
    Public Class SideValues(Of T)
        Public Property [Default] As T
        ''' <summary>
        ''' In this stub each side is stored on its own, so a side that was never set reads as the
        ''' type's default value and not as Default. In Telerik, an unset side takes Default.
        ''' </summary>
        Public Property Top As T
        Public Property Bottom As T
        Public Property Left As T
        Public Property Right As T
    End Class

    Public Class BorderStyle
        Inherits SideValues(Of BorderType)
    End Class

    Public Class BorderColor
        Inherits SideValues(Of System.Drawing.Color)
    End Class

    Public Class BorderWidth
        Inherits SideValues(Of Unit)
    End Class

    Public Class Padding
        Inherits SideValues(Of Unit)
    End Class

    Public Class Font
        Public Property Name As String = "Arial"
        Public Property Size As Unit = Unit.Point(10)
        Public Property Bold As Boolean
        Public Property Italic As Boolean
        Public Property Underline As Boolean
        Public Property Strikeout As Boolean
    End Class

    Public Class Style
        Public ReadOnly Property Font As New Font()
        Public ReadOnly Property BorderStyle As New BorderStyle()
        Public ReadOnly Property BorderColor As New BorderColor()
        Public ReadOnly Property BorderWidth As New BorderWidth()
        Public ReadOnly Property Padding As New Padding()
        Public Property Color As System.Drawing.Color = System.Drawing.Color.Black
        Public Property BackgroundColor As System.Drawing.Color = System.Drawing.Color.Transparent
        Public Property TextAlign As HorizontalAlign
        Public Property VerticalAlign As VerticalAlign
        Public Property Visible As Boolean = True
    End Class

    ''' <summary>Picks the report items a style rule or formatting rule applies to.</summary>
    Public Interface ISelector
    End Interface

    Public Class StyleSelector
        Implements ISelector

        Public Property StyleName As String

        Public Sub New(styleName As String)
            Me.StyleName = styleName
        End Sub
    End Class

    Public Class TypeSelector
        Implements ISelector

        Public Property Type As System.Type

        Public Sub New(type As System.Type)
            Me.Type = type
        End Sub
    End Class

    Public Class SelectorCollection
        Inherits System.Collections.ObjectModel.Collection(Of ISelector)

        Public Sub AddRange(selectors As IEnumerable(Of ISelector))
            For Each s In selectors
                Add(s)
            Next
        End Sub
    End Class

    Public Class StyleRule
        Public ReadOnly Property Selectors As New SelectorCollection()
        Public ReadOnly Property Style As New Style()
    End Class

    Public Class StyleSheet
        Inherits System.Collections.ObjectModel.Collection(Of StyleRule)

        Public Sub AddRange(rules As IEnumerable(Of StyleRule))
            For Each r In rules
                Add(r)
            Next
        End Sub
    End Class

    ''' <summary>A style applied to an item when all its filters hold (kept, not evaluated).</summary>
    Public Class FormattingRule
        Public ReadOnly Property Filters As New Telerik.Reporting.FilterCollection()
        Public ReadOnly Property Style As New Style()
    End Class

    Public Class FormattingRuleCollection
        Inherits System.Collections.ObjectModel.Collection(Of FormattingRule)

        Public Sub AddRange(rules As IEnumerable(Of FormattingRule))
            For Each r In rules
                Add(r)
            Next
        End Sub
    End Class

End Namespace
