' Checks grid cells for Infinity, -Infinity or NaN text, highlighting the first hit and returning
' False.
Option Compare Text

Partial Public Class MatEX__Vlezni_Priemnici_Stavki
    Inherits System.Windows.Forms.Form

    Function Kontrollo() As Boolean
        Dim Vrednost As String

        For R = 0 To DG.Rows.Count - 1
            ' Skips the last two columns.
            For V = 0 To DG.Columns.Count - 3
                Vrednost = NotNull(DG.Rows(R).Cells(V).Value, "")
                ' Option Compare Text makes these matches case-insensitive.
                If (Vrednost = "Infinity" Or Vrednost = "NaN" Or Vrednost = "-Infinity") Then
                    DG.Rows(R).Cells(V).Style.BackColor = Color.LightSalmon
                    ' Later cells keep colours from earlier calls.
                    Return False
                Else
                    DG.Rows(R).Cells(V).Style.BackColor = Color.White
                End If
            Next
        Next
        Return True
    End Function


End Class
