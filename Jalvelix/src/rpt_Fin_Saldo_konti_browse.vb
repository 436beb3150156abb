' Builds the report and, only when the print-language setting is MKSQ, replaces its title, date,
' column and page labels with Gjuhet_MKSQ strings.
Option Compare Text

Public Class rpt_Fin_Saldo_konti_browse
    Sub New()
        InitializeComponent()
        Select Case My.Settings.Prg_Print_Jazik
            ' Option Compare Text makes this match case-insensitive; any other value leaves the
            ' labels as InitializeComponent set them.
            Case "MKSQ"
                Me.j_titulli.Value = Gjuhet_MKSQ._MKSQ_ListaNaKonta
                Me.j_Od.Value = Gjuhet_MKSQ._MKSQ_DatumOD
                Me.j_Do.Value = Gjuhet_MKSQ._MKSQ_DatumDO
                Me.j_Konto.Value = Gjuhet_MKSQ._MKSQ_KontoLine
                Me.j_ImeNaKonoto.Value = Gjuhet_MKSQ._MKSQ_NazivNaKontoLine
                Me.j_Dolzi.Value = Gjuhet_MKSQ._MKSQ_DolziLine
                Me.j_Pobaruva.Value = Gjuhet_MKSQ._MKSQ_PobaruvaLine
                Me.j_strana.Value = Gjuhet_MKSQ._MKSQ_Strana
                Me.j_Saldo.Value = Gjuhet_MKSQ._MKSQ_SaldoLine
        End Select
    End Sub
End Class
