' Builds the posting-order items report and, when the print-language setting is MKSQ, replaces its
' header and column caption values with the matching labels from Gjuhet_MKSQ.
Option Compare Text

Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class rpt_Fin_Nalog_Stavki
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()

        Dim k_lang As String = My.Settings.Prg_Print_Jazik

        ' Any other code leaves the captions as InitializeComponent set them; under Option Compare
        ' Text the match ignores letter case, so "mksq" also selects this branch.
        Select Case k_lang
            Case "MKSQ"
                J_NalogZaKnizenje.Value = Gjuhet_MKSQ._MKSQ_NalogZaKnizenjeLine            'Налог за Книжење
                j_VrstaNalog.Value = Gjuhet_MKSQ._MKSQ_VrstaNaNalogLine             'Врста на нал;
                j_DatumNalog.Value = Gjuhet_MKSQ._MKSQ_DatumNaNalogLine         'Датум на нал :
                j_Rbr.Value = Gjuhet_MKSQ._MKSQ_Rbr                           'Р.бр.
                j_Datum.Value = Gjuhet_MKSQ._MKSQ_DataLine               'Дата
                j_Opis.Value = Gjuhet_MKSQ._MKSQ_OpisLine               'Опис
                j_Konto.Value = Gjuhet_MKSQ._MKSQ_KontoLine              'Конто
                j_nazivKonto.Value = Gjuhet_MKSQ._MKSQ_NazivNaKonto2Line     'Назив на конто
                j_Dolzi.Value = Gjuhet_MKSQ._MKSQ_Dolzi2Line                               'Должи
                j_Pobaruva.Value = Gjuhet_MKSQ._MKSQ_Pobaruva2Line                            'Побарува
                j_Vkupno.Value = Gjuhet_MKSQ._MKSQ_VkupnoLine                'Вкупно
                j_strana.Value = Gjuhet_MKSQ._MKSQ_Strana                     'Страна
        End Select

    End Sub

End Class
