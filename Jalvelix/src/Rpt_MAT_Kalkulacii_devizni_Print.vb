' Builds the report and, when the print-language setting selects MKSQ, overwrites the captions of
' its heading and column labels with strings from Gjuhet_MKSQ. For any other setting, the captions
' that InitializeComponent assigns stay unchanged.
Option Compare Text

Partial Public Class Rpt_MAT_Kalkulacii_devizni_Print


    Public Sub New()
        ' This must run first, because it creates the text boxes whose Value properties are
        ' assigned below.
        Me.InitializeComponent()

        Dim JazikRpt As String = My.Settings.Prg_Print_Jazik
        ' Option Compare Text makes this test case-insensitive, so "mksq" also matches.
        If JazikRpt = "MKSQ" Then

            j_Edb.Value = Gjuhet_MKSQ._MKSQ_EDB
            j_Od.Value = Gjuhet_MKSQ._MKSQ_DatumOD
            j_Do.Value = Gjuhet_MKSQ._MKSQ_DatumDO
            j_Strana.Value = Gjuhet_MKSQ._MKSQ_Strana
            j_Titulli.Value = Gjuhet_MKSQ._MKSQ_PriemniListi
            t_J_Org_Ed.Value = Gjuhet_MKSQ._MKSQ_Org_Ed2Line
            t_J_Data.Value = Gjuhet_MKSQ._MKSQ_Data2Line
            t_J_brDok.Value = Gjuhet_MKSQ._MKSQ_Brdok
            t_J_Dobavuvac.Value = Gjuhet_MKSQ._MKSQ_dobavuvac2L
            t_J_Dobavuvacime.Value = Gjuhet_MKSQ._MKSQ_dobavuvac_Ime
            t_J_Brfak.Value = Gjuhet_MKSQ._MKSQ_BrFak2L
            t_J_NabBezDDV.Value = Gjuhet_MKSQ._MKSQ_NabBezDDV2L
            t_J_NabDDV.Value = Gjuhet_MKSQ._MKSQ_NabDDV2L
            t_J_NabVkup.Value = Gjuhet_MKSQ._MKSQ_NabVkup2L
            t_J_Marza.Value = Gjuhet_MKSQ._MKSQ_Marza2L
            t_J_ProdBezDDV.Value = Gjuhet_MKSQ._MKSQ_ProdBezDDV2L
            t_J_ProdDDV.Value = Gjuhet_MKSQ._MKSQ_ProdDDV2L
            t_J_ProdVkup.Value = Gjuhet_MKSQ._MKSQ_ProdVkup2L
            t_J_DevIznos.Value = Gjuhet_MKSQ._MKSQ_DevIznosl2
            t_J_kurs.Value = Gjuhet_MKSQ._MKSQ_Kurs
            t_J_DenarskiIznos.Value = Gjuhet_MKSQ._MKSQ_DenarskiIznos2l
            t_J_Vkupno1.Value = Gjuhet_MKSQ._MKSQ_VkupnoLine
            ' Both total rows deliberately share the same caption string.
            t_J_Vkupno2.Value = Gjuhet_MKSQ._MKSQ_VkupnoLine
        End If

    End Sub

End Class
