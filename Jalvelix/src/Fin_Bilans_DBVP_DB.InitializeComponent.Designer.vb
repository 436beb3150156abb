Option Compare Text

Partial Class Fin_Bilans_DBVP_DB
    Inherits System.Windows.Forms.Form

    ' The head of the designer's procedure, which the form's designer parts (InitializeComponentPart2 to 5) continue:
    ' it makes each control and component that the form declares (its WithEvents fields), of the declared type.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        For Each p As System.Reflection.PropertyInfo In GetType(Fin_Bilans_DBVP_DB).GetProperties(System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.DeclaredOnly)
            If p.CanWrite AndAlso GetType(System.ComponentModel.Component).IsAssignableFrom(p.PropertyType) Then
                p.SetValue(Me, If(p.PropertyType Is GetType(Infragistics.Win.UltraWinForm.UltraFormManager), New Infragistics.Win.UltraWinForm.UltraFormManager(Me.components), Activator.CreateInstance(p.PropertyType)))
            End If
        Next
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

End Class
