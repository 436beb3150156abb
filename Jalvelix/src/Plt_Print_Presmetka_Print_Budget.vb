' Builds a Telerik report and, once its layout exists, picks the caption language from a program
' setting. For "MKSQ" each labelled text box gets its matching _MKSQ_ string, while any other
' value leaves the captions set by InitializeComponent. Option Compare Text makes the string
' comparisons in this file, including the Select Case tests, ignore letter case.
Option Compare Text

Partial Public Class Plt_Print_Presmetka_Print_Budget
    Inherits Telerik.Reporting.Report

    Public Sub New()
        ' Must run first because it creates the t_ text boxes; setting their Value before this
        ' call would find them unassigned.
        Me.InitializeComponent()
        ' Because of Option Compare Text, a stored "mksq" or "Mk" still matches its Case, and any
        ' unmatched setting falls through with no change.
        Select Case My.Settings.Prg_Print_Jazik
            ' Keeps the captions laid down by InitializeComponent.
            Case "MK"
                If My.Settings.Prg_Opt_Art_Paket = 1 Then
                End If
            Case "MKSQ"
                ' Each assignment replaces one caption only; a text box missing from this list
                ' keeps its design-time text under "MKSQ".
                t_edb.Value = _MKSQ_EDB
                t_titulli.Value = _MKSQ_DetalnaPresmetkaTitulli
                t_brutoplataa.Value = _MKSQ_BrutoPlata
                t_casa.Value = _MKSQ_Casa
                t_danocnoOslob.Value = _MKSQ_DanocnoOsloboduvanje
                t_datumvrab.Value = _MKSQ_DatumVrabot
                t_deponent.Value = _MKSQ_Deponent
                t_drugiOdb.Value = _MKSQ_DrugiOdbitoci
                t_embg.Value = _MKSQ_EMBG
                t_godina.Value = _MKSQ_GodinaLine
                t_ime.Value = _MKSQ_ImeLine
                t_klasenrak.Value = _MKSQ_KlasenRakovoditel
                ' The three coefficient boxes all take the same string, _MKSQ_Koef.
                t_koef1.Value = _MKSQ_Koef
                t_koef2.Value = _MKSQ_Koef
                t_koef3.Value = _MKSQ_Koef
                t_koefici.Value = _MKSQ_Koeficient
                t_kombPar.Value = _MKSQ_KombinParalelka
                t_mesec.Value = _MKSQ_Mesec
                t_minattrud.Value = _MKSQ_MinatTrud
                t_neto.Value = _MKSQ_Neto
                t_NetozaIsplata.Value = _MKSQ_NetoZaIsplata
                t_osiguruvanja.Value = _MKSQ_Osiguruvanje
                t_osnbrutoplata.Value = _MKSQ_OsnovnaBrutoPlata
                t_personalenDanok.Value = _MKSQ_PersonalenDanok
                t_podgotvil.Value = _MKSQ_PodgotvilLine
                t_prekuvermen.Value = _MKSQ_PrekuvremenaRabota
                t_prezime.Value = _MKSQ_Prezime
                t_pridonesDZO.Value = _MKSQ_PridDopolnitelnoZO
                t_pridonesPIO.Value = _MKSQ_PridonesiPIO
                t_pridonesVRB.Value = _MKSQ_PridonesiVRB
                t_pridonesZO.Value = _MKSQ_PridonesiZO
                t_rabcasovi.Value = _MKSQ_RabCasovi
                t_rabcasvoBol.Value = _MKSQ_RabCasoviBol
                t_rabdena.Value = _MKSQ_RabDena
                t_sindikat.Value = _MKSQ_Sindikat
                t_smetka.Value = _MKSQ_Ziro
                t_sponzorstva.Value = _MKSQ_Sponzorstva
                t_strana.Value = _MKSQ_Strana
                t_sudsnazabrana.Value = _MKSQ_SudskaZabrana
                t_uslovi.Value = _MKSQ_Uslovi
                t_vidBol.Value = _MKSQ_VidBoleduvanje
                t_vkupnoOdb.Value = _MKSQ_VkupnoOdbitoci
                t_VkupPridonesi.Value = _MKSQ_VkupnoPridonesi
                t_vredbod.Value = _MKSQ_VredBod
                ' t_god and t_mes take values separate from those given to t_godina and t_mesec.
                t_god.Value = _MKSQ_God
                t_mes.Value = _MKSQ_Mes
        End Select
    End Sub
End Class
