' Builds the report through the designer and then, only when the print-language setting is "MKSQ",
' overwrites its header texts and column captions with values from Gjuhet_MKSQ. Any other setting
' keeps the texts set by InitializeComponent.
Option Compare Text

Partial Public Class Rpt_MAT_Kalkulacii_Print
    Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Select Case My.Settings.Prg_Print_Jazik
            ' Option Compare Text makes this match case-insensitive, so "mksq" or "Mksq" also
            ' selects these captions.
            Case "MKSQ"
                ' These assignments must run after InitializeComponent, which creates the report
                ' items they write to.
                Me.j_Edb.Value = Gjuhet_MKSQ._MKSQ_EDB
                Me.j_Od.Value = Gjuhet_MKSQ._MKSQ_DatumOD
                Me.j_Do.Value = Gjuhet_MKSQ._MKSQ_DatumDO
                Me.j_Strana.Value = Gjuhet_MKSQ._MKSQ_Strana
                Me.j_Titulli.Value = Gjuhet_MKSQ._MKSQ_PriemniListi

                Me.t_J_Org_Ed.Value = Gjuhet_MKSQ._MKSQ_Org_Ed2Line
                Me.t_J_OI.Value = Gjuhet_MKSQ._MKSQ_OpremaInventar2L
                Me.t_J_Troshoci.Value = Gjuhet_MKSQ._MKSQ_Troshoci2L


                Me.t_J_Data.Value = Gjuhet_MKSQ._MKSQ_Data2Line
                Me.t_J_tipDok.Value = Gjuhet_MKSQ._MKSQ_TipDok2Line
                Me.t_J_brDok.Value = Gjuhet_MKSQ._MKSQ_Brdok
                Me.t_J_Dobavuvac.Value = Gjuhet_MKSQ._MKSQ_dobavuvac2L
                Me.t_J_Dobavuvacime.Value = Gjuhet_MKSQ._MKSQ_dobavuvac_Ime

                Me.t_J_Brfak.Value = Gjuhet_MKSQ._MKSQ_BrFak2L
                Me.t_J_NabBezDDV.Value = Gjuhet_MKSQ._MKSQ_NabBezDDV2L
                Me.t_J_NabDDV.Value = Gjuhet_MKSQ._MKSQ_NabDDV2L
                Me.t_J_NabVkup.Value = Gjuhet_MKSQ._MKSQ_NabVkup2L
                Me.t_J_Marza.Value = Gjuhet_MKSQ._MKSQ_Marza2L


                Me.t_J_ProdBezDDV.Value = Gjuhet_MKSQ._MKSQ_ProdBezDDV2L
                Me.t_J_ProdDDV.Value = Gjuhet_MKSQ._MKSQ_ProdDDV2L
                Me.t_J_ProdVkup.Value = Gjuhet_MKSQ._MKSQ_ProdVkup2L

                ' Both total rows take the same caption.
                Me.t_J_Vkupno1.Value = Gjuhet_MKSQ._MKSQ_VkupnoLine
                Me.t_J_Vkupno2.Value = Gjuhet_MKSQ._MKSQ_VkupnoLine

        End Select

    End Sub

End Class
