''' <summary>
''' Shows a progress bar set through progress, and processes pending window messages on load and on
''' each value change so the bar repaints while long work runs.
''' </summary>
Public Class frm_progress

    Public Sub progress(ByVal vlera As Integer, ByVal vleramax As Integer)
        ' Maximum is set before Value so the new value is checked against the new range rather
        ' than the old one.
        Me.UltraProgressBar1.Maximum = vleramax
        Me.UltraProgressBar1.Value = vlera

    End Sub

    Private Sub frm_progress_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        System.Windows.Forms.Application.DoEvents()
    End Sub

    Private Sub UltraProgressBar1_ValueChanged(sender As Object, e As EventArgs) Handles UltraProgressBar1.ValueChanged
        System.Windows.Forms.Application.DoEvents()
    End Sub
End Class
