''' <summary>
''' Shows the change owed at a point-of-sale payment: the caller sets Par_BrDOk to the amount due
''' before showing the dialog. On load, the three numeric fields get an input mask whose decimal
''' places follow Firma_RumbDec, the due amount is filled in and the cursor moves to the payment
''' field. Every edit to the payment recomputes the change, and Enter or Escape closes the dialog
''' with OK or Cancel.
''' </summary>
Public Class POS_Kusur_Par
    Private _Par_BrDOk As Double

    Public Property Par_BrDOk As Double
        Get
            Return _Par_BrDOk
        End Get
        Set(value As Double)
            _Par_BrDOk = value
        End Set
    End Property

    Private Sub POS_Kusur_Par_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' A Firma_RumbDec value outside 0–4 leaves the masks as the designer set them.
        If My.Settings.Firma_RumbDec = 0 Then
            Me.t_zaNaplata.MaskInput = "-nnn,nnn"
            Me.t_uplata.MaskInput = "-nnn,nnn"
            Me.t_kusur.MaskInput = "-nnn,nnn"
        ElseIf My.Settings.Firma_RumbDec = 1 Then
            Me.t_zaNaplata.MaskInput = "-nnn,nnn.n"
            Me.t_uplata.MaskInput = "-nnn,nnn.n"
            Me.t_kusur.MaskInput = "-nnn,nnn.n"
        ElseIf My.Settings.Firma_RumbDec = 2 Then
            Me.t_zaNaplata.MaskInput = "-nnn,nnn.nn"
            Me.t_uplata.MaskInput = "-nnn,nnn.nn"
            Me.t_kusur.MaskInput = "-nnn,nnn.nn"
        ElseIf My.Settings.Firma_RumbDec = 3 Then
            Me.t_zaNaplata.MaskInput = "-nnn,nnn.nnn"
            Me.t_uplata.MaskInput = "-nnn,nnn.nnn"
            Me.t_kusur.MaskInput = "-nnn,nnn.nnn"
        ElseIf My.Settings.Firma_RumbDec = 4 Then
            Me.t_zaNaplata.MaskInput = "-nnn,nnn.nnnn"
            Me.t_uplata.MaskInput = "-nnn,nnn.nnnn"
            Me.t_kusur.MaskInput = "-nnn,nnn.nnnn"
        End If

        ' Load reads the property only once, so setting it after the form opens does not update
        ' the field.
        t_zaNaplata.Value = Par_BrDOk

        t_uplata.Focus()
        t_uplata.Select()

    End Sub

    Private Sub t_uplata_KeyDown(sender As Object, e As KeyEventArgs) Handles t_uplata.KeyDown
        If e.KeyCode = Keys.Enter Then
            DialogResult = System.Windows.Forms.DialogResult.OK
            Close()
        End If

        If e.KeyCode = Keys.Escape Then
            DialogResult = System.Windows.Forms.DialogResult.Cancel
            Close()
        End If
    End Sub

    Private Sub t_uplata_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles t_uplata.ValueChanged
        Try
            ' For example, due 12.50 and paid 20 give change 7.50. Underpaying gives a negative
            ' amount, which the leading minus in each mask allows.
            t_kusur.Value = t_uplata.Value - t_zaNaplata.Value
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub


End Class
