Partial Class Fin_Bilans_PosebniPod
    Inherits System.Windows.Forms.Form

End Class
