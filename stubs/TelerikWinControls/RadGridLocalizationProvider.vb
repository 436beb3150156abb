' Stand-in for Telerik WinControls' grid caption provider
' (Telerik.WinControls.UI.Localization.RadGridLocalizationProvider): the base class a program
' derives from to give the grid's captions in its own language.
Namespace Telerik.WinControls.UI.Localization

    Public Class RadGridLocalizationProvider
        ''' <summary>The caption for id; the base provider has none and returns the id itself.</summary>
        Public Overridable Function GetLocalizedString(id As String) As String
            Return id
        End Function
    End Class

End Namespace
