' Members that only CalriFen's copy of MatEX_Prodazba_Ispratnica_Stavki holds, merged into the copy that is built
' (Jalvelix's; the other copy is left out of the build, README).



Partial Public Class MatEX_Prodazba_Ispratnica_Stavki
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' This array stays Nothing until a caller assigns it. Indexing it before then throws.
    ''' </summary>
    Public Par_IspFakt() As String
    Private M_Dev_Iznos As Double
    ''' <summary>
    ''' This is a Private field declared with Dim, and it starts as False.
    ''' </summary>
    Dim a_U_Shtyp_Fiskalna As Boolean
    ''' <summary>
    ''' The debugger steps over code marked this way. Controls do not exist until
    ''' InitializeComponent runs, so nothing may touch them before that call.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Form release its window handle and child controls even
        ' if disposing the component container throws.
        Try
            ' The container is Nothing when the designer created no components that need it, so
            ' the check avoids a null reference here. It is disposed only on an explicit Dispose
            ' call, not from a finalizer.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
