' Builds the report and, only when the print-language setting is "MKSQ", overwrites the Value of
' each caption item with its MKSQ string; any other setting keeps the designer values.
Option Compare Text
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Public Class rpt_Fin_Nalog_Stavki_Sub

    Public Sub New()
        ' This must run first so the caption items exist before their values are set.
        Me.InitializeComponent()
        Select Case My.Settings.Prg_Print_Jazik
            ' Option Compare Text makes this match case-insensitive, so "mksq" also selects these
            ' captions.
            Case "MKSQ"
                J_NalogZaKnizenje.Value = _MKSQ_NalogZaKnizenjeLine
                j_VrstaNalog.Value = _MKSQ_VrstaNaNalogLine
                j_DatumNalog.Value = _MKSQ_DatumNaNalogLine
                j_Rbr.Value = _MKSQ_Rbr
                j_Datum.Value = _MKSQ_DataLine
                j_Opis.Value = _MKSQ_OpisLine
                j_Konto.Value = _MKSQ_KontoLine
                j_nazivKonto.Value = _MKSQ_NazivNaKonto2Line
                j_Dolzi.Value = _MKSQ_Dolzi2Line
                j_Pobaruva.Value = _MKSQ_Pobaruva2Line
                j_Vkupno.Value = _MKSQ_VkupnoLine
                j_strana.Value = _MKSQ_Strana
        End Select
    End Sub

End Class
