Partial Class Fin_Bilans_TP_PrihodiRashodi
    Inherits System.Windows.Forms.Form

End Class
