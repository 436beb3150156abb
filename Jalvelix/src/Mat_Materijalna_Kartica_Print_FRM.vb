' Sets the printed captions of this form to match the print language in
' My.Settings.Prg_Print_Jazik, right after the designer builds its fields. "MK" only blanks the
' signatory, "SQ" fills the captions with the _SQ_ values, and "MKSQ" fills them with the _MKSQ_
' values, some of them bilingual. Any other setting leaves every caption at its designer value.
' Option Compare Text makes the language checks case-insensitive, so "sq" picks the same branch as
' "SQ".
Option Compare Text

Partial Public Class Mat_Materijalna_Kartica_Print_FRM

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If My.Settings.Prg_Print_Jazik = "MK" Then
            ' In the "MK" branch only the signatory changes; every other caption keeps its
            ' designer text.
            t_J_Potpisnik.Value = ""
        ElseIf My.Settings.Prg_Print_Jazik = "SQ" Then
            ' The header captions are set first, then the article and period captions, the column
            ' headings, the totals row and finally the footer.
            t_J_edb.Value = _SQ_EDB
            t_j_Ziro.Value = _SQ_Ziro
            t_J_Deponent.Value = _SQ_Deponent


            ' The single-language title is a literal string rather than one of the _SQ_ values.
            t_J_Titulli.Value = "Evidenca materiale e tregëtisë me shumicë"
            t_J_Sifra.Value = _SQ_Shifra
            t_J_EmriArt.Value = _SQ_ImeLine
            t_J_Edmera.Value = _SQ_Edmera2Line

            t_J_OdDatum.Value = _SQ_DatumOD
            t_J_DoDatum.Value = _SQ_DatumDO

            t_J_OrgEd.Value = _SQ_Org_EdLine
            t_J_Ime.Value = _SQ_ImeLine

            t_J_rbr.Value = _SQ_Rbr
            t_J_Datum2.Value = _SQ_DataLine
            t_J_Brdok.Value = _SQ_Brdok
            t_J_NazivDok.Value = _SQ_NazivDokument
            t_j_vLEZ.Value = _SQ_Vlez2L
            t_j_izlez.Value = _SQ_Izlez2L
            t_j_Sostojba.Value = _SQ_Saldo2Line

            t_J_Vkupno_Vlez.Value = _SQ_VkupnoVlez
            t_J_Vkupno_Izlez.Value = _SQ_VkupnoIzlez
            t_J_VkupZal.Value = _SQ_VkupnoZaliha

            ' The form label is left empty in this branch, while the "MKSQ" branch prints one.
            t_J_Obraz.Value = ""
            t_J_faqja.Value = _SQ_Strana

            t_J_Potpisnik.Value = _SQ_Potpis2Line

        ElseIf My.Settings.Prg_Print_Jazik = "MKSQ" Then
            t_J_edb.Value = _MKSQ_EDB
            t_j_Ziro.Value = _MKSQ_Ziro
            t_J_Deponent.Value = _MKSQ_Deponent


            ' Chr(13) & Chr(10) puts the two language versions of the title on separate lines.
            t_J_Titulli.Value = "Материјална Евиденција на Трговија на Големо" & Chr(13) & Chr(10) & "Evidenca materiale e tregëtisë me shumicë"
            t_J_Sifra.Value = _MKSQ_Shifra
            t_J_EmriArt.Value = _MKSQ_ImeArt
            t_J_Edmera.Value = _MKSQ_Edmera

            t_J_OdDatum.Value = _MKSQ_DatumOD
            t_J_DoDatum.Value = _MKSQ_DatumDO

            t_J_OrgEd.Value = _MKSQ_Org_EdLine
            t_J_Sifra.Value = _MKSQ_Shifra
            ' In this branch the name caption is left empty.
            t_J_Ime.Value = ""
            t_j_cena.Value = _MKSQ_Cena
            t_J_rbr.Value = _MKSQ_Rbr
            t_J_Datum2.Value = _MKSQ_DataLine
            t_J_Brdok.Value = _MKSQ_Brdok
            t_J_NazivDok.Value = _MKSQ_NazivDokument2l
            t_j_vLEZ.Value = _MKSQ_Vlez2L
            t_j_izlez.Value = _MKSQ_Izlez2L
            t_j_Sostojba.Value = _MKSQ_Sostojba2l

            t_J_Vkupno_Vlez.Value = _MKSQ_VkupnoVlez
            t_J_Vkupno_Izlez.Value = _MKSQ_CkupnoIzlez
            t_J_VkupZal.Value = _MKSQ_Sostojba

            ' The form label shows both language designations on one line.
            t_J_Obraz.Value = "Образец: МЕТГ / Formulari EMTSH"
            t_J_faqja.Value = _MKSQ_Strana

            t_J_Potpisnik.Value = _MKSQ_Potpis2Line

        End If

    End Sub

End Class
