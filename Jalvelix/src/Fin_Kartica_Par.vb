' Collects an account, sub-account and period and opens Fin_NewLook_stavki_Kartica on them as a
' modal window. The period starts as the first of January of the current year through today.
Option Compare Text

''' <summary>
''' Asks the account, sub-account and period of an account card and opens
''' Fin_NewLook_stavki_Kartica on them (in DEN).
''' </summary>
Partial Public Class Fin_Kartica_Par
    Inherits System.Windows.Forms.Form

    Private Sub Fin_Kartica_Par_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        data_prej.Value = New Date(Today.Year, 1, 1)
        data_deri.Value = Today
    End Sub

    Private Sub btn_Prodolzi_Click(sender As Object, e As EventArgs) Handles btn_Prodolzi.Click
        ' Only the account must be numeric; an empty or lettered value stops here, and the
        ' sub-account is never checked.
        If Not IsNumeric(t_konto.Text) Then
            MsgBox("Ве молиме напишете валиден Конто број од контен План.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
            t_konto.Focus() : Exit Sub
        End If
        Dim Kartica As New Fin_NewLook_stavki_Kartica
        Kartica.Par_Konto = t_konto.Text
        Kartica.Par_Sub_Konto = t_subanal.Text
        ' Currency and rate are fixed, so every card opens in DEN at a rate of 1.
        Kartica.Par_Valuta = "DEN"
        Kartica.Par_Kurs = 1
        Kartica.Par_DataPrej = data_prej.Value.Date
        Kartica.Par_DataDeri = data_deri.Value.Date
        Kartica.ShowDialog()
    End Sub

    Private Sub btn_Izlez_Click(sender As Object, e As EventArgs) Handles btn_Izlez.Click
        Me.Close()
    End Sub

End Class
