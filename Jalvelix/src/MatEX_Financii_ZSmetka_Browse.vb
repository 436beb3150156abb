Option Compare Text

''' <summary>
''' The giro account: the cash book's list, entries and prints for the entries paid through the
''' bank (MatProm_VidPlac "Z"); inflows in the debit column, outflows in the credit column.
''' </summary>
Public Class MatEX_Financii_ZSmetka_Browse
    Inherits MatEX_Financii_Blagajna_Browse

    Public Sub New()
        MyBase.New()
        Par_VidPlac = "Z"
        Me.Text = "Жиро сметка"
        btn_primi.Text = "Нов прилив"
        btn_isplati.Text = "Нов одлив"
        DG.Columns(6).HeaderText = "Прилив"
        DG.Columns(7).HeaderText = "Одлив"
        UltraLabel4.Text = "Прилив"
        UltraLabel5.Text = "Одлив"
    End Sub

End Class
