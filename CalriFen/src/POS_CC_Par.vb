' Splits a payment between credit card and cash. The caller sets Par_BrDOk first, and Load copies
' it into both the card amount and the total. Each card change recomputes cash as total minus
' card. The continue button returns OK only when cash is not negative.
Option Compare Text

Public Class POS_CC_Par


    Private _Par_BrDOk As Integer

    Public Property Par_BrDOk() As Integer
        Get
            Return _Par_BrDOk
        End Get
        Set(ByVal value As Integer)
            _Par_BrDOk = value
        End Set
    End Property

    ''' <summary>
    ''' Enter moves focus like Tab except on btn_prodolzi, which then gets Enter itself; other keys
    ''' fall through with the default False result.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean

        If (btn_prodolzi.Focused = True) Then

        ElseIf keyData = Keys.Enter Then
            SendKeys.Send("{Tab}")
            Return True
        End If

    End Function

    Private Sub POS_CC_Par_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loading t_cc fires t_cc_ValueChanged before t_uplata is set, so t_pari is reset to 0
        ' afterwards.
        t_cc.Value = Par_BrDOk
        t_cc.Focus()
        t_cc.Select()
        t_uplata.Value = Par_BrDOk
        t_pari.Value = 0

    End Sub

    Private Sub btn_prodolzi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_prodolzi.Click
        ' Negative cash means the card exceeds the total; the warning appears only for "mk" or
        ' "sq", but focus always returns to t_cc.
        If t_pari.Value < 0 Then
            Select Case _gjuha()
                Case "mk"
                    MsgBox("Нее Дозволено да има разлика помеќу Уплата со Кредитна картицка и уплатата со Пари", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!")
                Case "sq"
                    MsgBox("Nuk është e lejuar të ketë dalime ne mes të pagesës me Kartel kreditore dhe asaj me Para", MsgBoxStyle.Critical, "KUJDES !!!!")
            End Select
            t_cc.Focus()
            t_cc.Select()
        Else
            DialogResult = DialogResult.OK
            Me.Close()

        End If

    End Sub


    Private Sub t_cc_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t_cc.ValueChanged
        ' With a total of 1000 and 700 on the card, cash is 300; 1200 on the card gives -200,
        ' which is rejected.
        t_pari.Value = t_uplata.Value - t_cc.Value
    End Sub

    Private Sub UltraButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton1.Click
        DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
