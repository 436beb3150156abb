' Stand-in for the Infragistics WinForms control library (Infragistics.Win.UltraWinTabControl), which can't be had here.
' A small working replacement written from this program's callers: a row of tab buttons over the
' pages; choosing a tab shows its UltraTabPageControl and raises SelectedTabChanged, a click on a tab raises the
' control's MouseClick. The controls of the shared-controls page are shown on whichever page is selected.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports Infragistics.Win

Namespace Infragistics.Win.UltraWinTabControl

    Public Enum UltraTabControlStyle
        [Default]
        ExplorerBarNavigationPane
        Office2007
        Office2007Ribbon
        Office2010
        Office2010Calendar
        VisualStudio
        VisualStudio2005
    End Enum

    ''' <summary>A tab: its text on the tab button and the page it shows.</summary>
    Public Class UltraTab
        Friend Owner As UltraTabControl
        Friend ReadOnly Header As New RadioButton With {.Appearance = System.Windows.Forms.Appearance.Button, .AutoSize = True, .TabStop = False}
        Private _tabPage As UltraTabPageControl
        Private _visible As Boolean = True

        Public Sub New()
            AddHandler Header.CheckedChanged, Sub() If Header.Checked AndAlso Owner IsNot Nothing Then Owner.SelectedTab = Me
            AddHandler Header.MouseClick, Sub(s, e) If Owner IsNot Nothing Then Owner.HeaderClicked(Header, e)
        End Sub

        Public Property Key As String
        Public Property ForceApplyResources As String
        Public Property Text As String
            Get
                Return Header.Text
            End Get
            Set(value As String)
                Header.Text = value
            End Set
        End Property
        Public Property TabPage As UltraTabPageControl
            Get
                Return _tabPage
            End Get
            Set(value As UltraTabPageControl)
                _tabPage = value
                If value IsNot Nothing Then value.Tab = Me
                If Owner IsNot Nothing Then Owner.PerformLayout()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Header.Visible = value
                If Owner IsNot Nothing AndAlso Not value AndAlso Owner.SelectedTab Is Me Then Owner.SelectFirstVisible()
            End Set
        End Property
        Public ReadOnly Property Index As Integer
            Get
                Return If(Owner Is Nothing, -1, Owner.Tabs.IndexOf(Me))
            End Get
        End Property
        Public Property Selected As Boolean
            Get
                Return Owner IsNot Nothing AndAlso Owner.SelectedTab Is Me
            End Get
            Set(value As Boolean)
                If value AndAlso Owner IsNot Nothing Then Owner.SelectedTab = Me
            End Set
        End Property
    End Class

    Public Class UltraTabsCollection
        Inherits System.Collections.ObjectModel.Collection(Of UltraTab)
        Private ReadOnly _owner As UltraTabControl
        Friend Sub New(owner As UltraTabControl)
            _owner = owner
        End Sub
        Public Sub AddRange(tabs As UltraTab())
            For Each t In tabs
                Add(t)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As UltraTab)
            MyBase.InsertItem(index, item)
            item.Owner = _owner
            _owner.TabAdded(item)
        End Sub
    End Class

    Public Class SelectedTabChangedEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>The page of one tab.</summary>
    Public Class UltraTabPageControl
        Inherits Panel
        Friend Tab As UltraTab
    End Class

    ''' <summary>Controls shown on every tab's page.</summary>
    Public Class UltraTabSharedControlsPage
        Inherits Panel
    End Class

    Public Class UltraTabControl
        Inherits Control
        Implements ISupportInitialize

        Private Const HeaderHeight As Integer = 24
        Private ReadOnly _strip As New FlowLayoutPanel With {.WrapContents = False, .Padding = Padding.Empty, .Margin = Padding.Empty}
        Private _selected As UltraTab

        Public Event SelectedTabChanged As EventHandler(Of SelectedTabChangedEventArgs)

        Public Sub New()
            Tabs = New UltraTabsCollection(Me)
            Controls.Add(_strip)
        End Sub

        Public ReadOnly Property Tabs As UltraTabsCollection
        Public Property SharedControlsPage As UltraTabSharedControlsPage
        Public Property Style As UltraTabControlStyle
        Public Property ViewStyle As Integer

        Friend Sub TabAdded(tab As UltraTab)
            _strip.Controls.Add(tab.Header)
            tab.Header.Visible = tab.Visible
            If _selected Is Nothing AndAlso tab.Visible Then SelectedTab = tab Else PerformLayout()
        End Sub

        Public Property SelectedTab As UltraTab
            Get
                Return _selected
            End Get
            Set(value As UltraTab)
                If value Is _selected Then Return
                _selected = value
                If value IsNot Nothing Then value.Header.Checked = True
                MoveSharedControls()
                PerformLayout()
                If Not _initializing Then RaiseEvent SelectedTabChanged(Me, New SelectedTabChangedEventArgs())
            End Set
        End Property
        Private ReadOnly _sharedOnPage As New List(Of Control)

        Public ReadOnly Property ActiveTab As UltraTab
            Get
                Return _selected
            End Get
        End Property

        ''' <summary>The shared controls go onto the page that is shown.</summary>
        Private Sub MoveSharedControls()
            If _selected Is Nothing OrElse _selected.TabPage Is Nothing Then Return
            If SharedControlsPage IsNot Nothing Then _sharedOnPage.AddRange(SharedControlsPage.Controls.Cast(Of Control)())
            For Each c In _sharedOnPage
                If c.Parent IsNot _selected.TabPage Then _selected.TabPage.Controls.Add(c)
            Next
        End Sub

        ''' <summary>A click on a tab's button is a click on the control (MouseClick), the tab chosen by then.</summary>
        Friend Sub HeaderClicked(header As Control, e As MouseEventArgs)
            Dim p = PointToClient(header.PointToScreen(e.Location))
            OnMouseClick(New MouseEventArgs(e.Button, e.Clicks, p.X, p.Y, e.Delta))
        End Sub

        Friend Sub SelectFirstVisible()
            SelectedTab = Tabs.FirstOrDefault(Function(t) t.Visible)
        End Sub

        ''' <summary>The tab buttons along the top; the selected tab's page fills the rest.</summary>
        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            MoveSharedControls()
            _strip.Bounds = New Rectangle(0, 0, Width, HeaderHeight)
            Dim pageBounds As New Rectangle(0, HeaderHeight, Width, Math.Max(0, Height - HeaderHeight))
            For Each c As Control In Controls
                If TypeOf c Is UltraTabPageControl Then
                    Dim page = DirectCast(c, UltraTabPageControl)
                    page.Bounds = pageBounds
                    page.Visible = _selected IsNot Nothing AndAlso _selected.TabPage Is page
                ElseIf TypeOf c Is UltraTabSharedControlsPage Then
                    c.Visible = False
                End If
            Next
        End Sub

        ' A size set while the form suspends its layout (designer code) is laid out when the control is shown.
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            PerformLayout()
        End Sub

        Private _initializing As Boolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
            PerformLayout()
        End Sub
    End Class

End Namespace

' The tab control's view styles are constants under this name, so that files importing both this
' namespace and UltraWinGrid still find UltraWinGrid's ViewStyle enumeration by its short name.
Namespace Infragistics.Win.UltraWinTabControl.ViewStyle
    Public Module ViewStyleValues
        Public Const [Default] As Integer = 0
        Public Const Office2007 As Integer = 1
        Public Const Standard As Integer = 2
        Public Const VisualStudio As Integer = 3
        Public Const VisualStudio2005 As Integer = 4
    End Module
End Namespace
