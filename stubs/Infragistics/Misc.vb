' Stand-in for the Infragistics WinForms control library (Infragistics.Win.Misc), which can't be had here.
' Labels, buttons, group boxes and panels built on the WinForms controls of the same kind; their
' Appearance shows its colours, image and text alignment, other look members keep their value.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports Infragistics.Win

Namespace Infragistics.Win.Misc

    Public Class UltraLabel
        Inherits Label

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
    End Class

    Public Class UltraButton
        Inherits Button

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
        Public Property ButtonStyle As UIElementButtonStyle
        Public Property UseOsThemes As DefaultableBoolean
        Public Property ImageSize As Size
    End Class

    Public Class UltraGroupBox
        Inherits GroupBox
        Implements ISupportInitialize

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

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A panel whose child controls go into its ClientArea, a panel that fills it.</summary>
    Public Class UltraPanel
        Inherits Panel

        Private _appearance As Appearance
        Public Sub New()
            ClientArea = New Panel With {.Dock = DockStyle.Fill, .BackColor = Color.Transparent}
            Controls.Add(ClientArea)
        End Sub

        Public ReadOnly Property ClientArea As Panel

        Public Property Appearance As Appearance
            Get
                If _appearance Is Nothing Then Me.Appearance = New Appearance()
                Return _appearance
            End Get
            Set(value As Appearance)
                Infragistics.Win.Appearance.Attach(Me, _appearance, value)
            End Set
        End Property
    End Class

End Namespace
