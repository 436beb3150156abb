' Stand-in for Telerik WinControls' menu (Telerik.WinControls.UI: RadMenu, RadMenuItem,
' RadMenuButtonItem), built on a WinForms MenuStrip: each item is a menu entry that shows its
' Text and Image and raises the item's Click.
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace Telerik.WinControls.UI

    ''' <summary>A menu bar showing Items.</summary>
    Public Class RadMenu
        Inherits UserControl
        Implements ISupportInitialize

        Private ReadOnly _strip As New MenuStrip With {.Dock = DockStyle.Fill}

        Public ReadOnly Property RootElement As New RadElement
        Public ReadOnly Property Items As RadItemOwnerCollection

        Public Sub New()
            Items = New RadItemOwnerCollection(RootElement, AddressOf SyncItems)
            Dock = DockStyle.Top
            Height = 28
            Controls.Add(_strip)
        End Sub

        Private Sub SyncItems()
            _strip.Items.Clear()
            For Each item In Items
                Dim view = item.GetMenuView()
                If view IsNot Nothing Then _strip.Items.Add(view)
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A menu entry.</summary>
    Public Class RadMenuItem
        Inherits RadItem

        Private ReadOnly _entry As New ToolStripMenuItem

        Public Sub New()
            AddHandler _entry.Click, Sub() PerformClick()
        End Sub

        Friend Overrides Function GetMenuView() As ToolStripItem
            Return _entry
        End Function

        Protected Overrides Sub OnPropertyChanged(propertyName As String)
            MenuViews.Apply(Me, _entry, propertyName)
        End Sub
    End Class

    ''' <summary>A menu entry drawn as a button; the designer code reaches that button both as
    ''' ButtonElement and as its third child (GetChildAt(2)), after the text and image parts.</summary>
    Public Class RadMenuButtonItem
        Inherits RadItem

        Private ReadOnly _entry As New ToolStripMenuItem

        Public ReadOnly Property ButtonElement As New RadButtonElement

        Public Sub New()
            Children.Add(New RadElement With {.Name = "Text"})
            Children.Add(New RadElement With {.Name = "Image"})
            Children.Add(ButtonElement)
            ButtonElement.Parent = Me
            AddHandler _entry.Click, Sub() PerformClick()
            AddHandler ButtonElement.Click, Sub() PerformClick()
        End Sub

        Friend Overrides Function GetMenuView() As ToolStripItem
            Return _entry
        End Function

        Protected Overrides Sub OnPropertyChanged(propertyName As String)
            MenuViews.Apply(Me, _entry, propertyName)
        End Sub
    End Class

    Friend Module MenuViews
        Friend Sub Apply(element As RadElement, entry As ToolStripItem, propertyName As String)
            Select Case propertyName
                Case "Text" : entry.Text = element.Text
                Case "Image" : entry.Image = element.Image
                Case "Enabled" : entry.Enabled = element.Enabled
                Case "Visibility" : entry.Visible = element.Visibility = ElementVisibility.Visible
            End Select
        End Sub
    End Module

End Namespace
