Option Compare Text

''' <summary>
''' Asks the view (analytics, class, group, synthetics, or analytics with synthetics), the period
''' and the sub-account of the closing sheet and opens Fin_Zaklucen_List_Stavki on them, which
''' builds the sheet and stores it in zaklucen_list (read by the year carry-over and the balance
''' sheet).
''' </summary>
Partial Public Class Fin_Zaklucen_List_par
    Inherits System.Windows.Forms.Form

    Private Sub Fin_Zaklucen_List_par_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        data_prej.Value = New Date(Today.Year, 1, 1)
        data_deri.Value = New Date(Today.Year, 12, 31)
    End Sub

    ''' <summary>The Par_llojzaklucni code of the chosen view (0 analytics ... 4 analytics and synthetics).</summary>
    Friend Function Lloj_Zaklucni() As Integer
        If opt_Klasa_.Checked Then Return 1
        If opt_Grupa.Checked Then Return 2
        If opt_Sintetika.Checked Then Return 3
        If opt_AnalSint.Checked Then Return 4
        Return 0
    End Function

    Private Sub btn_Prodolzi_Click(sender As Object, e As EventArgs) Handles btn_Prodolzi.Click
        If data_prej.Value.Date > data_deri.Value.Date Then
            MsgBox("Почетниот датум е поголем од крајниот датум.", MsgBoxStyle.Critical, "ВНИМАНИЕ !!!!!")
            data_prej.Focus() : Exit Sub
        End If
        Dim Lista As New Fin_Zaklucen_List_Stavki
        Lista.Par_Valuta = "DEN"
        Lista.Par_Kurs = 1
        Lista.Par_llojzaklucni = Lloj_Zaklucni()
        Lista.Par_SubAnal = t_subanal.Text
        Lista.Par_DataPrej = data_prej.Value.Date
        Lista.Par_DataDeri = data_deri.Value.Date
        Me.Hide()
        Lista.ShowDialog()
        Me.Close()
    End Sub

    Private Sub btn_Izlez_Click(sender As Object, e As EventArgs) Handles btn_Izlez.Click
        Me.Close()
    End Sub

End Class
