' Fills the report's j_ fields from the _MKSQ_ values after InitializeComponent creates them, but
' only when My.Settings.Prg_Print_Jazik is MKSQ.
Option Compare Text

Public Class rpt_Fin_Pren_Stavki

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Option Compare Text makes this match ignore case, so "mksq" also takes the branch. Any
        ' other value leaves each field as the designer set it.
        Select Case My.Settings.Prg_Print_Jazik
            Case "MKSQ"
                j_VrstaNalog.Value = _MKSQ_VrstaNaNalogLine
                j_DatumNalog.Value = _MKSQ_DatumNaNalogLine
                j_NalogBr.Value = _MKSQ_BrNalogLine
                j_brb.Value = _MKSQ_Rbr
                j_datum.Value = _MKSQ_DataLine
                j_opis.Value = _MKSQ_OpisLine
                j_konto.Value = _MKSQ_KontoLine
                j_NazivKOnto.Value = _MKSQ_NazivNaKonto2Line
                j_Dolzi.Value = _MKSQ_Dolzi2Line
                j_Pobaruva.Value = _MKSQ_Pobaruva2Line
                j_Vkupno.Value = _MKSQ_VkupnoLine
                j_Strana.Value = _MKSQ_Strana
        End Select


        ' Add any initialization after the InitializeComponent() call.

    End Sub

End Class
