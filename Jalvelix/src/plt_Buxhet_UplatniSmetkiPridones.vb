Option Compare Text

''' <summary>
''' The contribution and tax accounts (PRPIO, PRZO, PRDZO, PRVRB, PRPD, PREPD) of the active firm.
''' plt_EPDD_Par_Firma builds the form 70 payment orders from the PREPD account kept here.
''' </summary>
Public Class plt_Buxhet_UplatniSmetkiPridones
    Inherits plt_Buxhet_UplatniSmetki

    Public Sub New()
        MyBase.New()
        Par_TipObrazec = "PR"
        Me.Text = "Сметки за уплата на придонеси"
    End Sub

End Class
