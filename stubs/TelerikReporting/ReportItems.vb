' Stand-in for Telerik Reporting's report object model (Telerik.Reporting): Report, its sections
' and items (TextBox, HtmlTextBox, Panel, PictureBox, Barcode, SubReport), groups, filters,
' sortings and report parameters. It holds what the report classes' designer files and the
' program set; nothing is laid out or drawn. Written from the calls in Jalvelix and CalriFen.

Imports System.ComponentModel
Imports Telerik.Reporting.Drawing

Namespace Telerik.Reporting

    Public Enum DockingStyle
        None
        Top
        Bottom
        Left
        Right
        Fill
    End Enum

    Public Enum PageBreak
        None
        Before
        After
        BeforeAndAfter
    End Enum

    Public Enum GroupKeepTogether
        None
        FirstDetail
        All
        FooterWithHeader
    End Enum

    Public Enum PageNumberingStyle
        [Continue]
        ResetNumbering
        ResetNumberingAndCount
        DashedPageNumber
        NumberOfTotal
    End Enum

    Public Enum FilterOperator
        Equal
        NotEqual
        GreaterThan
        GreaterOrEqual
        LessThan
        LessOrEqual
        [Like]
        NotLike
        [In]
        NotIn
    End Enum

    ''' <summary>The base of every report element: name, place, size, style and child items.</summary>
    Public MustInherit Class ReportItemBase
        Inherits Component

        Public Property Name As String = ""
        Public Property Location As PointU
        Public Property Size As SizeU
        Public Property Visible As Boolean = True
        Public Property Docking As DockingStyle
        Public Property StyleName As String = ""
        Public ReadOnly Property Style As New Style()
        ''' <summary>
        ''' Rules are only held and are never applied, unlike Telerik Reporting, which applies the
        ''' style of a matching rule to the item when the report is processed.
        ''' </summary>
        Public ReadOnly Property ConditionalFormatting As New FormattingRuleCollection()
        Public ReadOnly Property Items As New ItemCollection()

        Public Property Width As Unit
            Get
                Return Size.Width
            End Get
            Set(value As Unit)
                Size = New SizeU(value, Size.Height)
            End Set
        End Property

        Public Property Height As Unit
            Get
                Return Size.Height
            End Get
            Set(value As Unit)
                Size = New SizeU(Size.Width, value)
            End Set
        End Property

        Public Class ItemCollection
            Inherits System.Collections.ObjectModel.Collection(Of ReportItemBase)

            Public Sub AddRange(items As IEnumerable(Of ReportItemBase))
                For Each child In items
                    Add(child)
                Next
            End Sub
        End Class
    End Class

    Public MustInherit Class TextItemBase
        Inherits ReportItemBase

        ''' <summary>
        ''' Kept as written: an expression such as "=Fields.Name" is not evaluated here, unlike
        ''' Telerik Reporting, which evaluates a value that starts with "=" against each data row
        ''' when the report is processed.
        ''' </summary>
        Public Property Value As String = ""
        Public Property Format As String = ""
        Public Property CanGrow As Boolean = True
        Public Property CanShrink As Boolean
        Public Property Multiline As Boolean = True
        Public Property TextWrap As Boolean = True
    End Class

    Public Class TextBox
        Inherits TextItemBase

        ''' <summary>Turn of the text in degrees (kept, not drawn).</summary>
        Public Property Angle As Double
    End Class

    Public Class HtmlTextBox
        Inherits TextItemBase
    End Class

    Public Class Panel
        Inherits ReportItemBase
    End Class

    Public Class PictureBox
        Inherits ReportItemBase

        ''' <summary>An Image, a file name or an expression.</summary>
        Public Property Value As Object
        Public Property Sizing As ImageSizeMode
        Public Property MimeType As String = ""
    End Class

    Public Class Barcode
        Inherits ReportItemBase

        Public Enum SymbologyType
            Code39
            Code39Extended
            Code93
            Code93Extended
            Code128
            Code128A
            Code128B
            Code128C
            EAN13
            EAN8
            EAN128
            UPCA
            UPCE
            Codabar
            Postnet
        End Enum

        Public Property Value As String = ""
        Public Property Symbology As SymbologyType
        Public Property ShowText As Boolean = True
        Public Property Stretch As Boolean
        Public Property BarAlign As HorizontalAlign
        Public Property Angle As Double
    End Class

    Public Class SubReport
        Inherits ReportItemBase

        Public Property ReportSource As ReportSource
    End Class

    ''' <summary>A band of the report (header, footer, detail).</summary>
    Public MustInherit Class ReportSection
        Inherits ReportItemBase

        Public Property PageBreak As PageBreak
        Public Property KeepTogether As Boolean = True
    End Class

    Public Class DetailSection
        Inherits ReportSection
    End Class

    Public Class PageHeaderSection
        Inherits ReportSection

        Public Property PrintOnFirstPage As Boolean = True
    End Class

    Public Class PageFooterSection
        Inherits ReportSection

        Public Property PrintOnFirstPage As Boolean = True
    End Class

    Public Class ReportHeaderSection
        Inherits ReportSection
    End Class

    Public Class ReportFooterSection
        Inherits ReportSection
    End Class

    Public Class GroupHeaderSection
        Inherits ReportSection

        Public Property PrintOnEveryPage As Boolean
    End Class

    Public Class GroupFooterSection
        Inherits ReportSection

        Public Property PrintOnEveryPage As Boolean
    End Class

    ''' <summary>A condition on the data (kept as written, not evaluated).</summary>
    Public Class Filter
        Public Property Expression As String
        Public Property [Operator] As FilterOperator
        Public Property Value As String

        Public Sub New(expression As String, [operator] As FilterOperator, value As String)
            Me.Expression = expression
            Me.Operator = [operator]
            Me.Value = value
        End Sub
    End Class

    Public Class FilterCollection
        Inherits System.Collections.ObjectModel.Collection(Of Filter)
    End Class

    Public Class Grouping
        Public Property Expression As String

        Public Sub New(expression As String)
            Me.Expression = expression
        End Sub
    End Class

    Public Class GroupingCollection
        Inherits System.Collections.ObjectModel.Collection(Of Grouping)
    End Class

    Public Class Group
        Public Property Name As String = ""
        Public Property GroupHeader As GroupHeaderSection
        Public Property GroupFooter As GroupFooterSection
        Public Property GroupKeepTogether As GroupKeepTogether
        Public ReadOnly Property Groupings As New GroupingCollection()
    End Class

    Public Class GroupCollection
        Inherits System.Collections.ObjectModel.Collection(Of Group)

        Public Sub AddRange(groups As IEnumerable(Of Group))
            For Each g In groups
                Add(g)
            Next
        End Sub
    End Class

    Public Class ReportParameter
        Public Property Name As String = ""
        Public Property Value As Object
    End Class

    Public Class ReportParameterCollection
        Inherits System.Collections.ObjectModel.Collection(Of ReportParameter)
    End Class

    Public Class PageBackgroundImage
        Public Property ImageData As System.Drawing.Image
        Public Property MimeType As String = ""
        Public Property Repeat As BackgroundRepeat
    End Class

    Public Class PageSettings
        Public Property Landscape As Boolean
        Public Property Margins As MarginsU
        Public Property PaperKind As System.Drawing.Printing.PaperKind = System.Drawing.Printing.PaperKind.A4
        Public Property ColumnCount As Integer = 1
        Public Property ColumnSpacing As Unit
        Public ReadOnly Property BackgroundImage As New PageBackgroundImage()
    End Class

    ''' <summary>
    ''' A report: sections in Items, a data source, groups, parameters and page settings. The
    ''' report classes of the program inherit it and build it in InitializeComponent.
    ''' </summary>
    Public Class Report
        Inherits ReportItemBase
        Implements ISupportInitialize

        Public Property DataSource As Object
        Public Property PageNumberingStyle As PageNumberingStyle
        Public Property UnitOfMeasure As UnitType = UnitType.Inch
        Public ReadOnly Property PageSettings As New PageSettings()
        Public ReadOnly Property StyleSheet As New StyleSheet()
        ''' <summary>
        ''' Held only: the rendering in this stub lists the rows ungrouped, unlike Telerik
        ''' Reporting, which groups the data by each group's Groupings and repeats the group's
        ''' header and footer for every group.
        ''' </summary>
        Public ReadOnly Property Groups As New GroupCollection()
        Public ReadOnly Property ReportParameters As New ReportParameterCollection()

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
