' Builds the report layout, then relabels its title, header and column captions from Gjuhet_MKSQ
' when the print-language setting is MKSQ. Option Compare Text makes string comparison
' case-insensitive, which the Select Case below relies on.
Option Compare Text

Partial Public Class Rpt_Fin_Zaklucni_Print_AnalSintGrupaKlasa

    Public Sub New()
        ' This call is required by the Telerik Reporting designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call
        Select Case My.Settings.Prg_Print_Jazik
            ' Matches "MKSQ" in any letter case. Any other setting value keeps the designer's
            ' default captions.
            Case "MKSQ"
                'Labels 
                j_Titulli.Value = Gjuhet_MKSQ._MKSQ_ZaklucenList
                j_Edb.Value = Gjuhet_MKSQ._MKSQ_EDB
                j_Od.Value = Gjuhet_MKSQ._MKSQ_DatumOD
                j_Do.Value = Gjuhet_MKSQ._MKSQ_DatumDO
                j_Titulli.Value = Gjuhet_MKSQ._MKSQ_ZaklucenList
                J_Ime.Value = Gjuhet_MKSQ._MKSQ_Ime2Line
                j_Strana.Value = Gjuhet_MKSQ._MKSQ_Strana

                ' Column captions come in pairs, one _D and one _P label for each of the four
                ' groups.
                J_P_D.Value = Gjuhet_MKSQ._MKSQ_PocetnoDolzi
                j_P_P.Value = Gjuhet_MKSQ._MKSQ_PocetnoPobaruva
                j_T_D.Value = Gjuhet_MKSQ._MKSQ_TekovnoDolzi
                j_T_P.Value = Gjuhet_MKSQ._MKSQ_TekovnoPobaruva
                j_V_D.Value = Gjuhet_MKSQ._MKSQ_VkupnoDolzi
                j_V_P.Value = Gjuhet_MKSQ._MKSQ_VkupnoPobaruva
                j_S_D.Value = Gjuhet_MKSQ._MKSQ_SaldoDolzi
                j_S_P.Value = Gjuhet_MKSQ._MKSQ_SaldoPobaruva


        End Select
    End Sub

End Class
