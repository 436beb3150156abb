' Stand-in for the Infragistics WinForms control library (form manager, toolbars, status bar, list bar,
' masked edit, progress bar, DataGridView columns, chart, formatted text editor), which can't be had here.
' A small working replacement written from this program's callers; each control is built on the
' WinForms control nearest to it. Members that only change looks are plain properties.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Globalization
Imports System.Windows.Forms
Imports Infragistics.Win

Namespace Infragistics.Win.UltraWinForm
    Public Enum DockedPosition
        Top
        Bottom
        Left
        Right
    End Enum

    ''' <summary>Draws the form's frame in the original; here the form keeps its own frame.</summary>
    Public Class UltraFormManager
        Inherits Component
        Implements ISupportInitialize
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public Property Form As Form
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>An edge of the form manager's frame: the form keeps its own frame, so the area takes no room.</summary>
    Public Class UltraFormDockArea
        Inherits Panel
        Public Sub New()
            Visible = False
        End Sub
        Public Property DockedPosition As DockedPosition
        Public Property FormManager As UltraFormManager
        Public Property InitialResizeAreaExtent As Integer
    End Class
End Namespace

Namespace Infragistics.Win.UltraWinToolbars
    Public Enum DockedPosition
        Top
        Bottom
        Left
        Right
    End Enum
    Public Enum ToolDisplayStyle
        [Default]
        ImageAndText
    End Enum
    Public Enum ToolbarStyle
        [Default]
        Office2007
    End Enum

    Public Class AppearancesHolder
        Public Property Appearance As Appearance
    End Class

    Public Class SharedProps
        Public Property Caption As String
        Public Property DisplayStyle As ToolDisplayStyle
        Public ReadOnly Property AppearancesSmall As New AppearancesHolder
    End Class

    ''' <summary>A tool, found by its Key; its caption (or else its key) shows on the toolbar button.</summary>
    Public Class ToolBase
        Public Sub New(key As String)
            Me.Key = key
        End Sub
        Public ReadOnly Property Key As String
        Public ReadOnly Property SharedPropsInternal As New SharedProps
        Public Property ForceApplyResources As String
    End Class

    Public Class ButtonTool
        Inherits ToolBase
        Public Sub New(key As String)
            MyBase.New(key)
        End Sub
    End Class

    Public Class ToolsCollection
        Inherits System.Collections.ObjectModel.Collection(Of ToolBase)
        Public Sub AddRange(tools As ToolBase())
            For Each t In tools
                Add(t)
            Next
        End Sub
    End Class

    Public Class UltraToolbar
        Public Sub New(key As String)
            Me.Key = key
        End Sub
        Public ReadOnly Property Key As String
        Public Property DockedColumn As Integer
        Public Property DockedRow As Integer
        Public Property IsMainMenuBar As Boolean
        Public ReadOnly Property NonInheritedTools As New ToolsCollection
    End Class

    Public Class ToolbarsCollection
        Inherits System.Collections.ObjectModel.Collection(Of UltraToolbar)
        Public Sub AddRange(toolbars As UltraToolbar())
            For Each t In toolbars
                Add(t)
            Next
        End Sub
    End Class

    Public Class ToolClickEventArgs
        Inherits EventArgs
        Public Sub New(tool As ToolBase)
            Me.Tool = tool
        End Sub
        Public ReadOnly Property Tool As ToolBase
    End Class

    ''' <summary>Holds the toolbars; the top dock area shows their tools as buttons that raise ToolClick.</summary>
    Public Class UltraToolbarsManager
        Inherits Component
        Implements ISupportInitialize
        Friend ReadOnly DockAreas As New List(Of UltraToolbarsDockArea)

        Public Event ToolClick As EventHandler(Of ToolClickEventArgs)

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public ReadOnly Property Toolbars As New ToolbarsCollection
        Public ReadOnly Property Tools As New ToolsCollection
        Public Property DesignerFlags As Integer
        Public Property DockWithinContainer As Control
        Public Property DockWithinContainerBaseType As Type
        ''' <summary>
        ''' Style is stored and never applied, so the buttons stay plain flat WinForms buttons
        ''' whatever the setting, unlike Infragistics, which draws the toolbars in the chosen style
        ''' such as Office2007.
        ''' </summary>
        Public Property Style As ToolbarStyle
        Public Property UseLargeImagesOnMenu As Boolean
        Public Property UseLargeImagesOnToolbar As Boolean

        Friend Sub OnToolClick(tool As ToolBase)
            RaiseEvent ToolClick(Me, New ToolClickEventArgs(tool))
        End Sub

        ''' <summary>The shared tool of this key, whose caption and image the toolbar's tool shows.</summary>
        Friend Function RootTool(key As String) As ToolBase
            Return Tools.FirstOrDefault(Function(t) t.Key = key)
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ' The buttons are built only here in EndInit, so tools or toolbars added after it do
            ' not show, unlike Infragistics, whose toolbars show tools added at any time.
            For Each a In DockAreas
                a.ShowTools()
            Next
        End Sub
    End Class

    Public Class UltraToolbarsDockArea
        Inherits FlowLayoutPanel
        Private _manager As UltraToolbarsManager

        Public Property DockedPosition As DockedPosition
        Public Property ToolbarsManager As UltraToolbarsManager
            Get
                Return _manager
            End Get
            Set(value As UltraToolbarsManager)
                _manager = value
                If value IsNot Nothing Then value.DockAreas.Add(Me)
            End Set
        End Property

        ''' <summary>The top area shows one button per tool of the toolbars.</summary>
        Friend Sub ShowTools()
            Controls.Clear()
            ' Only an area docked at Top gets buttons, and every toolbar (the main menu bar too)
            ' becomes a row of buttons there, unlike Infragistics, which shows each toolbar where
            ' it is docked and the menu bar with drop-down menus.
            If DockedPosition <> DockedPosition.Top Then Return
            For Each tb In _manager.Toolbars
                For Each tool In tb.NonInheritedTools
                    Dim root = If(_manager.RootTool(tool.Key), tool)
                    Dim b As New Button With {.Text = If(root.SharedPropsInternal.Caption, tool.Key), .AutoSize = True, .FlatStyle = FlatStyle.Flat,
                                              .TextImageRelation = TextImageRelation.ImageBeforeText}
                    Dim a = root.SharedPropsInternal.AppearancesSmall.Appearance
                    If a IsNot Nothing AndAlso TypeOf a.Image Is Image Then b.Image = DirectCast(a.Image, Image)
                    Dim t = tool
                    AddHandler b.Click, Sub() _manager.OnToolClick(t)
                    Controls.Add(b)
                Next
            Next
            If Controls.Count > 0 Then Height = Math.Max(Height, Controls(0).PreferredSize.Height + 6)
        End Sub
    End Class
End Namespace

Namespace Infragistics.Win.UltraWinStatusBar
    Public Enum PanelStyle
        Text
        KeyState
    End Enum
    Public Enum KeyState
        CapsLock
        NumLock
    End Enum

    Public Class KeyStateInfo
        Public Property Key As KeyState
        Public Property OnText As String
        Public Property OffText As String
    End Class

    ''' <summary>A panel of the status bar, shown as a status label.</summary>
    Public Class UltraStatusPanel
        Friend ReadOnly Label As New ToolStripStatusLabel With {.AutoSize = True, .TextAlign = ContentAlignment.MiddleLeft}
        Private _appearance As Appearance
        Public Property Text As String
            Get
                Return Label.Text
            End Get
            Set(value As String)
                Label.Text = value
            End Set
        End Property
        Public Property Width As Integer
            Get
                Return Label.Width
            End Get
            Set(value As Integer)
                Label.AutoSize = False
                Label.Width = value
            End Set
        End Property
        ''' <summary>
        ''' Style and KeyStateInfo are only stored, so a KeyState panel shows its Text and never the
        ''' Caps Lock or Num Lock state, unlike Infragistics, which shows OnText or OffText as the
        ''' key changes.
        ''' </summary>
        Public Property Style As PanelStyle
        Public ReadOnly Property KeyStateInfo As New KeyStateInfo
        Public Property WrapText As DefaultableBoolean
        ''' <summary>
        ''' The panel's Appearance is kept but never applied to its label, unlike Infragistics,
        ''' which draws the panel with it.
        ''' </summary>
        Public Property Appearance As Appearance
            Get
                If _appearance Is Nothing Then _appearance = New Appearance()
                Return _appearance
            End Get
            Set(value As Appearance)
                _appearance = value
            End Set
        End Property
    End Class

    Public Class StatusPanelsCollection
        Inherits System.Collections.ObjectModel.Collection(Of UltraStatusPanel)
        Private ReadOnly _owner As UltraStatusBar
        Friend Sub New(owner As UltraStatusBar)
            _owner = owner
        End Sub
        Public Sub AddRange(panels As UltraStatusPanel())
            For Each p In panels
                Add(p)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As UltraStatusPanel)
            MyBase.InsertItem(index, item)
            _owner.Items.Insert(index, item.Label)
        End Sub
    End Class

    Public Class UltraStatusBar
        Inherits StatusStrip
        Implements ISupportInitialize
        Private _appearance As Appearance
        Public Sub New()
            Panels = New StatusPanelsCollection(Me)
        End Sub
        Public ReadOnly Property Panels As StatusPanelsCollection
        Public Property Appearance As Appearance
            Get
                If _appearance Is Nothing Then Me.Appearance = New Appearance()
                Return _appearance
            End Get
            Set(value As Appearance)
                Infragistics.Win.Appearance.Attach(Me, _appearance, value)
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace Infragistics.Win.UltraWinListBar
    ''' <summary>An item of a list bar group, shown as a flat button.</summary>
    Public Class Item
        Friend ReadOnly Button As New Button With {.Dock = DockStyle.Top, .FlatStyle = FlatStyle.Flat, .Height = 28, .TextAlign = ContentAlignment.MiddleLeft}
        Public Sub New(key As String, text As String)
            Me.Key = key
            Me.Text = text
        End Sub
        Public ReadOnly Property Key As String
        Public Property Text As String
            Get
                Return Button.Text
            End Get
            Set(value As String)
                Button.Text = value
            End Set
        End Property
    End Class

    Public Class ItemsCollection
        Inherits System.Collections.ObjectModel.Collection(Of Item)
        Friend Owner As Group
        Protected Overrides Sub InsertItem(index As Integer, item As Item)
            MyBase.InsertItem(index, item)
            Owner.ItemAdded(item)
        End Sub
    End Class

    ''' <summary>A group of the list bar: a header button and, when it is the selected group, its items.</summary>
    Public Class Group
        Friend Owner As UltraListBar
        Friend ReadOnly Header As New Button With {.Dock = DockStyle.Top, .Height = 26}
        Friend ReadOnly ItemPanel As New Panel With {.Dock = DockStyle.Fill, .AutoScroll = True, .Visible = False}
        Public Sub New(key As String, text As String)
            Me.Key = key
            Me.Text = text
            Items = New ItemsCollection With {.Owner = Me}
            AddHandler Header.Click, Sub() Selected = True
        End Sub
        Public ReadOnly Property Key As String
        Public ReadOnly Property Items As ItemsCollection
        Public Property Text As String
            Get
                Return Header.Text
            End Get
            Set(value As String)
                Header.Text = value
            End Set
        End Property
        Public Property Selected As Boolean
            Get
                Return Owner IsNot Nothing AndAlso Owner.SelectedGroup Is Me
            End Get
            Set(value As Boolean)
                If value AndAlso Owner IsNot Nothing Then Owner.SelectedGroup = Me
            End Set
        End Property
        Friend Sub ItemAdded(item As Item)
            ItemPanel.Controls.Add(item.Button)
            item.Button.BringToFront()
            AddHandler item.Button.Click, Sub() Owner?.OnItemSelected(item)
        End Sub
    End Class

    Public Class GroupsCollection
        Inherits System.Collections.ObjectModel.Collection(Of Group)
        Private ReadOnly _owner As UltraListBar
        Friend Sub New(owner As UltraListBar)
            _owner = owner
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As Group)
            MyBase.InsertItem(index, item)
            item.Owner = _owner
            _owner.GroupAdded(item)
        End Sub
    End Class

    Public Class ItemEventArgs
        Inherits EventArgs
        Public Sub New(item As Item)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As Item
    End Class

    ''' <summary>A bar of groups; the selected group shows its items, and clicking an item raises ItemSelected.</summary>
    Public Class UltraListBar
        Inherits Panel
        Private _selected As Group

        Public Event ItemSelected As EventHandler(Of ItemEventArgs)

        Public Sub New()
            Groups = New GroupsCollection(Me)
        End Sub

        Public ReadOnly Property Groups As GroupsCollection

        Friend Sub GroupAdded(g As Group)
            Controls.Add(g.ItemPanel)
            Controls.Add(g.Header)
            If _selected Is Nothing Then SelectedGroup = g Else ArrangeGroups()
        End Sub

        Friend Property SelectedGroup As Group
            Get
                Return _selected
            End Get
            Set(value As Group)
                _selected = value
                ArrangeGroups()
            End Set
        End Property

        ''' <summary>Headers of the groups up to the selected one on top, its items, then the other headers at the bottom.</summary>
        Private Sub ArrangeGroups()
            SuspendLayout()
            Dim below = False
            For Each g In Groups
                g.ItemPanel.Visible = g Is _selected
                g.Header.Dock = If(below, DockStyle.Bottom, DockStyle.Top)
                If g Is _selected Then below = True
            Next
            ' docking runs from the back of the z-order: top headers first in order, bottom ones in reverse
            For i = Groups.Count - 1 To 0 Step -1
                Groups(i).Header.SendToBack()
            Next
            For Each g In Groups.Where(Function(x) x.Header.Dock = DockStyle.Bottom).Reverse()
                g.Header.SendToBack()
            Next
            If _selected IsNot Nothing Then _selected.ItemPanel.BringToFront()
            ResumeLayout()
        End Sub

        Friend Sub OnItemSelected(item As Item)
            RaiseEvent ItemSelected(Me, New ItemEventArgs(item))
        End Sub
    End Class
End Namespace

Namespace Infragistics.Win.UltraWinMaskedEdit
    Public Enum EditAsType
        [String]
        [Date]
        DateTime
    End Enum

    ''' <summary>A masked text box; edited as a date, its Value is the typed date (DBNull when empty).</summary>
    Public Class UltraMaskedEdit
        Inherits TextBox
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
        Public Property EditAs As EditAsType
        Public Property PromptChar As Char
        ''' <summary>
        ''' InputMask and PromptChar are stored and not enforced, so any text can be typed, unlike
        ''' Infragistics, whose masked edit accepts only input that fits the mask and shows the
        ''' prompt character in empty places.
        ''' </summary>
        Public Property InputMask As String

        Public Property Value As Object
            Get
                If EditAs = EditAsType.String Then Return Text
                Dim d As Date
                If Date.TryParseExact(Text.Trim(), {"dd.MM.yyyy", "d.M.yyyy", "dd.MM.yyyy HH:mm", "dd.MM.yyyy HH:mm:ss"}, CultureInfo.InvariantCulture, DateTimeStyles.None, d) _
                    OrElse Date.TryParse(Text, d) Then Return d
                Return DBNull.Value
            End Get
            Set(value As Object)
                If value Is Nothing OrElse IsDBNull(value) Then
                    Text = ""
                ElseIf TypeOf value Is Date Then
                    Text = CDate(value).ToString(If(EditAs = EditAsType.DateTime, "dd.MM.yyyy HH:mm", "dd.MM.yyyy"), CultureInfo.InvariantCulture)
                Else
                    Text = value.ToString()
                End If
            End Set
        End Property
    End Class
End Namespace

Namespace Infragistics.Win.UltraWinProgressBar
    Public Enum ProgressBarStyle
        [Default]
    End Enum

    Public Class UltraProgressBar
        Inherits ProgressBar
        Public Event ValueChanged As EventHandler
        Public Shadows Property Style As ProgressBarStyle
        Public Shadows Property Value As Integer
            Get
                Return MyBase.Value
            End Get
            Set(value As Integer)
                If value = MyBase.Value Then Return
                MyBase.Value = value
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property
    End Class
End Namespace

Namespace Infragistics.Win.UltraDataGridView
    ''' <summary>
    ''' MaskInput, the drop-down calendar and the spin buttons are only stored, so cells are edited
    ''' as free text, unlike the Infragistics column, which edits them with a masked date editor and
    ''' a calendar.
    ''' </summary>
    Public Class UltraDateTimeEditorColumn
        Inherits DataGridViewTextBoxColumn
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public Property DefaultNewRowValue As Object
        Public Property DisplayStyle As EmbeddableElementDisplayStyle
        Public Property DropDownCalendarAlignment As DropDownListAlignment
        Public Property MaskInput As String
        Public Property PromptChar As Char
        Public Property SpinButtonAlignment As SpinButtonDisplayStyle
    End Class

    Public Class UltraMaskEditorColumn
        Inherits DataGridViewTextBoxColumn
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public Property DefaultNewRowValue As Object
        Public Property DisplayStyle As EmbeddableElementDisplayStyle
        Public Property MaskInput As String
        Public Property PadChar As Char
        Public Property PromptChar As Char
        Public Property SpinButtonAlignment As SpinButtonDisplayStyle
    End Class
End Namespace

Namespace Infragistics.Win.UltraWinChart
    Public Class ChartData
        Public Property SwapRowsAndColumns As Boolean
    End Class
    Public Class SeriesLabels
        Public Property Visible As Boolean
    End Class
    Public Class AxisLabels
        Public Property ItemFormatString As String
        Public Property Visible As Boolean = True
        Public Property Flip As Boolean
        Public ReadOnly Property SeriesLabels As New SeriesLabels
    End Class
    Public Class AxisItem
        Public ReadOnly Property Labels As New AxisLabels
    End Class
    Public Class AxisCollection
        Public ReadOnly Property X As New AxisItem
    End Class
    Public Class ChartLegend
        Public Property Visible As Boolean = True
    End Class

    ''' <summary>A line chart of the bound table: one line per number column, one point per row.</summary>
    Public Class UltraChart
        Inherits Control
        Private _table As DataTable

        Public Sub New()
            DoubleBuffered = True
            BackColor = Color.White
        End Sub
        Public Property DataSource As Object
        Public ReadOnly Property Data As New ChartData
        Public ReadOnly Property Axis As New AxisCollection
        Public ReadOnly Property Legend As New ChartLegend

        Public Sub DataBind()
            _table = TryCast(DataSource, DataTable)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If _table Is Nothing OrElse _table.Rows.Count = 0 Then Return
            Dim numCols = _table.Columns.Cast(Of DataColumn).Where(Function(c) IsNumericType(c.DataType)).ToList()
            Dim labelCol = _table.Columns.Cast(Of DataColumn).FirstOrDefault(Function(c) Not numCols.Contains(c))
            If numCols.Count = 0 Then Return
            Dim values = numCols.SelectMany(Function(c) _table.Rows.Cast(Of DataRow).Select(Function(r) If(IsDBNull(r(c)), 0.0, Convert.ToDouble(r(c))))).ToList()
            Dim max = Math.Max(values.Max(), 0.0), min = Math.Min(values.Min(), 0.0)
            If max = min Then max = min + 1
            Dim area As New Rectangle(50, 10, Width - 60, Height - 50)
            e.Graphics.DrawRectangle(Pens.Gray, area)
            Dim n = _table.Rows.Count
            Dim colors = {Color.SteelBlue, Color.IndianRed, Color.SeaGreen, Color.DarkOrange}
            For ci = 0 To numCols.Count - 1
                Dim col = numCols(ci)
                Dim pts = Enumerable.Range(0, n).Select(Function(i)
                                                            Dim cell = _table.Rows(i)(col)
                                                            Dim v = If(IsDBNull(cell), 0.0, Convert.ToDouble(cell))
                                                            Return New PointF(area.Left + If(n = 1, area.Width / 2.0F, CSng(i * area.Width / (n - 1))), CSng(area.Bottom - (v - min) / (max - min) * area.Height))
                                                        End Function).ToArray()
                Using p As New Pen(colors(ci Mod colors.Length), 2)
                    If pts.Length > 1 Then e.Graphics.DrawLines(p, pts) Else e.Graphics.DrawEllipse(p, pts(0).X - 2, pts(0).Y - 2, 4, 4)
                End Using
            Next
            e.Graphics.DrawString(max.ToString("N0"), Font, Brushes.Black, 0, area.Top)
            e.Graphics.DrawString(min.ToString("N0"), Font, Brushes.Black, 0, area.Bottom - Font.Height)
            If labelCol IsNot Nothing AndAlso Axis.X.Labels.Visible Then
                Dim fmt = If(Axis.X.Labels.ItemFormatString, "")
                Dim i1 = fmt.IndexOf(":"c), i2 = fmt.LastIndexOf(">"c)
                fmt = If(i1 >= 0 AndAlso i2 > i1, fmt.Substring(i1 + 1, i2 - i1 - 1), Nothing)
                Dim stepN = Math.Max(1, n \ 8)
                For i = 0 To n - 1 Step stepN
                    Dim v = _table.Rows(i)(labelCol)
                    Dim s = If(TypeOf v Is Date AndAlso fmt IsNot Nothing, CDate(v).ToString(fmt), Convert.ToString(v))
                    e.Graphics.DrawString(s, Font, Brushes.Black, area.Left + If(n = 1, area.Width / 2.0F, CSng(i * area.Width / (n - 1))), area.Bottom + 4)
                Next
            End If
        End Sub

        Private Shared Function IsNumericType(t As Type) As Boolean
            Return t Is GetType(Double) OrElse t Is GetType(Decimal) OrElse t Is GetType(Single) OrElse t Is GetType(Integer) OrElse t Is GetType(Long)
        End Function
    End Class
End Namespace

Namespace Infragistics.Win.FormattedLinkLabel
    ''' <summary>A multi-line text editor; Value is its text.</summary>
    Public Class UltraFormattedTextEditor
        Inherits TextBox
        Public Sub New()
            Multiline = True
            ' The text is shown as it is, so any formatting markup in Value appears literally,
            ' unlike Infragistics, whose formatted text editor renders that markup as formatted
            ' text.
            ScrollBars = ScrollBars.Vertical
        End Sub
        Public Property Value As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                Text = If(value Is Nothing OrElse IsDBNull(value), "", value.ToString())
            End Set
        End Property
    End Class
End Namespace
