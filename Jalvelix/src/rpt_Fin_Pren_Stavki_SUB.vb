Partial Public Class rpt_Fin_Pren_Stavki_SUB

End Class
