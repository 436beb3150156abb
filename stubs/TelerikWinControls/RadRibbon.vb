' Stand-in for Telerik WinControls' ribbon (Telerik.WinControls.UI: RadRibbonForm, RadRibbonBar,
' RibbonTab, RadRibbonBarGroup, RadRibbonBarButtonGroup, RadButtonElement), built on WinForms:
' the bar is a TabControl docked at the top of the form with a page per visible RibbonTab, each
' group a labelled box of buttons, each RadButtonElement a Button that raises the element's Click.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Telerik.WinControls.UI

    ''' <summary>The form that holds a ribbon: a WinForms form that raises Initialized when the
    ''' designer code ends its initialization (EndInit).</summary>
    Public Class RadRibbonForm
        Inherits Form
        Implements ISupportInitializeNotification

        Private _initialized As Boolean = True

        Public Event Initialized As EventHandler Implements ISupportInitializeNotification.Initialized

        Public ReadOnly Property IsInitialized As Boolean Implements ISupportInitializeNotification.IsInitialized
            Get
                Return _initialized
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initialized = False
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initialized = True
            RaiseEvent Initialized(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>The ribbon: a TabControl with one page per visible RibbonTab of CommandTabs.</summary>
    Public Class RadRibbonBar
        Inherits UserControl
        Implements ISupportInitialize

        Private ReadOnly _tabs As New TabControl With {.Dock = DockStyle.Fill}
        Private _syncing As Boolean

        Public ReadOnly Property RootElement As New RadElement
        Public ReadOnly Property CommandTabs As RadItemOwnerCollection

        Public Sub New()
            CommandTabs = New RadItemOwnerCollection(RootElement, AddressOf SyncPages)
            Dock = DockStyle.Top
            Height = 150
            Controls.Add(_tabs)
            AddHandler _tabs.Selected, AddressOf Tabs_Selected
        End Sub

        ''' <summary>Shows a page for each RibbonTab that is visible, in the order of CommandTabs.</summary>
        Friend Sub SyncPages()
            _syncing = True
            Try
                Dim shown As New List(Of TabPage)
                For Each item In CommandTabs
                    Dim tab = TryCast(item, RibbonTab)
                    If tab Is Nothing Then Continue For
                    tab.Bar = Me
                    If tab.Visibility = ElementVisibility.Visible Then shown.Add(tab.Page)
                Next
                ' pages are taken out and put in one by one (clearing all of them while one holds
                ' the focus fails under Mono)
                For Each page In _tabs.TabPages.Cast(Of TabPage)().ToList()
                    If Not shown.Contains(page) Then _tabs.TabPages.Remove(page)
                Next
                For i = 0 To shown.Count - 1
                    If i >= _tabs.TabPages.Count OrElse _tabs.TabPages(i) IsNot shown(i) Then
                        If _tabs.TabPages.Contains(shown(i)) Then _tabs.TabPages.Remove(shown(i))
                        _tabs.TabPages.Insert(i, shown(i))
                    End If
                Next
                For Each page In shown
                    Dim tab = DirectCast(page.Tag, RibbonTab)
                    If tab.Pending Then tab.Pending = False : _tabs.SelectedTab = page
                Next
            Finally
                _syncing = False
            End Try
        End Sub

        Friend Function IsSelected(tab As RibbonTab) As Boolean
            Return _tabs.SelectedTab Is tab.Page
        End Function

        Friend Sub SelectTab(tab As RibbonTab)
            If Not _tabs.TabPages.Contains(tab.Page) Then Return
            _syncing = True
            Try
                _tabs.SelectedTab = tab.Page
            Finally
                _syncing = False
            End Try
        End Sub

        ' A tab the user picks raises its RibbonTab's Click.
        Private Sub Tabs_Selected(sender As Object, e As TabControlEventArgs)
            If _syncing OrElse e.TabPage Is Nothing Then Return
            Dim tab = TryCast(e.TabPage.Tag, RibbonTab)
            If tab IsNot Nothing Then tab.PerformClick()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A ribbon tab: a tab page showing its groups side by side.</summary>
    Public Class RibbonTab
        Inherits RadItem

        Friend ReadOnly Page As New TabPage
        Private ReadOnly _flow As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .WrapContents = False, .AutoScroll = True}
        Friend Bar As RadRibbonBar
        Friend Pending As Boolean

        Public ReadOnly Property Items As RadItemOwnerCollection

        Public Sub New()
            Items = New RadItemOwnerCollection(Me, Sub() RibbonViews.Fill(_flow, Items))
            Page.Tag = Me
            Page.Controls.Add(_flow)
        End Sub

        Public Property IsSelected As Boolean
            Get
                Return Bar IsNot Nothing AndAlso Bar.IsSelected(Me)
            End Get
            Set(value As Boolean)
                ' a tab not yet on a bar is selected once it gets there
                Pending = value AndAlso Bar Is Nothing
                If value AndAlso Bar IsNot Nothing Then Bar.SelectTab(Me)
            End Set
        End Property

        Public Sub [Select]()
            IsSelected = True
        End Sub

        Protected Overrides Sub OnPropertyChanged(propertyName As String)
            Select Case propertyName
                Case "Text" : Page.Text = Text
                Case "Enabled" : _flow.Enabled = Enabled
                Case "Visibility" : If Bar IsNot Nothing Then Bar.SyncPages()
            End Select
        End Sub
    End Class

    ''' <summary>A group of a ribbon tab: a box captioned with the group's Text holding its items.</summary>
    Public Class RadRibbonBarGroup
        Inherits RadItem

        Private ReadOnly _box As New GroupBox
        Private ReadOnly _flow As New FlowLayoutPanel With {.AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .WrapContents = False, .Location = New Point(4, 18)}

        Public ReadOnly Property Items As RadItemOwnerCollection

        Public Sub New()
            Items = New RadItemOwnerCollection(Me, Sub() RibbonViews.Fill(_flow, Items))
            _box.Controls.Add(_flow)
            ' the box is as large as the buttons it holds, and at least as wide as its caption
            AddHandler _flow.SizeChanged, AddressOf FitBox
            AddHandler _box.TextChanged, AddressOf FitBox
            FitBox(Nothing, EventArgs.Empty)
        End Sub

        Private Sub FitBox(sender As Object, e As EventArgs)
            Dim captionWidth = TextRenderer.MeasureText(_box.Text, _box.Font).Width + 16
            _box.Size = New Size(Math.Max(_flow.Width + 8, captionWidth), _flow.Height + 24)
        End Sub

        Friend Overrides Function GetView() As Control
            Return _box
        End Function

        Protected Overrides Sub OnPropertyChanged(propertyName As String)
            RibbonViews.Apply(Me, _box, propertyName)
        End Sub
    End Class

    ''' <summary>A row of buttons inside a group.</summary>
    Public Class RadRibbonBarButtonGroup
        Inherits RadItem

        Private ReadOnly _flow As New FlowLayoutPanel With {.AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .WrapContents = False, .Margin = New Padding(0)}

        Public ReadOnly Property Items As RadItemOwnerCollection

        Public Sub New()
            Items = New RadItemOwnerCollection(Me, Sub() RibbonViews.Fill(_flow, Items))
        End Sub

        Friend Overrides Function GetView() As Control
            Return _flow
        End Function

        Protected Overrides Sub OnPropertyChanged(propertyName As String)
            RibbonViews.Apply(Me, _flow, propertyName)
        End Sub
    End Class

    ''' <summary>A ribbon button: shows its Text and Image and raises Click when pressed.</summary>
    Public Class RadButtonElement
        Inherits RadItem

        Private ReadOnly _button As New Button With {.AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink,
            .TextImageRelation = TextImageRelation.ImageAboveText, .MinimumSize = New Size(56, 0)}

        Public Sub New()
            AddHandler _button.Click, Sub() PerformClick()
        End Sub

        Friend Overrides Function GetView() As Control
            Return _button
        End Function

        Protected Overrides Sub OnPropertyChanged(propertyName As String)
            Select Case propertyName
                Case "Image" : _button.Image = RibbonViews.Fit(Image)
                Case "TextAlignment" : _button.TextAlign = TextAlignment
                Case Else : RibbonViews.Apply(Me, _button, propertyName)
            End Select
        End Sub
    End Class

    ''' <summary>Puts the items' controls into the control that shows their owner.</summary>
    Friend Module RibbonViews
        Friend Sub Fill(host As Control, items As IEnumerable(Of RadItem))
            host.SuspendLayout()
            host.Controls.Clear()
            For Each item In items
                Dim view = item.GetView()
                If view IsNot Nothing Then host.Controls.Add(view)
            Next
            host.ResumeLayout()
        End Sub

        Friend Sub Apply(element As RadElement, view As Control, propertyName As String)
            Select Case propertyName
                Case "Text" : view.Text = element.Text
                Case "Enabled" : view.Enabled = element.Enabled
                Case "Visibility" : view.Visible = element.Visibility = ElementVisibility.Visible
            End Select
        End Sub

        ''' <summary>Large pictures are shown at most 32 pixels high so that the ribbon keeps its height.</summary>
        Friend Function Fit(image As Image) As Image
            If image Is Nothing OrElse image.Height <= 32 Then Return image
            Return New Bitmap(image, New Size(Math.Max(1, image.Width * 32 \ image.Height), 32))
        End Function
    End Module

End Namespace
