' Fills the text boxes of a Telerik report: the constructor first builds the designer's controls,
' then sets the company header from application settings and, when the print-language setting is
' MKSQ, swaps the column, title and totals captions for bilingual texts.
Option Compare Text

Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class Mat_EX_RPT_Finansisko
    Public Sub New()
        InitializeComponent()

        ' Settings are read once here, so later changes only affect reports created afterwards.
        t_F_FirmaPosht.Value = My.Settings.Firma_Emri
        ' The web address and email share one header line, joined by a spaced bullet.
        t_F_webfaqe_Email.Value = My.Settings.Firma_web + " • " + My.Settings.Firma_email

        ' Option Compare Text makes this match case-insensitive; any other value keeps the
        ' designer's single-language labels.
        If My.Settings.Prg_Print_Jazik = "MKSQ" Then
            T_J_RBR.Value = Gjuhet_MKSQ._MKSQ_Rbr
            t_J_Data.Value = Gjuhet_MKSQ._MKSQ_DataLine
            t_J_Datado.Value = Gjuhet_MKSQ._MKSQ_DatumDO
            t_J_Opis.Value = Gjuhet_MKSQ._MKSQ_Opis2Line
            t_JDeponent.Value = Gjuhet_MKSQ._MKSQ_Deponent
            t_JZiro.Value = Gjuhet_MKSQ._MKSQ_Ziro
            t_J_EDB.Value = Gjuhet_MKSQ._MKSQ_EDB
            '-Title-
            t_J_NazivDok.Value = Gjuhet_MKSQ._MKSQ_Finansiska_Kartica
            t_J_OE.Value = Gjuhet_MKSQ._MKSQ_Org_Ed2Line
            t_J_Datum.Value = Gjuhet_MKSQ._MKSQ_DataLine
            t_J_tipDok.Value = Gjuhet_MKSQ._MKSQ_TipDok2Line
            t_J_Klient.Value = Gjuhet_MKSQ._MKSQ_Klient2Line
            t_J_KlientIme.Value = Gjuhet_MKSQ._MKSQ_ImeLine
            t_J_Opis.Value = Gjuhet_MKSQ._MKSQ_OpisLine
            t_J_Dolzi.Value = Gjuhet_MKSQ._MKSQ_Dolzi2Line
            t_J_Pobaruva.Value = Gjuhet_MKSQ._MKSQ_Pobaruva2Line
            ' These two totals captions are literal bilingual strings rather than Gjuhet_MKSQ
            ' members, so their wording can only be changed here.
            t_J_VkupnoDolzi.Value = "Вкуп. Должи / Gjith. Kredi:"
            t_J_VkupnoPobaruva.Value = "Вкуп. Побарува / Gjith. Debi:"
            t_J_Razlika.Value = Gjuhet_MKSQ._MKSQ_RazlikaLine
            t_J_Podgotvil.Value = Gjuhet_MKSQ._MKSQ_PodgotvilLine
        End If

    End Sub

End Class
