' Sets the report's label text from the Gjuhet_MKSQ strings, but only when the print-language
' setting is "MKSQ"; any other value keeps the designer's text. Option Compare Text makes that
' Select Case match case-insensitively.
Option Compare Text
Partial Public Class rpt_Fin_Glavna_Kniga_Print
    Public Sub New()
        ' Must run first, because it creates the j_ fields that are assigned below.
        Me.InitializeComponent()
        Select Case My.Settings.Prg_Print_Jazik
            Case "MKSQ"
                j_Titulli.Value = Gjuhet_MKSQ._MKSQ_GlavnaKniga
                j_OD.Value = Gjuhet_MKSQ._MKSQ_DatumOD
                j_Do.Value = Gjuhet_MKSQ._MKSQ_DatumDO
                j_Titulli.Value = Gjuhet_MKSQ._MKSQ_GlavnaKniga
                j_strana.Value = Gjuhet_MKSQ._MKSQ_Strana
                j_VkupnoDolzi.Value = Gjuhet_MKSQ._MKSQ_VkupnoDolzi
                j_VkupnoPobaruva.Value = Gjuhet_MKSQ._MKSQ_VkupnoPobaruva
                J_Brnalog.Value = Gjuhet_MKSQ._MKSQ_BrNaNalog2Line

                ' Column-header labels take the two-line variants of their strings.
                j_Datum.Value = Gjuhet_MKSQ._MKSQ_Data2Line
                j_dolzi.Value = Gjuhet_MKSQ._MKSQ_Dolzi2Line
                j_Pobaruva.Value = Gjuhet_MKSQ._MKSQ_Pobaruva2Line
                j_Konto.Value = Gjuhet_MKSQ._MKSQ_Konto2Line
                j_NazivKonto.Value = Gjuhet_MKSQ._MKSQ_NazivNaKonto2Line
                j_Opis.Value = Gjuhet_MKSQ._MKSQ_OpisLine
                j_tipNalog.Value = Gjuhet_MKSQ._MKSQ_TipDok2Line
        End Select
    End Sub

End Class
