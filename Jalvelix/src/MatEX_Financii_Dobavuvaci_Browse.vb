Option Compare Text

''' <summary>
''' Supplier payments: the mat_promet entries of the suppliers (klient.Klient_KD "D") of one unit
''' and period, payments in the debit column and what is owed in the credit column, with the
''' balance; a new payment (paid through the bank) opens MatEX_Financii_Blagajna_Par.
''' </summary>
Public Class MatEX_Financii_Dobavuvaci_Browse
    Inherits MatEX_Financii_Blagajna_Browse

    Public Sub New()
        MyBase.New()
        Par_VidPlac = "Z"
        Par_Filter = " klient.Klient_KD = 'D' "
        Me.Text = "Добавувачи - плаќања"
        btn_primi.Text = "Ново плаќање"
        btn_isplati.Visible = False
        DG.Columns(6).HeaderText = "Должи"
        DG.Columns(7).HeaderText = "Побарува"
        UltraLabel4.Text = "Должи"
        UltraLabel5.Text = "Побарува"
    End Sub

End Class
