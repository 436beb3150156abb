' Sends one row's recalculation to one of two routines, chosen by the value of Par_TipDok.
Option Compare Text


Partial Public Class MatEX_PLT_Stavki
    Inherits Form

    Public Sub Matematika_DDVMK_4_5_7(ByVal Row As Integer)
        If Par_TipDok = "663444" Then
            Matematika_4_5_7_Prenos(Row)
        Else
            ' Any other document type, including an empty one, takes this path.
            Matematika_4_5_7_PLT(Row)
        End If
    End Sub

End Class
