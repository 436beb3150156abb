''' <summary>
''' The delivery note without discounts: Mat_EX_Print_Ispratnica with its discount column and
''' discount total hidden.
''' </summary>
Public Class Mat_EX_Print_IspratnicaBezPopust
    Inherits Mat_EX_Print_Ispratnica

    Public Sub New()
        MyBase.New()
        t_J_rabat.Visible = False
        txt_rabat.Visible = False
        t_J_Down_rabat.Visible = False
        txt_rabat_Vkupno.Visible = False
    End Sub

End Class
