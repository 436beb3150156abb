Option Compare Text

Partial Public Class Rpt_Mat_KAt_Deklaracija_64441111

End Class
